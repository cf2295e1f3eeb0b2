<Collection("App")>
Public Class StandInTests

    <Fact>
    Public Sub ReadFillsTheFormAndTimesOutWithoutTheUnit()
        App.Start()
        Using New StandIn()
            App.Click("ReadConfigBtn")
            ' The StandIn constructor has already waited for the comms indicator to turn green, so
            ' the read can start at once.
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
        End Using
        ' The stand-in's memory starts all zeros: source code 0 and parameter 0 everywhere.
        Assert.Equal("P:01", App.Text("P1O2tb"))
        Assert.Equal("P:01", App.Text("S16O1tb"))
        Assert.Equal("0", App.Text("PI1Ptb"))
        Assert.Equal(Color.Gray, App.BackColor("ReadConfigBtn"))
        App.Click("ReadConfigBtn")
        Assert.Equal("Reading ...", App.Text("ConfigAccesslb"))
        Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Timed out."))
    End Sub

    <Fact>
    Public Sub WriteComesBackOkAndASecondReadShowsIt()
        Using New StandIn()
            App.Enter("PI3Ptb", "42")
            App.Enter("S2FStb", "-5")
            ' An edit turns the write button orange, and it stays so until a write succeeds.
            Assert.Equal(Color.Orange, App.BackColor("WriteConfigbtn"))
            App.Click("WriteConfigbtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Write OK"))
            Assert.Equal(Color.Gray, App.BackColor("WriteConfigbtn"))
            App.Enter("PI3Ptb", "7")
            App.Click("ReadConfigBtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
        End Using
        Assert.Equal("42", App.Text("PI3Ptb"))
        Assert.Equal("-5%", App.Text("S2FStb"))
    End Sub

    <Fact>
    Public Sub WriteReadbackThatDiffersIsAWriteError()
        Using Unit As New FarEnd()
            Assert.True(Unit.SendUntil(Function() App.BackColor("CommsIndpn") = Color.Green, FarEnd.Status(New Dictionary(Of Integer, Integer))))
            App.Enter("PI3Ptb", "42")
            App.Click("WriteConfigbtn")
            ' The readback is a command &H61 frame of 181 zero bytes, which cannot match the 42
            ' just written. SendUntil repeats it until the label moves on from "Writing ...".
            Unit.SendUntil(Function() App.Text("ConfigAccesslb") <> "Writing ...", FarEnd.Frame(&H61, New Integer(180) {}))
        End Using
        Assert.Equal("Write Error", App.Text("ConfigAccesslb"))
        ' The failed write leaves the entered value on the form.
        Assert.Equal("42", App.Text("PI3Ptb"))
    End Sub

    <Fact>
    Public Sub OptionsMarkTheDataModifiedAndGoIntoTheWrite()
        Dim Checks As New Dictionary(Of String, Boolean) From {
            {"PO3Swcb", True}, {"SO4Swcb", True}, {"Pwm5Swcb", True}, {"PWMO2400rb", True},
            {"PWMO6400rb", True}, {"PDSM2048cb", False}, {"pwm1520rb", True}, {"NullO7603cb", True}}
        Dim Indexes As New Dictionary(Of String, Integer) From {{"Secondarycb", 3}, {"Primarycb", 1}}
        ' Each change is wrapped as an Action so that it runs later, one per pass of the loop
        ' below. The check boxes come before the two combo boxes.
        Dim Changes = Checks.Select(Function(c) CType(Sub() App.Check(c.Key, c.Value), Action)).Concat(
            Indexes.Select(Function(i) CType(Sub() App.SetIndex(i.Key, i.Value), Action)))
        Using New StandIn()
            ' From the stand-in's zeros: PWM 1-4 inputs, DSM 2048 on, 1500us, SBUS.
            App.Click("ReadConfigBtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
            For Each Change In Changes
                Change()
                Assert.Equal("** Data Modified **", App.Text("ConfigAccesslb"))
                App.Click("WriteConfigbtn")
                Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Write OK"))
            Next
            Assert.Equal("Note: only 14 channels transmitted for Spektrum.", App.Text("Statustb"))
            App.Click("ReadConfigBtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
        End Using
        ' The read after the writes must return every option as it was set, which shows that each
        ' one was carried in a write.
        Assert.Equal(Checks.Values.ToArray(), Checks.Keys.Select(AddressOf App.Checked).ToArray())
        Assert.Equal(Indexes.Values.ToArray(), Indexes.Keys.Select(AddressOf App.SelectedIndex).ToArray())
    End Sub
End Class
