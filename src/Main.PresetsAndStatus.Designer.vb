Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePresetsAndStatus()
        Me.Panel76.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel76.TabIndex = 5
        '
        'SIn5ID
        '
        Me.SIn5ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn5ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn5ID.Name = "SIn5ID"
        Me.SIn5ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn5ID.TabIndex = 1
        Me.SIn5ID.Text = "5"
        Me.SIn5ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI5Ptb
        '
        Me.SI5Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI5Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI5Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI5Ptb.ForeColor = System.Drawing.Color.White
        Me.SI5Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI5Ptb.Name = "SI5Ptb"
        Me.SI5Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI5Ptb.TabIndex = 7
        Me.SI5Ptb.Text = "200"
        Me.SI5Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI5bt
        '
        Me.SI5bt.BackColor = System.Drawing.Color.Silver
        Me.SI5bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI5bt.Location = New System.Drawing.Point(468, 0)
        Me.SI5bt.Name = "SI5bt"
        Me.SI5bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI5bt.TabIndex = 6
        Me.SI5bt.UseVisualStyleBackColor = False
        '
        'SI5Rbt
        '
        Me.SI5Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI5Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI5Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI5Rbt.Name = "SI5Rbt"
        Me.SI5Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI5Rbt.TabIndex = 4
        Me.SI5Rbt.UseVisualStyleBackColor = False
        '
        'SI5tb
        '
        Me.SI5tb.AutoSize = True
        Me.SI5tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI5tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI5tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI5tb.Location = New System.Drawing.Point(395, 0)
        Me.SI5tb.Name = "SI5tb"
        Me.SI5tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI5tb.TabIndex = 3
        Me.SI5tb.Text = "-100%"
        Me.SI5tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI5Rtb
        '
        Me.SI5Rtb.AutoSize = True
        Me.SI5Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI5Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI5Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI5Rtb.Name = "SI5Rtb"
        Me.SI5Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI5Rtb.TabIndex = 2
        Me.SI5Rtb.Text = "-100%"
        Me.SI5Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.SIn4ID)
        Me.Panel77.Controls.Add(Me.SI4Ptb)
        Me.Panel77.Controls.Add(Me.SI4bt)
        Me.Panel77.Controls.Add(Me.SI4Rbt)
        Me.Panel77.Controls.Add(Me.SI4tb)
        Me.Panel77.Controls.Add(Me.SI4Rtb)
        Me.Panel77.Location = New System.Drawing.Point(6, 102)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel77.TabIndex = 4
        '
        'SIn4ID
        '
        Me.SIn4ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn4ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn4ID.Name = "SIn4ID"
        Me.SIn4ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn4ID.TabIndex = 1
        Me.SIn4ID.Text = "4"
        Me.SIn4ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI4Ptb
        '
        Me.SI4Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI4Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI4Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI4Ptb.ForeColor = System.Drawing.Color.White
        Me.SI4Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI4Ptb.Name = "SI4Ptb"
        Me.SI4Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI4Ptb.TabIndex = 7
        Me.SI4Ptb.Text = "200"
        Me.SI4Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI4bt
        '
        Me.SI4bt.BackColor = System.Drawing.Color.Silver
        Me.SI4bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI4bt.Location = New System.Drawing.Point(468, 0)
        Me.SI4bt.Name = "SI4bt"
        Me.SI4bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI4bt.TabIndex = 6
        Me.SI4bt.UseVisualStyleBackColor = False
        '
        'SI4Rbt
        '
        Me.SI4Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI4Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI4Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI4Rbt.Name = "SI4Rbt"
        Me.SI4Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI4Rbt.TabIndex = 4
        Me.SI4Rbt.UseVisualStyleBackColor = False
        '
        'SI4tb
        '
        Me.SI4tb.AutoSize = True
        Me.SI4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI4tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI4tb.Location = New System.Drawing.Point(395, 0)
        Me.SI4tb.Name = "SI4tb"
        Me.SI4tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI4tb.TabIndex = 3
        Me.SI4tb.Text = "-100%"
        Me.SI4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI4Rtb
        '
        Me.SI4Rtb.AutoSize = True
        Me.SI4Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI4Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI4Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI4Rtb.Name = "SI4Rtb"
        Me.SI4Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI4Rtb.TabIndex = 2
        Me.SI4Rtb.Text = "-100%"
        Me.SI4Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.SIn3ID)
        Me.Panel78.Controls.Add(Me.SI3Ptb)
        Me.Panel78.Controls.Add(Me.SI3bt)
        Me.Panel78.Controls.Add(Me.SI3Rbt)
        Me.Panel78.Controls.Add(Me.SI3tb)
        Me.Panel78.Controls.Add(Me.SI3Rtb)
        Me.Panel78.Location = New System.Drawing.Point(6, 81)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel78.TabIndex = 2
        '
        'SIn3ID
        '
        Me.SIn3ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn3ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn3ID.Name = "SIn3ID"
        Me.SIn3ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn3ID.TabIndex = 1
        Me.SIn3ID.Text = "3"
        Me.SIn3ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI3Ptb
        '
        Me.SI3Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI3Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI3Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI3Ptb.ForeColor = System.Drawing.Color.White
        Me.SI3Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI3Ptb.Name = "SI3Ptb"
        Me.SI3Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI3Ptb.TabIndex = 7
        Me.SI3Ptb.Text = "200"
        Me.SI3Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI3bt
        '
        Me.SI3bt.BackColor = System.Drawing.Color.Silver
        Me.SI3bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI3bt.Location = New System.Drawing.Point(468, 0)
        Me.SI3bt.Name = "SI3bt"
        Me.SI3bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI3bt.TabIndex = 6
        Me.SI3bt.UseVisualStyleBackColor = False
        '
        'SI3Rbt
        '
        Me.SI3Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI3Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI3Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI3Rbt.Name = "SI3Rbt"
        Me.SI3Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI3Rbt.TabIndex = 4
        Me.SI3Rbt.UseVisualStyleBackColor = False
        '
        'SI3tb
        '
        Me.SI3tb.AutoSize = True
        Me.SI3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI3tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI3tb.Location = New System.Drawing.Point(395, 0)
        Me.SI3tb.Name = "SI3tb"
        Me.SI3tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI3tb.TabIndex = 3
        Me.SI3tb.Text = "-100%"
        Me.SI3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI3Rtb
        '
        Me.SI3Rtb.AutoSize = True
        Me.SI3Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI3Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI3Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI3Rtb.Name = "SI3Rtb"
        Me.SI3Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI3Rtb.TabIndex = 2
        Me.SI3Rtb.Text = "-100%"
        Me.SI3Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.SIn2ID)
        Me.Panel79.Controls.Add(Me.SI2Ptb)
        Me.Panel79.Controls.Add(Me.SI2bt)
        Me.Panel79.Controls.Add(Me.SI2Rbt)
        Me.Panel79.Controls.Add(Me.SI2tb)
        Me.Panel79.Controls.Add(Me.SI2Rtb)
        Me.Panel79.Location = New System.Drawing.Point(6, 60)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel79.TabIndex = 1
        '
        'SIn2ID
        '
        Me.SIn2ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn2ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn2ID.Name = "SIn2ID"
        Me.SIn2ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn2ID.TabIndex = 1
        Me.SIn2ID.Text = "2"
        Me.SIn2ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI2Ptb
        '
        Me.SI2Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI2Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI2Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI2Ptb.ForeColor = System.Drawing.Color.White
        Me.SI2Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI2Ptb.Name = "SI2Ptb"
        Me.SI2Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI2Ptb.TabIndex = 7
        Me.SI2Ptb.Text = "200"
        Me.SI2Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI2bt
        '
        Me.SI2bt.BackColor = System.Drawing.Color.Silver
        Me.SI2bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI2bt.Location = New System.Drawing.Point(468, 0)
        Me.SI2bt.Name = "SI2bt"
        Me.SI2bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI2bt.TabIndex = 6
        Me.SI2bt.UseVisualStyleBackColor = False
        '
        'SI2Rbt
        '
        Me.SI2Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI2Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI2Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI2Rbt.Name = "SI2Rbt"
        Me.SI2Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI2Rbt.TabIndex = 4
        Me.SI2Rbt.UseVisualStyleBackColor = False
        '
        'SI2tb
        '
        Me.SI2tb.AutoSize = True
        Me.SI2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI2tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI2tb.Location = New System.Drawing.Point(395, 0)
        Me.SI2tb.Name = "SI2tb"
        Me.SI2tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI2tb.TabIndex = 3
        Me.SI2tb.Text = "-100%"
        Me.SI2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI2Rtb
        '
        Me.SI2Rtb.AutoSize = True
        Me.SI2Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI2Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI2Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI2Rtb.Name = "SI2Rtb"
        Me.SI2Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI2Rtb.TabIndex = 2
        Me.SI2Rtb.Text = "-100%"
        Me.SI2Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1pn
        '
        Me.S1pn.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.S1pn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1pn.Controls.Add(Me.SIn1ID)
        Me.S1pn.Controls.Add(Me.SI1Ptb)
        Me.S1pn.Controls.Add(Me.SI1bt)
        Me.S1pn.Controls.Add(Me.SI1Rbt)
        Me.S1pn.Controls.Add(Me.SI1tb)
        Me.S1pn.Controls.Add(Me.SI1Rtb)
        Me.S1pn.Location = New System.Drawing.Point(6, 39)
        Me.S1pn.Name = "S1pn"
        Me.S1pn.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.S1pn.TabIndex = 0
        '
        'SIn1ID
        '
        Me.SIn1ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn1ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn1ID.Name = "SIn1ID"
        Me.SIn1ID.Size = New System.Drawing.Size(24, SecOutIndex)
        Me.SIn1ID.TabIndex = 1
        Me.SIn1ID.Text = "1"
        Me.SIn1ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI1Ptb
        '
        Me.SI1Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI1Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI1Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI1Ptb.ForeColor = System.Drawing.Color.White
        Me.SI1Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI1Ptb.Name = "SI1Ptb"
        Me.SI1Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI1Ptb.TabIndex = 7
        Me.SI1Ptb.Text = "200"
        Me.SI1Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI1bt
        '
        Me.SI1bt.BackColor = System.Drawing.Color.Silver
        Me.SI1bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI1bt.Location = New System.Drawing.Point(468, 0)
        Me.SI1bt.Name = "SI1bt"
        Me.SI1bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI1bt.TabIndex = 6
        Me.SI1bt.UseVisualStyleBackColor = False
        '
        'SI1Rbt
        '
        Me.SI1Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI1Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI1Rbt.ForeColor = System.Drawing.Color.Yellow
        Me.SI1Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI1Rbt.Name = "SI1Rbt"
        Me.SI1Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI1Rbt.TabIndex = 4
        Me.SI1Rbt.UseVisualStyleBackColor = False
        '
        'SI1tb
        '
        Me.SI1tb.AutoSize = True
        Me.SI1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI1tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI1tb.Location = New System.Drawing.Point(395, 0)
        Me.SI1tb.Name = "SI1tb"
        Me.SI1tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI1tb.TabIndex = 3
        Me.SI1tb.Text = "-100%"
        Me.SI1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI1Rtb
        '
        Me.SI1Rtb.AutoSize = True
        Me.SI1Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI1Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI1Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI1Rtb.Name = "SI1Rtb"
        Me.SI1Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI1Rtb.TabIndex = 2
        Me.SI1Rtb.Text = "-100%"
        Me.SI1Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Applycb)
        Me.GroupBox8.Controls.Add(Me.Descriptiontb)
        Me.GroupBox8.Controls.Add(Me.Savecb)
        Me.GroupBox8.Controls.Add(Me.Loadcb)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox8.Location = New System.Drawing.Point(1099, 98)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(329, 304)
        Me.GroupBox8.TabIndex = PrimInIndex
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Config Load/Save"
        '
        'Applycb
        '
        Me.Applycb.BackColor = System.Drawing.Color.DimGray
        Me.Applycb.ForeColor = System.Drawing.Color.White
        Me.Applycb.Location = New System.Drawing.Point(Switchms4, 16)
        Me.Applycb.Name = "Applycb"
        Me.Applycb.Size = New System.Drawing.Size(60, 24)
        Me.Applycb.TabIndex = 15
        Me.Applycb.Text = "Apply"
        Me.Applycb.UseVisualStyleBackColor = False
        '
        'Descriptiontb
        '
        Me.Descriptiontb.BackColor = System.Drawing.Color.DimGray
        Me.Descriptiontb.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descriptiontb.ForeColor = System.Drawing.Color.White
        Me.Descriptiontb.Location = New System.Drawing.Point(6, 46)
        Me.Descriptiontb.Multiline = True
        Me.Descriptiontb.Name = "Descriptiontb"
        Me.Descriptiontb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descriptiontb.Size = New System.Drawing.Size(317, 250)
        Me.Descriptiontb.TabIndex = SecInIndex
        '
        'Savecb
        '
        Me.Savecb.BackColor = System.Drawing.Color.DimGray
        Me.Savecb.ForeColor = System.Drawing.Color.White
        Me.Savecb.Location = New System.Drawing.Point(137, 16)
        Me.Savecb.Name = "Savecb"
        Me.Savecb.Size = New System.Drawing.Size(60, 24)
        Me.Savecb.TabIndex = 13
        Me.Savecb.Text = "Save"
        Me.Savecb.UseVisualStyleBackColor = False
        '
        'Loadcb
        '
        Me.Loadcb.BackColor = System.Drawing.Color.DimGray
        Me.Loadcb.ForeColor = System.Drawing.Color.White
        Me.Loadcb.Location = New System.Drawing.Point(PWMInIndex, 16)
        Me.Loadcb.Name = "Loadcb"
        Me.Loadcb.Size = New System.Drawing.Size(60, 24)
        Me.Loadcb.TabIndex = PrimInProcIndex
        Me.Loadcb.Text = "Load"
        Me.Loadcb.UseVisualStyleBackColor = False
        '
        'OpenFile
        '
        Me.OpenFile.DefaultExt = "csm"
        Me.OpenFile.Filter = "Signal Master file|*.csm|All files|*.*"
        '
        'SaveFile
        '
        Me.SaveFile.DefaultExt = "csm"
        Me.SaveFile.Filter = "Signal Master file|*.csm|All files|*.*"
        Me.SaveFile.Title = "Save file"
        '
        'StatustbTimer
        '
        Me.StatustbTimer.Interval = 4000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.pwm1520rb)
        Me.GroupBox4.Controls.Add(Me.pwm1500rb)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(1094, 419)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(SecOut2ms4, 54)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PWM Null"
        '
        'pwm1520rb
        '
        Me.pwm1520rb.AutoSize = True
        Me.pwm1520rb.Checked = True
        Me.pwm1520rb.Location = New System.Drawing.Point(5, 32)
        Me.pwm1520rb.Name = "pwm1520rb"
        Me.pwm1520rb.Size = New System.Drawing.Size(62, 17)
        Me.pwm1520rb.TabIndex = 1
        Me.pwm1520rb.TabStop = True
        Me.pwm1520rb.Text = "1520uS"
        Me.pwm1520rb.UseVisualStyleBackColor = True
        '
        'pwm1500rb
        '
        Me.pwm1500rb.AutoSize = True
        Me.pwm1500rb.Location = New System.Drawing.Point(5, 15)
        Me.pwm1500rb.Name = "pwm1500rb"
        Me.pwm1500rb.Size = New System.Drawing.Size(62, 17)
        Me.pwm1500rb.TabIndex = 0
        Me.pwm1500rb.Text = "1500uS"
        Me.pwm1500rb.UseVisualStyleBackColor = True
        '
        'InitBox
        '
        Me.InitBox.Controls.Add(Me.Label25)
        Me.InitBox.ForeColor = System.Drawing.Color.Yellow
        Me.InitBox.Location = New System.Drawing.Point(1764, 127)
        Me.InitBox.Name = "InitBox"
        Me.InitBox.Size = New System.Drawing.Size(1428, 642)
        Me.InitBox.TabIndex = 47
        Me.InitBox.TabStop = False
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label25.Font = New System.Drawing.Font("Verdana", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(308, 175)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(760, 264)
        Me.Label25.TabIndex = PrimInProcIndex
        Me.Label25.Text = "ELVEBEX RC Signal Master"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Visible = False
        '
        'DSM2048gb
        '
        Me.DSM2048gb.Controls.Add(Me.SDSM2048cb)
        Me.DSM2048gb.Controls.Add(Me.PDSM2048cb)
        Me.DSM2048gb.ForeColor = System.Drawing.Color.Yellow
        Me.DSM2048gb.Location = New System.Drawing.Point(1102, 28)
        Me.DSM2048gb.Name = "DSM2048gb"
        Me.DSM2048gb.Size = New System.Drawing.Size(89, 61)
        Me.DSM2048gb.TabIndex = 53
        Me.DSM2048gb.TabStop = False
        Me.DSM2048gb.Text = "DSM 2048"
        '
        'SDSM2048cb
        '
        Me.SDSM2048cb.AutoSize = True
        Me.SDSM2048cb.Location = New System.Drawing.Point(6, EESecOPMapOffs)
        Me.SDSM2048cb.Name = "SDSM2048cb"
        Me.SDSM2048cb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SDSM2048cb.Size = New System.Drawing.Size(77, 17)
        Me.SDSM2048cb.TabIndex = PrimInProcIndex
        Me.SDSM2048cb.Text = "Secondary"
        Me.SDSM2048cb.UseVisualStyleBackColor = True
        '
        'PDSM2048cb
        '
        Me.PDSM2048cb.AutoSize = True
        Me.PDSM2048cb.Location = New System.Drawing.Point(PWMInIndex, PrimOutIndex)
        Me.PDSM2048cb.Name = "PDSM2048cb"
        Me.PDSM2048cb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PDSM2048cb.Size = New System.Drawing.Size(60, 17)
        Me.PDSM2048cb.TabIndex = 11
        Me.PDSM2048cb.Text = "Primary"
        Me.PDSM2048cb.UseVisualStyleBackColor = True
        '
        'ReadWriteConfigfr
        '
        Me.ReadWriteConfigfr.Controls.Add(Me.ConfigAccesslb)
        Me.ReadWriteConfigfr.Controls.Add(Me.WriteConfigbtn)
        Me.ReadWriteConfigfr.Controls.Add(Me.ReadConfigBtn)
        Me.ReadWriteConfigfr.ForeColor = System.Drawing.Color.Yellow
        Me.ReadWriteConfigfr.Location = New System.Drawing.Point(931, 329)
        Me.ReadWriteConfigfr.Name = "ReadWriteConfigfr"
        Me.ReadWriteConfigfr.Size = New System.Drawing.Size(144, 68)
        Me.ReadWriteConfigfr.TabIndex = 51
        Me.ReadWriteConfigfr.TabStop = False
        Me.ReadWriteConfigfr.Text = "Module Configuration"
        '
        'ConfigAccesslb
        '
        Me.ConfigAccesslb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfigAccesslb.ForeColor = System.Drawing.Color.Yellow
        Me.ConfigAccesslb.Location = New System.Drawing.Point(PrimInProcIndex, 44)
        Me.ConfigAccesslb.Name = "ConfigAccesslb"
        Me.ConfigAccesslb.Size = New System.Drawing.Size(EESecFailsafeOffs, 15)
        Me.ConfigAccesslb.TabIndex = 3
        Me.ConfigAccesslb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WriteConfigbtn
        '
        Me.WriteConfigbtn.BackColor = System.Drawing.Color.DimGray
        Me.WriteConfigbtn.ForeColor = System.Drawing.Color.White
        Me.WriteConfigbtn.Location = New System.Drawing.Point(EEPrimParamOffs, 16)
        Me.WriteConfigbtn.Name = "WriteConfigbtn"
        Me.WriteConfigbtn.Size = New System.Drawing.Size(60, 24)
        Me.WriteConfigbtn.TabIndex = 1
        Me.WriteConfigbtn.Text = "Write"
        Me.WriteConfigbtn.UseVisualStyleBackColor = False
        '
        'ReadConfigBtn
        '
        Me.ReadConfigBtn.BackColor = System.Drawing.Color.DimGray
        Me.ReadConfigBtn.ForeColor = System.Drawing.Color.White
        Me.ReadConfigBtn.Location = New System.Drawing.Point(8, 16)
        Me.ReadConfigBtn.Name = "ReadConfigBtn"
        Me.ReadConfigBtn.Size = New System.Drawing.Size(60, 24)
        Me.ReadConfigBtn.TabIndex = 0
        Me.ReadConfigBtn.Text = "Read"
        Me.ReadConfigBtn.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Statustb)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(918, 408)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(EESecSwEnablesOffs, 65)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Status"
        '
        'Statustb
        '
        Me.Statustb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Statustb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Statustb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statustb.ForeColor = System.Drawing.Color.White
        Me.Statustb.Location = New System.Drawing.Point(6, 16)
        Me.Statustb.Name = "Statustb"
        Me.Statustb.Size = New System.Drawing.Size(158, 46)
        Me.Statustb.TabIndex = 11
        Me.Statustb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(86, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 15)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "25Hz 200Hz"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1444, 803)
        Me.Controls.Add(Me.DSM2048gb)
        Me.Controls.Add(Me.ReadWriteConfigfr)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Secondarygb)
        Me.Controls.Add(Me.InitBox)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.PWMgb)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Primarygb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "ELVEBEX Signal Master"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Primarygb.ResumeLayout(False)
        Me.Primarygb.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.P1Opn.ResumeLayout(False)
        Me.P1Opn.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.P2pn.ResumeLayout(False)
        Me.P2pn.PerformLayout()
        Me.P1pn.ResumeLayout(False)
        Me.P1pn.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.PWMgb.ResumeLayout(False)
        Me.PWMgb.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.PWM1Opn.ResumeLayout(False)
        Me.PWM1Opn.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.pwm1pn.ResumeLayout(False)
        Me.pwm1pn.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Secondarygb.ResumeLayout(False)
        Me.Secondarygb.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.S1Opn.ResumeLayout(False)
        Me.S1Opn.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.S1pn.ResumeLayout(False)
        Me.S1pn.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.InitBox.ResumeLayout(False)
        Me.DSM2048gb.ResumeLayout(False)
        Me.DSM2048gb.PerformLayout()
        Me.ReadWriteConfigfr.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
