''' <summary>
''' Plays the unit's end of the serial pair with FarEnd, resending status frames until the main form
''' shows the expected result. The tests check that the program finds the port and opens the link
''' window on it, that one status frame spreads over a channel's readings and colours, and that a
''' frame with a wrong checksum is ignored. The class is in the xUnit "App" collection, so its tests
''' run one at a time against the same running program and never in parallel with the other classes
''' in that collection.
''' </summary>
<Collection("App")>
Public Class CommsTests

    <Fact>
    Public Sub SearchFindsTheUnitAndTheLinkTurnsGood()
        App.Start()
        Using Unit As New FarEnd()
            ' An empty dictionary gives an all-zero status frame, and any well-formed frame turns
            ' the comms indicator green once the program has found the port.
            Assert.True(Unit.SendUntil(Function() App.BackColor("CommsIndpn") = Color.Green, FarEnd.Status(New Dictionary(Of Integer, Integer))))
            Assert.Equal("** Data Not Read **", App.Text("ConfigAccesslb"))
            Dim Menu As MenuStrip = App.Find("MenuStrip1")
            App.UI(Sub() CType(Menu.Items(1), ToolStripMenuItem).DropDownItems("CommsLinkToolStripMenuItem").PerformClick())
            ' Last picks the most recently opened form with that name.
            Dim Link As Form = App.UI(Function() Application.OpenForms.Cast(Of Form).Last(Function(f) f.Name = "CommsLink"))
            Assert.True(App.UI(Function() Link.Visible))
            Assert.Equal("/dev/ttyUSB9", App.UI(Function() Link.Controls("PortInUselb").Text))
            Assert.Contains("/dev/ttyUSB9", App.UI(Function() CType(Link.Controls("Portslb"), ListBox).Items.Cast(Of String).ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub StatusFrameReachesItsChannelsReadings()
        ' Channel 5: primary input 50 % (3200), processed -25 %, output 75 %; primary 5 invalid,
        ' secondary in failsafe; RC switch on; primary output on its 2nd source, secondary on its
        ' 1st, PWM output 3 on failsafe. PWM channel 3: input -100 %, output 12.5 %.
        Dim Frame = FarEnd.Status(New Dictionary(Of Integer, Integer) From {
            {2, &HEF}, {3, &HFF}, {4, &HFF}, {5, &HFF}, {6, &HF}, {7, 1}, {8, 2}, {9, 4},
            {10, &H80}, {11, &HC}, {12, &HC0}, {13, &HF9}, {14, &H40}, {15, &H6}, {16, 0}, {17, 0},
            {18, &HC0}, {19, &H12}, {20, 0}, {21, &HE7},
            {22, 2}, {23, 0}, {24, &HE7}, {25, 0}, {26, &HE7}, {27, &H20}, {28, 3}, {29, &H24}})
        Using Unit As New FarEnd()
            ' SendUntil gives up after 15 seconds and returns False. The remaining fields are
            ' checked after the port is closed, so they must still hold what this frame left.
            Assert.True(Unit.SendUntil(Function() App.Text("PI5Rtb") = "50%", Frame))
        End Using
        Assert.Equal("-25%", App.Text("PI5tb"))
        Assert.Equal("75%", App.Text("PO5tb"))
        Assert.Equal("25%", App.Text("SI5Rtb"))
        Assert.Equal("0%", App.Text("SI5tb"))
        Assert.Equal("-100%", App.Text("SO5tb"))
        Assert.Equal("-100%", App.Text("pwmI3Rtb"))
        Assert.Equal("-100%", App.Text("pwmI3tb"))
        ' The 12.5 % output shows as "13%", so the display rounds to whole percents.
        Assert.Equal("13%", App.Text("pwmO3tb"))
        Assert.Equal(Color.Red, App.ForeColor("PIn5ID"))
        Assert.Equal(Color.Orange, App.ForeColor("SIn5ID"))
        Assert.Equal(Color.Yellow, App.ForeColor("pwmIn3ID"))
        Assert.Equal(Color.LightGreen, App.ForeColor("P5O2tb"))
        Assert.Equal(Color.White, App.ForeColor("P5O1tb"))
        Assert.Equal(Color.LightGreen, App.ForeColor("S5O1tb"))
        Assert.Equal(Color.LightGreen, App.ForeColor("pwm3FStb"))
        Assert.Equal(Color.LightGreen, App.BackColor("RCSwIndpn"))
    End Sub

    <Fact>
    Public Sub FrameWithBadChecksumChangesNothing()
        Using Unit As New FarEnd()
            Dim Before = FarEnd.Status(New Dictionary(Of Integer, Integer) From {{9, 5}, {10, 0}, {11, 2}})
            Assert.True(Unit.SendUntil(Function() App.Text("PI6Rtb") = "8%", Before))
            Dim Bad = FarEnd.Status(New Dictionary(Of Integer, Integer) From {{9, 5}, {10, 0}, {11, 4}})
            ' Status builds 28 data bytes, so Frame makes 31 bytes and index 30 is the checksum.
            ' Flipping its low bit leaves the rest of the frame as it was, but the sum no longer
            ' agrees.
            Bad(30) = Bad(30) Xor 1
            Dim Good = FarEnd.Status(New Dictionary(Of Integer, Integer) From {{9, 6}, {10, 0}, {11, 6}})
            ' Good follows Bad in every round, so by the time PI7Rtb shows Good's reading, Bad has
            ' been sent at least once.
            Assert.True(Unit.SendUntil(Function() App.Text("PI7Rtb") = "24%", Bad, Good))
        End Using
        Assert.Equal("8%", App.Text("PI6Rtb"))
    End Sub
End Class
