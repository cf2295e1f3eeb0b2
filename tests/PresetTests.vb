''' <summary>
''' Saves, loads and applies preset files, and checks them byte by byte. A preset file has a header
''' line, then twelve data lines of 16 bytes written as hex pairs between asterisks, then a
''' description line. FileBytes reads that layout back and WriteFile writes it, so tests can check a
''' saved file and build one to load. ChooseFile returns the message the program reports, so Nothing
''' means the save or load went through. A load only stages the data until the apply button is
''' clicked.
''' </summary>
<Collection("App")>
Public Class PresetTests

    Shared Function NewPath() As String
        ' A new GUID name on each call gives each test its own file.
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csm")
    End Function

    ' The bytes of a preset file's twelve data lines.
    Shared Function FileBytes(ByVal Path As String) As Integer()
        Dim Lines = IO.File.ReadAllLines(Path)
        Return Enumerable.Range(0, 192).Select(Function(i) Convert.ToInt32(Lines(1 + i \ 16).Substring(1 + (i Mod 16) * 2, 2), 16)).ToArray()
    End Function

    Shared Sub WriteFile(ByVal Path As String, ByVal Bytes() As Integer, ByVal DataLines As Integer)
        Dim Lines As New List(Of String) From {"*!   Signal Master Config file   *"}
        For l As Integer = 0 To DataLines - 1
            ' Each line holds bytes l*16 to l*16+15 as upper-case hex pairs, so passing fewer than
            ' twelve lines makes a short file.
            Lines.Add("*" & String.Concat(Enumerable.Range(l * 16, 16).Select(Function(i) Bytes(i).ToString("X2"))) & "*")
        Next
        Lines.Add("Preset B")
        IO.File.WriteAllLines(Path, Lines)
    End Sub

    <Fact>
    Public Sub SaveWritesEveryFieldAndTheDescription()
        App.Start()
        App.Check("PWMO1400rb", True)
        App.Check("PWMI3rb", True)
        App.Check("PWMO6400rb", True)
        App.Check("NullO7605cb", True)
        App.SetIndex("Primarycb", 2)
        App.SetIndex("Secondarycb", 3)
        App.Check("PDSM2048cb", False)
        App.Check("SDSM2048cb", True)
        App.Check("pwm1520rb", True)
        App.Check("PO9Swcb", True)
        App.Check("SO2Swcb", True)
        App.Check("Pwm8Swcb", True)
        For Each Map In {"P2O1tb", "SI5Rbt", "P2O2tb", "FSbt", "S3O1tb", "pwmI2bt", "pwm4O2tb", "PI16bt", "RCSw1IPMaptb", "SI2Rbt"}
            App.Click(Map)
        Next
        App.Enter("PI2Ptb", "17")
        App.Enter("SI3Ptb", "18")
        App.Enter("pwmI4Ptb", "19")
        App.Enter("P5FStb", "-5")
        App.Enter("S6FStb", "H")
        App.Enter("pwm7FStb", "99")
        Dim Description As TextBox = App.Find("Descriptiontb")
        App.UI(Sub() Description.Text = "Preset A")
        Dim Path As String = NewPath()
        Assert.Null(App.ChooseFile("Savecb", Path))

        Dim B() As Integer = FileBytes(Path)
        ' The description is on the line after the twelve data lines, at index 13.
        Assert.Equal("Preset A", IO.File.ReadAllLines(Path)(13))
        Assert.Equal(1, B(1) And 5)
        Assert.Equal(&H21, B(2) And &H21)
        Assert.Equal(&H32, B(4))
        Assert.Equal(5, B(6))
        Assert.Equal(&H10, B(7) And &H10)
        Assert.Equal({&H14, &H30, &HA1, &H8F}, {B(10), B(11), B(44), B(143)})
        ' Parameters step one byte per channel from 72 for primary, 88 for secondary and 160 for
        ' PWM. So PI2 is at 73, SI3 at 90 and pwmI4 at 163, and the load test uses 72, 103 and 160
        ' the same way.
        Assert.Equal({17, 18, 19}, {B(73), B(90), B(163)})
        ' Failsafe percents are stored as signed bytes: -5 as 256 - 5 = &HFB, 99 as &H63, and the
        ' hold entry "H" as &H80.
        Assert.Equal({&HFB, &H80, &H63}, {B(108), B(125), B(158)})
        Assert.Equal(&H11, B(166))
        Assert.Equal({0, 1, 2, 0, &H80}, {B(168), B(169), B(170), B(171), B(172)})
        ' Byte 180 is the low byte of the sum of bytes 0 to 179.
        Assert.Equal(B.Take(180).Sum() And 255, B(180))
        App.Enter("P5FStb", "-6")
        ' With no file chosen, nothing is written, so byte 108 keeps -5 and not the -6 just
        ' entered.
        Assert.Null(App.ChooseFile("Savecb", Nothing))
        Assert.Equal(&HFB, FileBytes(Path)(108))
    End Sub

    <Fact>
    Public Sub LoadAndApplyFillEveryField()
        Dim B(191) As Integer
        B(1) = &HF7 : B(2) = &H2 : B(4) = &H21 : B(6) = &H6 : B(7) = &H81
        B(8) = &H9F : B(9) = &H40 : B(71) = &HA3 : B(136) = &H23 : B(151) = &H30
        B(72) = 255 : B(103) = 1 : B(160) = 63
        B(104) = &H81 : B(135) = &H80 : B(152) = 127
        B(166) = &H8B : B(168) = &H1 : B(169) = &H80 : B(170) = &H2 : B(172) = &H40
        Dim Path As String = NewPath()
        WriteFile(Path, B, 12)
        Assert.Null(App.ChooseFile("Loadcb", Path))
        ' The load only stages the data: the apply button turns orange, and the fields change when
        ' it is clicked.
        Assert.Equal(Color.Orange, App.BackColor("Applycb"))
        Assert.Equal("Config loaded - click apply to update display", App.Text("Statustb"))
        App.Click("Applycb")
        Assert.Equal(Color.DimGray, App.BackColor("Applycb"))
        Assert.Equal("** Data Modified **", App.Text("ConfigAccesslb"))
        Assert.Equal("Preset B", App.Text("Descriptiontb"))
        Assert.Equal({True, True, True, True, True, False, True, True, False, True, False, True, True},
                     {"PWMI4rb", "PWMO2400rb", "PWMO150rb", "PWMO850rb", "NullO7601cb", "NullO7602cb", "NullO7608cb",
                      "PDSM2048cb", "SDSM2048cb" , "pwm1520rb", "PO2Swcb", "PO1Swcb", "PO16Swcb"}.Select(AddressOf App.Checked).ToArray())
        Assert.True(App.Checked("SO2Swcb") And App.Checked("Pwm7Swcb"))
        Assert.Equal({1, 2}, {App.SelectedIndex("Primarycb"), App.SelectedIndex("Secondarycb")})
        Assert.Equal({"S:16-P", "*Undef*", "R:04-P", "R:04", "F/Safe", "P:12-P"},
                     {"P1O1tb", "P1O2tb", "S16O2tb", "pwm1O1tb", "pwm8O2tb", "RCSw1IPMaptb"}.Select(AddressOf App.Text).ToArray())
        ' Bytes 104, 135 and 152 hold &H81, &H80 and 127, which read as -127 %, Hold and 127 %.
        Assert.Equal({"255", "1", "63", "-127%", "Hold", "127%"},
                     {"PI1Ptb", "SI16Ptb", "pwmI1Ptb", "P1FStb", "S16FStb", "pwm1FStb"}.Select(AddressOf App.Text).ToArray())
        Assert.Null(App.ChooseFile("Loadcb", Nothing))
        ' Cancelling the dialog stages nothing, so the apply button stays grey.
        Assert.Equal(Color.DimGray, App.BackColor("Applycb"))
    End Sub

    <Fact>
    Public Sub MalformedFileIsReported()
        Dim B(191) As Integer
        Dim Path As String = NewPath()
        WriteFile(Path, B, 12)
        Assert.Null(App.ChooseFile("Loadcb", Path))
        App.Enter("PI1Ptb", "7")
        ' Dropping the closing asterisk from file line index 12, the last data line, is reported
        ' by that line's 1-based number, 13.
        IO.File.WriteAllLines(Path, IO.File.ReadAllLines(Path).Select(Function(l, i) If(i = 12, l.TrimEnd("*"c), l)))
        Assert.Equal("Invalid data format on input line 13", App.ChooseFile("Loadcb", Path))
        Assert.Equal({"", Color.DimGray.Name}, {App.Text("Statustb"), App.BackColor("Applycb").Name})
        App.Click("Applycb")
        ' The failed load staged nothing, so apply leaves the 7 typed before it.
        Assert.Equal("7", App.Text("PI1Ptb"))
        WriteFile(Path, B, 5)
        ' Only five data lines are written, fewer than the twelve needed.
        Assert.Equal("Insufficent Config data in input file", App.ChooseFile("Loadcb", Path))
        Path = NewPath()
        Assert.Null(App.ChooseFile("Savecb", Path))
        ' A file the program saved itself loads with no message.
        Assert.Null(App.ChooseFile("Loadcb", Path))
    End Sub
End Class
