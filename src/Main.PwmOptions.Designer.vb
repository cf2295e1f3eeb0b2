Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePwmOptions()

        '
        'PI3bt
        '
        Me.PI3bt.Location = New System.Drawing.Point(468, 0)
        Me.PI3bt.Name = "PI3bt"
        Me.PI3bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI3bt.TabIndex = 6
        Me.PI3bt.UseVisualStyleBackColor = False
        '
        'PI3Rbt
        '
        Me.PI3Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI3Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI3Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI3Rbt.Name = "PI3Rbt"
        Me.PI3Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI3Rbt.TabIndex = 4
        Me.PI3Rbt.UseVisualStyleBackColor = False
        '
        'PI3tb
        '
        Me.PI3tb.AutoSize = True
        Me.PI3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI3tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI3tb.Location = New System.Drawing.Point(395, 0)
        Me.PI3tb.Name = "PI3tb"
        Me.PI3tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI3tb.TabIndex = 3
        Me.PI3tb.Text = "-100%"
        Me.PI3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI3Rtb
        '
        Me.PI3Rtb.AutoSize = True
        Me.PI3Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI3Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI3Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.PI3Rtb.Name = "PI3Rtb"
        Me.PI3Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI3Rtb.TabIndex = 2
        Me.PI3Rtb.Text = "-100%"
        Me.PI3Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2pn
        '
        Me.P2pn.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.P2pn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2pn.Controls.Add(Me.PIn2ID)
        Me.P2pn.Controls.Add(Me.PI2Ptb)
        Me.P2pn.Controls.Add(Me.PI2bt)
        Me.P2pn.Controls.Add(Me.PI2Rbt)
        Me.P2pn.Controls.Add(Me.PI2tb)
        Me.P2pn.Controls.Add(Me.PI2Rtb)
        Me.P2pn.Location = New System.Drawing.Point(6, 60)
        Me.P2pn.Name = "P2pn"
        Me.P2pn.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.P2pn.TabIndex = 1
        '
        'PIn2ID
        '
        Me.PIn2ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn2ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn2ID.Name = "PIn2ID"
        Me.PIn2ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn2ID.TabIndex = 1
        Me.PIn2ID.Text = "2"
        Me.PIn2ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI2Ptb
        '
        Me.PI2Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI2Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI2Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI2Ptb.ForeColor = System.Drawing.Color.White
        Me.PI2Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI2Ptb.Name = "PI2Ptb"
        Me.PI2Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.PI2Ptb.TabIndex = 7
        Me.PI2Ptb.Text = "200"
        Me.PI2Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI2bt
        '
        Me.PI2bt.BackColor = System.Drawing.Color.Silver
        Me.PI2bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI2bt.Location = New System.Drawing.Point(468, 0)
        Me.PI2bt.Name = "PI2bt"
        Me.PI2bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI2bt.TabIndex = 6
        Me.PI2bt.UseVisualStyleBackColor = False
        '
        'PI2Rbt
        '
        Me.PI2Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI2Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI2Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI2Rbt.Name = "PI2Rbt"
        Me.PI2Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI2Rbt.TabIndex = 4
        Me.PI2Rbt.UseVisualStyleBackColor = False
        '
        'PI2tb
        '
        Me.PI2tb.AutoSize = True
        Me.PI2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI2tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI2tb.Location = New System.Drawing.Point(395, 0)
        Me.PI2tb.Name = "PI2tb"
        Me.PI2tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI2tb.TabIndex = 3
        Me.PI2tb.Text = "-100%"
        Me.PI2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI2Rtb
        '
        Me.PI2Rtb.AutoSize = True
        Me.PI2Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI2Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI2Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.PI2Rtb.Name = "PI2Rtb"
        Me.PI2Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI2Rtb.TabIndex = 2
        Me.PI2Rtb.Text = "-100%"
        Me.PI2Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P1pn
        '
        Me.P1pn.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.P1pn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1pn.Controls.Add(Me.PIn1ID)
        Me.P1pn.Controls.Add(Me.PI1Ptb)
        Me.P1pn.Controls.Add(Me.PI1bt)
        Me.P1pn.Controls.Add(Me.PI1Rbt)
        Me.P1pn.Controls.Add(Me.PI1tb)
        Me.P1pn.Controls.Add(Me.PI1Rtb)
        Me.P1pn.Location = New System.Drawing.Point(6, 39)
        Me.P1pn.Name = "P1pn"
        Me.P1pn.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.P1pn.TabIndex = 0
        '
        'PIn1ID
        '
        Me.PIn1ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn1ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn1ID.Name = "PIn1ID"
        Me.PIn1ID.Size = New System.Drawing.Size(24, SecOutIndex)
        Me.PIn1ID.TabIndex = 1
        Me.PIn1ID.Text = "1"
        Me.PIn1ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI1Ptb
        '
        Me.PI1Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI1Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI1Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI1Ptb.ForeColor = System.Drawing.Color.White
        Me.PI1Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI1Ptb.Name = "PI1Ptb"
        Me.PI1Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.PI1Ptb.TabIndex = 7
        Me.PI1Ptb.Text = "200"
        Me.PI1Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI1bt
        '
        Me.PI1bt.BackColor = System.Drawing.Color.Silver
        Me.PI1bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI1bt.Location = New System.Drawing.Point(468, 0)
        Me.PI1bt.Name = "PI1bt"
        Me.PI1bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI1bt.TabIndex = 6
        Me.PI1bt.UseVisualStyleBackColor = False
        '
        'PI1Rbt
        '
        Me.PI1Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI1Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI1Rbt.ForeColor = System.Drawing.Color.Yellow
        Me.PI1Rbt.Location = New System.Drawing.Point(210, 0)
        Me.PI1Rbt.Name = "PI1Rbt"
        Me.PI1Rbt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI1Rbt.TabIndex = 4
        Me.PI1Rbt.UseVisualStyleBackColor = False
        '
        'PI1tb
        '
        Me.PI1tb.AutoSize = True
        Me.PI1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI1tb.ForeColor = System.Drawing.Color.Yellow
        Me.PI1tb.Location = New System.Drawing.Point(395, 0)
        Me.PI1tb.Name = "PI1tb"
        Me.PI1tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI1tb.TabIndex = 3
        Me.PI1tb.Text = "-100%"
        Me.PI1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI1Rtb
        '
        Me.PI1Rtb.AutoSize = True
        Me.PI1Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PI1Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.PI1Rtb.Location = New System.Drawing.Point(EESecSwEnablesOffs, 0)
        Me.PI1Rtb.Name = "PI1Rtb"
        Me.PI1Rtb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PI1Rtb.TabIndex = 2
        Me.PI1Rtb.Text = "-100%"
        Me.PI1Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTips
        '
        Me.ToolTips.AutoPopDelay = 5000
        Me.ToolTips.InitialDelay = 200
        Me.ToolTips.ReshowDelay = 100
        '
        'MemReqTimer
        '
        Me.MemReqTimer.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Secondarycb)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Primarycb)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(916, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 295)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IO Configuration"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Panel38)
        Me.GroupBox2.Controls.Add(Me.Panel37)
        Me.GroupBox2.Controls.Add(Me.Panel36)
        Me.GroupBox2.Controls.Add(Me.Panel35)
        Me.GroupBox2.Controls.Add(Me.Panel34)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Panel33)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(8, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(EEPulseNullOffs, 225)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PWM IO"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.NullO7608cb)
        Me.Panel2.Controls.Add(Me.PWMO8400rb)
        Me.Panel2.Controls.Add(Me.PWMO850rb)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Location = New System.Drawing.Point(4, 200)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(150, 24)
        Me.Panel2.TabIndex = 11
        '
        'NullO7608cb
        '
        Me.NullO7608cb.AutoSize = True
        Me.NullO7608cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7608cb.Name = "NullO7608cb"
        Me.NullO7608cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7608cb.TabIndex = PrimInIndex
        Me.NullO7608cb.UseVisualStyleBackColor = True
        '
        'PWMO8400rb
        '
        Me.PWMO8400rb.AutoSize = True
        Me.PWMO8400rb.Checked = True
        Me.PWMO8400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO8400rb.Name = "PWMO8400rb"
        Me.PWMO8400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO8400rb.TabIndex = 7
        Me.PWMO8400rb.TabStop = True
        Me.PWMO8400rb.UseVisualStyleBackColor = True
        '
        'PWMO850rb
        '
        Me.PWMO850rb.AutoSize = True
        Me.PWMO850rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO850rb.Name = "PWMO850rb"
        Me.PWMO850rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO850rb.TabIndex = 5
        Me.PWMO850rb.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(0, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "8"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.NullO7607cb)
        Me.Panel1.Controls.Add(Me.PWMO7400rb)
        Me.Panel1.Controls.Add(Me.PWMO750rb)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Location = New System.Drawing.Point(4, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 24)
        Me.Panel1.TabIndex = PrimInIndex
        '
        'NullO7607cb
        '
        Me.NullO7607cb.AutoSize = True
        Me.NullO7607cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7607cb.Name = "NullO7607cb"
        Me.NullO7607cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7607cb.TabIndex = PrimInIndex
        Me.NullO7607cb.UseVisualStyleBackColor = True
        '
        'PWMO7400rb
        '
        Me.PWMO7400rb.AutoSize = True
        Me.PWMO7400rb.Checked = True
        Me.PWMO7400rb.Location = New System.Drawing.Point(44, 6)
        Me.PWMO7400rb.Name = "PWMO7400rb"
        Me.PWMO7400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO7400rb.TabIndex = 7
        Me.PWMO7400rb.TabStop = True
        Me.PWMO7400rb.UseVisualStyleBackColor = True
        Me.PWMO7400rb.Visible = False
        '
        'PWMO750rb
        '
        Me.PWMO750rb.AutoSize = True
        Me.PWMO750rb.Location = New System.Drawing.Point(24, 6)
        Me.PWMO750rb.Name = "PWMO750rb"
        Me.PWMO750rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO750rb.TabIndex = 5
        Me.PWMO750rb.UseVisualStyleBackColor = True
        Me.PWMO750rb.Visible = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(0, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "7"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.NullO7606cb)
        Me.Panel38.Controls.Add(Me.PWMO6400rb)
        Me.Panel38.Controls.Add(Me.PWMO650rb)
        Me.Panel38.Controls.Add(Me.Label9)
        Me.Panel38.Location = New System.Drawing.Point(4, EEPWMFailsafeOffs)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(150, 24)
        Me.Panel38.TabIndex = 9
        '
        'NullO7606cb
        '
        Me.NullO7606cb.AutoSize = True
        Me.NullO7606cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7606cb.Name = "NullO7606cb"
        Me.NullO7606cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7606cb.TabIndex = PrimInIndex
        Me.NullO7606cb.UseVisualStyleBackColor = True
        '
        'PWMO6400rb
        '
        Me.PWMO6400rb.AutoSize = True
        Me.PWMO6400rb.Checked = True
        Me.PWMO6400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO6400rb.Name = "PWMO6400rb"
        Me.PWMO6400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO6400rb.TabIndex = 7
        Me.PWMO6400rb.TabStop = True
        Me.PWMO6400rb.UseVisualStyleBackColor = True
        '
        'PWMO650rb
        '
        Me.PWMO650rb.AutoSize = True
        Me.PWMO650rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO650rb.Name = "PWMO650rb"
        Me.PWMO650rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO650rb.TabIndex = 5
        Me.PWMO650rb.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.NullO7605cb)
        Me.Panel37.Controls.Add(Me.PWMO5400rb)
        Me.Panel37.Controls.Add(Me.PWMO550rb)
        Me.Panel37.Controls.Add(Me.Label8)
        Me.Panel37.Location = New System.Drawing.Point(4, 128)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(150, 24)
        Me.Panel37.TabIndex = 8
        '
        'NullO7605cb
        '
        Me.NullO7605cb.AutoSize = True
        Me.NullO7605cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7605cb.Name = "NullO7605cb"
        Me.NullO7605cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7605cb.TabIndex = PrimInIndex
        Me.NullO7605cb.UseVisualStyleBackColor = True
        '
        'PWMO5400rb
        '
        Me.PWMO5400rb.AutoSize = True
        Me.PWMO5400rb.Checked = True
        Me.PWMO5400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO5400rb.Name = "PWMO5400rb"
        Me.PWMO5400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO5400rb.TabIndex = 7
        Me.PWMO5400rb.TabStop = True
        Me.PWMO5400rb.UseVisualStyleBackColor = True
        '
        'PWMO550rb
        '
        Me.PWMO550rb.AutoSize = True
        Me.PWMO550rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO550rb.Name = "PWMO550rb"
        Me.PWMO550rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO550rb.TabIndex = 5
        Me.PWMO550rb.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.NullO7604cb)
        Me.Panel36.Controls.Add(Me.PWMO4400rb)
        Me.Panel36.Controls.Add(Me.PWMI4rb)
        Me.Panel36.Controls.Add(Me.PWMO450rb)
        Me.Panel36.Controls.Add(Me.Label7)
        Me.Panel36.Location = New System.Drawing.Point(4, EEPrimFailsafeOffs)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(150, 24)
        Me.Panel36.TabIndex = 7
        '
        'NullO7604cb
        '
        Me.NullO7604cb.AutoSize = True
        Me.NullO7604cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7604cb.Name = "NullO7604cb"
        Me.NullO7604cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7604cb.TabIndex = PrimInIndex
        Me.NullO7604cb.UseVisualStyleBackColor = True
        '
        'PWMO4400rb
        '
        Me.PWMO4400rb.AutoSize = True
        Me.PWMO4400rb.Checked = True
        Me.PWMO4400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO4400rb.Name = "PWMO4400rb"
        Me.PWMO4400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO4400rb.TabIndex = 7
        Me.PWMO4400rb.TabStop = True
        Me.PWMO4400rb.UseVisualStyleBackColor = True
        '
        'PWMI4rb
        '
        Me.PWMI4rb.AutoSize = True
        Me.PWMI4rb.Location = New System.Drawing.Point(24, 4)
        Me.PWMI4rb.Name = "PWMI4rb"
        Me.PWMI4rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMI4rb.TabIndex = 6
        Me.PWMI4rb.UseVisualStyleBackColor = True
        '
        'PWMO450rb
        '
        Me.PWMO450rb.AutoSize = True
        Me.PWMO450rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO450rb.Name = "PWMO450rb"
        Me.PWMO450rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO450rb.TabIndex = 5
        Me.PWMO450rb.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.NullO7603cb)
        Me.Panel35.Controls.Add(Me.PWMO3400rb)
        Me.Panel35.Controls.Add(Me.PWMI3rb)
        Me.Panel35.Controls.Add(Me.PWMO350rb)
        Me.Panel35.Controls.Add(Me.Label6)
        Me.Panel35.Location = New System.Drawing.Point(4, SecOut2ms4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(150, 24)
        Me.Panel35.TabIndex = 6
        '
        'NullO7603cb
        '
        Me.NullO7603cb.AutoSize = True
        Me.NullO7603cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7603cb.Name = "NullO7603cb"
        Me.NullO7603cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7603cb.TabIndex = PrimInIndex
        Me.NullO7603cb.UseVisualStyleBackColor = True
        '
        'PWMO3400rb
        '
        Me.PWMO3400rb.AutoSize = True
        Me.PWMO3400rb.Checked = True
        Me.PWMO3400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO3400rb.Name = "PWMO3400rb"
        Me.PWMO3400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO3400rb.TabIndex = 7
        Me.PWMO3400rb.TabStop = True
        Me.PWMO3400rb.UseVisualStyleBackColor = True
        '
        'PWMI3rb
        '
        Me.PWMI3rb.AutoSize = True
        Me.PWMI3rb.Location = New System.Drawing.Point(24, 4)
        Me.PWMI3rb.Name = "PWMI3rb"
        Me.PWMI3rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMI3rb.TabIndex = 6
        Me.PWMI3rb.UseVisualStyleBackColor = True
        '
        'PWMO350rb
        '
        Me.PWMO350rb.AutoSize = True
        Me.PWMO350rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO350rb.Name = "PWMO350rb"
        Me.PWMO350rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO350rb.TabIndex = 5
        Me.PWMO350rb.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.NullO7602cb)
        Me.Panel34.Controls.Add(Me.PWMO2400rb)
        Me.Panel34.Controls.Add(Me.PWMI2rb)
        Me.Panel34.Controls.Add(Me.PWMO250rb)
        Me.Panel34.Controls.Add(Me.Label5)
        Me.Panel34.Location = New System.Drawing.Point(4, 56)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(150, 24)
        Me.Panel34.TabIndex = 5
        '
        'NullO7602cb
        '
        Me.NullO7602cb.AutoSize = True
        Me.NullO7602cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7602cb.Name = "NullO7602cb"
        Me.NullO7602cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7602cb.TabIndex = PrimInIndex
        Me.NullO7602cb.UseVisualStyleBackColor = True
        '
        'PWMO2400rb
        '
        Me.PWMO2400rb.AutoSize = True
        Me.PWMO2400rb.Checked = True
        Me.PWMO2400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO2400rb.Name = "PWMO2400rb"
        Me.PWMO2400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO2400rb.TabIndex = 7
        Me.PWMO2400rb.TabStop = True
        Me.PWMO2400rb.UseVisualStyleBackColor = True
        '
        'PWMI2rb
        '
        Me.PWMI2rb.AutoSize = True
        Me.PWMI2rb.Location = New System.Drawing.Point(24, 4)
        Me.PWMI2rb.Name = "PWMI2rb"
        Me.PWMI2rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMI2rb.TabIndex = 6
        Me.PWMI2rb.UseVisualStyleBackColor = True
        '
        'PWMO250rb
        '
        Me.PWMO250rb.AutoSize = True
        Me.PWMO250rb.Location = New System.Drawing.Point(105, 4)
        Me.PWMO250rb.Name = "PWMO250rb"
        Me.PWMO250rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO250rb.TabIndex = 5
        Me.PWMO250rb.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(PWMChannelIndex, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "IP   OP: 760us 50Hz 400Hz"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.NullO7601cb)
        Me.Panel33.Controls.Add(Me.PWMO1400rb)
        Me.Panel33.Controls.Add(Me.PWMI1rb)
        Me.Panel33.Controls.Add(Me.PWMO150rb)
        Me.Panel33.Controls.Add(Me.Label3)
        Me.Panel33.Location = New System.Drawing.Point(4, 32)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(150, 24)
        Me.Panel33.TabIndex = 3
        '
        'NullO7601cb
        '
        Me.NullO7601cb.AutoSize = True
        Me.NullO7601cb.Location = New System.Drawing.Point(70, 5)
        Me.NullO7601cb.Name = "NullO7601cb"
        Me.NullO7601cb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.NullO7601cb.TabIndex = 9
        Me.NullO7601cb.UseVisualStyleBackColor = True
        '
        'PWMO1400rb
        '
        Me.PWMO1400rb.AutoSize = True
        Me.PWMO1400rb.Checked = True
        Me.PWMO1400rb.Location = New System.Drawing.Point(133, 4)
        Me.PWMO1400rb.Name = "PWMO1400rb"
        Me.PWMO1400rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO1400rb.TabIndex = 7
        Me.PWMO1400rb.TabStop = True
        Me.PWMO1400rb.UseVisualStyleBackColor = True
        '
        'PWMI1rb
        '
        Me.PWMI1rb.AutoSize = True
        Me.PWMI1rb.Location = New System.Drawing.Point(24, 4)
        Me.PWMI1rb.Name = "PWMI1rb"
        Me.PWMI1rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMI1rb.TabIndex = 6
        Me.PWMI1rb.UseVisualStyleBackColor = True
        '
        'PWMO150rb
        '
        Me.PWMO150rb.AutoSize = True
        Me.PWMO150rb.Location = New System.Drawing.Point(105, 5)
        Me.PWMO150rb.Name = "PWMO150rb"
        Me.PWMO150rb.Size = New System.Drawing.Size(SecInIndex, 13)
        Me.PWMO150rb.TabIndex = 5
        Me.PWMO150rb.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, PrimOutIndex)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Secondarycb
        '
        Me.Secondarycb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Secondarycb.FormattingEnabled = True
        Me.Secondarycb.Items.AddRange(New Object() {"SBUS", "Spektrum", "PPM", "ELVEBEX HSL"})
        Me.Secondarycb.Location = New System.Drawing.Point(64, EESecOPMapOffs)
        Me.Secondarycb.MaxDropDownItems = 4
        Me.Secondarycb.Name = "Secondarycb"
        Me.Secondarycb.Size = New System.Drawing.Size(100, 21)
        Me.Secondarycb.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(1, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Secondary:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(6, SecOutIndex)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Primary :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Primarycb
        '
        Me.Primarycb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Primarycb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Primarycb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Primarycb.FormattingEnabled = True
        Me.Primarycb.Items.AddRange(New Object() {"SBUS", "Spektrum", "PPM"})
        Me.Primarycb.Location = New System.Drawing.Point(64, 16)
        Me.Primarycb.Name = "Primarycb"
        Me.Primarycb.Size = New System.Drawing.Size(100, 21)
        Me.Primarycb.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(358, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(FSInms4, PrimOutIndex)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Output"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(102, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(209, PrimOutIndex)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Output:   1st         2nd      Failsafe"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(266, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, PrimOutIndex)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Processed Input"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(74, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, PrimOutIndex)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Direct Input"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Pwm6Swcb)
        Me.Panel39.Controls.Add(Me.pwmO6tb)
        Me.Panel39.Controls.Add(Me.pwm6FStb)
        Me.Panel39.Controls.Add(Me.pwm6O2tb)
        Me.Panel39.Controls.Add(Me.pwm6O1tb)
        Me.Panel39.Location = New System.Drawing.Point(123, 252)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel39.TabIndex = PWMChannelIndex
        '
        'Pwm6Swcb
        '
        Me.Pwm6Swcb.AutoSize = True
        Me.Pwm6Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm6Swcb.Name = "Pwm6Swcb"
        Me.Pwm6Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.Pwm6Swcb.TabIndex = EESecOPMapOffs
        Me.Pwm6Swcb.UseVisualStyleBackColor = True
        '
        'pwmO6tb
        '
        Me.pwmO6tb.AutoSize = True
        Me.pwmO6tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO6tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO6tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO6tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO6tb.Name = "pwmO6tb"
        Me.pwmO6tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.pwmO6tb.TabIndex = 11
        Me.pwmO6tb.Text = "-100%"
        Me.pwmO6tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm6FStb
        '
        Me.pwm6FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm6FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm6FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm6FStb.ForeColor = System.Drawing.Color.White
        Me.pwm6FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.pwm6FStb.Name = "pwm6FStb"
        Me.pwm6FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm6FStb.TabIndex = PrimInIndex
        Me.pwm6FStb.Text = "-100%"
        Me.pwm6FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm6O2tb
        '
        Me.pwm6O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm6O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm6O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm6O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm6O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm6O2tb.Name = "pwm6O2tb"
        Me.pwm6O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm6O2tb.TabIndex = 9
        Me.pwm6O2tb.Text = "P:03-P"
        Me.pwm6O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm6O1tb
        '
        Me.pwm6O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm6O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm6O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm6O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm6O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm6O1tb.Name = "pwm6O1tb"
        Me.pwm6O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm6O1tb.TabIndex = 8
        Me.pwm6O1tb.Text = "P:03-P"
        Me.pwm6O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Pwm5Swcb)
        Me.Panel40.Controls.Add(Me.pwmO5tb)
        Me.Panel40.Controls.Add(Me.pwm5FStb)
        Me.Panel40.Controls.Add(Me.pwm5O2tb)
        Me.Panel40.Controls.Add(Me.pwm5O1tb)
        Me.Panel40.Location = New System.Drawing.Point(123, 231)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel40.TabIndex = 21
        '
        'Pwm5Swcb
        '
        Me.Pwm5Swcb.AutoSize = True
        Me.Pwm5Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm5Swcb.Name = "Pwm5Swcb"
        Me.Pwm5Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.Pwm5Swcb.TabIndex = EESecOPMapOffs
        Me.Pwm5Swcb.UseVisualStyleBackColor = True
        '
        'pwmO5tb
        '
        Me.pwmO5tb.AutoSize = True
        Me.pwmO5tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO5tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO5tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO5tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO5tb.Name = "pwmO5tb"
        Me.pwmO5tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.pwmO5tb.TabIndex = 11
        Me.pwmO5tb.Text = "-100%"
        Me.pwmO5tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm5FStb
        '
        Me.pwm5FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm5FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm5FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm5FStb.ForeColor = System.Drawing.Color.White
        Me.pwm5FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.pwm5FStb.Name = "pwm5FStb"
        Me.pwm5FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm5FStb.TabIndex = PrimInIndex
        Me.pwm5FStb.Text = "-100%"
        Me.pwm5FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm5O2tb
        '
        Me.pwm5O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm5O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm5O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm5O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm5O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm5O2tb.Name = "pwm5O2tb"
        Me.pwm5O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm5O2tb.TabIndex = 9
        Me.pwm5O2tb.Text = "P:03-P"
        Me.pwm5O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm5O1tb
        '
        Me.pwm5O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm5O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm5O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm5O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm5O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm5O1tb.Name = "pwm5O1tb"
        Me.pwm5O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm5O1tb.TabIndex = 8
        Me.pwm5O1tb.Text = "P:03-P"
        Me.pwm5O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.Pwm4Swcb)
        Me.Panel41.Controls.Add(Me.pwmO4tb)
        Me.Panel41.Controls.Add(Me.pwm4FStb)
        Me.Panel41.Controls.Add(Me.pwm4O2tb)
        Me.Panel41.Controls.Add(Me.pwm4O1tb)
        Me.Panel41.Location = New System.Drawing.Point(123, 210)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel41.TabIndex = SecOutIndex
        '
        'Pwm4Swcb
        '
        Me.Pwm4Swcb.AutoSize = True
        Me.Pwm4Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm4Swcb.Name = "Pwm4Swcb"
        Me.Pwm4Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.Pwm4Swcb.TabIndex = EESecOPMapOffs
        Me.Pwm4Swcb.UseVisualStyleBackColor = True
        '
        'pwmO4tb
        '
        Me.pwmO4tb.AutoSize = True
        Me.pwmO4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO4tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO4tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO4tb.Name = "pwmO4tb"
        Me.pwmO4tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.pwmO4tb.TabIndex = 11
        Me.pwmO4tb.Text = "-100%"
        Me.pwmO4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm4FStb
        '
        Me.pwm4FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm4FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm4FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm4FStb.ForeColor = System.Drawing.Color.White
        Me.pwm4FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.pwm4FStb.Name = "pwm4FStb"
        Me.pwm4FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm4FStb.TabIndex = PrimInIndex
        Me.pwm4FStb.Text = "-100%"
        Me.pwm4FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm4O2tb
        '
        Me.pwm4O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm4O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm4O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm4O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm4O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm4O2tb.Name = "pwm4O2tb"
        Me.pwm4O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm4O2tb.TabIndex = 9
        Me.pwm4O2tb.Text = "P:03-P"
        Me.pwm4O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm4O1tb
        '
        Me.pwm4O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm4O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm4O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm4O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm4O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm4O1tb.Name = "pwm4O1tb"
        Me.pwm4O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm4O1tb.TabIndex = 8
        Me.pwm4O1tb.Text = "P:03-P"
        Me.pwm4O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Pwm3Swcb)
        Me.Panel42.Controls.Add(Me.pwmO3tb)
        Me.Panel42.Controls.Add(Me.pwm3FStb)
        Me.Panel42.Controls.Add(Me.pwm3O2tb)
        Me.Panel42.Controls.Add(Me.pwm3O1tb)
        Me.Panel42.Location = New System.Drawing.Point(123, 189)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel42.TabIndex = 19
        '
        'Pwm3Swcb
        '
        Me.Pwm3Swcb.AutoSize = True
        Me.Pwm3Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm3Swcb.Name = "Pwm3Swcb"
        Me.Pwm3Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.Pwm3Swcb.TabIndex = EESecOPMapOffs
        Me.Pwm3Swcb.UseVisualStyleBackColor = True
        '
        'pwmO3tb
        '
        Me.pwmO3tb.AutoSize = True
        Me.pwmO3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO3tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO3tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO3tb.Name = "pwmO3tb"
        Me.pwmO3tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.pwmO3tb.TabIndex = 11
        Me.pwmO3tb.Text = "-100%"
        Me.pwmO3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm3FStb
        '
        Me.pwm3FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm3FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm3FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm3FStb.ForeColor = System.Drawing.Color.White
        Me.pwm3FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.pwm3FStb.Name = "pwm3FStb"
        Me.pwm3FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm3FStb.TabIndex = PrimInIndex
        Me.pwm3FStb.Text = "-100%"
        Me.pwm3FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
