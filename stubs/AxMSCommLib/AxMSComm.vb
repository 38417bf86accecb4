' Stand-in for Microsoft's MSComm ActiveX serial control, which needs COM and Windows. Mono's SerialPort
' can't open a pseudo-terminal, so the port is the line device "COM<CommPort>" in the working folder,
' opened and read without blocking. OcxState and Settings are held: a pseudo-terminal has no line speed.
Public Class AxMSComm
    Inherits Control
    Implements ISupportInitialize

    Private Const O_NOCTTY As Integer = &H100, O_NONBLOCK As Integer = &H800, EIO As Integer = 5
    Private device As Integer = -1

    Public Property OcxState As AxHost.State
    Public Property CommPort As Short
    Public Property Settings As String

    Public Property PortOpen As Boolean
        Get
            Return device >= 0
        End Get
        Set(ByVal value As Boolean)
            If value And device < 0 Then
                device = open("COM" & CommPort, O_NOCTTY Or O_NONBLOCK)
                If device < 0 Then Throw New IO.IOException("COM" & CommPort & " can't be opened")
            ElseIf Not value And device >= 0 Then
                close(device)
                device = -1
            End If
        End Set
    End Property

    ' Every character that arrived since the last call; "" when none.
    Public ReadOnly Property Input As String
        Get
            Dim got As New System.Text.StringBuilder(), buffer(1023) As Byte, count As Integer
            Do
                count = read(device, buffer, New IntPtr(buffer.Length)).ToInt32()
                If count > 0 Then got.Append(System.Text.Encoding.ASCII.GetString(buffer, 0, count))
            Loop While count > 0
            ' The line hung up (its device went away): the port closes, and opening it again finds the
            ' device anew.
            If count = 0 Or (count < 0 And Marshal.GetLastWin32Error() = EIO) Then PortOpen = False
            Return got.ToString()
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    <DllImport("libc", SetLastError:=True)> Private Shared Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function

    <DllImport("libc", SetLastError:=True)> Private Shared Function read(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function

    <DllImport("libc")> Private Shared Function close(ByVal fd As Integer) As Integer
    End Function
End Class
