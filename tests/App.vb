Imports System.Reflection
Imports System.Threading

' Runs the program through its own entry point on a UI thread of its own; the tests act on its
' windows from theirs, one test at a time. A program that was quit is started again.
Public Class App
    Shared MainWindow As Form
    Shared UIThread As Thread

    Public Shared ReadOnly Property MainForm As Form
        Get
            If MainWindow Is Nothing OrElse MainWindow.IsDisposed Then Start()
            Return MainWindow
        End Get
    End Property

    ' Quits a running program with File > Exit and starts it again, as the user does.
    Public Shared Sub Start()
        If MainWindow IsNot Nothing AndAlso Not MainWindow.IsDisposed Then Quit()
        Dim Known As Form() = Application.OpenForms.Cast(Of Form).ToArray()
        UIThread = New Thread(Sub() GetType(WindowsApplication1.CommsLink).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        UIThread.SetApartmentState(ApartmentState.STA)
        UIThread.IsBackground = True
        UIThread.Start()
        Dim Limit As DateTime = Now.AddSeconds(30)
        MainWindow = Nothing
        Do While MainWindow Is Nothing
            If Now > Limit Then Throw New TimeoutException("The main window did not open.")
            Thread.Sleep(50)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                ' Invoke runs the call on the calling thread until the window knows its own thread.
                If f.Name = "Main" AndAlso f.InvokeRequired AndAlso Not Known.Contains(f) Then MainWindow = f
            Next
        Loop
        ' Main_Load sets the status line last of all but the tool tips and the port search; an
        ' invoke may run while it is still at work.
        WaitFor(Function() MainWindow.Controls.Find("Statustb", True)(0).Text = "Welcome", 30)
    End Sub

    ' File > Exit; returns once the program's entry point has returned.
    Public Shared Function Quit() As Boolean
        Dim Menu As MenuStrip = Find("MenuStrip1")
        UI(Sub() CType(Menu.Items(0), ToolStripMenuItem).DropDownItems("QuitToolStripMenuItem").PerformClick())
        Return UIThread.Join(10000)
    End Function

    Public Shared Sub UI(ByVal Action As Action)
        MainForm.Invoke(Action)
    End Sub

    Public Shared Function UI(Of T)(ByVal Func As Func(Of T)) As T
        Return CType(MainForm.Invoke(Func), T)
    End Function

    Public Shared Function Find(ByVal Name As String) As Control
        Return UI(Function() MainForm.Controls.Find(Name, True)(0))
    End Function

    Public Shared Function Text(ByVal Name As String) As String
        Dim c As Control = Find(Name)
        Return UI(Function() c.Text.Trim())
    End Function

    Public Shared Function ForeColor(ByVal Name As String) As Color
        Dim c As Control = Find(Name)
        Return UI(Function() c.ForeColor)
    End Function

    Public Shared Function BackColor(ByVal Name As String) As Color
        Dim c As Control = Find(Name)
        Return UI(Function() c.BackColor)
    End Function

    ' A user's click on a control, through the control's own Click event.
    Public Shared Sub Click(ByVal Name As String)
        Dim c As Control = Find(Name)
        Dim OnClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        UI(Sub() OnClick.Invoke(c, New Object() {EventArgs.Empty}))
    End Sub

    ' A key pressed on the main window.
    Public Shared Sub PressKey(ByVal Key As Keys)
        Dim OnKeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        UI(Sub() OnKeyDown.Invoke(MainForm, New Object() {New KeyEventArgs(Key)}))
    End Sub

    ' Clicks a control whose InputBox then gets Reply and OK, or Cancel when Reply is Nothing.
    Public Shared Sub Enter(ByVal Name As String, ByVal Reply As String)
        OnDialog(Sub(f)
                     For Each c As Control In AllControls(f)
                         If TypeOf c Is TextBox AndAlso Reply IsNot Nothing Then c.Text = Reply
                     Next
                     PressButton(f, If(Reply Is Nothing, "Cancel", "OK"))
                 End Sub)
        Click(Name)
    End Sub

    ' Clicks Save or Load, whose file dialog then gets Path; returns the text of a message box
    ' that the click then shows (and closes), or Nothing.
    Public Shared Function ChooseFile(ByVal Name As String, ByVal Path As String) As String
        Dim Message As String = Nothing
        Dim Watch As System.Windows.Forms.Timer = Nothing
        OnDialog(Sub(f)
                     For Each c As Control In AllControls(f)
                         If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = Path
                     Next
                     Watch = OnDialog(Sub(m)
                                          Message = MessageText(m)
                                          PressButton(m, "OK")
                                      End Sub)
                     PressButton(f, If(Path Is Nothing, "Cancel", If(Name = "Savecb", "Save", "Open")))
                 End Sub)
        Click(Name)
        UI(Sub() Watch.Dispose())
        Return Message
    End Function

    Public Shared Sub Check(ByVal Name As String, ByVal Value As Boolean)
        Dim c As Control = Find(Name)
        UI(Sub() CallByName(c, "Checked", CallType.Let, Value))
    End Sub

    Public Shared Function Checked(ByVal Name As String) As Boolean
        Dim c As Control = Find(Name)
        Return UI(Function() CallByName(c, "Checked", CallType.Get))
    End Function

    Public Shared Sub SetIndex(ByVal Name As String, ByVal Index As Integer)
        Dim c As ComboBox = Find(Name)
        UI(Sub() c.SelectedIndex = Index)
    End Sub

    Public Shared Function SelectedIndex(ByVal Name As String) As Integer
        Dim c As ComboBox = Find(Name)
        Return UI(Function() c.SelectedIndex)
    End Function

    Public Shared Sub PressButton(ByVal Dialog As Form, ByVal ButtonText As String)
        For Each c As Control In AllControls(Dialog)
            If TypeOf c Is Button AndAlso c.Text = ButtonText Then
                CType(c, Button).PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    ' The text of a message box (Mono's MessageBox form keeps it in msgbox_text).
    Public Shared Function MessageText(ByVal Box As Form) As String
        Return Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
    End Function

    Public Shared Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Double = 10) As Boolean
        Dim Limit As DateTime = Now.AddSeconds(Seconds)
        Do
            If UI(Condition) Then Return True
            Thread.Sleep(50)
        Loop While Now < Limit
        Return False
    End Function

    ' Arms a UI timer that hands the next dialog to open (a form other than the program's two
    ' windows) to Handler; the action that opens it comes after this.
    Public Shared Function OnDialog(ByVal Handler As Action(Of Form)) As System.Windows.Forms.Timer
        Return UI(Function()
                      Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
                      AddHandler t.Tick, Sub()
                                             For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                                 If f.Visible AndAlso f.Name <> "Main" AndAlso f.Name <> "CommsLink" Then
                                                     t.Dispose()
                                                     Handler(f)
                                                     Exit For
                                                 End If
                                             Next
                                         End Sub
                      t.Start()
                      Return t
                  End Function)
    End Function

    Public Shared Iterator Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        For Each c As Control In Parent.Controls
            Yield c
            For Each d As Control In AllControls(c)
                Yield d
            Next
        Next
    End Function
End Class

<CollectionDefinition("App", DisableParallelization:=True)>
Public Class AppCollection
End Class
