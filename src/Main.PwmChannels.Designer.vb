Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePwmChannels()
       
        'pwm3O2tb
        '
        Me.pwm3O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm3O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm3O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm3O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm3O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm3O2tb.Name = "pwm3O2tb"
        Me.pwm3O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm3O2tb.TabIndex = 9
        Me.pwm3O2tb.Text = "P:03-P"
        Me.pwm3O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm3O1tb
        '
        Me.pwm3O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm3O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm3O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm3O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm3O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm3O1tb.Name = "pwm3O1tb"
        Me.pwm3O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm3O1tb.TabIndex = 8
        Me.pwm3O1tb.Text = "P:03-P"
        Me.pwm3O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PWMgb
        '
        Me.PWMgb.Controls.Add(Me.Label42)
        Me.PWMgb.Controls.Add(Me.Label41)
        Me.PWMgb.Controls.Add(Me.Panel54)
        Me.PWMgb.Controls.Add(Me.Panel17)
        Me.PWMgb.Controls.Add(Me.GroupBox9)
        Me.PWMgb.Controls.Add(Me.Label19)
        Me.PWMgb.Controls.Add(Me.Label38)
        Me.PWMgb.Controls.Add(Me.Label37)
        Me.PWMgb.Controls.Add(Me.Label36)
        Me.PWMgb.Controls.Add(Me.Label35)
        Me.PWMgb.Controls.Add(Me.Label34)
        Me.PWMgb.Controls.Add(Me.Label82)
        Me.PWMgb.Controls.Add(Me.Label14)
        Me.PWMgb.Controls.Add(Me.Label15)
        Me.PWMgb.Controls.Add(Me.Label16)
        Me.PWMgb.Controls.Add(Me.Label17)
        Me.PWMgb.Controls.Add(Me.Panel39)
        Me.PWMgb.Controls.Add(Me.Panel40)
        Me.PWMgb.Controls.Add(Me.Panel41)
        Me.PWMgb.Controls.Add(Me.Panel42)
        Me.PWMgb.Controls.Add(Me.Panel53)
        Me.PWMgb.Controls.Add(Me.PWM1Opn)
        Me.PWMgb.Controls.Add(Me.Panel67)
        Me.PWMgb.Controls.Add(Me.Panel68)
        Me.PWMgb.Controls.Add(Me.Panel69)
        Me.PWMgb.Controls.Add(Me.pwm1pn)
        Me.PWMgb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWMgb.ForeColor = System.Drawing.Color.Yellow
        Me.PWMgb.Location = New System.Drawing.Point(914, 473)
        Me.PWMgb.Name = "PWMgb"
        Me.PWMgb.Size = New System.Drawing.Size(514, 320)
        Me.PWMgb.TabIndex = 6
        Me.PWMgb.TabStop = False
        Me.PWMgb.Text = "PWM"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(93, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 15)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "8"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(93, 273)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 15)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "7"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Pwm8Swcb)
        Me.Panel54.Controls.Add(Me.pwmO8tb)
        Me.Panel54.Controls.Add(Me.pwm8FStb)
        Me.Panel54.Controls.Add(Me.pwm8O2tb)
        Me.Panel54.Controls.Add(Me.pwm8O1tb)
        Me.Panel54.Location = New System.Drawing.Point(123, 291)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(370, 17)
        Me.Panel54.TabIndex = 47
        '
        'Pwm8Swcb
        '
        Me.Pwm8Swcb.AutoSize = True
        Me.Pwm8Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm8Swcb.Name = "Pwm8Swcb"
        Me.Pwm8Swcb.Size = New System.Drawing.Size(15, 14)
        Me.Pwm8Swcb.TabIndex = 40
        Me.Pwm8Swcb.UseVisualStyleBackColor = True
        '
        'pwmO8tb
        '
        Me.pwmO8tb.AutoSize = True
        Me.pwmO8tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO8tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO8tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO8tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO8tb.Name = "pwmO8tb"
        Me.pwmO8tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmO8tb.TabIndex = 11
        Me.pwmO8tb.Text = "-100%"
        Me.pwmO8tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm8FStb
        '
        Me.pwm8FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm8FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm8FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm8FStb.ForeColor = System.Drawing.Color.White
        Me.pwm8FStb.Location = New System.Drawing.Point(103, 0)
        Me.pwm8FStb.Name = "pwm8FStb"
        Me.pwm8FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm8FStb.TabIndex = 10
        Me.pwm8FStb.Text = "-100%"
        Me.pwm8FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm8O2tb
        '
        Me.pwm8O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm8O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm8O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm8O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm8O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm8O2tb.Name = "pwm8O2tb"
        Me.pwm8O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm8O2tb.TabIndex = 9
        Me.pwm8O2tb.Text = "P:03-P"
        Me.pwm8O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm8O1tb
        '
        Me.pwm8O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm8O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm8O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm8O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm8O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm8O1tb.Name = "pwm8O1tb"
        Me.pwm8O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm8O1tb.TabIndex = 8
        Me.pwm8O1tb.Text = "P:03-P"
        Me.pwm8O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Pwm7Swcb)
        Me.Panel17.Controls.Add(Me.pwmO7tb)
        Me.Panel17.Controls.Add(Me.pwm7FStb)
        Me.Panel17.Controls.Add(Me.pwm7O2tb)
        Me.Panel17.Controls.Add(Me.pwm7O1tb)
        Me.Panel17.Location = New System.Drawing.Point(123, 272)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(370, 17)
        Me.Panel17.TabIndex = 46
        '
        'Pwm7Swcb
        '
        Me.Pwm7Swcb.AutoSize = True
        Me.Pwm7Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm7Swcb.Name = "Pwm7Swcb"
        Me.Pwm7Swcb.Size = New System.Drawing.Size(15, 14)
        Me.Pwm7Swcb.TabIndex = 40
        Me.Pwm7Swcb.UseVisualStyleBackColor = True
        '
        'pwmO7tb
        '
        Me.pwmO7tb.AutoSize = True
        Me.pwmO7tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO7tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO7tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO7tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO7tb.Name = "pwmO7tb"
        Me.pwmO7tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmO7tb.TabIndex = 11
        Me.pwmO7tb.Text = "-100%"
        Me.pwmO7tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm7FStb
        '
        Me.pwm7FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm7FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm7FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm7FStb.ForeColor = System.Drawing.Color.White
        Me.pwm7FStb.Location = New System.Drawing.Point(103, 0)
        Me.pwm7FStb.Name = "pwm7FStb"
        Me.pwm7FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm7FStb.TabIndex = 10
        Me.pwm7FStb.Text = "-100%"
        Me.pwm7FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm7O2tb
        '
        Me.pwm7O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm7O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm7O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm7O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm7O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm7O2tb.Name = "pwm7O2tb"
        Me.pwm7O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm7O2tb.TabIndex = 9
        Me.pwm7O2tb.Text = "P:03-P"
        Me.pwm7O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm7O1tb
        '
        Me.pwm7O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm7O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm7O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm7O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm7O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm7O1tb.Name = "pwm7O1tb"
        Me.pwm7O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm7O1tb.TabIndex = 8
        Me.pwm7O1tb.Text = "P:03-P"
        Me.pwm7O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.FSbt)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox9.Location = New System.Drawing.Point(12, 128)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(73, 40)
        Me.GroupBox9.TabIndex = 45
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Failsafe"
        '
        'FSbt
        '
        Me.FSbt.BackColor = System.Drawing.Color.Silver
        Me.FSbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FSbt.ForeColor = System.Drawing.Color.Yellow
        Me.FSbt.Location = New System.Drawing.Point(12, 16)
        Me.FSbt.Name = "FSbt"
        Me.FSbt.Size = New System.Drawing.Size(45, 17)
        Me.FSbt.TabIndex = 5
        Me.FSbt.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(445, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 16)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Switch"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(93, 254)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 15)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "6"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(93, 232)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 15)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "5"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(93, 211)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 15)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(93, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 15)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "3"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(93, 163)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 15)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(93, 149)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 15)
        Me.Label82.TabIndex = 38
        Me.Label82.Text = "1"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.Pwm2Swcb)
        Me.Panel53.Controls.Add(Me.pwmO2tb)
        Me.Panel53.Controls.Add(Me.pwm2FStb)
        Me.Panel53.Controls.Add(Me.pwm2O2tb)
        Me.Panel53.Controls.Add(Me.pwm2O1tb)
        Me.Panel53.Location = New System.Drawing.Point(123, 167)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(370, 17)
        Me.Panel53.TabIndex = 16
        '
        'Pwm2Swcb
        '
        Me.Pwm2Swcb.AutoSize = True
        Me.Pwm2Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm2Swcb.Name = "Pwm2Swcb"
        Me.Pwm2Swcb.Size = New System.Drawing.Size(15, 14)
        Me.Pwm2Swcb.TabIndex = 40
        Me.Pwm2Swcb.UseVisualStyleBackColor = True
        '
        'pwmO2tb
        '
        Me.pwmO2tb.AutoSize = True
        Me.pwmO2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO2tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO2tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO2tb.Name = "pwmO2tb"
        Me.pwmO2tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmO2tb.TabIndex = 11
        Me.pwmO2tb.Text = "-100%"
        Me.pwmO2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm2FStb
        '
        Me.pwm2FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm2FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm2FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm2FStb.ForeColor = System.Drawing.Color.White
        Me.pwm2FStb.Location = New System.Drawing.Point(103, 0)
        Me.pwm2FStb.Name = "pwm2FStb"
        Me.pwm2FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm2FStb.TabIndex = 10
        Me.pwm2FStb.Text = "-100%"
        Me.pwm2FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm2O2tb
        '
        Me.pwm2O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm2O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm2O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm2O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm2O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm2O2tb.Name = "pwm2O2tb"
        Me.pwm2O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm2O2tb.TabIndex = 9
        Me.pwm2O2tb.Text = "P:03-P"
        Me.pwm2O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm2O1tb
        '
        Me.pwm2O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm2O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm2O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm2O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm2O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm2O1tb.Name = "pwm2O1tb"
        Me.pwm2O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm2O1tb.TabIndex = 8
        Me.pwm2O1tb.Text = "P:03-P"
        Me.pwm2O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PWM1Opn
        '
        Me.PWM1Opn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PWM1Opn.Controls.Add(Me.Pwm1Swcb)
        Me.PWM1Opn.Controls.Add(Me.pwmO1tb)
        Me.PWM1Opn.Controls.Add(Me.pwm1FStb)
        Me.PWM1Opn.Controls.Add(Me.pwm1O2tb)
        Me.PWM1Opn.Controls.Add(Me.pwm1O1tb)
        Me.PWM1Opn.Location = New System.Drawing.Point(123, 147)
        Me.PWM1Opn.Name = "PWM1Opn"
        Me.PWM1Opn.Size = New System.Drawing.Size(370, 17)
        Me.PWM1Opn.TabIndex = 17
        '
        'Pwm1Swcb
        '
        Me.Pwm1Swcb.AutoSize = True
        Me.Pwm1Swcb.Location = New System.Drawing.Point(352, 2)
        Me.Pwm1Swcb.Name = "Pwm1Swcb"
        Me.Pwm1Swcb.Size = New System.Drawing.Size(15, 14)
        Me.Pwm1Swcb.TabIndex = 40
        Me.Pwm1Swcb.UseVisualStyleBackColor = True
        '
        'pwmO1tb
        '
        Me.pwmO1tb.AutoSize = True
        Me.pwmO1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmO1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmO1tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmO1tb.Location = New System.Drawing.Point(305, 0)
        Me.pwmO1tb.Name = "pwmO1tb"
        Me.pwmO1tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmO1tb.TabIndex = 11
        Me.pwmO1tb.Text = "-100%"
        Me.pwmO1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm1FStb
        '
        Me.pwm1FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm1FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm1FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm1FStb.ForeColor = System.Drawing.Color.White
        Me.pwm1FStb.Location = New System.Drawing.Point(103, 0)
        Me.pwm1FStb.Name = "pwm1FStb"
        Me.pwm1FStb.Size = New System.Drawing.Size(50, 16)
        Me.pwm1FStb.TabIndex = 10
        Me.pwm1FStb.Text = "-100%"
        Me.pwm1FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm1O2tb
        '
        Me.pwm1O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm1O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm1O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm1O2tb.ForeColor = System.Drawing.Color.White
        Me.pwm1O2tb.Location = New System.Drawing.Point(52, 0)
        Me.pwm1O2tb.Name = "pwm1O2tb"
        Me.pwm1O2tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm1O2tb.TabIndex = 9
        Me.pwm1O2tb.Text = "P:03-P"
        Me.pwm1O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwm1O1tb
        '
        Me.pwm1O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwm1O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwm1O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwm1O1tb.ForeColor = System.Drawing.Color.White
        Me.pwm1O1tb.Location = New System.Drawing.Point(0, 0)
        Me.pwm1O1tb.Name = "pwm1O1tb"
        Me.pwm1O1tb.Size = New System.Drawing.Size(50, 16)
        Me.pwm1O1tb.TabIndex = 8
        Me.pwm1O1tb.Text = "P:03-P"
        Me.pwm1O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.pwmIn4ID)
        Me.Panel67.Controls.Add(Me.pwmI4Ptb)
        Me.Panel67.Controls.Add(Me.pwmI4bt)
        Me.Panel67.Controls.Add(Me.pwmI4Rbt)
        Me.Panel67.Controls.Add(Me.pwmI4tb)
        Me.Panel67.Controls.Add(Me.pwmI4Rtb)
        Me.Panel67.Location = New System.Drawing.Point(6, 102)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(498, 17)
        Me.Panel67.TabIndex = 4
        '
        'pwmIn4ID
        '
        Me.pwmIn4ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmIn4ID.Location = New System.Drawing.Point(0, 0)
        Me.pwmIn4ID.Name = "pwmIn4ID"
        Me.pwmIn4ID.Size = New System.Drawing.Size(24, 15)
        Me.pwmIn4ID.TabIndex = 1
        Me.pwmIn4ID.Text = "4"
        Me.pwmIn4ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI4Ptb
        '
        Me.pwmI4Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwmI4Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI4Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmI4Ptb.ForeColor = System.Drawing.Color.White
        Me.pwmI4Ptb.Location = New System.Drawing.Point(436, 0)
        Me.pwmI4Ptb.Name = "pwmI4Ptb"
        Me.pwmI4Ptb.Size = New System.Drawing.Size(36, 15)
        Me.pwmI4Ptb.TabIndex = 7
        Me.pwmI4Ptb.Text = "200"
        Me.pwmI4Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwmI4bt
        '
        Me.pwmI4bt.BackColor = System.Drawing.Color.Silver
        Me.pwmI4bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI4bt.Location = New System.Drawing.Point(468, 0)
        Me.pwmI4bt.Name = "pwmI4bt"
        Me.pwmI4bt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI4bt.TabIndex = 6
        Me.pwmI4bt.UseVisualStyleBackColor = False
        '
        'pwmI4Rbt
        '
        Me.pwmI4Rbt.BackColor = System.Drawing.Color.Silver
        Me.pwmI4Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI4Rbt.Location = New System.Drawing.Point(210, 0)
        Me.pwmI4Rbt.Name = "pwmI4Rbt"
        Me.pwmI4Rbt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI4Rbt.TabIndex = 4
        Me.pwmI4Rbt.UseVisualStyleBackColor = False
        '
        'pwmI4tb
        '
        Me.pwmI4tb.AutoSize = True
        Me.pwmI4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI4tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI4tb.Location = New System.Drawing.Point(395, 0)
        Me.pwmI4tb.Name = "pwmI4tb"
        Me.pwmI4tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI4tb.TabIndex = 3
        Me.pwmI4tb.Text = "-100%"
        Me.pwmI4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI4Rtb
        '
        Me.pwmI4Rtb.AutoSize = True
        Me.pwmI4Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI4Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI4Rtb.Location = New System.Drawing.Point(163, 0)
        Me.pwmI4Rtb.Name = "pwmI4Rtb"
        Me.pwmI4Rtb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI4Rtb.TabIndex = 2
        Me.pwmI4Rtb.Text = "-100%"
        Me.pwmI4Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.pwmIn3ID)
        Me.Panel68.Controls.Add(Me.pwmI3Ptb)
        Me.Panel68.Controls.Add(Me.pwmI3bt)
        Me.Panel68.Controls.Add(Me.pwmI3Rbt)
        Me.Panel68.Controls.Add(Me.pwmI3tb)
        Me.Panel68.Controls.Add(Me.pwmI3Rtb)
        Me.Panel68.Location = New System.Drawing.Point(6, 81)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(498, 17)
        Me.Panel68.TabIndex = 2
        '
        'pwmIn3ID
        '
        Me.pwmIn3ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmIn3ID.Location = New System.Drawing.Point(0, 0)
        Me.pwmIn3ID.Name = "pwmIn3ID"
        Me.pwmIn3ID.Size = New System.Drawing.Size(24, 15)
        Me.pwmIn3ID.TabIndex = 1
        Me.pwmIn3ID.Text = "3"
        Me.pwmIn3ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI3Ptb
        '
        Me.pwmI3Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwmI3Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI3Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmI3Ptb.ForeColor = System.Drawing.Color.White
        Me.pwmI3Ptb.Location = New System.Drawing.Point(436, 0)
        Me.pwmI3Ptb.Name = "pwmI3Ptb"
        Me.pwmI3Ptb.Size = New System.Drawing.Size(36, 15)
        Me.pwmI3Ptb.TabIndex = 7
        Me.pwmI3Ptb.Text = "200"
        Me.pwmI3Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwmI3bt
        '
        Me.pwmI3bt.BackColor = System.Drawing.Color.Silver
        Me.pwmI3bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI3bt.Location = New System.Drawing.Point(468, 0)
        Me.pwmI3bt.Name = "pwmI3bt"
        Me.pwmI3bt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI3bt.TabIndex = 6
        Me.pwmI3bt.UseVisualStyleBackColor = False
        '
        'pwmI3Rbt
        '
        Me.pwmI3Rbt.BackColor = System.Drawing.Color.Silver
        Me.pwmI3Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI3Rbt.Location = New System.Drawing.Point(210, 0)
        Me.pwmI3Rbt.Name = "pwmI3Rbt"
        Me.pwmI3Rbt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI3Rbt.TabIndex = 4
        Me.pwmI3Rbt.UseVisualStyleBackColor = False
        '
        'pwmI3tb
        '
        Me.pwmI3tb.AutoSize = True
        Me.pwmI3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI3tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI3tb.Location = New System.Drawing.Point(395, 0)
        Me.pwmI3tb.Name = "pwmI3tb"
        Me.pwmI3tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI3tb.TabIndex = 3
        Me.pwmI3tb.Text = "-100%"
        Me.pwmI3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI3Rtb
        '
        Me.pwmI3Rtb.AutoSize = True
        Me.pwmI3Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI3Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI3Rtb.Location = New System.Drawing.Point(163, 0)
        Me.pwmI3Rtb.Name = "pwmI3Rtb"
        Me.pwmI3Rtb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI3Rtb.TabIndex = 2
        Me.pwmI3Rtb.Text = "-100%"
        Me.pwmI3Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.pwmIn2ID)
        Me.Panel69.Controls.Add(Me.pwmI2Ptb)
        Me.Panel69.Controls.Add(Me.pwmI2bt)
        Me.Panel69.Controls.Add(Me.pwmI2Rbt)
        Me.Panel69.Controls.Add(Me.pwmI2tb)
        Me.Panel69.Controls.Add(Me.pwmI2Rtb)
        Me.Panel69.Location = New System.Drawing.Point(6, 60)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(498, 17)
        Me.Panel69.TabIndex = 1
        '
        'pwmIn2ID
        '
        Me.pwmIn2ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmIn2ID.Location = New System.Drawing.Point(0, 0)
        Me.pwmIn2ID.Name = "pwmIn2ID"
        Me.pwmIn2ID.Size = New System.Drawing.Size(24, 15)
        Me.pwmIn2ID.TabIndex = 1
        Me.pwmIn2ID.Text = "2"
        Me.pwmIn2ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI2Ptb
        '
        Me.pwmI2Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwmI2Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI2Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmI2Ptb.ForeColor = System.Drawing.Color.White
        Me.pwmI2Ptb.Location = New System.Drawing.Point(436, 0)
        Me.pwmI2Ptb.Name = "pwmI2Ptb"
        Me.pwmI2Ptb.Size = New System.Drawing.Size(36, 15)
        Me.pwmI2Ptb.TabIndex = 7
        Me.pwmI2Ptb.Text = "200"
        Me.pwmI2Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwmI2bt
        '
        Me.pwmI2bt.BackColor = System.Drawing.Color.Silver
        Me.pwmI2bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI2bt.Location = New System.Drawing.Point(468, 0)
        Me.pwmI2bt.Name = "pwmI2bt"
        Me.pwmI2bt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI2bt.TabIndex = 6
        Me.pwmI2bt.UseVisualStyleBackColor = False
        '
        'pwmI2Rbt
        '
        Me.pwmI2Rbt.BackColor = System.Drawing.Color.Silver
        Me.pwmI2Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI2Rbt.Location = New System.Drawing.Point(210, 0)
        Me.pwmI2Rbt.Name = "pwmI2Rbt"
        Me.pwmI2Rbt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI2Rbt.TabIndex = 4
        Me.pwmI2Rbt.UseVisualStyleBackColor = False
        '
        'pwmI2tb
        '
        Me.pwmI2tb.AutoSize = True
        Me.pwmI2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI2tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI2tb.Location = New System.Drawing.Point(395, 0)
        Me.pwmI2tb.Name = "pwmI2tb"
        Me.pwmI2tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI2tb.TabIndex = 3
        Me.pwmI2tb.Text = "-100%"
        Me.pwmI2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI2Rtb
        '
        Me.pwmI2Rtb.AutoSize = True
        Me.pwmI2Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI2Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI2Rtb.Location = New System.Drawing.Point(163, 0)
        Me.pwmI2Rtb.Name = "pwmI2Rtb"
        Me.pwmI2Rtb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI2Rtb.TabIndex = 2
        Me.pwmI2Rtb.Text = "-100%"
        Me.pwmI2Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwm1pn
        '
        Me.pwm1pn.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pwm1pn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwm1pn.Controls.Add(Me.pwmIn1ID)
        Me.pwm1pn.Controls.Add(Me.pwmI1Ptb)
        Me.pwm1pn.Controls.Add(Me.pwmI1bt)
        Me.pwm1pn.Controls.Add(Me.pwmI1Rbt)
        Me.pwm1pn.Controls.Add(Me.pwmI1tb)
        Me.pwm1pn.Controls.Add(Me.pwmI1Rtb)
        Me.pwm1pn.Location = New System.Drawing.Point(6, 39)
        Me.pwm1pn.Name = "pwm1pn"
        Me.pwm1pn.Size = New System.Drawing.Size(498, 17)
        Me.pwm1pn.TabIndex = 0
        '
        'pwmIn1ID
        '
        Me.pwmIn1ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmIn1ID.Location = New System.Drawing.Point(0, 0)
        Me.pwmIn1ID.Name = "pwmIn1ID"
        Me.pwmIn1ID.Size = New System.Drawing.Size(24, 17)
        Me.pwmIn1ID.TabIndex = 1
        Me.pwmIn1ID.Text = "1"
        Me.pwmIn1ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI1Ptb
        '
        Me.pwmI1Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pwmI1Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI1Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwmI1Ptb.ForeColor = System.Drawing.Color.White
        Me.pwmI1Ptb.Location = New System.Drawing.Point(436, 0)
        Me.pwmI1Ptb.Name = "pwmI1Ptb"
        Me.pwmI1Ptb.Size = New System.Drawing.Size(36, 15)
        Me.pwmI1Ptb.TabIndex = 7
        Me.pwmI1Ptb.Text = "200"
        Me.pwmI1Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pwmI1bt
        '
        Me.pwmI1bt.BackColor = System.Drawing.Color.Silver
        Me.pwmI1bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI1bt.Location = New System.Drawing.Point(468, 0)
        Me.pwmI1bt.Name = "pwmI1bt"
        Me.pwmI1bt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI1bt.TabIndex = 6
        Me.pwmI1bt.UseVisualStyleBackColor = False
        '
        'pwmI1Rbt
        '
        Me.pwmI1Rbt.BackColor = System.Drawing.Color.Silver
        Me.pwmI1Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pwmI1Rbt.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI1Rbt.Location = New System.Drawing.Point(210, 0)
        Me.pwmI1Rbt.Name = "pwmI1Rbt"
        Me.pwmI1Rbt.Size = New System.Drawing.Size(30, 15)
        Me.pwmI1Rbt.TabIndex = 4
        Me.pwmI1Rbt.UseVisualStyleBackColor = False
        '
        'pwmI1tb
        '
        Me.pwmI1tb.AutoSize = True
        Me.pwmI1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pwmI1tb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI1tb.Location = New System.Drawing.Point(395, 0)
        Me.pwmI1tb.Name = "pwmI1tb"
        Me.pwmI1tb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI1tb.TabIndex = 3
        Me.pwmI1tb.Text = "-100%"
        Me.pwmI1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pwmI1Rtb
        '
        Me.pwmI1Rtb.AutoSize = True
        Me.pwmI1Rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pwmI1Rtb.ForeColor = System.Drawing.Color.Yellow
        Me.pwmI1Rtb.Location = New System.Drawing.Point(163, 0)
        Me.pwmI1Rtb.Name = "pwmI1Rtb"
        Me.pwmI1Rtb.Size = New System.Drawing.Size(47, 16)
        Me.pwmI1Rtb.TabIndex = 2
        Me.pwmI1Rtb.Text = "-100%"
        Me.pwmI1Rtb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RCSwIndpn)
        Me.GroupBox6.Controls.Add(Me.RCSw1IPMaptb)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox6.Location = New System.Drawing.Point(1241, 431)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(89, 40)
        Me.GroupBox6.TabIndex = 46
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RC Switch"
        '
        'RCSwIndpn
        '
        Me.RCSwIndpn.BackColor = System.Drawing.Color.OrangeRed
        Me.RCSwIndpn.Location = New System.Drawing.Point(60, 16)
        Me.RCSwIndpn.Name = "RCSwIndpn"
        Me.RCSwIndpn.Size = New System.Drawing.Size(17, 21)
        Me.RCSwIndpn.TabIndex = 10
        '
        'RCSw1IPMaptb
        '
        Me.RCSw1IPMaptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RCSw1IPMaptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RCSw1IPMaptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSw1IPMaptb.ForeColor = System.Drawing.Color.White
        Me.RCSw1IPMaptb.Location = New System.Drawing.Point(5, 16)
        Me.RCSw1IPMaptb.Name = "RCSw1IPMaptb"
        Me.RCSw1IPMaptb.Size = New System.Drawing.Size(50, 21)
        Me.RCSw1IPMaptb.TabIndex = 9
        Me.RCSw1IPMaptb.Text = "P:03-P"
        Me.RCSw1IPMaptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CommsIndpn)
        Me.GroupBox7.Location = New System.Drawing.Point(1350, 36)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(55, 40)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Comms"
        '
        'CommsIndpn
        '
        Me.CommsIndpn.BackColor = System.Drawing.Color.OrangeRed
        Me.CommsIndpn.Location = New System.Drawing.Point(5, 15)
        Me.CommsIndpn.Name = "CommsIndpn"
        Me.CommsIndpn.Size = New System.Drawing.Size(44, 17)
        Me.CommsIndpn.TabIndex = 0
        '
        'Secondarygb
        '
        Me.Secondarygb.Controls.Add(Me.Label20)
        Me.Secondarygb.Controls.Add(Me.Label21)
        Me.Secondarygb.Controls.Add(Me.Label22)
        Me.Secondarygb.Controls.Add(Me.Label23)
        Me.Secondarygb.Controls.Add(Me.Label24)
        Me.Secondarygb.Controls.Add(Me.Panel43)
        Me.Secondarygb.Controls.Add(Me.Panel44)
        Me.Secondarygb.Controls.Add(Me.Panel45)
        Me.Secondarygb.Controls.Add(Me.Panel46)
        Me.Secondarygb.Controls.Add(Me.Panel47)
        Me.Secondarygb.Controls.Add(Me.Panel48)
        Me.Secondarygb.Controls.Add(Me.Panel49)
        Me.Secondarygb.Controls.Add(Me.Panel50)
        Me.Secondarygb.Controls.Add(Me.Panel51)
        Me.Secondarygb.Controls.Add(Me.Panel52)
        Me.Secondarygb.Controls.Add(Me.Panel55)
        Me.Secondarygb.Controls.Add(Me.Panel56)
        Me.Secondarygb.Controls.Add(Me.Panel57)
        Me.Secondarygb.Controls.Add(Me.Panel58)
        Me.Secondarygb.Controls.Add(Me.Panel59)
        Me.Secondarygb.Controls.Add(Me.S1Opn)
        Me.Secondarygb.Controls.Add(Me.Panel61)
        Me.Secondarygb.Controls.Add(Me.Panel62)
        Me.Secondarygb.Controls.Add(Me.Panel63)
        Me.Secondarygb.Controls.Add(Me.Panel64)
        Me.Secondarygb.Controls.Add(Me.Panel65)
        Me.Secondarygb.Controls.Add(Me.Panel66)
        Me.Secondarygb.Controls.Add(Me.Panel71)
        Me.Secondarygb.Controls.Add(Me.Panel72)
        Me.Secondarygb.Controls.Add(Me.Panel73)
        Me.Secondarygb.Controls.Add(Me.Panel74)
        Me.Secondarygb.Controls.Add(Me.Panel75)
        Me.Secondarygb.Controls.Add(Me.Panel76)
        Me.Secondarygb.Controls.Add(Me.Panel77)
        Me.Secondarygb.Controls.Add(Me.Panel78)
        Me.Secondarygb.Controls.Add(Me.Panel79)
        Me.Secondarygb.Controls.Add(Me.S1pn)
        Me.Secondarygb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Secondarygb.ForeColor = System.Drawing.Color.Yellow
        Me.Secondarygb.Location = New System.Drawing.Point(12, 413)
        Me.Secondarygb.Name = "Secondarygb"
        Me.Secondarygb.Size = New System.Drawing.Size(896, 380)
        Me.Secondarygb.TabIndex = 9
        Me.Secondarygb.TabStop = False
        Me.Secondarygb.Text = "Secondary"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(838, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Switch"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(736, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 16)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Output"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(486, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(209, 16)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Output:   1st         2nd      Failsafe"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(266, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(107, 16)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Processed Input"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(74, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 16)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Direct Input"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.SO16Swcb)
        Me.Panel43.Controls.Add(Me.SO16tb)
        Me.Panel43.Controls.Add(Me.S16FStb)
        Me.Panel43.Controls.Add(Me.S16O2tb)
        Me.Panel43.Controls.Add(Me.S16O1tb)
        Me.Panel43.Location = New System.Drawing.Point(518, 354)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(370, 17)
        Me.Panel43.TabIndex = 32
        '
        'SO16Swcb
        '
        Me.SO16Swcb.AutoSize = True
        Me.SO16Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO16Swcb.Name = "SO16Swcb"
        Me.SO16Swcb.Size = New System.Drawing.Size(15, 14)
        Me.SO16Swcb.TabIndex = 39
        Me.SO16Swcb.UseVisualStyleBackColor = True
        '
        'SO16tb
        '
        Me.SO16tb.AutoSize = True
        Me.SO16tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO16tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO16tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO16tb.Location = New System.Drawing.Point(305, 0)
        Me.SO16tb.Name = "SO16tb"
        Me.SO16tb.Size = New System.Drawing.Size(47, 16)
        Me.SO16tb.TabIndex = 11
        Me.SO16tb.Text = "-100%"
        Me.SO16tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S16FStb
        '
        Me.S16FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
 End Class
