' Stand-in for SoftWIRE.VI.ToggleSwitch: a click flips it, InputValue sets it, OutputValue is its state,
' and a change raises DataReady. Drawn as a slot with the lever up (on) or down (off), OnText or
' OffText under it.
Namespace VI
    Public Class ToggleSwitch
        Inherits Instrument

        Private state As Boolean

        Public Event DataReady As EventHandler

        Public Property SwitchColor As Color
        Public Property OnText As TextDisplay
        Public Property OffText As TextDisplay

        Public Property InputValue As Boolean
            Get
                Return state
            End Get
            Set(ByVal value As Boolean)
                If value = state Then Exit Property
                state = value
                Invalidate()
                RaiseEvent DataReady(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property OutputValue As Boolean
            Get
                Return state
            End Get
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            InputValue = Not state
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As Rectangle = Body()
            Dim textHeight As Integer = DrawUnder(e.Graphics, If(state, OnText, OffText))
            Dim slot As New Rectangle(Width \ 2 - 10, area.Y + 2, 20, area.Height - textHeight - 4)
            If slot.Height > 0 Then
                e.Graphics.FillRectangle(Brushes.White, slot)
                e.Graphics.DrawRectangle(Pens.DimGray, slot)
                Dim lever As New Rectangle(slot.X + 2, slot.Y + 2, slot.Width - 4, slot.Height \ 2 - 2)
                If Not state Then lever.Y = slot.Bottom - lever.Height - 2
                Using brush As New SolidBrush(SwitchColor)
                    e.Graphics.FillRectangle(brush, lever)
                End Using
            End If
        End Sub
    End Class
End Namespace
