' Stand-in for SoftWIRE.VI.Led: a lamp in OnColor or OffColor with OnText or OffText under it. It
' shows InputValue when ControlIn turns True.
Namespace VI
    Public Class Led
        Inherits Instrument

        Private lit As Boolean

        Public Property InputValue As Boolean
        Public Property OnColor As Color
        Public Property OffColor As Color
        Public Property OnText As TextDisplay
        Public Property OffText As TextDisplay

        Protected Overrides Sub ShowInput()
            lit = InputValue
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As Rectangle = Body()
            Dim textHeight As Integer = DrawUnder(e.Graphics, If(lit, OnText, OffText))
            Dim size As Integer = Math.Min(area.Width, area.Height - textHeight) - 4
            If size > 0 Then
                Dim lamp As New Rectangle((Width - size) \ 2, area.Y + 2, size, size)
                Using brush As New SolidBrush(If(lit, OnColor, OffColor))
                    e.Graphics.FillEllipse(brush, lamp)
                End Using
                e.Graphics.DrawEllipse(Pens.DimGray, lamp)
            End If
        End Sub
    End Class
End Namespace
