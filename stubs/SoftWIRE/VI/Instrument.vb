' Stand-in for what SoftWIRE.VI's instruments have in common: the caption drawn at the top. Border and
' ControlSurface are held, not drawn.
Namespace VI
    Public MustInherit Class Instrument
        Inherits ControlBase

        Public Property Border As Border
        Public Property ControlSurface As ControlSurface
        Public Property Caption As Caption

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ' The area under the caption.
        Protected Function Body() As Rectangle
            Dim top As Integer = 0
            If Caption IsNot Nothing Then top = Caption.Height()
            Return New Rectangle(0, top, Width, Height - top)
        End Function

        ' Draws the text at the bottom of the body and gives the height it takes.
        Protected Function DrawUnder(ByVal g As Graphics, ByVal label As TextDisplay) As Integer
            If label Is Nothing Then Return 0
            Dim area As Rectangle = Body()
            label.Draw(g, New Rectangle(0, area.Bottom - label.Height(), Width, label.Height()))
            Return label.Height()
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Caption IsNot Nothing Then Caption.Draw(e.Graphics, New Rectangle(0, 0, Width, Caption.Height()))
        End Sub
    End Class
End Namespace
