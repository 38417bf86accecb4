<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A form1 opened as the program opens it, with a folder of its own as the working folder, and the
' pump controller's stand-in at its port when a test starts it.
Public Class Window
    Implements IDisposable

    ' An ayar.txt line: zero and gain of meters 1-7, the counter factor, the counter reference 100,
    ' port 7.
    Public Const Settings As String = "200;0.05;0;0.04;100;0.1;0;0.6;0;1;0;0.5;0;0.25;2;100;7;"

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public Form As pump_monitoring.form1
    Private ReadOnly home As String = Environment.CurrentDirectory
    Private controller As Diagnostics.Process

    Public Sub New(Optional ByVal settings As String = Nothing)
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        If settings IsNot Nothing Then File.WriteAllText("ayar.txt", settings & vbCrLf)
        Open()
    End Sub

    Public Sub Open()
        If Form IsNot Nothing Then Form.Dispose()
        Form = New pump_monitoring.form1()
        Form.Show()
        Wait(100)
    End Sub

    Public Function Item(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    Public Function Box(ByVal number As Integer) As TextBox
        Return Item(Of TextBox)("TextBox" & number)
    End Function

    Public Sub Click(ByVal button As String)
        Item(Of Button)(button).PerformClick()
        Wait(50)
    End Sub

    ' A click on the Haberleşme switch, as the mouse gives it.
    Public Sub FlipSwitch()
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onClick.Invoke(Item(Of Control)("ToggleSwitch2"), New Object() {EventArgs.Empty})
    End Sub

    ' Clicks a button that brings up a message box; closes the box and gives its text.
    Public Function Message(ByVal button As String) As String
        Dim text As String = Nothing
        Dim closer As New Timer()
        closer.Interval = 200
        AddHandler closer.Tick,
            Sub(sender, e)
                For Each box As Form In Application.OpenForms
                    If box IsNot Form Then
                        text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Click(button)
        closer.Dispose()
        Return text
    End Function

    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ' (Re)starts the stand-in with its arguments after the folder and the port number.
    Public Sub StartController(ByVal port As Integer, ByVal arguments As String)
        StopController()
        Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pump-controller.sh")
        Dim start As New Diagnostics.ProcessStartInfo("bash", String.Format("""{0}"" ""{1}"" {2} {3}", script, Folder, port, arguments))
        start.UseShellExecute = False
        controller = Diagnostics.Process.Start(start)
        Dim until As Date = Now.AddSeconds(10)
        Do While Not File.Exists("COM" & port) And Now < until
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Sub StopController()
        If controller Is Nothing Then Exit Sub
        controller.Kill()
        controller.WaitForExit()
        controller = Nothing
    End Sub

    ' How many of the pixels that the control draws are of that colour.
    Public Shared Function Pixels(ByVal control As Control, ByVal colour As Color, Optional ByVal column As Integer = -1) As Integer
        Dim count As Integer = 0
        Using picture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(picture, New Rectangle(0, 0, control.Width, control.Height))
            For x As Integer = 0 To control.Width - 1
                For y As Integer = 0 To control.Height - 1
                    If (column < 0 Or x = column) And picture.GetPixel(x, y).ToArgb() = colour.ToArgb() Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        StopController()
        Form.Dispose()
        Environment.CurrentDirectory = home
        Directory.Delete(Folder, True)
    End Sub
End Class
