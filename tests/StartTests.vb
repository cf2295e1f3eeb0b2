''' <summary>
''' Starts the program and checks the defaults it shows and where the channel 16 bars sit. It also
''' checks that exiting closes the main form together with the link window.
''' </summary>
<Collection("App")>
Public Class StartTests

    <Fact>
    Public Sub StartShowsDefaults()
        App.Start()
        Assert.Equal("P:01", App.Text("P1O1tb"))
        Assert.Equal("S:01", App.Text("P1O2tb"))
        Assert.Equal("0%", App.Text("P1FStb"))
        Assert.Equal("60", App.Text("PI1Ptb"))
        Assert.Equal("S:16", App.Text("S16O1tb"))
        Assert.Equal("P:16", App.Text("S16O2tb"))
        Assert.Equal("S:08", App.Text("pwm8O2tb"))
        Assert.Equal("60", App.Text("pwmI4Ptb"))
        Assert.Equal("Welcome", App.Text("Statustb"))
        Assert.Equal("0%", App.Text("PI16Rtb"))
        Assert.Equal("0%", App.Text("SI16tb"))
        Assert.Equal(Color.OrangeRed, App.BackColor("CommsIndpn"))
        ' Each of the 16 rows has its bars on it: the bars of channel 16 lie on row 16.
        Dim Row As Rectangle = App.UI(Function() App.Find("PI16Rtb").Parent.RectangleToScreen(App.Find("PI16Rtb").Parent.ClientRectangle))
        ' Six picture boxes are named "15". At least one must cross row 16, and each one that does
        ' must have its vertical middle inside that row.
        Dim Bars = App.UI(Function() App.AllControls(App.MainForm).OfType(Of PictureBox).Where(Function(p) p.Name = "15").Select(Function(p) p.RectangleToScreen(p.ClientRectangle)).ToArray())
        Assert.Equal(6, Bars.Length)
        Assert.True(Bars.Any(Function(b) b.IntersectsWith(Row)))
        For Each Bar In Bars.Where(Function(b) b.IntersectsWith(Row))
            Assert.InRange(Bar.Top + Bar.Height \ 2, Row.Top, Row.Bottom)
        Next
    End Sub

    <Fact>
    Public Sub ExitClosesBothWindows()
        Dim MainForm As Form = App.MainForm
        Dim Menu As MenuStrip = App.Find("MenuStrip1")
        App.UI(Sub() CType(Menu.Items(1), ToolStripMenuItem).DropDownItems("CommsLinkToolStripMenuItem").PerformClick())
        Dim CommsLink As Form = App.UI(Function() Application.OpenForms.Cast(Of Form).Last(Function(f) f.Name = "CommsLink"))
        Assert.True(CommsLink.Visible)
        ' App.Quit reports True; afterwards the main form must be disposed and the link window
        ' hidden.
        Assert.True(App.Quit())
        Assert.True(MainForm.IsDisposed)
        Assert.False(CommsLink.Visible)
    End Sub
End Class
