<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommsLink
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Portslb = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PortInUselb = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkStatelb = New System.Windows.Forms.Label()
        Me.PollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ports found:"
        '
        'Portslb
        '
        Me.Portslb.FormattingEnabled = True
        Me.Portslb.Location = New System.Drawing.Point(12, 25)
        Me.Portslb.Name = "Portslb"
        Me.Portslb.Size = New System.Drawing.Size(200, 95)
        Me.Portslb.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Port in use:"
        '
        'PortInUselb
        '
        Me.PortInUselb.AutoSize = True
        Me.PortInUselb.Location = New System.Drawing.Point(90, 130)
        Me.PortInUselb.Name = "PortInUselb"
        Me.PortInUselb.Size = New System.Drawing.Size(33, 13)
        Me.PortInUselb.TabIndex = 3
        Me.PortInUselb.Text = "None"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Link:"
        '
        'LinkStatelb
        '
        Me.LinkStatelb.AutoSize = True
        Me.LinkStatelb.Location = New System.Drawing.Point(90, 152)
        Me.LinkStatelb.Name = "LinkStatelb"
        Me.LinkStatelb.Size = New System.Drawing.Size(26, 13)
        Me.LinkStatelb.TabIndex = 5
        Me.LinkStatelb.Text = "Bad"
        '
        'PollTimer
        '
        Me.PollTimer.Interval = 10
        '
        'CommsLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 176)
        Me.Controls.Add(Me.LinkStatelb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PortInUselb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Portslb)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CommsLink"
        Me.Text = "Comms Link"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Portslb As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PortInUselb As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkStatelb As System.Windows.Forms.Label
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
End Class
