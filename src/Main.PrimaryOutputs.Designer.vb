Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePrimaryOutputs()

        '
        'P14O2tb
        '
        Me.P14O2tb.Text = "P:03-P"
        Me.P14O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P14O1tb
        '
        Me.P14O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P14O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P14O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P14O1tb.ForeColor = System.Drawing.Color.White
        Me.P14O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P14O1tb.Name = "P14O1tb"
        Me.P14O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P14O1tb.TabIndex = 8
        Me.P14O1tb.Text = "P:03-P"
        Me.P14O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.PO13Swcb)
        Me.Panel29.Controls.Add(Me.PO13tb)
        Me.Panel29.Controls.Add(Me.P13FStb)
        Me.Panel29.Controls.Add(Me.P13O2tb)
        Me.Panel29.Controls.Add(Me.P13O1tb)
        Me.Panel29.Location = New System.Drawing.Point(518, 291)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel29.TabIndex = OPSignalStatusIndex
        '
        'PO13Swcb
        '
        Me.PO13Swcb.AutoSize = True
        Me.PO13Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO13Swcb.Name = "PO13Swcb"
        Me.PO13Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO13Swcb.TabIndex = 39
        Me.PO13Swcb.UseVisualStyleBackColor = True
        '
        'PO13tb
        '
        Me.PO13tb.AutoSize = True
        Me.PO13tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO13tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO13tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO13tb.Location = New System.Drawing.Point(305, 0)
        Me.PO13tb.Name = "PO13tb"
        Me.PO13tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO13tb.TabIndex = 11
        Me.PO13tb.Text = "-100%"
        Me.PO13tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P13FStb
        '
        Me.P13FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P13FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P13FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P13FStb.ForeColor = System.Drawing.Color.White
        Me.P13FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P13FStb.Name = "P13FStb"
        Me.P13FStb.Size = New System.Drawing.Size(50, 16)
        Me.P13FStb.TabIndex = PrimInIndex
        Me.P13FStb.Text = "-100%"
        Me.P13FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P13O2tb
        '
        Me.P13O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P13O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P13O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P13O2tb.ForeColor = System.Drawing.Color.White
        Me.P13O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P13O2tb.Name = "P13O2tb"
        Me.P13O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P13O2tb.TabIndex = 9
        Me.P13O2tb.Text = "P:03-P"
        Me.P13O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P13O1tb
        '
        Me.P13O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P13O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P13O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P13O1tb.ForeColor = System.Drawing.Color.White
        Me.P13O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P13O1tb.Name = "P13O1tb"
        Me.P13O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P13O1tb.TabIndex = 8
        Me.P13O1tb.Text = "P:03-P"
        Me.P13O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.PO12Swcb)
        Me.Panel28.Controls.Add(Me.PO12tb)
        Me.Panel28.Controls.Add(Me.P12FStb)
        Me.Panel28.Controls.Add(Me.P12O2tb)
        Me.Panel28.Controls.Add(Me.P12O1tb)
        Me.Panel28.Location = New System.Drawing.Point(518, 270)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel28.TabIndex = 28
        '
        'PO12Swcb
        '
        Me.PO12Swcb.AutoSize = True
        Me.PO12Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO12Swcb.Name = "PO12Swcb"
        Me.PO12Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO12Swcb.TabIndex = 39
        Me.PO12Swcb.UseVisualStyleBackColor = True
        '
        'PO12tb
        '
        Me.PO12tb.AutoSize = True
        Me.PO12tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO12tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO12tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO12tb.Location = New System.Drawing.Point(305, 0)
        Me.PO12tb.Name = "PO12tb"
        Me.PO12tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO12tb.TabIndex = 11
        Me.PO12tb.Text = "-100%"
        Me.PO12tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P12FStb
        '
        Me.P12FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P12FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P12FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P12FStb.ForeColor = System.Drawing.Color.White
        Me.P12FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P12FStb.Name = "P12FStb"
        Me.P12FStb.Size = New System.Drawing.Size(50, 16)
        Me.P12FStb.TabIndex = PrimInIndex
        Me.P12FStb.Text = "-100%"
        Me.P12FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P12O2tb
        '
        Me.P12O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P12O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P12O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P12O2tb.ForeColor = System.Drawing.Color.White
        Me.P12O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P12O2tb.Name = "P12O2tb"
        Me.P12O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P12O2tb.TabIndex = 9
        Me.P12O2tb.Text = "P:03-P"
        Me.P12O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P12O1tb
        '
        Me.P12O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P12O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P12O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P12O1tb.ForeColor = System.Drawing.Color.White
        Me.P12O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P12O1tb.Name = "P12O1tb"
        Me.P12O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P12O1tb.TabIndex = 8
        Me.P12O1tb.Text = "P:03-P"
        Me.P12O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.PO11Swcb)
        Me.Panel27.Controls.Add(Me.PO11tb)
        Me.Panel27.Controls.Add(Me.P11FStb)
        Me.Panel27.Controls.Add(Me.P11O2tb)
        Me.Panel27.Controls.Add(Me.P11O1tb)
        Me.Panel27.Location = New System.Drawing.Point(518, 249)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel27.TabIndex = PWMOutIndex
        '
        'PO11Swcb
        '
        Me.PO11Swcb.AutoSize = True
        Me.PO11Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO11Swcb.Name = "PO11Swcb"
        Me.PO11Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO11Swcb.TabIndex = 39
        Me.PO11Swcb.UseVisualStyleBackColor = True
        '
        'PO11tb
        '
        Me.PO11tb.AutoSize = True
        Me.PO11tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO11tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO11tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO11tb.Location = New System.Drawing.Point(305, 0)
        Me.PO11tb.Name = "PO11tb"
        Me.PO11tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO11tb.TabIndex = 11
        Me.PO11tb.Text = "-100%"
        Me.PO11tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P11FStb
        '
        Me.P11FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P11FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P11FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P11FStb.ForeColor = System.Drawing.Color.White
        Me.P11FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P11FStb.Name = "P11FStb"
        Me.P11FStb.Size = New System.Drawing.Size(50, 16)
        Me.P11FStb.TabIndex = PrimInIndex
        Me.P11FStb.Text = "-100%"
        Me.P11FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P11O2tb
        '
        Me.P11O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P11O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P11O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P11O2tb.ForeColor = System.Drawing.Color.White
        Me.P11O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P11O2tb.Name = "P11O2tb"
        Me.P11O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P11O2tb.TabIndex = 9
        Me.P11O2tb.Text = "P:03-P"
        Me.P11O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P11O1tb
        '
        Me.P11O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P11O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P11O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P11O1tb.ForeColor = System.Drawing.Color.White
        Me.P11O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P11O1tb.Name = "P11O1tb"
        Me.P11O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P11O1tb.TabIndex = 8
        Me.P11O1tb.Text = "P:03-P"
        Me.P11O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.PO10Swcb)
        Me.Panel26.Controls.Add(Me.PO10tb)
        Me.Panel26.Controls.Add(Me.P10FStb)
        Me.Panel26.Controls.Add(Me.P10O2tb)
        Me.Panel26.Controls.Add(Me.P10O1tb)
        Me.Panel26.Location = New System.Drawing.Point(518, 228)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel26.TabIndex = 26
        '
        'PO10Swcb
        '
        Me.PO10Swcb.AutoSize = True
        Me.PO10Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO10Swcb.Name = "PO10Swcb"
        Me.PO10Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO10Swcb.TabIndex = 39
        Me.PO10Swcb.UseVisualStyleBackColor = True
        '
        'PO10tb
        '
        Me.PO10tb.AutoSize = True
        Me.PO10tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO10tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO10tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO10tb.Location = New System.Drawing.Point(305, 0)
        Me.PO10tb.Name = "PO10tb"
        Me.PO10tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO10tb.TabIndex = 11
        Me.PO10tb.Text = "-100%"
        Me.PO10tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P10FStb
        '
        Me.P10FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P10FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P10FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P10FStb.ForeColor = System.Drawing.Color.White
        Me.P10FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P10FStb.Name = "P10FStb"
        Me.P10FStb.Size = New System.Drawing.Size(50, 16)
        Me.P10FStb.TabIndex = PrimInIndex
        Me.P10FStb.Text = "-100%"
        Me.P10FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P10O2tb
        '
        Me.P10O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P10O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P10O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P10O2tb.ForeColor = System.Drawing.Color.White
        Me.P10O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P10O2tb.Name = "P10O2tb"
        Me.P10O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P10O2tb.TabIndex = 9
        Me.P10O2tb.Text = "P:03-P"
        Me.P10O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P10O1tb
        '
        Me.P10O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P10O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P10O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P10O1tb.ForeColor = System.Drawing.Color.White
        Me.P10O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P10O1tb.Name = "P10O1tb"
        Me.P10O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P10O1tb.TabIndex = 8
        Me.P10O1tb.Text = "P:03-P"
        Me.P10O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.PO9Swcb)
        Me.Panel25.Controls.Add(Me.PO9tb)
        Me.Panel25.Controls.Add(Me.P9FStb)
        Me.Panel25.Controls.Add(Me.P9O2tb)
        Me.Panel25.Controls.Add(Me.P9O1tb)
        Me.Panel25.Location = New System.Drawing.Point(518, 207)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel25.TabIndex = PWMInProcIndex
        '
        'PO9Swcb
        '
        Me.PO9Swcb.AutoSize = True
        Me.PO9Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO9Swcb.Name = "PO9Swcb"
        Me.PO9Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO9Swcb.TabIndex = 39
        Me.PO9Swcb.UseVisualStyleBackColor = True
        '
        'PO9tb
        '
        Me.PO9tb.AutoSize = True
        Me.PO9tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO9tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO9tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO9tb.Location = New System.Drawing.Point(305, 0)
        Me.PO9tb.Name = "PO9tb"
        Me.PO9tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO9tb.TabIndex = 11
        Me.PO9tb.Text = "-100%"
        Me.PO9tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P9FStb
        '
        Me.P9FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P9FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P9FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P9FStb.ForeColor = System.Drawing.Color.White
        Me.P9FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P9FStb.Name = "P9FStb"
        Me.P9FStb.Size = New System.Drawing.Size(50, 16)
        Me.P9FStb.TabIndex = PrimInIndex
        Me.P9FStb.Text = "-100%"
        Me.P9FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P9O2tb
        '
        Me.P9O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P9O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P9O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P9O2tb.ForeColor = System.Drawing.Color.White
        Me.P9O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P9O2tb.Name = "P9O2tb"
        Me.P9O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P9O2tb.TabIndex = 9
        Me.P9O2tb.Text = "P:03-P"
        Me.P9O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P9O1tb
        '
        Me.P9O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P9O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P9O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P9O1tb.ForeColor = System.Drawing.Color.White
        Me.P9O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P9O1tb.Name = "P9O1tb"
        Me.P9O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P9O1tb.TabIndex = 8
        Me.P9O1tb.Text = "P:03-P"
        Me.P9O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.PO8Swcb)
        Me.Panel24.Controls.Add(Me.PO8tb)
        Me.Panel24.Controls.Add(Me.P8FStb)
        Me.Panel24.Controls.Add(Me.P8O2tb)
        Me.Panel24.Controls.Add(Me.P8O1tb)
        Me.Panel24.Location = New System.Drawing.Point(518, 186)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel24.TabIndex = 24
        '
        'PO8Swcb
        '
        Me.PO8Swcb.AutoSize = True
        Me.PO8Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO8Swcb.Name = "PO8Swcb"
        Me.PO8Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO8Swcb.TabIndex = 39
        Me.PO8Swcb.UseVisualStyleBackColor = True
        '
        'PO8tb
        '
        Me.PO8tb.AutoSize = True
        Me.PO8tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO8tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO8tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO8tb.Location = New System.Drawing.Point(305, 0)
        Me.PO8tb.Name = "PO8tb"
        Me.PO8tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO8tb.TabIndex = 11
        Me.PO8tb.Text = "-100%"
        Me.PO8tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P8FStb
        '
        Me.P8FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P8FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P8FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8FStb.ForeColor = System.Drawing.Color.White
        Me.P8FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P8FStb.Name = "P8FStb"
        Me.P8FStb.Size = New System.Drawing.Size(50, 16)
        Me.P8FStb.TabIndex = PrimInIndex
        Me.P8FStb.Text = "-100%"
        Me.P8FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P8O2tb
        '
        Me.P8O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P8O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P8O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8O2tb.ForeColor = System.Drawing.Color.White
        Me.P8O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P8O2tb.Name = "P8O2tb"
        Me.P8O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P8O2tb.TabIndex = 9
        Me.P8O2tb.Text = "P:03-P"
        Me.P8O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P8O1tb
        '
        Me.P8O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P8O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P8O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8O1tb.ForeColor = System.Drawing.Color.White
        Me.P8O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P8O1tb.Name = "P8O1tb"
        Me.P8O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P8O1tb.TabIndex = 8
        Me.P8O1tb.Text = "P:03-P"
        Me.P8O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.PO7Swcb)
        Me.Panel23.Controls.Add(Me.PO7tb)
        Me.Panel23.Controls.Add(Me.P7FStb)
        Me.Panel23.Controls.Add(Me.P7O2tb)
        Me.Panel23.Controls.Add(Me.P7O1tb)
        Me.Panel23.Location = New System.Drawing.Point(518, 165)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel23.TabIndex = PWMInIndex
        '
        'PO7Swcb
        '
        Me.PO7Swcb.AutoSize = True
        Me.PO7Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO7Swcb.Name = "PO7Swcb"
        Me.PO7Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO7Swcb.TabIndex = 39
        Me.PO7Swcb.UseVisualStyleBackColor = True
        '
        'PO7tb
        '
        Me.PO7tb.AutoSize = True
        Me.PO7tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO7tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO7tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO7tb.Location = New System.Drawing.Point(305, 0)
        Me.PO7tb.Name = "PO7tb"
        Me.PO7tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO7tb.TabIndex = 11
        Me.PO7tb.Text = "-100%"
        Me.PO7tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P7FStb
        '
        Me.P7FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P7FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P7FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P7FStb.ForeColor = System.Drawing.Color.White
        Me.P7FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P7FStb.Name = "P7FStb"
        Me.P7FStb.Size = New System.Drawing.Size(50, 16)
        Me.P7FStb.TabIndex = PrimInIndex
        Me.P7FStb.Text = "-100%"
        Me.P7FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P7O2tb
        '
        Me.P7O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P7O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P7O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P7O2tb.ForeColor = System.Drawing.Color.White
        Me.P7O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P7O2tb.Name = "P7O2tb"
        Me.P7O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P7O2tb.TabIndex = 9
        Me.P7O2tb.Text = "P:03-P"
        Me.P7O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P7O1tb
        '
        Me.P7O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P7O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P7O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P7O1tb.ForeColor = System.Drawing.Color.White
        Me.P7O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P7O1tb.Name = "P7O1tb"
        Me.P7O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P7O1tb.TabIndex = 8
        Me.P7O1tb.Text = "P:03-P"
        Me.P7O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.PO6Swcb)
        Me.Panel22.Controls.Add(Me.PO6tb)
        Me.Panel22.Controls.Add(Me.P6FStb)
        Me.Panel22.Controls.Add(Me.P6O2tb)
        Me.Panel22.Controls.Add(Me.P6O1tb)
        Me.Panel22.Location = New System.Drawing.Point(518, 144)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel22.TabIndex = PWMChannelIndex
        '
        'PO6Swcb
        '
        Me.PO6Swcb.AutoSize = True
        Me.PO6Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO6Swcb.Name = "PO6Swcb"
        Me.PO6Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO6Swcb.TabIndex = 39
        Me.PO6Swcb.UseVisualStyleBackColor = True
        '
        'PO6tb
        '
        Me.PO6tb.AutoSize = True
        Me.PO6tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO6tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO6tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO6tb.Location = New System.Drawing.Point(305, 0)
        Me.PO6tb.Name = "PO6tb"
        Me.PO6tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO6tb.TabIndex = 11
        Me.PO6tb.Text = "-100%"
        Me.PO6tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P6FStb
        '
        Me.P6FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P6FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P6FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P6FStb.ForeColor = System.Drawing.Color.White
        Me.P6FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P6FStb.Name = "P6FStb"
        Me.P6FStb.Size = New System.Drawing.Size(50, 16)
        Me.P6FStb.TabIndex = PrimInIndex
        Me.P6FStb.Text = "-100%"
        Me.P6FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P6O2tb
        '
        Me.P6O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P6O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P6O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P6O2tb.ForeColor = System.Drawing.Color.White
        Me.P6O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P6O2tb.Name = "P6O2tb"
        Me.P6O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P6O2tb.TabIndex = 9
        Me.P6O2tb.Text = "P:03-P"
        Me.P6O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P6O1tb
        '
        Me.P6O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P6O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P6O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P6O1tb.ForeColor = System.Drawing.Color.White
        Me.P6O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P6O1tb.Name = "P6O1tb"
        Me.P6O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P6O1tb.TabIndex = 8
        Me.P6O1tb.Text = "P:03-P"
        Me.P6O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.PO5Swcb)
        Me.Panel21.Controls.Add(Me.PO5tb)
        Me.Panel21.Controls.Add(Me.P5FStb)
        Me.Panel21.Controls.Add(Me.P5O2tb)
        Me.Panel21.Controls.Add(Me.P5O1tb)
        Me.Panel21.Location = New System.Drawing.Point(518, 123)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel21.TabIndex = 21
        '
        'PO5Swcb
        '
        Me.PO5Swcb.AutoSize = True
        Me.PO5Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO5Swcb.Name = "PO5Swcb"
        Me.PO5Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO5Swcb.TabIndex = 39
        Me.PO5Swcb.UseVisualStyleBackColor = True
        '
        'PO5tb
        '
        Me.PO5tb.AutoSize = True
        Me.PO5tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO5tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO5tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO5tb.Location = New System.Drawing.Point(305, 0)
        Me.PO5tb.Name = "PO5tb"
        Me.PO5tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO5tb.TabIndex = 11
        Me.PO5tb.Text = "-100%"
        Me.PO5tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P5FStb
        '
        Me.P5FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P5FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P5FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P5FStb.ForeColor = System.Drawing.Color.White
        Me.P5FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P5FStb.Name = "P5FStb"
        Me.P5FStb.Size = New System.Drawing.Size(50, 16)
        Me.P5FStb.TabIndex = PrimInIndex
        Me.P5FStb.Text = "-100%"
        Me.P5FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5O2tb
        '
        Me.P5O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P5O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P5O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P5O2tb.ForeColor = System.Drawing.Color.White
        Me.P5O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P5O2tb.Name = "P5O2tb"
        Me.P5O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P5O2tb.TabIndex = 9
        Me.P5O2tb.Text = "P:03-P"
        Me.P5O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5O1tb
        '
        Me.P5O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P5O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P5O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P5O1tb.ForeColor = System.Drawing.Color.White
        Me.P5O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P5O1tb.Name = "P5O1tb"
        Me.P5O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P5O1tb.TabIndex = 8
        Me.P5O1tb.Text = "P:03-P"
        Me.P5O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.PO4Swcb)
        Me.Panel20.Controls.Add(Me.PO4tb)
        Me.Panel20.Controls.Add(Me.P4FStb)
        Me.Panel20.Controls.Add(Me.P4O2tb)
        Me.Panel20.Controls.Add(Me.P4O1tb)
        Me.Panel20.Location = New System.Drawing.Point(518, 102)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel20.TabIndex = SecOutIndex
        '
        'PO4Swcb
        '
        Me.PO4Swcb.AutoSize = True
        Me.PO4Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO4Swcb.Name = "PO4Swcb"
        Me.PO4Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO4Swcb.TabIndex = 39
        Me.PO4Swcb.UseVisualStyleBackColor = True
        '
        'PO4tb
        '
        Me.PO4tb.AutoSize = True
        Me.PO4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO4tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO4tb.Location = New System.Drawing.Point(305, 0)
        Me.PO4tb.Name = "PO4tb"
        Me.PO4tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO4tb.TabIndex = 11
        Me.PO4tb.Text = "-100%"
        Me.PO4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P4FStb
        '
        Me.P4FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P4FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P4FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4FStb.ForeColor = System.Drawing.Color.White
        Me.P4FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P4FStb.Name = "P4FStb"
        Me.P4FStb.Size = New System.Drawing.Size(50, 16)
        Me.P4FStb.TabIndex = PrimInIndex
        Me.P4FStb.Text = "-100%"
        Me.P4FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4O2tb
        '
        Me.P4O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P4O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P4O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4O2tb.ForeColor = System.Drawing.Color.White
        Me.P4O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P4O2tb.Name = "P4O2tb"
        Me.P4O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P4O2tb.TabIndex = 9
        Me.P4O2tb.Text = "P:03-P"
        Me.P4O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4O1tb
        '
        Me.P4O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P4O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P4O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4O1tb.ForeColor = System.Drawing.Color.White
        Me.P4O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P4O1tb.Name = "P4O1tb"
        Me.P4O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P4O1tb.TabIndex = 8
        Me.P4O1tb.Text = "P:03-P"
        Me.P4O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.PO3Swcb)
        Me.Panel19.Controls.Add(Me.PO3tb)
        Me.Panel19.Controls.Add(Me.P3FStb)
        Me.Panel19.Controls.Add(Me.P3O2tb)
        Me.Panel19.Controls.Add(Me.P3O1tb)
        Me.Panel19.Location = New System.Drawing.Point(518, 81)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel19.TabIndex = 19
        '
        'PO3Swcb
        '
        Me.PO3Swcb.AutoSize = True
        Me.PO3Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO3Swcb.Name = "PO3Swcb"
        Me.PO3Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO3Swcb.TabIndex = 39
        Me.PO3Swcb.UseVisualStyleBackColor = True
        '
        'PO3tb
        '
        Me.PO3tb.AutoSize = True
        Me.PO3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO3tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO3tb.Location = New System.Drawing.Point(305, 0)
        Me.PO3tb.Name = "PO3tb"
        Me.PO3tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO3tb.TabIndex = 11
        Me.PO3tb.Text = "-100%"
        Me.PO3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P3FStb
        '
        Me.P3FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P3FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P3FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3FStb.ForeColor = System.Drawing.Color.White
        Me.P3FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P3FStb.Name = "P3FStb"
        Me.P3FStb.Size = New System.Drawing.Size(50, 16)
        Me.P3FStb.TabIndex = PrimInIndex
        Me.P3FStb.Text = "-100%"
        Me.P3FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3O2tb
        '
        Me.P3O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P3O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P3O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3O2tb.ForeColor = System.Drawing.Color.White
        Me.P3O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P3O2tb.Name = "P3O2tb"
        Me.P3O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P3O2tb.TabIndex = 9
        Me.P3O2tb.Text = "P:03-P"
        Me.P3O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3O1tb
        '
        Me.P3O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P3O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P3O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3O1tb.ForeColor = System.Drawing.Color.White
        Me.P3O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P3O1tb.Name = "P3O1tb"
        Me.P3O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P3O1tb.TabIndex = 8
        Me.P3O1tb.Text = "P:03-P"
        Me.P3O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.PO2Swcb)
        Me.Panel18.Controls.Add(Me.PO2tb)
        Me.Panel18.Controls.Add(Me.P2FStb)
        Me.Panel18.Controls.Add(Me.P2O2tb)
        Me.Panel18.Controls.Add(Me.P2O1tb)
        Me.Panel18.Location = New System.Drawing.Point(518, 60)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel18.TabIndex = PrimOutIndex
        '
        'PO2Swcb
        '
        Me.PO2Swcb.AutoSize = True
        Me.PO2Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO2Swcb.Name = "PO2Swcb"
        Me.PO2Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO2Swcb.TabIndex = 39
        Me.PO2Swcb.UseVisualStyleBackColor = True
        '
        'PO2tb
        '
        Me.PO2tb.AutoSize = True
        Me.PO2tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO2tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO2tb.Location = New System.Drawing.Point(305, 0)
        Me.PO2tb.Name = "PO2tb"
        Me.PO2tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO2tb.TabIndex = 11
        Me.PO2tb.Text = "-100%"
        Me.PO2tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2FStb
        '
        Me.P2FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P2FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2FStb.ForeColor = System.Drawing.Color.White
        Me.P2FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P2FStb.Name = "P2FStb"
        Me.P2FStb.Size = New System.Drawing.Size(50, 16)
        Me.P2FStb.TabIndex = PrimInIndex
        Me.P2FStb.Text = "-100%"
        Me.P2FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2O2tb
        '
        Me.P2O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P2O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2O2tb.ForeColor = System.Drawing.Color.White
        Me.P2O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P2O2tb.Name = "P2O2tb"
        Me.P2O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P2O2tb.TabIndex = 9
        Me.P2O2tb.Text = "P:03-P"
        Me.P2O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2O1tb
        '
        Me.P2O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P2O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2O1tb.ForeColor = System.Drawing.Color.White
        Me.P2O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P2O1tb.Name = "P2O1tb"
        Me.P2O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P2O1tb.TabIndex = 8
        Me.P2O1tb.Text = "P:03-P"
        Me.P2O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1Opn
        '
        Me.P1Opn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1Opn.Controls.Add(Me.PO1Swcb)
        Me.P1Opn.Controls.Add(Me.PO1tb)
        Me.P1Opn.Controls.Add(Me.P1FStb)
        Me.P1Opn.Controls.Add(Me.P1O2tb)
        Me.P1Opn.Controls.Add(Me.P1O1tb)
        Me.P1Opn.Location = New System.Drawing.Point(518, 39)
        Me.P1Opn.Name = "P1Opn"
        Me.P1Opn.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.P1Opn.TabIndex = 17
        '
        'PO1Swcb
        '
        Me.PO1Swcb.AutoSize = True
        Me.PO1Swcb.Location = New System.Drawing.Point(352, 2)
        Me.PO1Swcb.Name = "PO1Swcb"
        Me.PO1Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.PO1Swcb.TabIndex = 38
        Me.PO1Swcb.UseVisualStyleBackColor = True
        '
        'PO1tb
        '
        Me.PO1tb.AutoSize = True
        Me.PO1tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PO1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PO1tb.ForeColor = System.Drawing.Color.Yellow
        Me.PO1tb.Location = New System.Drawing.Point(305, 0)
        Me.PO1tb.Name = "PO1tb"
        Me.PO1tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.PO1tb.TabIndex = 11
        Me.PO1tb.Text = "-100%"
        Me.PO1tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P1FStb
        '
        Me.P1FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P1FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P1FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1FStb.ForeColor = System.Drawing.Color.White
        Me.P1FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.P1FStb.Name = "P1FStb"
        Me.P1FStb.Size = New System.Drawing.Size(50, 16)
        Me.P1FStb.TabIndex = PrimInIndex
        Me.P1FStb.Text = "-100%"
        Me.P1FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1O2tb
        '
        Me.P1O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P1O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P1O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1O2tb.ForeColor = System.Drawing.Color.White
        Me.P1O2tb.Location = New System.Drawing.Point(52, 0)
        Me.P1O2tb.Name = "P1O2tb"
        Me.P1O2tb.Size = New System.Drawing.Size(50, 16)
        Me.P1O2tb.TabIndex = 9
        Me.P1O2tb.Text = "P:03-P"
        Me.P1O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1O1tb
        '
        Me.P1O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P1O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.P1O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1O1tb.ForeColor = System.Drawing.Color.White
        Me.P1O1tb.Location = New System.Drawing.Point(0, 0)
        Me.P1O1tb.Name = "P1O1tb"
        Me.P1O1tb.Size = New System.Drawing.Size(50, 16)
        Me.P1O1tb.TabIndex = 8
        Me.P1O1tb.Text = "P:03-P"
        Me.P1O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.PIn11ID)
        Me.Panel16.Controls.Add(Me.PI11Ptb)
        Me.Panel16.Controls.Add(Me.PI11bt)
        Me.Panel16.Controls.Add(Me.PI11Rbt)
        Me.Panel16.Controls.Add(Me.PI11tb)
        Me.Panel16.Controls.Add(Me.PI11Rtb)
        Me.Panel16.Location = New System.Drawing.Point(6, 249)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(498, SecOutIndex)
        Me.Panel16.TabIndex = 16
        '
        'PIn11ID
        '
        Me.PIn11ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIn11ID.Location = New System.Drawing.Point(0, 0)
        Me.PIn11ID.Name = "PIn11ID"
        Me.PIn11ID.Size = New System.Drawing.Size(24, 15)
        Me.PIn11ID.TabIndex = 1
        Me.PIn11ID.Text = "11"
        Me.PIn11ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PI11Ptb
        '
        Me.PI11Ptb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PI11Ptb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PI11Ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PI11Ptb.ForeColor = System.Drawing.Color.White
        Me.PI11Ptb.Location = New System.Drawing.Point(436, 0)
        Me.PI11Ptb.Name = "PI11Ptb"
        Me.PI11Ptb.Size = New System.Drawing.Size(PWMOutIndex, 15)
        Me.PI11Ptb.TabIndex = 7
        Me.PI11Ptb.Text = "200"
        Me.PI11Ptb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PI11bt
        '
        Me.PI11bt.BackColor = System.Drawing.Color.Silver
        Me.PI11bt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI11bt.Location = New System.Drawing.Point(468, 0)
        Me.PI11bt.Name = "PI11bt"
        Me.PI11bt.Size = New System.Drawing.Size(PWMInProcIndex, 15)
        Me.PI11bt.TabIndex = 6
        Me.PI11bt.UseVisualStyleBackColor = False
        '
        'PI11Rbt
        '
        Me.PI11Rbt.BackColor = System.Drawing.Color.Silver
        Me.PI11Rbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PI11Rbt.Location = New System.Drawing.Point(210, 0)
    End Sub

End Class
