''' <summary>
''' Drives the main form's editing controls as a user would: clicking an output box and then an
''' input button maps a source, a key press cancels a pick, and typed entries set values. The tests
''' check the text, status line and modified flag that follow. The form's raw conversion functions
''' are also called directly, and the layout of two groups is checked.
''' </summary>
<Collection("App")>
Public Class EditTests

    <Fact>
    Public Sub OutputSourceIsMappedFromTheInputButtons()
        ' Each output box with each kind of input button: the box shows the source's label.
        Dim Maps(,) As String = {
            {"P3O1tb", "PI4Rbt", "P:04"}, {"P3O2tb", "PI4bt", "P:04-P"},
            {"S4O1tb", "SI5Rbt", "S:05"}, {"S4O2tb", "SI5bt", "S:05-P"},
            {"pwm5O1tb", "pwmI3Rbt", "R:03"}, {"pwm5O2tb", "pwmI3bt", "R:03-P"},
            {"P6O1tb", "FSbt", "F/Safe"}}
        ' Each row pairs a box with a button, and every pair must both relabel the box and mark
        ' the data modified.
        For i As Integer = 0 To Maps.GetUpperBound(0)
            App.Click(Maps(i, 0))
            App.Click(Maps(i, 1))
            Assert.Equal(Maps(i, 2), App.Text(Maps(i, 0)))
            Assert.Equal("** Data Modified **", App.Text("ConfigAccesslb"))
        Next
    End Sub

    <Fact>
    Public Sub AnyKeyCancelsASelection()
        Dim Before As String = App.Text("P7O1tb")
        App.Click("P7O1tb")
        ' A key press ends the pending pick, so the button clicks that follow have no box to fill
        ' and P7O1tb keeps its text.
        App.PressKey(Keys.A)
        Assert.Equal("Cancelled.", App.Text("Statustb"))
        App.Click("PI9Rbt")
        App.Click("SI9bt")
        App.Click("FSbt")
        Assert.Equal(Before, App.Text("P7O1tb"))
    End Sub

    <Fact>
    Public Sub RCSwitchTakesAnInputButNotFailsafe()
        App.Click("RCSw1IPMaptb")
        App.Click("SI2Rbt")
        Assert.Equal("S:02", App.Text("RCSw1IPMaptb"))
        App.Click("RCSw1IPMaptb")
        App.Click("FSbt")
        ' Failsafe is refused for the switch with a status message, and the earlier mapping stays.
        Assert.Equal("Failsafe cannot be a source for the switch.", App.Text("Statustb"))
        Assert.Equal("S:02", App.Text("RCSw1IPMaptb"))
    End Sub

    <Fact>
    Public Sub FailsafeEntryTakesHoldAndMinus127To127Only()
        App.Enter("S7FStb", "25")
        Assert.Equal("25%", App.Text("S7FStb"))
        App.Enter("pwm2FStb", "hold")
        Assert.Equal("Hold", App.Text("pwm2FStb"))
        App.Enter("P4FStb", "Hold")
        Assert.Equal("Hold", App.Text("P4FStb"))
        App.Enter("P4FStb", "-127")
        Assert.Equal("-127%", App.Text("P4FStb"))
        App.Enter("P4FStb", "127")
        Assert.Equal("127%", App.Text("P4FStb"))
        ' These three entries are out of range or empty, and each is rejected, so the last good
        ' value, 127 %, remains.
        App.Enter("P4FStb", "128")
        App.Enter("P4FStb", "-128")
        App.Enter("P4FStb", Nothing)
        Assert.Equal("127%", App.Text("P4FStb"))
    End Sub

    <Fact>
    Public Sub ParameterEntryTakes0To255Only()
        App.Enter("SI3Ptb", "200")
        Assert.Equal("200", App.Text("SI3Ptb"))
        App.Enter("pwmI2Ptb", "0")
        Assert.Equal("0", App.Text("pwmI2Ptb"))
        App.Enter("PI5Ptb", "255")
        Assert.Equal("255", App.Text("PI5Ptb"))
        App.Enter("PI5Ptb", "256")
        App.Enter("PI5Ptb", "-1")
        App.Enter("PI5Ptb", Nothing)
        Assert.Equal("255", App.Text("PI5Ptb"))
    End Sub

    <Fact>
    Public Sub RawValuesTakeTheirSignFromTheTopBit()
        Dim M As WindowsApplication1.Main = App.MainForm
        ' Each expected value is the signed 16-bit number with the second argument as high byte,
        ' divided by 64. For example, &H7FFF is 32767, giving 511.984375, and &H8000 is -32768,
        ' giving -512.
        Assert.Equal(511.984375F, M.RawToPerc(&HFF, &H7F))
        Assert.Equal(-512.0F, M.RawToPerc(0, &H80))
        Assert.Equal(-0.015625F, M.RawToPerc(&HFF, &HFF))
        Assert.Equal(127, M.RawToFS(127))
        ' A byte of 128 has its top bit set, so it reads as 128 - 256 = -128.
        Assert.Equal(-128, M.RawToFS(128))
    End Sub

    <Fact>
    Public Sub FailsafeButtonAndSecondaryGroupStandInTheirRoom()
        Dim FSbt As Control = App.Find("FSbt"), GroupBox9 As Control = App.Find("GroupBox9")
        ' The button must lie wholly inside the group's client area, and the two groups must not
        ' overlap.
        Assert.True(App.UI(Function() GroupBox9.ClientRectangle.Contains(FSbt.Bounds)))
        Dim Secondarygb As Control = App.Find("Secondarygb"), PWMgb As Control = App.Find("PWMgb")
        Assert.False(App.UI(Function() Secondarygb.Bounds.IntersectsWith(PWMgb.Bounds)))
    End Sub
End Class
