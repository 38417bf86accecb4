' Stand-in for SoftWIRE's Wire. Source and Sink name controls as "FormName.ControlName"; when the
' source raises TriggerEvent, an enabled wire sets the sink's SinkProperty to the source's
' SourceProperty, or to True where SourceProperty is "" (control passes on, no data).
Public Class Wire
    Inherits System.ComponentModel.Component

    Private sourceName, sinkName, trigger As String
    Private sourceControl, sinkControl As ControlBase
    Private hooked As System.Reflection.EventInfo
    Private ReadOnly handler As EventHandler = AddressOf Fire

    Public Property AllowThrowExceptions As Boolean
    Public Property Beep As Boolean
    Public Property CancelBlock As Boolean
    Public Property ControlName As String
    Public Property Enable As Boolean
    Public Property FormName As String
    Public Property [Namespace] As String
    Public Property OneShotEnable As Boolean
    Public Property SinkProperty As String
    Public Property SourceGroup As Long
    Public Property SourceProperty As String
    Public Property Value As Object

    Public Property Source As String
        Get
            Return sourceName
        End Get
        Set(ByVal value As String)
            sourceName = value
            Join()
        End Set
    End Property

    Public Property Sink As String
        Get
            Return sinkName
        End Get
        Set(ByVal value As String)
            sinkName = value
            Join()
        End Set
    End Property

    Public Property TriggerEvent As String
        Get
            Return trigger
        End Get
        Set(ByVal value As String)
            trigger = value
            Join()
        End Set
    End Property

    Private Sub Join()
        If hooked IsNot Nothing Then hooked.RemoveEventHandler(sourceControl, handler)
        hooked = Nothing
        sourceControl = ControlBase.Find(sourceName)
        sinkControl = ControlBase.Find(sinkName)
        If sourceControl Is Nothing Or trigger = "" Then Exit Sub
        hooked = sourceControl.GetType().GetEvent(trigger)
        If hooked IsNot Nothing Then hooked.AddEventHandler(sourceControl, handler)
    End Sub

    Private Sub Fire(ByVal sender As Object, ByVal e As EventArgs)
        If Not Enable Or sinkControl Is Nothing Then Exit Sub
        If SourceProperty = "" Then
            Value = True
        Else
            Value = CallByName(sourceControl, SourceProperty, CallType.Get)
        End If
        CallByName(sinkControl, SinkProperty, CallType.Let, Value)
    End Sub
End Class
