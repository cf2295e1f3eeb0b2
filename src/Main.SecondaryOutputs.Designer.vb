Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSecondaryOutputs()
        '
        'S16FStb
        '
        S16FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        S16FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        S16FStb.ForeColor = System.Drawing.Color.White
        Me.S16FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S16FStb.Name = "S16FStb"
        Me.S16FStb.Size = New System.Drawing.Size(50, 16)
        Me.S16FStb.TabIndex = PrimInIndex
        Me.S16FStb.Text = "-100%"
        Me.S16FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S16O2tb
        '
        Me.S16O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S16O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S16O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S16O2tb.ForeColor = System.Drawing.Color.White
        Me.S16O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S16O2tb.Name = "S16O2tb"
        Me.S16O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S16O2tb.TabIndex = 9
        Me.S16O2tb.Text = "P:03-P"
        Me.S16O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S16O1tb
        '
        Me.S16O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S16O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S16O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S16O1tb.ForeColor = System.Drawing.Color.White
        Me.S16O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S16O1tb.Name = "S16O1tb"
        Me.S16O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S16O1tb.TabIndex = 8
        Me.S16O1tb.Text = "P:03-P"
        Me.S16O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.SO15Swcb)
        Me.Panel44.Controls.Add(Me.SO15tb)
        Me.Panel44.Controls.Add(Me.S15FStb)
        Me.Panel44.Controls.Add(Me.S15O2tb)
        Me.Panel44.Controls.Add(Me.S15O1tb)
        Me.Panel44.Location = New System.Drawing.Point(518, 333)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel44.TabIndex = 31
        '
        'SO15Swcb
        '
        Me.SO15Swcb.AutoSize = True
        Me.SO15Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO15Swcb.Name = "SO15Swcb"
        Me.SO15Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO15Swcb.TabIndex = 39
        Me.SO15Swcb.UseVisualStyleBackColor = True
        '
        'SO15tb
        '
        Me.SO15tb.AutoSize = True
        Me.SO15tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO15tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO15tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO15tb.Location = New System.Drawing.Point(305, 0)
        Me.SO15tb.Name = "SO15tb"
        Me.SO15tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO15tb.TabIndex = 11
        Me.SO15tb.Text = "-100%"
        Me.SO15tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S15FStb
        '
        Me.S15FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S15FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S15FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S15FStb.ForeColor = System.Drawing.Color.White
        Me.S15FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S15FStb.Name = "S15FStb"
        Me.S15FStb.Size = New System.Drawing.Size(50, 16)
        Me.S15FStb.TabIndex = PrimInIndex
        Me.S15FStb.Text = "-100%"
        Me.S15FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S15O2tb
        '
        Me.S15O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S15O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S15O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S15O2tb.ForeColor = System.Drawing.Color.White
        Me.S15O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S15O2tb.Name = "S15O2tb"
        Me.S15O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S15O2tb.TabIndex = 9
        Me.S15O2tb.Text = "P:03-P"
        Me.S15O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S15O1tb
        '
        Me.S15O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S15O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S15O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S15O1tb.ForeColor = System.Drawing.Color.White
        Me.S15O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S15O1tb.Name = "S15O1tb"
        Me.S15O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S15O1tb.TabIndex = 8
        Me.S15O1tb.Text = "P:03-P"
        Me.S15O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.SO14Swcb)
        Me.Panel45.Controls.Add(Me.SO14tb)
        Me.Panel45.Controls.Add(Me.S14FStb)
        Me.Panel45.Controls.Add(Me.S14O2tb)
        Me.Panel45.Controls.Add(Me.S14O1tb)
        Me.Panel45.Location = New System.Drawing.Point(518, 312)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel45.TabIndex = 30
        '
        'SO14Swcb
        '
        Me.SO14Swcb.AutoSize = True
        Me.SO14Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO14Swcb.Name = "SO14Swcb"
        Me.SO14Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO14Swcb.TabIndex = 39
        Me.SO14Swcb.UseVisualStyleBackColor = True
        '
        'SO14tb
        '
        Me.SO14tb.AutoSize = True
        Me.SO14tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO14tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO14tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO14tb.Location = New System.Drawing.Point(305, 0)
        Me.SO14tb.Name = "SO14tb"
        Me.SO14tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO14tb.TabIndex = 11
        Me.SO14tb.Text = "-100%"
        Me.SO14tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S14FStb
        '
        Me.S14FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S14FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S14FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S14FStb.ForeColor = System.Drawing.Color.White
        Me.S14FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S14FStb.Name = "S14FStb"
        Me.S14FStb.Size = New System.Drawing.Size(50, 16)
        Me.S14FStb.TabIndex = PrimInIndex
        Me.S14FStb.Text = "-100%"
        Me.S14FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S14O2tb
        '
        Me.S14O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S14O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S14O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S14O2tb.ForeColor = System.Drawing.Color.White
        Me.S14O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S14O2tb.Name = "S14O2tb"
        Me.S14O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S14O2tb.TabIndex = 9
        Me.S14O2tb.Text = "P:03-P"
        Me.S14O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S14O1tb
        '
        Me.S14O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S14O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S14O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S14O1tb.ForeColor = System.Drawing.Color.White
        Me.S14O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S14O1tb.Name = "S14O1tb"
        Me.S14O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S14O1tb.TabIndex = 8
        Me.S14O1tb.Text = "P:03-P"
        Me.S14O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.SO13Swcb)
        Me.Panel46.Controls.Add(Me.SO13tb)
        Me.Panel46.Controls.Add(Me.S13FStb)
        Me.Panel46.Controls.Add(Me.S13O2tb)
        Me.Panel46.Controls.Add(Me.S13O1tb)
        Me.Panel46.Location = New System.Drawing.Point(518, 291)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel46.TabIndex = OPSignalStatusIndex
        '
        'SO13Swcb
        '
        Me.SO13Swcb.AutoSize = True
        Me.SO13Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO13Swcb.Name = "SO13Swcb"
        Me.SO13Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO13Swcb.TabIndex = 39
        Me.SO13Swcb.UseVisualStyleBackColor = True
        '
        'SO13tb
        '
        Me.SO13tb.AutoSize = True
        Me.SO13tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO13tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO13tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO13tb.Location = New System.Drawing.Point(305, 0)
        Me.SO13tb.Name = "SO13tb"
        Me.SO13tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO13tb.TabIndex = 11
        Me.SO13tb.Text = "-100%"
        Me.SO13tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S13FStb
        '
        Me.S13FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S13FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S13FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S13FStb.ForeColor = System.Drawing.Color.White
        Me.S13FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S13FStb.Name = "S13FStb"
        Me.S13FStb.Size = New System.Drawing.Size(50, 16)
        Me.S13FStb.TabIndex = PrimInIndex
        Me.S13FStb.Text = "-100%"
        Me.S13FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S13O2tb
        '
        Me.S13O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S13O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S13O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S13O2tb.ForeColor = System.Drawing.Color.White
        Me.S13O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S13O2tb.Name = "S13O2tb"
        Me.S13O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S13O2tb.TabIndex = 9
        Me.S13O2tb.Text = "P:03-P"
        Me.S13O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S13O1tb
        '
        Me.S13O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S13O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S13O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S13O1tb.ForeColor = System.Drawing.Color.White
        Me.S13O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S13O1tb.Name = "S13O1tb"
        Me.S13O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S13O1tb.TabIndex = 8
        Me.S13O1tb.Text = "P:03-P"
        Me.S13O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.SO12Swcb)
        Me.Panel47.Controls.Add(Me.SO12tb)
        Me.Panel47.Controls.Add(Me.S12FStb)
        Me.Panel47.Controls.Add(Me.S12O2tb)
        Me.Panel47.Controls.Add(Me.S12O1tb)
        Me.Panel47.Location = New System.Drawing.Point(518, 270)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel47.TabIndex = 28
        '
        'SO12Swcb
        '
        Me.SO12Swcb.AutoSize = True
        Me.SO12Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO12Swcb.Name = "SO12Swcb"
        Me.SO12Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO12Swcb.TabIndex = 39
        Me.SO12Swcb.UseVisualStyleBackColor = True
        '
        'SO12tb
        '
        Me.SO12tb.AutoSize = True
        Me.SO12tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO12tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO12tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO12tb.Location = New System.Drawing.Point(305, 0)
        Me.SO12tb.Name = "SO12tb"
        Me.SO12tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO12tb.TabIndex = 11
        Me.SO12tb.Text = "-100%"
        Me.SO12tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S12FStb
        '
        Me.S12FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S12FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S12FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S12FStb.ForeColor = System.Drawing.Color.White
        Me.S12FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S12FStb.Name = "S12FStb"
        Me.S12FStb.Size = New System.Drawing.Size(50, 16)
        Me.S12FStb.TabIndex = PrimInIndex
        Me.S12FStb.Text = "-100%"
        Me.S12FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S12O2tb
        '
        Me.S12O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S12O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S12O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S12O2tb.ForeColor = System.Drawing.Color.White
        Me.S12O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S12O2tb.Name = "S12O2tb"
        Me.S12O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S12O2tb.TabIndex = 9
        Me.S12O2tb.Text = "P:03-P"
        Me.S12O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S12O1tb
        '
        Me.S12O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S12O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S12O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S12O1tb.ForeColor = System.Drawing.Color.White
        Me.S12O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S12O1tb.Name = "S12O1tb"
        Me.S12O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S12O1tb.TabIndex = 8
        Me.S12O1tb.Text = "P:03-P"
        Me.S12O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.SO11Swcb)
        Me.Panel48.Controls.Add(Me.SO11tb)
        Me.Panel48.Controls.Add(Me.S11FStb)
        Me.Panel48.Controls.Add(Me.S11O2tb)
        Me.Panel48.Controls.Add(Me.S11O1tb)
        Me.Panel48.Location = New System.Drawing.Point(518, 249)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel48.TabIndex = PWMOutIndex
        '
        'SO11Swcb
        '
        Me.SO11Swcb.AutoSize = True
        Me.SO11Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO11Swcb.Name = "SO11Swcb"
        Me.SO11Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO11Swcb.TabIndex = 39
        Me.SO11Swcb.UseVisualStyleBackColor = True
        '
        'SO11tb
        '
        Me.SO11tb.AutoSize = True
        Me.SO11tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO11tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO11tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO11tb.Location = New System.Drawing.Point(305, 0)
        Me.SO11tb.Name = "SO11tb"
        Me.SO11tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO11tb.TabIndex = 11
        Me.SO11tb.Text = "-100%"
        Me.SO11tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S11FStb
        '
        Me.S11FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S11FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S11FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S11FStb.ForeColor = System.Drawing.Color.White
        Me.S11FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S11FStb.Name = "S11FStb"
        Me.S11FStb.Size = New System.Drawing.Size(50, 16)
        Me.S11FStb.TabIndex = PrimInIndex
        Me.S11FStb.Text = "-100%"
        Me.S11FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S11O2tb
        '
        Me.S11O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S11O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S11O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S11O2tb.ForeColor = System.Drawing.Color.White
        Me.S11O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S11O2tb.Name = "S11O2tb"
        Me.S11O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S11O2tb.TabIndex = 9
        Me.S11O2tb.Text = "P:03-P"
        Me.S11O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S11O1tb
        '
        Me.S11O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S11O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S11O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S11O1tb.ForeColor = System.Drawing.Color.White
        Me.S11O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S11O1tb.Name = "S11O1tb"
        Me.S11O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S11O1tb.TabIndex = 8
        Me.S11O1tb.Text = "P:03-P"
        Me.S11O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.SO10Swcb)
        Me.Panel49.Controls.Add(Me.SO10tb)
        Me.Panel49.Controls.Add(Me.S10FStb)
        Me.Panel49.Controls.Add(Me.S10O2tb)
        Me.Panel49.Controls.Add(Me.S10O1tb)
        Me.Panel49.Location = New System.Drawing.Point(518, 228)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel49.TabIndex = 26
        '
        'SO10Swcb
        '
        Me.SO10Swcb.AutoSize = True
        Me.SO10Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO10Swcb.Name = "SO10Swcb"
        Me.SO10Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO10Swcb.TabIndex = 39
        Me.SO10Swcb.UseVisualStyleBackColor = True
        '
        'SO10tb
        '
        Me.SO10tb.AutoSize = True
        Me.SO10tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO10tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO10tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO10tb.Location = New System.Drawing.Point(305, 0)
        Me.SO10tb.Name = "SO10tb"
        Me.SO10tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO10tb.TabIndex = 11
        Me.SO10tb.Text = "-100%"
        Me.SO10tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S10FStb
        '
        Me.S10FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S10FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S10FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S10FStb.ForeColor = System.Drawing.Color.White
        Me.S10FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S10FStb.Name = "S10FStb"
        Me.S10FStb.Size = New System.Drawing.Size(50, 16)
        Me.S10FStb.TabIndex = PrimInIndex
        Me.S10FStb.Text = "-100%"
        Me.S10FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S10O2tb
        '
        Me.S10O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S10O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S10O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S10O2tb.ForeColor = System.Drawing.Color.White
        Me.S10O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S10O2tb.Name = "S10O2tb"
        Me.S10O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S10O2tb.TabIndex = 9
        Me.S10O2tb.Text = "P:03-P"
        Me.S10O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S10O1tb
        '
        Me.S10O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S10O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S10O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S10O1tb.ForeColor = System.Drawing.Color.White
        Me.S10O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S10O1tb.Name = "S10O1tb"
        Me.S10O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S10O1tb.TabIndex = 8
        Me.S10O1tb.Text = "P:03-P"
        Me.S10O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.SO9Swcb)
        Me.Panel50.Controls.Add(Me.SO9tb)
        Me.Panel50.Controls.Add(Me.S9FStb)
        Me.Panel50.Controls.Add(Me.S9O2tb)
        Me.Panel50.Controls.Add(Me.S9O1tb)
        Me.Panel50.Location = New System.Drawing.Point(518, 207)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel50.TabIndex = PWMInProcIndex
        '
        'SO9Swcb
        '
        Me.SO9Swcb.AutoSize = True
        Me.SO9Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO9Swcb.Name = "SO9Swcb"
        Me.SO9Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO9Swcb.TabIndex = 39
        Me.SO9Swcb.UseVisualStyleBackColor = True
        '
        'SO9tb
        '
        Me.SO9tb.AutoSize = True
        Me.SO9tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO9tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO9tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO9tb.Location = New System.Drawing.Point(305, 0)
        Me.SO9tb.Name = "SO9tb"
        Me.SO9tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO9tb.TabIndex = 11
        Me.SO9tb.Text = "-100%"
        Me.SO9tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S9FStb
        '
        Me.S9FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S9FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S9FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S9FStb.ForeColor = System.Drawing.Color.White
        Me.S9FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S9FStb.Name = "S9FStb"
        Me.S9FStb.Size = New System.Drawing.Size(50, 16)
        Me.S9FStb.TabIndex = PrimInIndex
        Me.S9FStb.Text = "-100%"
        Me.S9FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S9O2tb
        '
        Me.S9O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S9O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S9O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S9O2tb.ForeColor = System.Drawing.Color.White
        Me.S9O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S9O2tb.Name = "S9O2tb"
        Me.S9O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S9O2tb.TabIndex = 9
        Me.S9O2tb.Text = "P:03-P"
        Me.S9O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S9O1tb
        '
        Me.S9O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S9O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S9O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S9O1tb.ForeColor = System.Drawing.Color.White
        Me.S9O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S9O1tb.Name = "S9O1tb"
        Me.S9O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S9O1tb.TabIndex = 8
        Me.S9O1tb.Text = "P:03-P"
        Me.S9O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.SO8Swcb)
        Me.Panel51.Controls.Add(Me.SO8tb)
        Me.Panel51.Controls.Add(Me.S8FStb)
        Me.Panel51.Controls.Add(Me.S8O2tb)
        Me.Panel51.Controls.Add(Me.S8O1tb)
        Me.Panel51.Location = New System.Drawing.Point(518, 186)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel51.TabIndex = 24
        '
        'SO8Swcb
        '
        Me.SO8Swcb.AutoSize = True
        Me.SO8Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO8Swcb.Name = "SO8Swcb"
        Me.SO8Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO8Swcb.TabIndex = 39
        Me.SO8Swcb.UseVisualStyleBackColor = True
        '
        'SO8tb
        '
        Me.SO8tb.AutoSize = True
        Me.SO8tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO8tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO8tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO8tb.Location = New System.Drawing.Point(305, 0)
        Me.SO8tb.Name = "SO8tb"
        Me.SO8tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO8tb.TabIndex = 11
        Me.SO8tb.Text = "-100%"
        Me.SO8tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S8FStb
        '
        Me.S8FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S8FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S8FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S8FStb.ForeColor = System.Drawing.Color.White
        Me.S8FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S8FStb.Name = "S8FStb"
        Me.S8FStb.Size = New System.Drawing.Size(50, 16)
        Me.S8FStb.TabIndex = PrimInIndex
        Me.S8FStb.Text = "-100%"
        Me.S8FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S8O2tb
        '
        Me.S8O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S8O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S8O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S8O2tb.ForeColor = System.Drawing.Color.White
        Me.S8O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S8O2tb.Name = "S8O2tb"
        Me.S8O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S8O2tb.TabIndex = 9
        Me.S8O2tb.Text = "P:03-P"
        Me.S8O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S8O1tb
        '
        Me.S8O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S8O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S8O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S8O1tb.ForeColor = System.Drawing.Color.White
        Me.S8O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S8O1tb.Name = "S8O1tb"
        Me.S8O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S8O1tb.TabIndex = 8
        Me.S8O1tb.Text = "P:03-P"
        Me.S8O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.SO7Swcb)
        Me.Panel52.Controls.Add(Me.SO7tb)
        Me.Panel52.Controls.Add(Me.S7FStb)
        Me.Panel52.Controls.Add(Me.S7O2tb)
        Me.Panel52.Controls.Add(Me.S7O1tb)
        Me.Panel52.Location = New System.Drawing.Point(518, 165)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel52.TabIndex = PWMInIndex
        '
        'SO7Swcb
        '
        Me.SO7Swcb.AutoSize = True
        Me.SO7Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO7Swcb.Name = "SO7Swcb"
        Me.SO7Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO7Swcb.TabIndex = 39
        Me.SO7Swcb.UseVisualStyleBackColor = True
        '
        'SO7tb
        '
        Me.SO7tb.AutoSize = True
        Me.SO7tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO7tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO7tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO7tb.Location = New System.Drawing.Point(305, 0)
        Me.SO7tb.Name = "SO7tb"
        Me.SO7tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO7tb.TabIndex = 11
        Me.SO7tb.Text = "-100%"
        Me.SO7tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S7FStb
        '
        Me.S7FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S7FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S7FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S7FStb.ForeColor = System.Drawing.Color.White
        Me.S7FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S7FStb.Name = "S7FStb"
        Me.S7FStb.Size = New System.Drawing.Size(50, 16)
        Me.S7FStb.TabIndex = PrimInIndex
        Me.S7FStb.Text = "-100%"
        Me.S7FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S7O2tb
        '
        Me.S7O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S7O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S7O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S7O2tb.ForeColor = System.Drawing.Color.White
        Me.S7O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S7O2tb.Name = "S7O2tb"
        Me.S7O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S7O2tb.TabIndex = 9
        Me.S7O2tb.Text = "P:03-P"
        Me.S7O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S7O1tb
        '
        Me.S7O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S7O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S7O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S7O1tb.ForeColor = System.Drawing.Color.White
        Me.S7O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S7O1tb.Name = "S7O1tb"
        Me.S7O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S7O1tb.TabIndex = 8
        Me.S7O1tb.Text = "P:03-P"
        Me.S7O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.SO6Swcb)
        Me.Panel55.Controls.Add(Me.SO6tb)
        Me.Panel55.Controls.Add(Me.S6FStb)
        Me.Panel55.Controls.Add(Me.S6O2tb)
        Me.Panel55.Controls.Add(Me.S6O1tb)
        Me.Panel55.Location = New System.Drawing.Point(518, 144)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel55.TabIndex = PWMChannelIndex
        '
        'SO6Swcb
        '
        Me.SO6Swcb.AutoSize = True
        Me.SO6Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO6Swcb.Name = "SO6Swcb"
        Me.SO6Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO6Swcb.TabIndex = 39
        Me.SO6Swcb.UseVisualStyleBackColor = True
        '
        'SO6tb
        '
        Me.SO6tb.AutoSize = True
        Me.SO6tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO6tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO6tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO6tb.Location = New System.Drawing.Point(305, 0)
        Me.SO6tb.Name = "SO6tb"
        Me.SO6tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO6tb.TabIndex = 11
        Me.SO6tb.Text = "-100%"
        Me.SO6tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S6FStb
        '
        Me.S6FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S6FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S6FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S6FStb.ForeColor = System.Drawing.Color.White
        Me.S6FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S6FStb.Name = "S6FStb"
        Me.S6FStb.Size = New System.Drawing.Size(50, 16)
        Me.S6FStb.TabIndex = PrimInIndex
        Me.S6FStb.Text = "-100%"
        Me.S6FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S6O2tb
        '
        Me.S6O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S6O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S6O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S6O2tb.ForeColor = System.Drawing.Color.White
        Me.S6O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S6O2tb.Name = "S6O2tb"
        Me.S6O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S6O2tb.TabIndex = 9
        Me.S6O2tb.Text = "P:03-P"
        Me.S6O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S6O1tb
        '
        Me.S6O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S6O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S6O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S6O1tb.ForeColor = System.Drawing.Color.White
        Me.S6O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S6O1tb.Name = "S6O1tb"
        Me.S6O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S6O1tb.TabIndex = 8
        Me.S6O1tb.Text = "P:03-P"
        Me.S6O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.SO5Swcb)
        Me.Panel56.Controls.Add(Me.SO5tb)
        Me.Panel56.Controls.Add(Me.S5FStb)
        Me.Panel56.Controls.Add(Me.S5O2tb)
        Me.Panel56.Controls.Add(Me.S5O1tb)
        Me.Panel56.Location = New System.Drawing.Point(518, 123)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel56.TabIndex = 21
        '
        'SO5Swcb
        '
        Me.SO5Swcb.AutoSize = True
        Me.SO5Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO5Swcb.Name = "SO5Swcb"
        Me.SO5Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO5Swcb.TabIndex = 39
        Me.SO5Swcb.UseVisualStyleBackColor = True
        '
        'SO5tb
        '
        Me.SO5tb.AutoSize = True
        Me.SO5tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO5tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO5tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO5tb.Location = New System.Drawing.Point(305, 0)
        Me.SO5tb.Name = "SO5tb"
        Me.SO5tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO5tb.TabIndex = 11
        Me.SO5tb.Text = "-100%"
        Me.SO5tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S5FStb
        '
        Me.S5FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S5FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S5FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S5FStb.ForeColor = System.Drawing.Color.White
        Me.S5FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S5FStb.Name = "S5FStb"
        Me.S5FStb.Size = New System.Drawing.Size(50, 16)
        Me.S5FStb.TabIndex = PrimInIndex
        Me.S5FStb.Text = "-100%"
        Me.S5FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S5O2tb
        '
        Me.S5O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S5O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S5O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S5O2tb.ForeColor = System.Drawing.Color.White
        Me.S5O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S5O2tb.Name = "S5O2tb"
        Me.S5O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S5O2tb.TabIndex = 9
        Me.S5O2tb.Text = "P:03-P"
        Me.S5O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S5O1tb
        '
        Me.S5O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S5O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S5O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S5O1tb.ForeColor = System.Drawing.Color.White
        Me.S5O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S5O1tb.Name = "S5O1tb"
        Me.S5O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S5O1tb.TabIndex = 8
        Me.S5O1tb.Text = "P:03-P"
        Me.S5O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.SO4Swcb)
        Me.Panel57.Controls.Add(Me.SO4tb)
        Me.Panel57.Controls.Add(Me.S4FStb)
        Me.Panel57.Controls.Add(Me.S4O2tb)
        Me.Panel57.Controls.Add(Me.S4O1tb)
        Me.Panel57.Location = New System.Drawing.Point(518, 102)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel57.TabIndex = SecOutIndex
        '
        'SO4Swcb
        '
        Me.SO4Swcb.AutoSize = True
        Me.SO4Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO4Swcb.Name = "SO4Swcb"
        Me.SO4Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO4Swcb.TabIndex = 39
        Me.SO4Swcb.UseVisualStyleBackColor = True
        '
        'SO4tb
        '
        Me.SO4tb.AutoSize = True
        Me.SO4tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO4tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO4tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO4tb.Location = New System.Drawing.Point(305, 0)
        Me.SO4tb.Name = "SO4tb"
        Me.SO4tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO4tb.TabIndex = 11
        Me.SO4tb.Text = "-100%"
        Me.SO4tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S4FStb
        '
        Me.S4FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S4FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S4FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S4FStb.ForeColor = System.Drawing.Color.White
        Me.S4FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S4FStb.Name = "S4FStb"
        Me.S4FStb.Size = New System.Drawing.Size(50, 16)
        Me.S4FStb.TabIndex = PrimInIndex
        Me.S4FStb.Text = "-100%"
        Me.S4FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S4O2tb
        '
        Me.S4O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S4O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S4O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S4O2tb.ForeColor = System.Drawing.Color.White
        Me.S4O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S4O2tb.Name = "S4O2tb"
        Me.S4O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S4O2tb.TabIndex = 9
        Me.S4O2tb.Text = "P:03-P"
        Me.S4O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S4O1tb
        '
        Me.S4O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S4O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S4O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S4O1tb.ForeColor = System.Drawing.Color.White
        Me.S4O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S4O1tb.Name = "S4O1tb"
        Me.S4O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S4O1tb.TabIndex = 8
        Me.S4O1tb.Text = "P:03-P"
        Me.S4O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.SO3Swcb)
        Me.Panel58.Controls.Add(Me.SO3tb)
        Me.Panel58.Controls.Add(Me.S3FStb)
        Me.Panel58.Controls.Add(Me.S3O2tb)
        Me.Panel58.Controls.Add(Me.S3O1tb)
        Me.Panel58.Location = New System.Drawing.Point(518, 81)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel58.TabIndex = 19
        '
        'SO3Swcb
        '
        Me.SO3Swcb.AutoSize = True
        Me.SO3Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO3Swcb.Name = "SO3Swcb"
        Me.SO3Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO3Swcb.TabIndex = 39
        Me.SO3Swcb.UseVisualStyleBackColor = True
        '
        'SO3tb
        '
        Me.SO3tb.AutoSize = True
        Me.SO3tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SO3tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SO3tb.ForeColor = System.Drawing.Color.Yellow
        Me.SO3tb.Location = New System.Drawing.Point(305, 0)
        Me.SO3tb.Name = "SO3tb"
        Me.SO3tb.Size = New System.Drawing.Size(47, PrimOutIndex)
        Me.SO3tb.TabIndex = 11
        Me.SO3tb.Text = "-100%"
        Me.SO3tb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3FStb
        '
        Me.S3FStb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3FStb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S3FStb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3FStb.ForeColor = System.Drawing.Color.White
        Me.S3FStb.Location = New System.Drawing.Point(EEPrimFailsafeOffs, 0)
        Me.S3FStb.Name = "S3FStb"
        Me.S3FStb.Size = New System.Drawing.Size(50, 16)
        Me.S3FStb.TabIndex = PrimInIndex
        Me.S3FStb.Text = "-100%"
        Me.S3FStb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S3O2tb
        '
        Me.S3O2tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3O2tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S3O2tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3O2tb.ForeColor = System.Drawing.Color.White
        Me.S3O2tb.Location = New System.Drawing.Point(52, 0)
        Me.S3O2tb.Name = "S3O2tb"
        Me.S3O2tb.Size = New System.Drawing.Size(50, 16)
        Me.S3O2tb.TabIndex = 9
        Me.S3O2tb.Text = "P:03-P"
        Me.S3O2tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S3O1tb
        '
        Me.S3O1tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3O1tb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.S3O1tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3O1tb.ForeColor = System.Drawing.Color.White
        Me.S3O1tb.Location = New System.Drawing.Point(0, 0)
        Me.S3O1tb.Name = "S3O1tb"
        Me.S3O1tb.Size = New System.Drawing.Size(50, 16)
        Me.S3O1tb.TabIndex = 8
        Me.S3O1tb.Text = "P:03-P"
        Me.S3O1tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.SO2Swcb)
        Me.Panel59.Controls.Add(Me.SO2tb)
        Me.Panel59.Controls.Add(Me.S2FStb)
        Me.Panel59.Controls.Add(Me.S2O2tb)
        Me.Panel59.Controls.Add(Me.S2O1tb)
        Me.Panel59.Location = New System.Drawing.Point(518, 60)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(370, SecOutIndex)
        Me.Panel59.TabIndex = PrimOutIndex
        '
        'SO2Swcb
        '
        Me.SO2Swcb.AutoSize = True
        Me.SO2Swcb.Location = New System.Drawing.Point(352, 2)
        Me.SO2Swcb.Name = "SO2Swcb"
        Me.SO2Swcb.Size = New System.Drawing.Size(15, SecInIndex)
        Me.SO2Swcb.TabIndex = 39
        Me.SO2Swcb.UseVisualStyleBackColor = True
    End Sub

End Class
