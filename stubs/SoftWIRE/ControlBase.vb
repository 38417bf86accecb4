' Stand-in for the SoftWIRE controls library (an outside product that can't be had here): what its
' controls have in common. A control is known by "FormName.ControlName", so that the wires of the form
' that names it can find it; setting ControlIn to True shows the control's input and raises ControlOut.
Public MustInherit Class ControlBase
    Inherits Control

    <ThreadStatic> Private Shared named As Dictionary(Of String, ControlBase)
    Private _controlName As String = ""
    Private _formName As String = ""
    Private _controlIn As Boolean

    Public Event ControlOut As EventHandler

    Public Property AllowThrowExceptions As Boolean
    Public Property CancelBlock As Boolean
    Public Property [Namespace] As String
    Public Property SoftWIRE_Tag As Object

    Public Property ControlName As String
        Get
            Return _controlName
        End Get
        Set(ByVal value As String)
            _controlName = value
            Register()
        End Set
    End Property

    Public Property FormName As String
        Get
            Return _formName
        End Get
        Set(ByVal value As String)
            _formName = value
            Register()
        End Set
    End Property

    Public Property ControlIn As Boolean
        Get
            Return _controlIn
        End Get
        Set(ByVal value As Boolean)
            _controlIn = value
            If value Then
                ShowInput()
                Invalidate()
                RaiseEvent ControlOut(Me, EventArgs.Empty)
            End If
        End Set
    End Property

    ' What the control takes from its input when ControlIn turns True.
    Protected Overridable Sub ShowInput()
    End Sub

    ' A form names its controls before it sets up its wires, so a wire joins the control named last
    ' under that name on its thread: the one of its own form.
    Private Sub Register()
        If _controlName = "" Or _formName = "" Then Exit Sub
        If named Is Nothing Then named = New Dictionary(Of String, ControlBase)
        named(_formName & "." & _controlName) = Me
    End Sub

    Friend Shared Function Find(ByVal path As String) As ControlBase
        Dim found As ControlBase = Nothing
        If named IsNot Nothing And path IsNot Nothing Then named.TryGetValue(path, found)
        Return found
    End Function
End Class
