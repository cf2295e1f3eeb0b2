Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommsLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Primarygb = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.PO16Swcb = New System.Windows.Forms.CheckBox()
        Me.PO16tb = New System.Windows.Forms.Label()
        Me.P16FStb = New System.Windows.Forms.Label()
        Me.P16O2tb = New System.Windows.Forms.Label()
        Me.P16O1tb = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.PO15Swcb = New System.Windows.Forms.CheckBox()
        Me.PO15tb = New System.Windows.Forms.Label()
        Me.P15FStb = New System.Windows.Forms.Label()
        Me.P15O2tb = New System.Windows.Forms.Label()
        Me.P15O1tb = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.PO14Swcb = New System.Windows.Forms.CheckBox()
        Me.PO14tb = New System.Windows.Forms.Label()
        Me.P14FStb = New System.Windows.Forms.Label()
        Me.P14O2tb = New System.Windows.Forms.Label()
        Me.P14O1tb = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.PO13Swcb = New System.Windows.Forms.CheckBox()
        Me.PO13tb = New System.Windows.Forms.Label()
        Me.P13FStb = New System.Windows.Forms.Label()
        Me.P13O2tb = New System.Windows.Forms.Label()
        Me.P13O1tb = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.PO12Swcb = New System.Windows.Forms.CheckBox()
        Me.PO12tb = New System.Windows.Forms.Label()
        Me.P12FStb = New System.Windows.Forms.Label()
        Me.P12O2tb = New System.Windows.Forms.Label()
        Me.P12O1tb = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.PO11Swcb = New System.Windows.Forms.CheckBox()
        Me.PO11tb = New System.Windows.Forms.Label()
        Me.P11FStb = New System.Windows.Forms.Label()
        Me.P11O2tb = New System.Windows.Forms.Label()
        Me.P11O1tb = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.PO10Swcb = New System.Windows.Forms.CheckBox()
        Me.PO10tb = New System.Windows.Forms.Label()
        Me.P10FStb = New System.Windows.Forms.Label()
        Me.P10O2tb = New System.Windows.Forms.Label()
        Me.P10O1tb = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.PO9Swcb = New System.Windows.Forms.CheckBox()
        Me.PO9tb = New System.Windows.Forms.Label()
        Me.P9FStb = New System.Windows.Forms.Label()
        Me.P9O2tb = New System.Windows.Forms.Label()
        Me.P9O1tb = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.PO8Swcb = New System.Windows.Forms.CheckBox()
        Me.PO8tb = New System.Windows.Forms.Label()
        Me.P8FStb = New System.Windows.Forms.Label()
        Me.P8O2tb = New System.Windows.Forms.Label()
        Me.P8O1tb = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.PO7Swcb = New System.Windows.Forms.CheckBox()
        Me.PO7tb = New System.Windows.Forms.Label()
        Me.P7FStb = New System.Windows.Forms.Label()
        Me.P7O2tb = New System.Windows.Forms.Label()
        Me.P7O1tb = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.PO6Swcb = New System.Windows.Forms.CheckBox()
        Me.PO6tb = New System.Windows.Forms.Label()
        Me.P6FStb = New System.Windows.Forms.Label()
        Me.P6O2tb = New System.Windows.Forms.Label()
        Me.P6O1tb = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.PO5Swcb = New System.Windows.Forms.CheckBox()
        Me.PO5tb = New System.Windows.Forms.Label()
        Me.P5FStb = New System.Windows.Forms.Label()
        Me.P5O2tb = New System.Windows.Forms.Label()
        Me.P5O1tb = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PO4Swcb = New System.Windows.Forms.CheckBox()
        Me.PO4tb = New System.Windows.Forms.Label()
        Me.P4FStb = New System.Windows.Forms.Label()
        Me.P4O2tb = New System.Windows.Forms.Label()
        Me.P4O1tb = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.PO3Swcb = New System.Windows.Forms.CheckBox()
        Me.PO3tb = New System.Windows.Forms.Label()
        Me.P3FStb = New System.Windows.Forms.Label()
        Me.P3O2tb = New System.Windows.Forms.Label()
        Me.P3O1tb = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PO2Swcb = New System.Windows.Forms.CheckBox()
        Me.PO2tb = New System.Windows.Forms.Label()
        Me.P2FStb = New System.Windows.Forms.Label()
        Me.P2O2tb = New System.Windows.Forms.Label()
        Me.P2O1tb = New System.Windows.Forms.Label()
        Me.P1Opn = New System.Windows.Forms.Panel()
        Me.PO1Swcb = New System.Windows.Forms.CheckBox()
        Me.PO1tb = New System.Windows.Forms.Label()
        Me.P1FStb = New System.Windows.Forms.Label()
        Me.P1O2tb = New System.Windows.Forms.Label()
        Me.P1O1tb = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PIn11ID = New System.Windows.Forms.Label()
        Me.PI11Ptb = New System.Windows.Forms.Label()
        Me.PI11bt = New System.Windows.Forms.Button()
        Me.PI11Rbt = New System.Windows.Forms.Button()
        Me.PI11tb = New System.Windows.Forms.Label()
        Me.PI11Rtb = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.PIn12ID = New System.Windows.Forms.Label()
        Me.PI12Ptb = New System.Windows.Forms.Label()
        Me.PI12bt = New System.Windows.Forms.Button()
        Me.PI12Rbt = New System.Windows.Forms.Button()
        Me.PI12tb = New System.Windows.Forms.Label()
        Me.PI12Rtb = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PIn13ID = New System.Windows.Forms.Label()
        Me.PI13Ptb = New System.Windows.Forms.Label()
        Me.PI13bt = New System.Windows.Forms.Button()
        Me.PI13Rbt = New System.Windows.Forms.Button()
        Me.PI13tb = New System.Windows.Forms.Label()
        Me.PI13Rtb = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PIn14ID = New System.Windows.Forms.Label()
        Me.PI14Ptb = New System.Windows.Forms.Label()
        Me.PI14bt = New System.Windows.Forms.Button()
        Me.PI14Rbt = New System.Windows.Forms.Button()
        Me.PI14tb = New System.Windows.Forms.Label()
        Me.PI14Rtb = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PIn15ID = New System.Windows.Forms.Label()
        Me.PI15Ptb = New System.Windows.Forms.Label()
        Me.PI15bt = New System.Windows.Forms.Button()
        Me.PI15Rbt = New System.Windows.Forms.Button()
        Me.PI15tb = New System.Windows.Forms.Label()
        Me.PI15Rtb = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PIn16ID = New System.Windows.Forms.Label()
        Me.PI16Ptb = New System.Windows.Forms.Label()
        Me.PI16bt = New System.Windows.Forms.Button()
        Me.PI16Rbt = New System.Windows.Forms.Button()
        Me.PI16tb = New System.Windows.Forms.Label()
        Me.PI16Rtb = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PIn10ID = New System.Windows.Forms.Label()
        Me.PI10Ptb = New System.Windows.Forms.Label()
        Me.PI10bt = New System.Windows.Forms.Button()
        Me.PI10Rbt = New System.Windows.Forms.Button()
        Me.PI10tb = New System.Windows.Forms.Label()
        Me.PI10Rtb = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PIn9ID = New System.Windows.Forms.Label()
        Me.PI9Ptb = New System.Windows.Forms.Label()
        Me.PI9bt = New System.Windows.Forms.Button()
        Me.PI9Rbt = New System.Windows.Forms.Button()
        Me.PI9tb = New System.Windows.Forms.Label()
        Me.PI9Rtb = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PIn8ID = New System.Windows.Forms.Label()
        Me.PI8Ptb = New System.Windows.Forms.Label()
        Me.PI8bt = New System.Windows.Forms.Button()
        Me.PI8Rbt = New System.Windows.Forms.Button()
        Me.PI8tb = New System.Windows.Forms.Label()
        Me.PI8Rtb = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PIn7ID = New System.Windows.Forms.Label()
        Me.PI7Ptb = New System.Windows.Forms.Label()
        Me.PI7bt = New System.Windows.Forms.Button()
        Me.PI7Rbt = New System.Windows.Forms.Button()
        Me.PI7tb = New System.Windows.Forms.Label()
        Me.PI7Rtb = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PIn6ID = New System.Windows.Forms.Label()
        Me.PI6Ptb = New System.Windows.Forms.Label()
        Me.PI6bt = New System.Windows.Forms.Button()
        Me.PI6Rbt = New System.Windows.Forms.Button()
        Me.PI6tb = New System.Windows.Forms.Label()
        Me.PI6Rtb = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PIn5ID = New System.Windows.Forms.Label()
        Me.PI5Ptb = New System.Windows.Forms.Label()
        Me.PI5bt = New System.Windows.Forms.Button()
        Me.PI5Rbt = New System.Windows.Forms.Button()
        Me.PI5tb = New System.Windows.Forms.Label()
        Me.PI5Rtb = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PIn4ID = New System.Windows.Forms.Label()
        Me.PI4Ptb = New System.Windows.Forms.Label()
        Me.PI4bt = New System.Windows.Forms.Button()
        Me.PI4Rbt = New System.Windows.Forms.Button()
        Me.PI4tb = New System.Windows.Forms.Label()
        Me.PI4Rtb = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PIn3ID = New System.Windows.Forms.Label()
        Me.PI3Ptb = New System.Windows.Forms.Label()
        Me.PI3bt = New System.Windows.Forms.Button()
        Me.PI3Rbt = New System.Windows.Forms.Button()
        Me.PI3tb = New System.Windows.Forms.Label()
        Me.PI3Rtb = New System.Windows.Forms.Label()
        Me.P2pn = New System.Windows.Forms.Panel()
        Me.PIn2ID = New System.Windows.Forms.Label()
        Me.PI2Ptb = New System.Windows.Forms.Label()
        Me.PI2bt = New System.Windows.Forms.Button()
        Me.PI2Rbt = New System.Windows.Forms.Button()
        Me.PI2tb = New System.Windows.Forms.Label()
        Me.PI2Rtb = New System.Windows.Forms.Label()
        Me.P1pn = New System.Windows.Forms.Panel()
        Me.PIn1ID = New System.Windows.Forms.Label()
        Me.PI1Ptb = New System.Windows.Forms.Label()
        Me.PI1bt = New System.Windows.Forms.Button()
        Me.PI1Rbt = New System.Windows.Forms.Button()
        Me.PI1tb = New System.Windows.Forms.Label()
        Me.PI1Rtb = New System.Windows.Forms.Label()
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.MemReqTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.NullO7608cb = New System.Windows.Forms.CheckBox()
        Me.PWMO8400rb = New System.Windows.Forms.RadioButton()
        Me.PWMO850rb = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NullO7607cb = New System.Windows.Forms.CheckBox()
        Me.PWMO7400rb = New System.Windows.Forms.RadioButton()
        Me.PWMO750rb = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.NullO7606cb = New System.Windows.Forms.CheckBox()
        Me.PWMO6400rb = New System.Windows.Forms.RadioButton()
        Me.PWMO650rb = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.NullO7605cb = New System.Windows.Forms.CheckBox()
        Me.PWMO5400rb = New System.Windows.Forms.RadioButton()
        Me.PWMO550rb = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.NullO7604cb = New System.Windows.Forms.CheckBox()
        Me.PWMO4400rb = New System.Windows.Forms.RadioButton()
        Me.PWMI4rb = New System.Windows.Forms.RadioButton()
        Me.PWMO450rb = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.NullO7603cb = New System.Windows.Forms.CheckBox()
        Me.PWMO3400rb = New System.Windows.Forms.RadioButton()
        Me.PWMI3rb = New System.Windows.Forms.RadioButton()
        Me.PWMO350rb = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.NullO7602cb = New System.Windows.Forms.CheckBox()
        Me.PWMO2400rb = New System.Windows.Forms.RadioButton()
        Me.PWMI2rb = New System.Windows.Forms.RadioButton()
        Me.PWMO250rb = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.NullO7601cb = New System.Windows.Forms.CheckBox()
        Me.PWMO1400rb = New System.Windows.Forms.RadioButton()
        Me.PWMI1rb = New System.Windows.Forms.RadioButton()
        Me.PWMO150rb = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Secondarycb = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Primarycb = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Pwm6Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO6tb = New System.Windows.Forms.Label()
        Me.pwm6FStb = New System.Windows.Forms.Label()
        Me.pwm6O2tb = New System.Windows.Forms.Label()
        Me.pwm6O1tb = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Pwm5Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO5tb = New System.Windows.Forms.Label()
        Me.pwm5FStb = New System.Windows.Forms.Label()
        Me.pwm5O2tb = New System.Windows.Forms.Label()
        Me.pwm5O1tb = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Pwm4Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO4tb = New System.Windows.Forms.Label()
        Me.pwm4FStb = New System.Windows.Forms.Label()
        Me.pwm4O2tb = New System.Windows.Forms.Label()
        Me.pwm4O1tb = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Pwm3Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO3tb = New System.Windows.Forms.Label()
        Me.pwm3FStb = New System.Windows.Forms.Label()
        Me.pwm3O2tb = New System.Windows.Forms.Label()
        Me.pwm3O1tb = New System.Windows.Forms.Label()
        Me.PWMgb = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Pwm8Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO8tb = New System.Windows.Forms.Label()
        Me.pwm8FStb = New System.Windows.Forms.Label()
        Me.pwm8O2tb = New System.Windows.Forms.Label()
        Me.pwm8O1tb = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Pwm7Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO7tb = New System.Windows.Forms.Label()
        Me.pwm7FStb = New System.Windows.Forms.Label()
        Me.pwm7O2tb = New System.Windows.Forms.Label()
        Me.pwm7O1tb = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.FSbt = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Pwm2Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO2tb = New System.Windows.Forms.Label()
        Me.pwm2FStb = New System.Windows.Forms.Label()
        Me.pwm2O2tb = New System.Windows.Forms.Label()
        Me.pwm2O1tb = New System.Windows.Forms.Label()
        Me.PWM1Opn = New System.Windows.Forms.Panel()
        Me.Pwm1Swcb = New System.Windows.Forms.CheckBox()
        Me.pwmO1tb = New System.Windows.Forms.Label()
        Me.pwm1FStb = New System.Windows.Forms.Label()
        Me.pwm1O2tb = New System.Windows.Forms.Label()
        Me.pwm1O1tb = New System.Windows.Forms.Label()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.pwmIn4ID = New System.Windows.Forms.Label()
        Me.pwmI4Ptb = New System.Windows.Forms.Label()
        Me.pwmI4bt = New System.Windows.Forms.Button()
        Me.pwmI4Rbt = New System.Windows.Forms.Button()
        Me.pwmI4tb = New System.Windows.Forms.Label()
        Me.pwmI4Rtb = New System.Windows.Forms.Label()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.pwmIn3ID = New System.Windows.Forms.Label()
        Me.pwmI3Ptb = New System.Windows.Forms.Label()
        Me.pwmI3bt = New System.Windows.Forms.Button()
        Me.pwmI3Rbt = New System.Windows.Forms.Button()
        Me.pwmI3tb = New System.Windows.Forms.Label()
        Me.pwmI3Rtb = New System.Windows.Forms.Label()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.pwmIn2ID = New System.Windows.Forms.Label()
        Me.pwmI2Ptb = New System.Windows.Forms.Label()
        Me.pwmI2bt = New System.Windows.Forms.Button()
        Me.pwmI2Rbt = New System.Windows.Forms.Button()
        Me.pwmI2tb = New System.Windows.Forms.Label()
        Me.pwmI2Rtb = New System.Windows.Forms.Label()
        Me.pwm1pn = New System.Windows.Forms.Panel()
        Me.pwmIn1ID = New System.Windows.Forms.Label()
        Me.pwmI1Ptb = New System.Windows.Forms.Label()
        Me.pwmI1bt = New System.Windows.Forms.Button()
        Me.pwmI1Rbt = New System.Windows.Forms.Button()
        Me.pwmI1tb = New System.Windows.Forms.Label()
        Me.pwmI1Rtb = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RCSwIndpn = New System.Windows.Forms.Panel()
        Me.RCSw1IPMaptb = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CommsIndpn = New System.Windows.Forms.Panel()
        Me.Secondarygb = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.SO16Swcb = New System.Windows.Forms.CheckBox()
        Me.SO16tb = New System.Windows.Forms.Label()
        Me.S16FStb = New System.Windows.Forms.Label()
        Me.S16O2tb = New System.Windows.Forms.Label()
        Me.S16O1tb = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.SO15Swcb = New System.Windows.Forms.CheckBox()
        Me.SO15tb = New System.Windows.Forms.Label()
        Me.S15FStb = New System.Windows.Forms.Label()
        Me.S15O2tb = New System.Windows.Forms.Label()
        Me.S15O1tb = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.SO14Swcb = New System.Windows.Forms.CheckBox()
        Me.SO14tb = New System.Windows.Forms.Label()
        Me.S14FStb = New System.Windows.Forms.Label()
        Me.S14O2tb = New System.Windows.Forms.Label()
        Me.S14O1tb = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.SO13Swcb = New System.Windows.Forms.CheckBox()
        Me.SO13tb = New System.Windows.Forms.Label()
        Me.S13FStb = New System.Windows.Forms.Label()
        Me.S13O2tb = New System.Windows.Forms.Label()
        Me.S13O1tb = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.SO12Swcb = New System.Windows.Forms.CheckBox()
        Me.SO12tb = New System.Windows.Forms.Label()
        Me.S12FStb = New System.Windows.Forms.Label()
        Me.S12O2tb = New System.Windows.Forms.Label()
        Me.S12O1tb = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.SO11Swcb = New System.Windows.Forms.CheckBox()
        Me.SO11tb = New System.Windows.Forms.Label()
        Me.S11FStb = New System.Windows.Forms.Label()
        Me.S11O2tb = New System.Windows.Forms.Label()
        Me.S11O1tb = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.SO10Swcb = New System.Windows.Forms.CheckBox()
        Me.SO10tb = New System.Windows.Forms.Label()
        Me.S10FStb = New System.Windows.Forms.Label()
        Me.S10O2tb = New System.Windows.Forms.Label()
        Me.S10O1tb = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.SO9Swcb = New System.Windows.Forms.CheckBox()
        Me.SO9tb = New System.Windows.Forms.Label()
        Me.S9FStb = New System.Windows.Forms.Label()
        Me.S9O2tb = New System.Windows.Forms.Label()
        Me.S9O1tb = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.SO8Swcb = New System.Windows.Forms.CheckBox()
        Me.SO8tb = New System.Windows.Forms.Label()
        Me.S8FStb = New System.Windows.Forms.Label()
        Me.S8O2tb = New System.Windows.Forms.Label()
        Me.S8O1tb = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.SO7Swcb = New System.Windows.Forms.CheckBox()
        Me.SO7tb = New System.Windows.Forms.Label()
        Me.S7FStb = New System.Windows.Forms.Label()
        Me.S7O2tb = New System.Windows.Forms.Label()
        Me.S7O1tb = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.SO6Swcb = New System.Windows.Forms.CheckBox()
        Me.SO6tb = New System.Windows.Forms.Label()
        Me.S6FStb = New System.Windows.Forms.Label()
        Me.S6O2tb = New System.Windows.Forms.Label()
        Me.S6O1tb = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.SO5Swcb = New System.Windows.Forms.CheckBox()
        Me.SO5tb = New System.Windows.Forms.Label()
        Me.S5FStb = New System.Windows.Forms.Label()
        Me.S5O2tb = New System.Windows.Forms.Label()
        Me.S5O1tb = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.SO4Swcb = New System.Windows.Forms.CheckBox()
        Me.SO4tb = New System.Windows.Forms.Label()
        Me.S4FStb = New System.Windows.Forms.Label()
        Me.S4O2tb = New System.Windows.Forms.Label()
        Me.S4O1tb = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.SO3Swcb = New System.Windows.Forms.CheckBox()
        Me.SO3tb = New System.Windows.Forms.Label()
        Me.S3FStb = New System.Windows.Forms.Label()
        Me.S3O2tb = New System.Windows.Forms.Label()
        Me.S3O1tb = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.SO2Swcb = New System.Windows.Forms.CheckBox()
        Me.SO2tb = New System.Windows.Forms.Label()
        Me.S2FStb = New System.Windows.Forms.Label()
        Me.S2O2tb = New System.Windows.Forms.Label()
        Me.S2O1tb = New System.Windows.Forms.Label()
        Me.S1Opn = New System.Windows.Forms.Panel()
        Me.SO1Swcb = New System.Windows.Forms.CheckBox()
        Me.SO1tb = New System.Windows.Forms.Label()
        Me.S1FStb = New System.Windows.Forms.Label()
        Me.S1O2tb = New System.Windows.Forms.Label()
        Me.S1O1tb = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.SIn11ID = New System.Windows.Forms.Label()
        Me.SI11Ptb = New System.Windows.Forms.Label()
        Me.SI11bt = New System.Windows.Forms.Button()
        Me.SI11Rbt = New System.Windows.Forms.Button()
        Me.SI11tb = New System.Windows.Forms.Label()
        Me.SI11Rtb = New System.Windows.Forms.Label()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.SIn12ID = New System.Windows.Forms.Label()
        Me.SI12Ptb = New System.Windows.Forms.Label()
        Me.SI12bt = New System.Windows.Forms.Button()
        Me.SI12Rbt = New System.Windows.Forms.Button()
        Me.SI12tb = New System.Windows.Forms.Label()
        Me.SI12Rtb = New System.Windows.Forms.Label()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.SIn13ID = New System.Windows.Forms.Label()
        Me.SI13Ptb = New System.Windows.Forms.Label()
        Me.SI13bt = New System.Windows.Forms.Button()
        Me.SI13Rbt = New System.Windows.Forms.Button()
        Me.SI13tb = New System.Windows.Forms.Label()
        Me.SI13Rtb = New System.Windows.Forms.Label()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.SIn14ID = New System.Windows.Forms.Label()
        Me.SI14Ptb = New System.Windows.Forms.Label()
        Me.SI14bt = New System.Windows.Forms.Button()
        Me.SI14Rbt = New System.Windows.Forms.Button()
        Me.SI14tb = New System.Windows.Forms.Label()
        Me.SI14Rtb = New System.Windows.Forms.Label()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.SIn15ID = New System.Windows.Forms.Label()
        Me.SI15Ptb = New System.Windows.Forms.Label()
        Me.SI15bt = New System.Windows.Forms.Button()
        Me.SI15Rbt = New System.Windows.Forms.Button()
        Me.SI15tb = New System.Windows.Forms.Label()
        Me.SI15Rtb = New System.Windows.Forms.Label()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.SIn16ID = New System.Windows.Forms.Label()
        Me.SI16Ptb = New System.Windows.Forms.Label()
        Me.SI16bt = New System.Windows.Forms.Button()
        Me.SI16Rbt = New System.Windows.Forms.Button()
        Me.SI16tb = New System.Windows.Forms.Label()
        Me.SI16Rtb = New System.Windows.Forms.Label()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.SIn10ID = New System.Windows.Forms.Label()
        Me.SI10Ptb = New System.Windows.Forms.Label()
        Me.SI10bt = New System.Windows.Forms.Button()
        Me.SI10Rbt = New System.Windows.Forms.Button()
        Me.SI10tb = New System.Windows.Forms.Label()
        Me.SI10Rtb = New System.Windows.Forms.Label()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.SIn9ID = New System.Windows.Forms.Label()
        Me.SI9Ptb = New System.Windows.Forms.Label()
        Me.SI9bt = New System.Windows.Forms.Button()
        Me.SI9Rbt = New System.Windows.Forms.Button()
        Me.SI9tb = New System.Windows.Forms.Label()
        Me.SI9Rtb = New System.Windows.Forms.Label()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.SIn8ID = New System.Windows.Forms.Label()
        Me.SI8Ptb = New System.Windows.Forms.Label()
        Me.SI8bt = New System.Windows.Forms.Button()
        Me.SI8Rbt = New System.Windows.Forms.Button()
        Me.SI8tb = New System.Windows.Forms.Label()
        Me.SI8Rtb = New System.Windows.Forms.Label()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.SIn7ID = New System.Windows.Forms.Label()
        Me.SI7Ptb = New System.Windows.Forms.Label()
        Me.SI7bt = New System.Windows.Forms.Button()
        Me.SI7Rbt = New System.Windows.Forms.Button()
        Me.SI7tb = New System.Windows.Forms.Label()
        Me.SI7Rtb = New System.Windows.Forms.Label()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.SIn6ID = New System.Windows.Forms.Label()
        Me.SI6Ptb = New System.Windows.Forms.Label()
        Me.SI6bt = New System.Windows.Forms.Button()
        Me.SI6Rbt = New System.Windows.Forms.Button()
        Me.SI6tb = New System.Windows.Forms.Label()
        Me.SI6Rtb = New System.Windows.Forms.Label()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.SIn5ID = New System.Windows.Forms.Label()
        Me.SI5Ptb = New System.Windows.Forms.Label()
        Me.SI5bt = New System.Windows.Forms.Button()
        Me.SI5Rbt = New System.Windows.Forms.Button()
        Me.SI5tb = New System.Windows.Forms.Label()
        Me.SI5Rtb = New System.Windows.Forms.Label()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.SIn4ID = New System.Windows.Forms.Label()
        Me.SI4Ptb = New System.Windows.Forms.Label()
        Me.SI4bt = New System.Windows.Forms.Button()
        Me.SI4Rbt = New System.Windows.Forms.Button()
        Me.SI4tb = New System.Windows.Forms.Label()
        Me.SI4Rtb = New System.Windows.Forms.Label()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.SIn3ID = New System.Windows.Forms.Label()
        Me.SI3Ptb = New System.Windows.Forms.Label()
        Me.SI3bt = New System.Windows.Forms.Button()
        Me.SI3Rbt = New System.Windows.Forms.Button()
        Me.SI3tb = New System.Windows.Forms.Label()
        Me.SI3Rtb = New System.Windows.Forms.Label()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.SIn2ID = New System.Windows.Forms.Label()
        Me.SI2Ptb = New System.Windows.Forms.Label()
        Me.SI2bt = New System.Windows.Forms.Button()
        Me.SI2Rbt = New System.Windows.Forms.Button()
        Me.SI2tb = New System.Windows.Forms.Label()
        Me.SI2Rtb = New System.Windows.Forms.Label()
        Me.S1pn = New System.Windows.Forms.Panel()
        Me.SIn1ID = New System.Windows.Forms.Label()
        Me.SI1Ptb = New System.Windows.Forms.Label()
        Me.SI1bt = New System.Windows.Forms.Button()
        Me.SI1Rbt = New System.Windows.Forms.Button()
        Me.SI1tb = New System.Windows.Forms.Label()
        Me.SI1Rtb = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Applycb = New System.Windows.Forms.Button()
        Me.Descriptiontb = New System.Windows.Forms.TextBox()
        Me.Savecb = New System.Windows.Forms.Button()
        Me.Loadcb = New System.Windows.Forms.Button()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.StatustbTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.pwm1520rb = New System.Windows.Forms.RadioButton()
        Me.pwm1500rb = New System.Windows.Forms.RadioButton()
        Me.InitBox = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DSM2048gb = New System.Windows.Forms.GroupBox()
        Me.SDSM2048cb = New System.Windows.Forms.CheckBox()
        Me.PDSM2048cb = New System.Windows.Forms.CheckBox()
        Me.ReadWriteConfigfr = New System.Windows.Forms.GroupBox()
        Me.ConfigAccesslb = New System.Windows.Forms.Label()
        Me.WriteConfigbtn = New System.Windows.Forms.Button()
        Me.ReadConfigBtn = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Statustb = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Primarygb.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.P1Opn.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.P2pn.SuspendLayout()
        Me.P1pn.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.PWMgb.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.PWM1Opn.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.pwm1pn.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Secondarygb.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.S1Opn.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.S1pn.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.InitBox.SuspendLayout()
        Me.DSM2048gb.SuspendLayout()
        Me.ReadWriteConfigfr.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.WindowToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(3192, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, SecOutIndex)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(89, 6)
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(92, PWMChannelIndex)
        Me.QuitToolStripMenuItem.Text = "Exit"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommsLinkToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(63, SecOutIndex)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'CommsLinkToolStripMenuItem
        '
        Me.CommsLinkToolStripMenuItem.Name = "CommsLinkToolStripMenuItem"
        Me.CommsLinkToolStripMenuItem.Size = New System.Drawing.Size(141, PWMChannelIndex)
        Me.CommsLinkToolStripMenuItem.Text = "Comms Link"
        '
        'Primarygb
        '
        Me.Primarygb.Controls.Add(Me.Label18)
        Me.Primarygb.Controls.Add(Me.Label13)
        Me.Primarygb.Controls.Add(Me.Label12)
        Me.Primarygb.Controls.Add(Me.Label11)
        Me.Primarygb.Controls.Add(Me.Label10)
        Me.Primarygb.Controls.Add(Me.Panel32)
        Me.Primarygb.Controls.Add(Me.Panel31)
        Me.Primarygb.Controls.Add(Me.Panel30)
        Me.Primarygb.Controls.Add(Me.Panel29)
        Me.Primarygb.Controls.Add(Me.Panel28)
        Me.Primarygb.Controls.Add(Me.Panel27)
        Me.Primarygb.Controls.Add(Me.Panel26)
        Me.Primarygb.Controls.Add(Me.Panel25)
        Me.Primarygb.Controls.Add(Me.Panel24)
        Me.Primarygb.Controls.Add(Me.Panel23)
        Me.Primarygb.Controls.Add(Me.Panel22)
        Me.Primarygb.Controls.Add(Me.Panel21)
        Me.Primarygb.Controls.Add(Me.Panel20)
        Me.Primarygb.Controls.Add(Me.Panel19)
        Me.Primarygb.Controls.Add(Me.Panel18)
        Me.Primarygb.Controls.Add(Me.P1Opn)
        Me.Primarygb.Controls.Add(Me.Panel16)
        Me.Primarygb.Controls.Add(Me.Panel15)
        Me.Primarygb.Controls.Add(Me.Panel14)
        Me.Primarygb.Controls.Add(Me.Panel13)
        Me.Primarygb.Controls.Add(Me.Panel12)
        Me.Primarygb.Controls.Add(Me.Panel11)
        Me.Primarygb.Controls.Add(Me.Panel10)
        Me.Primarygb.Controls.Add(Me.Panel9)
        Me.Primarygb.Controls.Add(Me.Panel8)
        Me.Primarygb.Controls.Add(Me.Panel5)
        Me.Primarygb.Controls.Add(Me.Panel4)
        Me.Primarygb.Controls.Add(Me.Panel7)
        Me.Primarygb.Controls.Add(Me.Panel6)
        Me.Primarygb.Controls.Add(Me.Panel3)
        Me.Primarygb.Controls.Add(Me.P2pn)
        Me.Primarygb.Controls.Add(Me.P1pn)
        Me.Primarygb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primarygb.ForeColor = System.Drawing.Color.Yellow
        Me.Primarygb.Location = New System.Drawing.Point(PrimInProcIndex, PWMOutIndex)
        Me.Primarygb.Name = "Primarygb"
        Me.Primarygb.Size = New System.Drawing.Size(896, 380)
        Me.Primarygb.TabIndex = 2
        Me.Primarygb.TabStop = False
        Me.Primarygb.Text = "Primary"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(838, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(FSInms4, PrimOutIndex)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Switch"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(736, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(FSInms4, PrimOutIndex)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Output"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(486, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(209, PrimOutIndex)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Output:   1st         2nd      Failsafe"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(266, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, PrimOutIndex)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Processed Input"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(74, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, PrimOutIndex)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Direct Input"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.PO16Swcb)
        Me.Panel32.Controls.Add(Me.PO16tb)
        Me.Panel32.Controls.Add(Me.P16FStb)
        Me.Panel32.Controls.Add(Me.P16O2tb)
        Me.Panel32.Controls.Add(Me.P16O1tb)
        Me.Panel32.Location = New System.Drawing.Point(518, 354)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel32.TabIndex = 32
        '
        'PO16Swcb
        '
        Me.PO16Swcb.AutoSize = True
        Me.PO16Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO16Swcb.Name = "PO16Swcb"
        Me.PO16Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO16Swcb.TabIndex = 39
        Me.PO16Swcb.UseVisualStyleBackColor = True
        '
        'PO16tb
        '
        Me.PO16tb.AutoSize = True
        Me.PO16tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO16tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO16tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO16tb.Location = New System.Drawing.Point(305, 0)
        Me.PO16tb.Name = "PO16tb"
        Me.PO16tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO16tb.TabIndex = 11
        Me.PO16tb.Text = "-100%"
        Me.PO16tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P16FStb
        '
        Me.P16FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P16FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P16FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P16FStb.ForeColor = System.Drawing.Color.White
        Me.P16FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P16FStb.Name = "P16FStb"
        Me.P16FStb.Size = New System.Drawing.Size(50, 16)
        Me.P16FStb.TabIndex = PrimInIndex
        Me.P16FStb.Text = "-100%"
        Me.P16FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P16O2tb
        '
        Me.P16O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P16O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P16O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P16O2tb.ForeColor = System.Drawing.Color.White
        Me.P16O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P16O2tb.Name = "P16O2tb"
        Me.P16O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P16O2tb.TabIndex = 9
        Me.P16O2tb.Text = "P:03-P"
        Me.P16O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P16O1tb
        '
        Me.P16O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P16O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P16O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P16O1tb.ForeColor = System.Drawing.Color.White
        Me.P16O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P16O1tb.Name = "P16O1tb"
        Me.P16O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P16O1tb.TabIndex = 8
        Me.P16O1tb.Text = "P:03-P"
        Me.P16O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.PO15Swcb)
        Me.Panel31.Controls.Add(Me.PO15tb)
        Me.Panel31.Controls.Add(Me.P15FStb)
        Me.Panel31.Controls.Add(Me.P15O2tb)
        Me.Panel31.Controls.Add(Me.P15O1tb)
        Me.Panel31.Location = New System.Drawing.Point(518, 333)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel31.TabIndex = 31
        '
        'PO15Swcb
        '
        Me.PO15Swcb.AutoSize = True
        Me.PO15Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO15Swcb.Name = "PO15Swcb"
        Me.PO15Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO15Swcb.TabIndex = 39
        Me.PO15Swcb.UseVisualStyleBackColor = True
        '
        'PO15tb
        '
        Me.PO15tb.AutoSize = True
        Me.PO15tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO15tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO15tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO15tb.Location = New System.Drawing.Point(305, 0)
        Me.PO15tb.Name = "PO15tb"
        Me.PO15tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO15tb.TabIndex = 11
        Me.PO15tb.Text = "-100%"
        Me.PO15tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P15FStb
        '
        Me.P15FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P15FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P15FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P15FStb.ForeColor = System.Drawing.Color.White
        Me.P15FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P15FStb.Name = "P15FStb"
        Me.P15FStb.Size = New System.Drawing.Size(50, 16)
        Me.P15FStb.TabIndex = PrimInIndex
        Me.P15FStb.Text = "-100%"
        Me.P15FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P15O2tb
        '
        Me.P15O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P15O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P15O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P15O2tb.ForeColor = System.Drawing.Color.White
        Me.P15O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P15O2tb.Name = "P15O2tb"
        Me.P15O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P15O2tb.TabIndex = 9
        Me.P15O2tb.Text = "P:03-P"
        Me.P15O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P15O1tb
        '
        Me.P15O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P15O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P15O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P15O1tb.ForeColor = System.Drawing.Color.White
        Me.P15O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P15O1tb.Name = "P15O1tb"
        Me.P15O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P15O1tb.TabIndex = 8
        Me.P15O1tb.Text = "P:03-P"
        Me.P15O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.PO14Swcb)
        Me.Panel30.Controls.Add(Me.PO14tb)
        Me.Panel30.Controls.Add(Me.P14FStb)
        Me.Panel30.Controls.Add(Me.P14O2tb)
        Me.Panel30.Controls.Add(Me.P14O1tb)
        Me.Panel30.Location = New System.Drawing.Point(518, 312)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel30.TabIndex = 30
        '
        'PO14Swcb
        '
        Me.PO14Swcb.AutoSize = True
        Me.PO14Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO14Swcb.Name = "PO14Swcb"
        Me.PO14Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO14Swcb.TabIndex = 39
        Me.PO14Swcb.UseVisualStyleBackColor = True
        '
        'PO14tb
        '
        Me.PO14tb.AutoSize = True
        Me.PO14tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO14tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO14tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO14tb.Location = New System.Drawing.Point(305, 0)
        Me.PO14tb.Name = "PO14tb"
        Me.PO14tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO14tb.TabIndex = 11
        Me.PO14tb.Text = "-100%"
        Me.PO14tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P14FStb
        '
        Me.P14FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P14FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P14FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P14FStb.ForeColor = System.Drawing.Color.White
        Me.P14FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P14FStb.Name = "P14FStb"
        Me.P14FStb.Size = New System.Drawing.Size(50, 16)
        Me.P14FStb.TabIndex = PrimInIndex
        Me.P14FStb.Text = "-100%"
        Me.P14FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P14O2tb
        '
        Me.P14O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P14O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P14O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P14O2tb.ForeColor = System.Drawing.Color.White
        Me.P14O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P14O2tb.Name = "P14O2tb"
        Me.P14O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P14O2tb.TabIndex = 9
        Me.InitializePrimaryOutputs()
        Me.InitializePrimaryInputs()
        Me.InitializePwmOptions()
        Me.InitializePwmChannels()
        Me.InitializeSecondaryOutputs()
        Me.InitializeSecondaryInputs()
        Me.InitializePresetsAndStatus()
    End Sub

End Class
