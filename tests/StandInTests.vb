<Collection("App")>
Public Class StandInTests

    <Fact>
    Public Sub ReadFillsTheFormAndTimesOutWithoutTheUnit()
        App.Start()
        Using New StandIn()
            App.Click("ReadConfigBtn")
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
            Unit.SendUntil(Function() App.Text("ConfigAccesslb") <> "Writing ...", FarEnd.Frame(&H61, New Integer(180) {}))
        End Using
        Assert.Equal("Write Error", App.Text("ConfigAccesslb"))
        Assert.Equal("42", App.Text("PI3Ptb"))
    End Sub

    <Fact>
    Public Sub OptionsMarkTheDataModifiedAndGoIntoTheWrite()
        Dim Options As New Dictionary(Of String, Action(Of Control)) From {
            {"PO3Swcb", Sub(c) CType(c, CheckBox).Checked = True},
            {"SO4Swcb", Sub(c) CType(c, CheckBox).Checked = True},
            {"Pwm5Swcb", Sub(c) CType(c, CheckBox).Checked = True},
            {"PWMO2400rb", Sub(c) CType(c, RadioButton).Checked = True},
            {"PWMO6400rb", Sub(c) CType(c, RadioButton).Checked = True},
            {"PDSM2048cb", Sub(c) CType(c, CheckBox).Checked = False},
            {"pwm1520rb", Sub(c) CType(c, RadioButton).Checked = True},
            {"NullO7603cb", Sub(c) CType(c, CheckBox).Checked = True},
            {"Secondarycb", Sub(c) CType(c, ComboBox).SelectedIndex = 3},
            {"Primarycb", Sub(c) CType(c, ComboBox).SelectedIndex = 1}}
        Using New StandIn()
            ' From the stand-in's zeros: PWM 1-4 inputs, DSM 2048 on, 1500us, SBUS.
            App.Click("ReadConfigBtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
            For Each o In Options
                Dim c As Control = App.Find(o.Key)
                App.UI(Sub() o.Value.Invoke(c))
                Assert.Equal("** Data Modified **", App.Text("ConfigAccesslb"))
                App.Click("WriteConfigbtn")
                Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Write OK"))
            Next
            Assert.Equal("Note: only 14 channels transmitted for Spektrum.", App.Text("Statustb"))
            App.Enter("PI3Ptb", "7")
            App.Click("ReadConfigBtn")
            Assert.True(App.WaitFor(Function() App.Text("ConfigAccesslb") = "Read OK"))
        End Using
        Dim States = App.UI(Function() Options.Keys.Select(Function(k) App.MainForm.Controls.Find(k, True)(0)).Select(
            Function(c) If(TypeOf c Is ComboBox, CStr(CType(c, ComboBox).SelectedIndex), CStr(If(TypeOf c Is CheckBox, CType(c, CheckBox).Checked, CType(c, RadioButton).Checked)))).ToArray())
        Assert.Equal(New String() {"True", "True", "True", "True", "True", "False", "True", "True", "3", "1"}, States)
    End Sub
End Class
