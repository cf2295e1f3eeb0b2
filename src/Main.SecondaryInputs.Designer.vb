Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSecondaryInputs()
        '
        'SO2tb
        '
        Me.SO2tb.AutoSize = True
        Me.SO2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO2tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO2tb.Location = New System.Drawing.Point(305, 0)
        Me.SO2tb.Name = "SO2tb"
        Me.SO2tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO2tb.TabIndex = 11
        Me.SO2tb.Text = "-100%"
        Me.SO2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2FStb
        '
        Me.S2FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S2FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2FStb.ForeColor = System.Drawing.Color.White
        Me.S2FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S2FStb.Name = "S2FStb"
        Me.S2FStb.Size = New System.Drawing.Size(50, 16)
        Me.S2FStb.TabIndex = PrimInIndex
        Me.S2FStb.Text = "-100%"
        Me.S2FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2O2tb
        '
        Me.S2O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S2O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2O2tb.ForeColor = System.Drawing.Color.White
        Me.S2O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S2O2tb.Name = "S2O2tb"
        Me.S2O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S2O2tb.TabIndex = 9
        Me.S2O2tb.Text = "P:03-P"
        Me.S2O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2O1tb
        '
        Me.S2O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S2O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2O1tb.ForeColor = System.Drawing.Color.White
        Me.S2O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S2O1tb.Name = "S2O1tb"
        Me.S2O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S2O1tb.TabIndex = 8
        Me.S2O1tb.Text = "P:03-P"
        Me.S2O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1Opn
        '
        Me.S1Opn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1Opn.Controls.Add(Me.SO1Swcb)
        Me.S1Opn.Controls.Add(Me.SO1tb)
        Me.S1Opn.Controls.Add(Me.S1FStb)
        Me.S1Opn.Controls.Add(Me.S1O2tb)
        Me.S1Opn.Controls.Add(Me.S1O1tb)
        Me.S1Opn.Location = New System.Drawing.Point(518, 39)
        Me.S1Opn.Name = "S1Opn"
        Me.S1Opn.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.S1Opn.TabIndex = 17
        '
        'SO1Swcb
        '
        Me.SO1Swcb.AutoSize = True
        Me.SO1Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO1Swcb.Name = "SO1Swcb"
        Me.SO1Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO1Swcb.TabIndex = 38
        Me.SO1Swcb.UseVisualStyleBackColor = True
        '
        'SO1tb
        '
        Me.SO1tb.AutoSize = True
        Me.SO1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO1tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO1tb.Location = New System.Drawing.Point(305, 0)
        Me.SO1tb.Name = "SO1tb"
        Me.SO1tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO1tb.TabIndex = 11
        Me.SO1tb.Text = "-100%"
        Me.SO1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1FStb
        '
        Me.S1FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S1FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1FStb.ForeColor = System.Drawing.Color.White
        Me.S1FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S1FStb.Name = "S1FStb"
        Me.S1FStb.Size = New System.Drawing.Size(50, 16)
        Me.S1FStb.TabIndex = PrimInIndex
        Me.S1FStb.Text = "-100%"
        Me.S1FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1O2tb
        '
        Me.S1O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S1O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1O2tb.ForeColor = System.Drawing.Color.White
        Me.S1O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S1O2tb.Name = "S1O2tb"
        Me.S1O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S1O2tb.TabIndex = 9
        Me.S1O2tb.Text = "P:03-P"
        Me.S1O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1O1tb
        '
        Me.S1O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S1O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1O1tb.ForeColor = System.Drawing.Color.White
        Me.S1O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S1O1tb.Name = "S1O1tb"
        Me.S1O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S1O1tb.TabIndex = 8
        Me.S1O1tb.Text = "P:03-P"
        Me.S1O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.SIn11ID)
        Me.Panel61.Controls.Add(Me.SI11Ptb)
        Me.Panel61.Controls.Add(Me.SI11bt)
        Me.Panel61.Controls.Add(Me.SI11Rbt)
        Me.Panel61.Controls.Add(Me.SI11tb)
        Me.Panel61.Controls.Add(Me.SI11Rtb)
        Me.Panel61.Location = New System.Drawing.Point(6, 249)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel61.TabIndex = 16
        '
        'SIn11ID
        '
        Me.SIn11ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn11ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn11ID.Name = "SIn11ID"
        Me.SIn11ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn11ID.TabIndex = 1
        Me.SIn11ID.Text = "11"
        Me.SIn11ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI11Ptb
        '
        Me.SI11Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI11Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI11Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI11Ptb.ForeColor = System.Drawing.Color.White
        Me.SI11Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI11Ptb.Name = "SI11Ptb"
        Me.SI11Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI11Ptb.TabIndex = 7
        Me.SI11Ptb.Text = "200"
        Me.SI11Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI11bt
        '
        Me.SI11bt.BackColor = System.Drawing.Color.Silver
        Me.SI11bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI11bt.Location = New System.Drawing.Point(468, 0)
        Me.SI11bt.Name = "SI11bt"
        Me.SI11bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI11bt.TabIndex = 6
        Me.SI11bt.UseVisualStyleBackColor = False
        '
        'SI11Rbt
        '
        Me.SI11Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI11Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI11Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI11Rbt.Name = "SI11Rbt"
        Me.SI11Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI11Rbt.TabIndex = 4
        Me.SI11Rbt.UseVisualStyleBackColor = False
        '
        'SI11tb
        '
        Me.SI11tb.AutoSize = True
        Me.SI11tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI11tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI11tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI11tb.Location = New System.Drawing.Point(395, 0)
        Me.SI11tb.Name = "SI11tb"
        Me.SI11tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI11tb.TabIndex = 3
        Me.SI11tb.Text = "-100%"
        Me.SI11tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI11Rtb
        '
        Me.SI11Rtb.AutoSize = True
        Me.SI11Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI11Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI11Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI11Rtb.Name = "SI11Rtb"
        Me.SI11Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI11Rtb.TabIndex = 2
        Me.SI11Rtb.Text = "-100%"
        Me.SI11Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.SIn12ID)
        Me.Panel62.Controls.Add(Me.SI12Ptb)
        Me.Panel62.Controls.Add(Me.SI12bt)
        Me.Panel62.Controls.Add(Me.SI12Rbt)
        Me.Panel62.Controls.Add(Me.SI12tb)
        Me.Panel62.Controls.Add(Me.SI12Rtb)
        Me.Panel62.Location = New System.Drawing.Point(6, 270)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel62.TabIndex = 15
        '
        'SIn12ID
        '
        Me.SIn12ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn12ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn12ID.Name = "SIn12ID"
        Me.SIn12ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn12ID.TabIndex = 1
        Me.SIn12ID.Text = "12"
        Me.SIn12ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI12Ptb
        '
        Me.SI12Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI12Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI12Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI12Ptb.ForeColor = System.Drawing.Color.White
        Me.SI12Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI12Ptb.Name = "SI12Ptb"
        Me.SI12Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI12Ptb.TabIndex = 7
        Me.SI12Ptb.Text = "200"
        Me.SI12Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI12bt
        '
        Me.SI12bt.BackColor = System.Drawing.Color.Silver
        Me.SI12bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI12bt.Location = New System.Drawing.Point(468, 0)
        Me.SI12bt.Name = "SI12bt"
        Me.SI12bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI12bt.TabIndex = 6
        Me.SI12bt.UseVisualStyleBackColor = False
        '
        'SI12Rbt
        '
        Me.SI12Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI12Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI12Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI12Rbt.Name = "SI12Rbt"
        Me.SI12Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI12Rbt.TabIndex = 4
        Me.SI12Rbt.UseVisualStyleBackColor = False
        '
        'SI12tb
        '
        Me.SI12tb.AutoSize = True
        Me.SI12tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI12tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI12tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI12tb.Location = New System.Drawing.Point(395, 0)
        Me.SI12tb.Name = "SI12tb"
        Me.SI12tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI12tb.TabIndex = 3
        Me.SI12tb.Text = "-100%"
        Me.SI12tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI12Rtb
        '
        Me.SI12Rtb.AutoSize = True
        Me.SI12Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI12Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI12Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI12Rtb.Name = "SI12Rtb"
        Me.SI12Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI12Rtb.TabIndex = 2
        Me.SI12Rtb.Text = "-100%"
        Me.SI12Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.SIn13ID)
        Me.Panel63.Controls.Add(Me.SI13Ptb)
        Me.Panel63.Controls.Add(Me.SI13bt)
        Me.Panel63.Controls.Add(Me.SI13Rbt)
        Me.Panel63.Controls.Add(Me.SI13tb)
        Me.Panel63.Controls.Add(Me.SI13Rtb)
        Me.Panel63.Location = New System.Drawing.Point(6, 291)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel63.TabIndex = SecInIndex
        '
        'SIn13ID
        '
        Me.SIn13ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn13ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn13ID.Name = "SIn13ID"
        Me.SIn13ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn13ID.TabIndex = 1
        Me.SIn13ID.Text = "13"
        Me.SIn13ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI13Ptb
        '
        Me.SI13Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI13Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI13Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI13Ptb.ForeColor = System.Drawing.Color.White
        Me.SI13Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI13Ptb.Name = "SI13Ptb"
        Me.SI13Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI13Ptb.TabIndex = 7
        Me.SI13Ptb.Text = "200"
        Me.SI13Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI13bt
        '
        Me.SI13bt.BackColor = System.Drawing.Color.Silver
        Me.SI13bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI13bt.Location = New System.Drawing.Point(468, 0)
        Me.SI13bt.Name = "SI13bt"
        Me.SI13bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI13bt.TabIndex = 6
        Me.SI13bt.UseVisualStyleBackColor = False
        '
        'SI13Rbt
        '
        Me.SI13Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI13Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI13Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI13Rbt.Name = "SI13Rbt"
        Me.SI13Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI13Rbt.TabIndex = 4
        Me.SI13Rbt.UseVisualStyleBackColor = False
        '
        'SI13tb
        '
        Me.SI13tb.AutoSize = True
        Me.SI13tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI13tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI13tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI13tb.Location = New System.Drawing.Point(395, 0)
        Me.SI13tb.Name = "SI13tb"
        Me.SI13tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI13tb.TabIndex = 3
        Me.SI13tb.Text = "-100%"
        Me.SI13tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI13Rtb
        '
        Me.SI13Rtb.AutoSize = True
        Me.SI13Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI13Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI13Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI13Rtb.Name = "SI13Rtb"
        Me.SI13Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI13Rtb.TabIndex = 2
        Me.SI13Rtb.Text = "-100%"
        Me.SI13Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.SIn14ID)
        Me.Panel64.Controls.Add(Me.SI14Ptb)
        Me.Panel64.Controls.Add(Me.SI14bt)
        Me.Panel64.Controls.Add(Me.SI14Rbt)
        Me.Panel64.Controls.Add(Me.SI14tb)
        Me.Panel64.Controls.Add(Me.SI14Rtb)
        Me.Panel64.Location = New System.Drawing.Point(6, 312)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel64.TabIndex = 13
        '
        'SIn14ID
        '
        Me.SIn14ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn14ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn14ID.Name = "SIn14ID"
        Me.SIn14ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn14ID.TabIndex = 1
        Me.SIn14ID.Text = "14"
        Me.SIn14ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI14Ptb
        '
        Me.SI14Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI14Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI14Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI14Ptb.ForeColor = System.Drawing.Color.White
        Me.SI14Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI14Ptb.Name = "SI14Ptb"
        Me.SI14Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI14Ptb.TabIndex = 7
        Me.SI14Ptb.Text = "200"
        Me.SI14Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI14bt
        '
        Me.SI14bt.BackColor = System.Drawing.Color.Silver
        Me.SI14bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI14bt.Location = New System.Drawing.Point(468, 0)
        Me.SI14bt.Name = "SI14bt"
        Me.SI14bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI14bt.TabIndex = 6
        Me.SI14bt.UseVisualStyleBackColor = False
        '
        'SI14Rbt
        '
        Me.SI14Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI14Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI14Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI14Rbt.Name = "SI14Rbt"
        Me.SI14Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI14Rbt.TabIndex = 4
        Me.SI14Rbt.UseVisualStyleBackColor = False
        '
        'SI14tb
        '
        Me.SI14tb.AutoSize = True
        Me.SI14tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI14tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI14tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI14tb.Location = New System.Drawing.Point(395, 0)
        Me.SI14tb.Name = "SI14tb"
        Me.SI14tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI14tb.TabIndex = 3
        Me.SI14tb.Text = "-100%"
        Me.SI14tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI14Rtb
        '
        Me.SI14Rtb.AutoSize = True
        Me.SI14Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI14Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI14Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI14Rtb.Name = "SI14Rtb"
        Me.SI14Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI14Rtb.TabIndex = 2
        Me.SI14Rtb.Text = "-100%"
        Me.SI14Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.SIn15ID)
        Me.Panel65.Controls.Add(Me.SI15Ptb)
        Me.Panel65.Controls.Add(Me.SI15bt)
        Me.Panel65.Controls.Add(Me.SI15Rbt)
        Me.Panel65.Controls.Add(Me.SI15tb)
        Me.Panel65.Controls.Add(Me.SI15Rtb)
        Me.Panel65.Location = New System.Drawing.Point(6, 333)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel65.TabIndex = PrimInProcIndex
        '
        'SIn15ID
        '
        Me.SIn15ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn15ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn15ID.Name = "SIn15ID"
        Me.SIn15ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn15ID.TabIndex = 1
        Me.SIn15ID.Text = "15"
        Me.SIn15ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI15Ptb
        '
        Me.SI15Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI15Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI15Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI15Ptb.ForeColor = System.Drawing.Color.White
        Me.SI15Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI15Ptb.Name = "SI15Ptb"
        Me.SI15Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI15Ptb.TabIndex = 7
        Me.SI15Ptb.Text = "200"
        Me.SI15Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI15bt
        '
        Me.SI15bt.BackColor = System.Drawing.Color.Silver
        Me.SI15bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI15bt.Location = New System.Drawing.Point(468, 0)
        Me.SI15bt.Name = "SI15bt"
        Me.SI15bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI15bt.TabIndex = 6
        Me.SI15bt.UseVisualStyleBackColor = False
        '
        'SI15Rbt
        '
        Me.SI15Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI15Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI15Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI15Rbt.Name = "SI15Rbt"
        Me.SI15Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI15Rbt.TabIndex = 4
        Me.SI15Rbt.UseVisualStyleBackColor = False
        '
        'SI15tb
        '
        Me.SI15tb.AutoSize = True
        Me.SI15tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI15tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI15tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI15tb.Location = New System.Drawing.Point(395, 0)
        Me.SI15tb.Name = "SI15tb"
        Me.SI15tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI15tb.TabIndex = 3
        Me.SI15tb.Text = "-100%"
        Me.SI15tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI15Rtb
        '
        Me.SI15Rtb.AutoSize = True
        Me.SI15Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI15Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI15Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI15Rtb.Name = "SI15Rtb"
        Me.SI15Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI15Rtb.TabIndex = 2
        Me.SI15Rtb.Text = "-100%"
        Me.SI15Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.SIn16ID)
        Me.Panel66.Controls.Add(Me.SI16Ptb)
        Me.Panel66.Controls.Add(Me.SI16bt)
        Me.Panel66.Controls.Add(Me.SI16Rbt)
        Me.Panel66.Controls.Add(Me.SI16tb)
        Me.Panel66.Controls.Add(Me.SI16Rtb)
        Me.Panel66.Location = New System.Drawing.Point(6, 355)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel66.TabIndex = 11
        '
        'SIn16ID
        '
        Me.SIn16ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn16ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn16ID.Name = "SIn16ID"
        Me.SIn16ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn16ID.TabIndex = 1
        Me.SIn16ID.Text = "16"
        Me.SIn16ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI16Ptb
        '
        Me.SI16Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI16Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI16Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI16Ptb.ForeColor = System.Drawing.Color.White
        Me.SI16Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI16Ptb.Name = "SI16Ptb"
        Me.SI16Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI16Ptb.TabIndex = 7
        Me.SI16Ptb.Text = "200"
        Me.SI16Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI16bt
        '
        Me.SI16bt.BackColor = System.Drawing.Color.Silver
        Me.SI16bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI16bt.Location = New System.Drawing.Point(468, 0)
        Me.SI16bt.Name = "SI16bt"
        Me.SI16bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI16bt.TabIndex = 6
        Me.SI16bt.UseVisualStyleBackColor = False
        '
        'SI16Rbt
        '
        Me.SI16Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI16Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI16Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI16Rbt.Name = "SI16Rbt"
        Me.SI16Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI16Rbt.TabIndex = 4
        Me.SI16Rbt.UseVisualStyleBackColor = False
        '
        'SI16tb
        '
        Me.SI16tb.AutoSize = True
        Me.SI16tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI16tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI16tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI16tb.Location = New System.Drawing.Point(395, 0)
        Me.SI16tb.Name = "SI16tb"
        Me.SI16tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI16tb.TabIndex = 3
        Me.SI16tb.Text = "-100%"
        Me.SI16tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI16Rtb
        '
        Me.SI16Rtb.AutoSize = True
        Me.SI16Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI16Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI16Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI16Rtb.Name = "SI16Rtb"
        Me.SI16Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI16Rtb.TabIndex = 2
        Me.SI16Rtb.Text = "-100%"
        Me.SI16Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.SIn10ID)
        Me.Panel71.Controls.Add(Me.SI10Ptb)
        Me.Panel71.Controls.Add(Me.SI10bt)
        Me.Panel71.Controls.Add(Me.SI10Rbt)
        Me.Panel71.Controls.Add(Me.SI10tb)
        Me.Panel71.Controls.Add(Me.SI10Rtb)
        Me.Panel71.Location = New System.Drawing.Point(6, 228)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel71.TabIndex = PrimInIndex
        '
        'SIn10ID
        '
        Me.SIn10ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn10ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn10ID.Name = "SIn10ID"
        Me.SIn10ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn10ID.TabIndex = 1
        Me.SIn10ID.Text = "10"
        Me.SIn10ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI10Ptb
        '
        Me.SI10Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI10Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI10Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI10Ptb.ForeColor = System.Drawing.Color.White
        Me.SI10Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI10Ptb.Name = "SI10Ptb"
        Me.SI10Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI10Ptb.TabIndex = 7
        Me.SI10Ptb.Text = "200"
        Me.SI10Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI10bt
        '
        Me.SI10bt.BackColor = System.Drawing.Color.Silver
        Me.SI10bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI10bt.Location = New System.Drawing.Point(468, 0)
        Me.SI10bt.Name = "SI10bt"
        Me.SI10bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI10bt.TabIndex = 6
        Me.SI10bt.UseVisualStyleBackColor = False
        '
        'SI10Rbt
        '
        Me.SI10Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI10Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI10Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI10Rbt.Name = "SI10Rbt"
        Me.SI10Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI10Rbt.TabIndex = 4
        Me.SI10Rbt.UseVisualStyleBackColor = False
        '
        'SI10tb
        '
        Me.SI10tb.AutoSize = True
        Me.SI10tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI10tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI10tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI10tb.Location = New System.Drawing.Point(395, 0)
        Me.SI10tb.Name = "SI10tb"
        Me.SI10tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI10tb.TabIndex = 3
        Me.SI10tb.Text = "-100%"
        Me.SI10tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI10Rtb
        '
        Me.SI10Rtb.AutoSize = True
        Me.SI10Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI10Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI10Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI10Rtb.Name = "SI10Rtb"
        Me.SI10Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI10Rtb.TabIndex = 2
        Me.SI10Rtb.Text = "-100%"
        Me.SI10Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.SIn9ID)
        Me.Panel72.Controls.Add(Me.SI9Ptb)
        Me.Panel72.Controls.Add(Me.SI9bt)
        Me.Panel72.Controls.Add(Me.SI9Rbt)
        Me.Panel72.Controls.Add(Me.SI9tb)
        Me.Panel72.Controls.Add(Me.SI9Rtb)
        Me.Panel72.Location = New System.Drawing.Point(6, 207)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel72.TabIndex = 9
        '
        'SIn9ID
        '
        Me.SIn9ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn9ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn9ID.Name = "SIn9ID"
        Me.SIn9ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn9ID.TabIndex = 1
        Me.SIn9ID.Text = "9"
        Me.SIn9ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI9Ptb
        '
        Me.SI9Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI9Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI9Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI9Ptb.ForeColor = System.Drawing.Color.White
        Me.SI9Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI9Ptb.Name = "SI9Ptb"
        Me.SI9Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI9Ptb.TabIndex = 7
        Me.SI9Ptb.Text = "200"
        Me.SI9Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI9bt
        '
        Me.SI9bt.BackColor = System.Drawing.Color.Silver
        Me.SI9bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI9bt.Location = New System.Drawing.Point(468, 0)
        Me.SI9bt.Name = "SI9bt"
        Me.SI9bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI9bt.TabIndex = 6
        Me.SI9bt.UseVisualStyleBackColor = False
        '
        'SI9Rbt
        '
        Me.SI9Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI9Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI9Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI9Rbt.Name = "SI9Rbt"
        Me.SI9Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI9Rbt.TabIndex = 4
        Me.SI9Rbt.UseVisualStyleBackColor = False
        '
        'SI9tb
        '
        Me.SI9tb.AutoSize = True
        Me.SI9tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI9tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI9tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI9tb.Location = New System.Drawing.Point(395, 0)
        Me.SI9tb.Name = "SI9tb"
        Me.SI9tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI9tb.TabIndex = 3
        Me.SI9tb.Text = "-100%"
        Me.SI9tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI9Rtb
        '
        Me.SI9Rtb.AutoSize = True
        Me.SI9Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI9Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI9Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI9Rtb.Name = "SI9Rtb"
        Me.SI9Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI9Rtb.TabIndex = 2
        Me.SI9Rtb.Text = "-100%"
        Me.SI9Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.SIn8ID)
        Me.Panel73.Controls.Add(Me.SI8Ptb)
        Me.Panel73.Controls.Add(Me.SI8bt)
        Me.Panel73.Controls.Add(Me.SI8Rbt)
        Me.Panel73.Controls.Add(Me.SI8tb)
        Me.Panel73.Controls.Add(Me.SI8Rtb)
        Me.Panel73.Location = New System.Drawing.Point(6, 186)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel73.TabIndex = 8
        '
        'SIn8ID
        '
        Me.SIn8ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn8ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn8ID.Name = "SIn8ID"
        Me.SIn8ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn8ID.TabIndex = 1
        Me.SIn8ID.Text = "8"
        Me.SIn8ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI8Ptb
        '
        Me.SI8Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI8Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI8Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI8Ptb.ForeColor = System.Drawing.Color.White
        Me.SI8Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI8Ptb.Name = "SI8Ptb"
        Me.SI8Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI8Ptb.TabIndex = 7
        Me.SI8Ptb.Text = "200"
        Me.SI8Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI8bt
        '
        Me.SI8bt.BackColor = System.Drawing.Color.Silver
        Me.SI8bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI8bt.Location = New System.Drawing.Point(468, 0)
        Me.SI8bt.Name = "SI8bt"
        Me.SI8bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI8bt.TabIndex = 6
        Me.SI8bt.UseVisualStyleBackColor = False
        '
        'SI8Rbt
        '
        Me.SI8Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI8Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI8Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI8Rbt.Name = "SI8Rbt"
        Me.SI8Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI8Rbt.TabIndex = 4
        Me.SI8Rbt.UseVisualStyleBackColor = False
        '
        'SI8tb
        '
        Me.SI8tb.AutoSize = True
        Me.SI8tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI8tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI8tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI8tb.Location = New System.Drawing.Point(395, 0)
        Me.SI8tb.Name = "SI8tb"
        Me.SI8tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI8tb.TabIndex = 3
        Me.SI8tb.Text = "-100%"
        Me.SI8tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI8Rtb
        '
        Me.SI8Rtb.AutoSize = True
        Me.SI8Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI8Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI8Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI8Rtb.Name = "SI8Rtb"
        Me.SI8Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI8Rtb.TabIndex = 2
        Me.SI8Rtb.Text = "-100%"
        Me.SI8Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.SIn7ID)
        Me.Panel74.Controls.Add(Me.SI7Ptb)
        Me.Panel74.Controls.Add(Me.SI7bt)
        Me.Panel74.Controls.Add(Me.SI7Rbt)
        Me.Panel74.Controls.Add(Me.SI7tb)
        Me.Panel74.Controls.Add(Me.SI7Rtb)
        Me.Panel74.Location = New System.Drawing.Point(6, 165)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel74.TabIndex = 7
        '
        'SIn7ID
        '
        Me.SIn7ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn7ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn7ID.Name = "SIn7ID"
        Me.SIn7ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn7ID.TabIndex = 1
        Me.SIn7ID.Text = "7"
        Me.SIn7ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI7Ptb
        '
        Me.SI7Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI7Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI7Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI7Ptb.ForeColor = System.Drawing.Color.White
        Me.SI7Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI7Ptb.Name = "SI7Ptb"
        Me.SI7Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI7Ptb.TabIndex = 7
        Me.SI7Ptb.Text = "200"
        Me.SI7Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI7bt
        '
        Me.SI7bt.BackColor = System.Drawing.Color.Silver
        Me.SI7bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI7bt.Location = New System.Drawing.Point(468, 0)
        Me.SI7bt.Name = "SI7bt"
        Me.SI7bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI7bt.TabIndex = 6
        Me.SI7bt.UseVisualStyleBackColor = False
        '
        'SI7Rbt
        '
        Me.SI7Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI7Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI7Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI7Rbt.Name = "SI7Rbt"
        Me.SI7Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI7Rbt.TabIndex = 4
        Me.SI7Rbt.UseVisualStyleBackColor = False
        '
        'SI7tb
        '
        Me.SI7tb.AutoSize = True
        Me.SI7tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI7tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI7tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI7tb.Location = New System.Drawing.Point(395, 0)
        Me.SI7tb.Name = "SI7tb"
        Me.SI7tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI7tb.TabIndex = 3
        Me.SI7tb.Text = "-100%"
        Me.SI7tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI7Rtb
        '
        Me.SI7Rtb.AutoSize = True
        Me.SI7Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI7Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI7Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI7Rtb.Name = "SI7Rtb"
        Me.SI7Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI7Rtb.TabIndex = 2
        Me.SI7Rtb.Text = "-100%"
        Me.SI7Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.SIn6ID)
        Me.Panel75.Controls.Add(Me.SI6Ptb)
        Me.Panel75.Controls.Add(Me.SI6bt)
        Me.Panel75.Controls.Add(Me.SI6Rbt)
        Me.Panel75.Controls.Add(Me.SI6tb)
        Me.Panel75.Controls.Add(Me.SI6Rtb)
        Me.Panel75.Location = New System.Drawing.Point(6, 144)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel75.TabIndex = 6
        '
        'SIn6ID
        '
        Me.SIn6ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIn6ID.Location = New System.Drawing.Point(0, 0)
        Me.SIn6ID.Name = "SIn6ID"
        Me.SIn6ID.Size = New System.Drawing.Size(24, 15)
        Me.SIn6ID.TabIndex = 1
        Me.SIn6ID.Text = "6"
        Me.SIn6ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI6Ptb
        '
        Me.SI6Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SI6Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI6Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI6Ptb.ForeColor = System.Drawing.Color.White
        Me.SI6Ptb.Location = New System.Drawing.Point(436, 0)
        Me.SI6Ptb.Name = "SI6Ptb"
        Me.SI6Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.SI6Ptb.TabIndex = 7
        Me.SI6Ptb.Text = "200"
        Me.SI6Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SI6bt
        '
        Me.SI6bt.BackColor = System.Drawing.Color.Silver
        Me.SI6bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI6bt.Location = New System.Drawing.Point(468, 0)
        Me.SI6bt.Name = "SI6bt"
        Me.SI6bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI6bt.TabIndex = 6
        Me.SI6bt.UseVisualStyleBackColor = False
        '
        'SI6Rbt
        '
        Me.SI6Rbt.BackColor = System.Drawing.Color.Silver
        Me.SI6Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI6Rbt.Location = New System.Drawing.Point(210, 0)
        Me.SI6Rbt.Name = "SI6Rbt"
        Me.SI6Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.SI6Rbt.TabIndex = 4
        Me.SI6Rbt.UseVisualStyleBackColor = False
        '
        'SI6tb
        '
        Me.SI6tb.AutoSize = True
        Me.SI6tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI6tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SI6tb.ForeColor = System.Drawing.Color.Yellow
        Me.SI6tb.Location = New System.Drawing.Point(395, 0)
        Me.SI6tb.Name = "SI6tb"
        Me.SI6tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI6tb.TabIndex = 3
        Me.SI6tb.Text = "-100%"
        Me.SI6tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SI6Rtb
        '
        Me.SI6Rtb.AutoSize = True
        Me.SI6Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SI6Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.SI6Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.SI6Rtb.Name = "SI6Rtb"
        Me.SI6Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SI6Rtb.TabIndex = 2
        Me.SI6Rtb.Text = "-100%"
        Me.SI6Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.SIn5ID)
        Me.Panel76.Controls.Add(Me.SI5Ptb)
        Me.Panel76.Controls.Add(Me.SI5bt)
        Me.Panel76.Controls.Add(Me.SI5Rbt)
        Me.Panel76.Controls.Add(Me.SI5tb)
        Me.Panel76.Controls.Add(Me.SI5Rtb)
        Me.Panel76.Location = New System.Drawing.Point(6, 123)
        Me.Panel76.Name = "Panel76"
    End Sub

End Class
