Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializePrimaryInputs()
        '
        'PI11Rbt
        '
        Me.PI11Rbt.Name = "PI11Rbt"
        Me.PI11Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI11Rbt.TabIndex = 4
        Me.PI11Rbt.UseVisualStyleBackColor = False
        '
        'PI11tb
        '
        Me.PI11tb.AutoSize = True
        Me.PI11tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI11tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI11tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI11tb.Location = New System.Drawing.Point(395, 0)
        Me.PI11tb.Name = "PI11tb"
        Me.PI11tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI11tb.TabIndex = 3
        Me.PI11tb.Text = "-100%"
        Me.PI11tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI11Rtb
        '
        Me.PI11Rtb.AutoSize = True
        Me.PI11Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI11Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI11Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI11Rtb.Name = "PI11Rtb"
        Me.PI11Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI11Rtb.TabIndex = 2
        Me.PI11Rtb.Text = "-100%"
        Me.PI11Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.PIn12ID)
        Me.Panel15.Controls.Add(Me.PI12Ptb)
        Me.Panel15.Controls.Add(Me.PI12bt)
        Me.Panel15.Controls.Add(Me.PI12Rbt)
        Me.Panel15.Controls.Add(Me.PI12tb)
        Me.Panel15.Controls.Add(Me.PI12Rtb)
        Me.Panel15.Location = New System.Drawing.Point(6, 270)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel15.TabIndex = 15
        '
        'PIn12ID
        '
        Me.PIn12ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn12ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn12ID.Name = "PIn12ID"
        Me.PIn12ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn12ID.TabIndex = 1
        Me.PIn12ID.Text = "12"
        Me.PIn12ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI12Ptb
        '
        Me.PI12Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI12Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI12Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI12Ptb.ForeColor = System.Drawing.Color.White
        Me.PI12Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI12Ptb.Name = "PI12Ptb"
        Me.PI12Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI12Ptb.TabIndex = 7
        Me.PI12Ptb.Text = "200"
        Me.PI12Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI12bt
        '
        Me.PI12bt.BackColor = System.Drawing.Color.Silver
        Me.PI12bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI12bt.Location = New System.Drawing.Point(468, 0)
        Me.PI12bt.Name = "PI12bt"
        Me.PI12bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI12bt.TabIndex = 6
        Me.PI12bt.UseVisualStyleBackColor = False
        '
        'PI12Rbt
        '
        Me.PI12Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI12Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI12Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI12Rbt.Name = "PI12Rbt"
        Me.PI12Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI12Rbt.TabIndex = 4
        Me.PI12Rbt.UseVisualStyleBackColor = False
        '
        'PI12tb
        '
        Me.PI12tb.AutoSize = True
        Me.PI12tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI12tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI12tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI12tb.Location = New System.Drawing.Point(395, 0)
        Me.PI12tb.Name = "PI12tb"
        Me.PI12tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI12tb.TabIndex = 3
        Me.PI12tb.Text = "-100%"
        Me.PI12tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI12Rtb
        '
        Me.PI12Rtb.AutoSize = True
        Me.PI12Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI12Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI12Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI12Rtb.Name = "PI12Rtb"
        Me.PI12Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI12Rtb.TabIndex = 2
        Me.PI12Rtb.Text = "-100%"
        Me.PI12Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.PIn13ID)
        Me.Panel14.Controls.Add(Me.PI13Ptb)
        Me.Panel14.Controls.Add(Me.PI13bt)
        Me.Panel14.Controls.Add(Me.PI13Rbt)
        Me.Panel14.Controls.Add(Me.PI13tb)
        Me.Panel14.Controls.Add(Me.PI13Rtb)
        Me.Panel14.Location = New System.Drawing.Point(6, 291)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel14.TabIndex = Me.SecInIndex
        '
        'PIn13ID
        '
        Me.PIn13ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn13ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn13ID.Name = "PIn13ID"
        Me.PIn13ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn13ID.TabIndex = 1
        Me.PIn13ID.Text = "13"
        Me.PIn13ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI13Ptb
        '
        Me.PI13Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI13Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI13Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI13Ptb.ForeColor = System.Drawing.Color.White
        Me.PI13Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI13Ptb.Name = "PI13Ptb"
        Me.PI13Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI13Ptb.TabIndex = 7
        Me.PI13Ptb.Text = "200"
        Me.PI13Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI13bt
        '
        Me.PI13bt.BackColor = System.Drawing.Color.Silver
        Me.PI13bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI13bt.Location = New System.Drawing.Point(468, 0)
        Me.PI13bt.Name = "PI13bt"
        Me.PI13bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI13bt.TabIndex = 6
        Me.PI13bt.UseVisualStyleBackColor = False
        '
        'PI13Rbt
        '
        Me.PI13Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI13Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI13Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI13Rbt.Name = "PI13Rbt"
        Me.PI13Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI13Rbt.TabIndex = 4
        Me.PI13Rbt.UseVisualStyleBackColor = False
        '
        'PI13tb
        '
        Me.PI13tb.AutoSize = True
        Me.PI13tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI13tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI13tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI13tb.Location = New System.Drawing.Point(395, 0)
        Me.PI13tb.Name = "PI13tb"
        Me.PI13tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI13tb.TabIndex = 3
        Me.PI13tb.Text = "-100%"
        Me.PI13tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI13Rtb
        '
        Me.PI13Rtb.AutoSize = True
        Me.PI13Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI13Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI13Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI13Rtb.Name = "PI13Rtb"
        Me.PI13Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI13Rtb.TabIndex = 2
        Me.PI13Rtb.Text = "-100%"
        Me.PI13Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.PIn14ID)
        Me.Panel13.Controls.Add(Me.PI14Ptb)
        Me.Panel13.Controls.Add(Me.PI14bt)
        Me.Panel13.Controls.Add(Me.PI14Rbt)
        Me.Panel13.Controls.Add(Me.PI14tb)
        Me.Panel13.Controls.Add(Me.PI14Rtb)
        Me.Panel13.Location = New System.Drawing.Point(6, 312)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel13.TabIndex = 13
        '
        'PIn14ID
        '
        Me.PIn14ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn14ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn14ID.Name = "PIn14ID"
        Me.PIn14ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn14ID.TabIndex = 1
        Me.PIn14ID.Text = "14"
        Me.PIn14ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI14Ptb
        '
        Me.PI14Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI14Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI14Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI14Ptb.ForeColor = System.Drawing.Color.White
        Me.PI14Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI14Ptb.Name = "PI14Ptb"
        Me.PI14Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI14Ptb.TabIndex = 7
        Me.PI14Ptb.Text = "200"
        Me.PI14Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI14bt
        '
        Me.PI14bt.BackColor = System.Drawing.Color.Silver
        Me.PI14bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI14bt.Location = New System.Drawing.Point(468, 0)
        Me.PI14bt.Name = "PI14bt"
        Me.PI14bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI14bt.TabIndex = 6
        Me.PI14bt.UseVisualStyleBackColor = False
        '
        'PI14Rbt
        '
        Me.PI14Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI14Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI14Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI14Rbt.Name = "PI14Rbt"
        Me.PI14Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI14Rbt.TabIndex = 4
        Me.PI14Rbt.UseVisualStyleBackColor = False
        '
        'PI14tb
        '
        Me.PI14tb.AutoSize = True
        Me.PI14tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI14tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI14tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI14tb.Location = New System.Drawing.Point(395, 0)
        Me.PI14tb.Name = "PI14tb"
        Me.PI14tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI14tb.TabIndex = 3
        Me.PI14tb.Text = "-100%"
        Me.PI14tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI14Rtb
        '
        Me.PI14Rtb.AutoSize = True
        Me.PI14Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI14Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI14Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI14Rtb.Name = "PI14Rtb"
        Me.PI14Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI14Rtb.TabIndex = 2
        Me.PI14Rtb.Text = "-100%"
        Me.PI14Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.PIn15ID)
        Me.Panel12.Controls.Add(Me.PI15Ptb)
        Me.Panel12.Controls.Add(Me.PI15bt)
        Me.Panel12.Controls.Add(Me.PI15Rbt)
        Me.Panel12.Controls.Add(Me.PI15tb)
        Me.Panel12.Controls.Add(Me.PI15Rtb)
        Me.Panel12.Location = New System.Drawing.Point(6, 333)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel12.TabIndex = Me.PrimInProcIndex
        '
        'PIn15ID
        '
        Me.PIn15ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn15ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn15ID.Name = "PIn15ID"
        Me.PIn15ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn15ID.TabIndex = 1
        Me.PIn15ID.Text = "15"
        Me.PIn15ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI15Ptb
        '
        Me.PI15Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI15Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI15Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI15Ptb.ForeColor = System.Drawing.Color.White
        Me.PI15Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI15Ptb.Name = "PI15Ptb"
        Me.PI15Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI15Ptb.TabIndex = 7
        Me.PI15Ptb.Text = "200"
        Me.PI15Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI15bt
        '
        Me.PI15bt.BackColor = System.Drawing.Color.Silver
        Me.PI15bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI15bt.Location = New System.Drawing.Point(468, 0)
        Me.PI15bt.Name = "PI15bt"
        Me.PI15bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI15bt.TabIndex = 6
        Me.PI15bt.UseVisualStyleBackColor = False
        '
        'PI15Rbt
        '
        Me.PI15Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI15Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI15Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI15Rbt.Name = "PI15Rbt"
        Me.PI15Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI15Rbt.TabIndex = 4
        Me.PI15Rbt.UseVisualStyleBackColor = False
        '
        'PI15tb
        '
        Me.PI15tb.AutoSize = True
        Me.PI15tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI15tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI15tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI15tb.Location = New System.Drawing.Point(395, 0)
        Me.PI15tb.Name = "PI15tb"
        Me.PI15tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI15tb.TabIndex = 3
        Me.PI15tb.Text = "-100%"
        Me.PI15tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI15Rtb
        '
        Me.PI15Rtb.AutoSize = True
        Me.PI15Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI15Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI15Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI15Rtb.Name = "PI15Rtb"
        Me.PI15Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI15Rtb.TabIndex = 2
        Me.PI15Rtb.Text = "-100%"
        Me.PI15Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.PIn16ID)
        Me.Panel11.Controls.Add(Me.PI16Ptb)
        Me.Panel11.Controls.Add(Me.PI16bt)
        Me.Panel11.Controls.Add(Me.PI16Rbt)
        Me.Panel11.Controls.Add(Me.PI16tb)
        Me.Panel11.Controls.Add(Me.PI16Rtb)
        Me.Panel11.Location = New System.Drawing.Point(6, 355)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel11.TabIndex = 11
        '
        'PIn16ID
        '
        Me.PIn16ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn16ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn16ID.Name = "PIn16ID"
        Me.PIn16ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn16ID.TabIndex = 1
        Me.PIn16ID.Text = "16"
        Me.PIn16ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI16Ptb
        '
        Me.PI16Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI16Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI16Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI16Ptb.ForeColor = System.Drawing.Color.White
        Me.PI16Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI16Ptb.Name = "PI16Ptb"
        Me.PI16Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI16Ptb.TabIndex = 7
        Me.PI16Ptb.Text = "200"
        Me.PI16Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI16bt
        '
        Me.PI16bt.BackColor = System.Drawing.Color.Silver
        Me.PI16bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI16bt.Location = New System.Drawing.Point(468, 0)
        Me.PI16bt.Name = "PI16bt"
        Me.PI16bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI16bt.TabIndex = 6
        Me.PI16bt.UseVisualStyleBackColor = False
        '
        'PI16Rbt
        '
        Me.PI16Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI16Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI16Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI16Rbt.Name = "PI16Rbt"
        Me.PI16Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI16Rbt.TabIndex = 4
        Me.PI16Rbt.UseVisualStyleBackColor = False
        '
        'PI16tb
        '
        Me.PI16tb.AutoSize = True
        Me.PI16tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI16tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI16tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI16tb.Location = New System.Drawing.Point(395, 0)
        Me.PI16tb.Name = "PI16tb"
        Me.PI16tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI16tb.TabIndex = 3
        Me.PI16tb.Text = "-100%"
        Me.PI16tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI16Rtb
        '
        Me.PI16Rtb.AutoSize = True
        Me.PI16Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI16Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI16Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI16Rtb.Name = "PI16Rtb"
        Me.PI16Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI16Rtb.TabIndex = 2
        Me.PI16Rtb.Text = "-100%"
        Me.PI16Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.PIn10ID)
        Me.Panel10.Controls.Add(Me.PI10Ptb)
        Me.Panel10.Controls.Add(Me.PI10bt)
        Me.Panel10.Controls.Add(Me.PI10Rbt)
        Me.Panel10.Controls.Add(Me.PI10tb)
        Me.Panel10.Controls.Add(Me.PI10Rtb)
        Me.Panel10.Location = New System.Drawing.Point(6, 228)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel10.TabIndex = Me.PrimInIndex
        '
        'PIn10ID
        '
        Me.PIn10ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn10ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn10ID.Name = "PIn10ID"
        Me.PIn10ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn10ID.TabIndex = 1
        Me.PIn10ID.Text = "10"
        Me.PIn10ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI10Ptb
        '
        Me.PI10Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI10Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI10Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI10Ptb.ForeColor = System.Drawing.Color.White
        Me.PI10Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI10Ptb.Name = "PI10Ptb"
        Me.PI10Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI10Ptb.TabIndex = 7
        Me.PI10Ptb.Text = "200"
        Me.PI10Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI10bt
        '
        Me.PI10bt.BackColor = System.Drawing.Color.Silver
        Me.PI10bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI10bt.Location = New System.Drawing.Point(468, 0)
        Me.PI10bt.Name = "PI10bt"
        Me.PI10bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI10bt.TabIndex = 6
        Me.PI10bt.UseVisualStyleBackColor = False
        '
        'PI10Rbt
        '
        Me.PI10Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI10Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI10Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI10Rbt.Name = "PI10Rbt"
        Me.PI10Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI10Rbt.TabIndex = 4
        Me.PI10Rbt.UseVisualStyleBackColor = False
        '
        'PI10tb
        '
        Me.PI10tb.AutoSize = True
        Me.PI10tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI10tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI10tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI10tb.Location = New System.Drawing.Point(395, 0)
        Me.PI10tb.Name = "PI10tb"
        Me.PI10tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI10tb.TabIndex = 3
        Me.PI10tb.Text = "-100%"
        Me.PI10tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI10Rtb
        '
        Me.PI10Rtb.AutoSize = True
        Me.PI10Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI10Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI10Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI10Rtb.Name = "PI10Rtb"
        Me.PI10Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI10Rtb.TabIndex = 2
        Me.PI10Rtb.Text = "-100%"
        Me.PI10Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.PIn9ID)
        Me.Panel9.Controls.Add(Me.PI9Ptb)
        Me.Panel9.Controls.Add(Me.PI9bt)
        Me.Panel9.Controls.Add(Me.PI9Rbt)
        Me.Panel9.Controls.Add(Me.PI9tb)
        Me.Panel9.Controls.Add(Me.PI9Rtb)
        Me.Panel9.Location = New System.Drawing.Point(6, 207)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel9.TabIndex = 9
        '
        'PIn9ID
        '
        Me.PIn9ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn9ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn9ID.Name = "PIn9ID"
        Me.PIn9ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn9ID.TabIndex = 1
        Me.PIn9ID.Text = "9"
        Me.PIn9ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI9Ptb
        '
        Me.PI9Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI9Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI9Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI9Ptb.ForeColor = System.Drawing.Color.White
        Me.PI9Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI9Ptb.Name = "PI9Ptb"
        Me.PI9Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI9Ptb.TabIndex = 7
        Me.PI9Ptb.Text = "200"
        Me.PI9Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI9bt
        '
        Me.PI9bt.BackColor = System.Drawing.Color.Silver
        Me.PI9bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI9bt.Location = New System.Drawing.Point(468, 0)
        Me.PI9bt.Name = "PI9bt"
        Me.PI9bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI9bt.TabIndex = 6
        Me.PI9bt.UseVisualStyleBackColor = False
        '
        'PI9Rbt
        '
        Me.PI9Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI9Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI9Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI9Rbt.Name = "PI9Rbt"
        Me.PI9Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI9Rbt.TabIndex = 4
        Me.PI9Rbt.UseVisualStyleBackColor = False
        '
        'PI9tb
        '
        Me.PI9tb.AutoSize = True
        Me.PI9tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI9tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI9tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI9tb.Location = New System.Drawing.Point(395, 0)
        Me.PI9tb.Name = "PI9tb"
        Me.PI9tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI9tb.TabIndex = 3
        Me.PI9tb.Text = "-100%"
        Me.PI9tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI9Rtb
        '
        Me.PI9Rtb.AutoSize = True
        Me.PI9Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI9Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI9Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI9Rtb.Name = "PI9Rtb"
        Me.PI9Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI9Rtb.TabIndex = 2
        Me.PI9Rtb.Text = "-100%"
        Me.PI9Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.PIn8ID)
        Me.Panel8.Controls.Add(Me.PI8Ptb)
        Me.Panel8.Controls.Add(Me.PI8bt)
        Me.Panel8.Controls.Add(Me.PI8Rbt)
        Me.Panel8.Controls.Add(Me.PI8tb)
        Me.Panel8.Controls.Add(Me.PI8Rtb)
        Me.Panel8.Location = New System.Drawing.Point(6, 186)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel8.TabIndex = 8
        '
        'PIn8ID
        '
        Me.PIn8ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn8ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn8ID.Name = "PIn8ID"
        Me.PIn8ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn8ID.TabIndex = 1
        Me.PIn8ID.Text = "8"
        Me.PIn8ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI8Ptb
        '
        Me.PI8Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI8Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI8Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI8Ptb.ForeColor = System.Drawing.Color.White
        Me.PI8Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI8Ptb.Name = "PI8Ptb"
        Me.PI8Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI8Ptb.TabIndex = 7
        Me.PI8Ptb.Text = "200"
        Me.PI8Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI8bt
        '
        Me.PI8bt.BackColor = System.Drawing.Color.Silver
        Me.PI8bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI8bt.Location = New System.Drawing.Point(468, 0)
        Me.PI8bt.Name = "PI8bt"
        Me.PI8bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI8bt.TabIndex = 6
        Me.PI8bt.UseVisualStyleBackColor = False
        '
        'PI8Rbt
        '
        Me.PI8Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI8Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI8Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI8Rbt.Name = "PI8Rbt"
        Me.PI8Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI8Rbt.TabIndex = 4
        Me.PI8Rbt.UseVisualStyleBackColor = False
        '
        'PI8tb
        '
        Me.PI8tb.AutoSize = True
        Me.PI8tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI8tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI8tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI8tb.Location = New System.Drawing.Point(395, 0)
        Me.PI8tb.Name = "PI8tb"
        Me.PI8tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI8tb.TabIndex = 3
        Me.PI8tb.Text = "-100%"
        Me.PI8tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI8Rtb
        '
        Me.PI8Rtb.AutoSize = True
        Me.PI8Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI8Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI8Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI8Rtb.Name = "PI8Rtb"
        Me.PI8Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI8Rtb.TabIndex = 2
        Me.PI8Rtb.Text = "-100%"
        Me.PI8Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.PIn7ID)
        Me.Panel5.Controls.Add(Me.PI7Ptb)
        Me.Panel5.Controls.Add(Me.PI7bt)
        Me.Panel5.Controls.Add(Me.PI7Rbt)
        Me.Panel5.Controls.Add(Me.PI7tb)
        Me.Panel5.Controls.Add(Me.PI7Rtb)
        Me.Panel5.Location = New System.Drawing.Point(6, 165)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel5.TabIndex = 7
        '
        'PIn7ID
        '
        Me.PIn7ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn7ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn7ID.Name = "PIn7ID"
        Me.PIn7ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn7ID.TabIndex = 1
        Me.PIn7ID.Text = "7"
        Me.PIn7ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI7Ptb
        '
        Me.PI7Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI7Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI7Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI7Ptb.ForeColor = System.Drawing.Color.White
        Me.PI7Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI7Ptb.Name = "PI7Ptb"
        Me.PI7Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI7Ptb.TabIndex = 7
        Me.PI7Ptb.Text = "200"
        Me.PI7Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI7bt
        '
        Me.PI7bt.BackColor = System.Drawing.Color.Silver
        Me.PI7bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI7bt.Location = New System.Drawing.Point(468, 0)
        Me.PI7bt.Name = "PI7bt"
        Me.PI7bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI7bt.TabIndex = 6
        Me.PI7bt.UseVisualStyleBackColor = False
        '
        'PI7Rbt
        '
        Me.PI7Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI7Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI7Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI7Rbt.Name = "PI7Rbt"
        Me.PI7Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI7Rbt.TabIndex = 4
        Me.PI7Rbt.UseVisualStyleBackColor = False
        '
        'PI7tb
        '
        Me.PI7tb.AutoSize = True
        Me.PI7tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI7tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI7tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI7tb.Location = New System.Drawing.Point(395, 0)
        Me.PI7tb.Name = "PI7tb"
        Me.PI7tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI7tb.TabIndex = 3
        Me.PI7tb.Text = "-100%"
        Me.PI7tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI7Rtb
        '
        Me.PI7Rtb.AutoSize = True
        Me.PI7Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI7Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI7Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI7Rtb.Name = "PI7Rtb"
        Me.PI7Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI7Rtb.TabIndex = 2
        Me.PI7Rtb.Text = "-100%"
        Me.PI7Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.PIn6ID)
        Me.Panel4.Controls.Add(Me.PI6Ptb)
        Me.Panel4.Controls.Add(Me.PI6bt)
        Me.Panel4.Controls.Add(Me.PI6Rbt)
        Me.Panel4.Controls.Add(Me.PI6tb)
        Me.Panel4.Controls.Add(Me.PI6Rtb)
        Me.Panel4.Location = New System.Drawing.Point(6, 144)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel4.TabIndex = 6
        '
        'PIn6ID
        '
        Me.PIn6ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn6ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn6ID.Name = "PIn6ID"
        Me.PIn6ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn6ID.TabIndex = 1
        Me.PIn6ID.Text = "6"
        Me.PIn6ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI6Ptb
        '
        Me.PI6Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI6Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI6Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI6Ptb.ForeColor = System.Drawing.Color.White
        Me.PI6Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI6Ptb.Name = "PI6Ptb"
        Me.PI6Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI6Ptb.TabIndex = 7
        Me.PI6Ptb.Text = "200"
        Me.PI6Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI6bt
        '
        Me.PI6bt.BackColor = System.Drawing.Color.Silver
        Me.PI6bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI6bt.Location = New System.Drawing.Point(468, 0)
        Me.PI6bt.Name = "PI6bt"
        Me.PI6bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI6bt.TabIndex = 6
        Me.PI6bt.UseVisualStyleBackColor = False
        '
        'PI6Rbt
        '
        Me.PI6Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI6Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI6Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI6Rbt.Name = "PI6Rbt"
        Me.PI6Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI6Rbt.TabIndex = 4
        Me.PI6Rbt.UseVisualStyleBackColor = False
        '
        'PI6tb
        '
        Me.PI6tb.AutoSize = True
        Me.PI6tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI6tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI6tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI6tb.Location = New System.Drawing.Point(395, 0)
        Me.PI6tb.Name = "PI6tb"
        Me.PI6tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI6tb.TabIndex = 3
        Me.PI6tb.Text = "-100%"
        Me.PI6tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI6Rtb
        '
        Me.PI6Rtb.AutoSize = True
        Me.PI6Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI6Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI6Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI6Rtb.Name = "PI6Rtb"
        Me.PI6Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI6Rtb.TabIndex = 2
        Me.PI6Rtb.Text = "-100%"
        Me.PI6Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.PIn5ID)
        Me.Panel7.Controls.Add(Me.PI5Ptb)
        Me.Panel7.Controls.Add(Me.PI5bt)
        Me.Panel7.Controls.Add(Me.PI5Rbt)
        Me.Panel7.Controls.Add(Me.PI5tb)
        Me.Panel7.Controls.Add(Me.PI5Rtb)
        Me.Panel7.Location = New System.Drawing.Point(6, 123)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel7.TabIndex = 5
        '
        'PIn5ID
        '
        Me.PIn5ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn5ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn5ID.Name = "PIn5ID"
        Me.PIn5ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn5ID.TabIndex = 1
        Me.PIn5ID.Text = "5"
        Me.PIn5ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI5Ptb
        '
        Me.PI5Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI5Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI5Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI5Ptb.ForeColor = System.Drawing.Color.White
        Me.PI5Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI5Ptb.Name = "PI5Ptb"
        Me.PI5Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI5Ptb.TabIndex = 7
        Me.PI5Ptb.Text = "200"
        Me.PI5Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI5bt
        '
        Me.PI5bt.BackColor = System.Drawing.Color.Silver
        Me.PI5bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI5bt.Location = New System.Drawing.Point(468, 0)
        Me.PI5bt.Name = "PI5bt"
        Me.PI5bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI5bt.TabIndex = 6
        Me.PI5bt.UseVisualStyleBackColor = False
        '
        'PI5Rbt
        '
        Me.PI5Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI5Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI5Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI5Rbt.Name = "PI5Rbt"
        Me.PI5Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI5Rbt.TabIndex = 4
        Me.PI5Rbt.UseVisualStyleBackColor = False
        '
        'PI5tb
        '
        Me.PI5tb.AutoSize = True
        Me.PI5tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI5tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI5tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI5tb.Location = New System.Drawing.Point(395, 0)
        Me.PI5tb.Name = "PI5tb"
        Me.PI5tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI5tb.TabIndex = 3
        Me.PI5tb.Text = "-100%"
        Me.PI5tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI5Rtb
        '
        Me.PI5Rtb.AutoSize = True
        Me.PI5Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI5Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI5Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI5Rtb.Name = "PI5Rtb"
        Me.PI5Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI5Rtb.TabIndex = 2
        Me.PI5Rtb.Text = "-100%"
        Me.PI5Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.PIn4ID)
        Me.Panel6.Controls.Add(Me.PI4Ptb)
        Me.Panel6.Controls.Add(Me.PI4bt)
        Me.Panel6.Controls.Add(Me.PI4Rbt)
        Me.Panel6.Controls.Add(Me.PI4tb)
        Me.Panel6.Controls.Add(Me.PI4Rtb)
        Me.Panel6.Location = New System.Drawing.Point(6, 102)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel6.TabIndex = 4
        '
        'PIn4ID
        '
        Me.PIn4ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn4ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn4ID.Name = "PIn4ID"
        Me.PIn4ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn4ID.TabIndex = 1
        Me.PIn4ID.Text = "4"
        Me.PIn4ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI4Ptb
        '
        Me.PI4Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI4Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI4Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI4Ptb.ForeColor = System.Drawing.Color.White
        Me.PI4Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI4Ptb.Name = "PI4Ptb"
        Me.PI4Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI4Ptb.TabIndex = 7
        Me.PI4Ptb.Text = "200"
        Me.PI4Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI4bt
        '
        Me.PI4bt.BackColor = System.Drawing.Color.Silver
        Me.PI4bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI4bt.Location = New System.Drawing.Point(468, 0)
        Me.PI4bt.Name = "PI4bt"
        Me.PI4bt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI4bt.TabIndex = 6
        Me.PI4bt.UseVisualStyleBackColor = False
        '
        'PI4Rbt
        '
        Me.PI4Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI4Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI4Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI4Rbt.Name = "PI4Rbt"
        Me.PI4Rbt.Size = New System.Drawing.Size(Me.PWMInProcIndex, 15)
        Me.PI4Rbt.TabIndex = 4
        Me.PI4Rbt.UseVisualStyleBackColor = False
        '
        'PI4tb
        '
        Me.PI4tb.AutoSize = True
        Me.PI4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI4tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI4tb.Location = New System.Drawing.Point(395, 0)
        Me.PI4tb.Name = "PI4tb"
        Me.PI4tb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI4tb.TabIndex = 3
        Me.PI4tb.Text = "-100%"
        Me.PI4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI4Rtb
        '
        Me.PI4Rtb.AutoSize = True
        Me.PI4Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI4Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI4Rtb.Location = New System.Drawing.Point(Me.EESecSwEnablesOffs, 0)
        Me.PI4Rtb.Name = "PI4Rtb"
        Me.PI4Rtb.Size = New System.Drawing.Size(47, Me.PrimOutIndex)
        Me.PI4Rtb.TabIndex = 2
        Me.PI4Rtb.Text = "-100%"
        Me.PI4Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PIn3ID)
        Me.Panel3.Controls.Add(Me.PI3Ptb)
        Me.Panel3.Controls.Add(Me.PI3bt)
        Me.Panel3.Controls.Add(Me.PI3Rbt)
        Me.Panel3.Controls.Add(Me.PI3tb)
        Me.Panel3.Controls.Add(Me.PI3Rtb)
        Me.Panel3.Location = New System.Drawing.Point(6, 81)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(498, Me.SecOutIndex)
        Me.Panel3.TabIndex = 2
        '
        'PIn3ID
        '
        Me.PIn3ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn3ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn3ID.Name = "PIn3ID"
        Me.PIn3ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn3ID.TabIndex = 1
        Me.PIn3ID.Text = "3"
        Me.PIn3ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI3Ptb
        '
        Me.PI3Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI3Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI3Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI3Ptb.ForeColor = System.Drawing.Color.White
        Me.PI3Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI3Ptb.Name = "PI3Ptb"
        Me.PI3Ptb.Size = New System.Drawing.Size(Me.PWMOutIndex, 15)
        Me.PI3Ptb.TabIndex = 7
        Me.PI3Ptb.Text = "200"
        Me.PI3Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI3bt
        '
        Me.PI3bt.BackColor = System.Drawing.Color.Silver
        Me.PI3bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
