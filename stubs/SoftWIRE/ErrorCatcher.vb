' Stand-in for SoftWIRE's ErrorCatcher: it holds its settings; it logs nothing.
Public Enum DisplayFormat
    Standard
End Enum

Public Class ErrorCatcher
    Inherits ControlBase

    Public Property DisplayFormat As DisplayFormat
    Public Property FileName As String
    Public Property LogToFile As Boolean
End Class
