' Stand-in for SoftWIRE.VI.BarMeter: a scale from MinValue to MaxValue with MajorTickCount labelled
' ticks between its ends and MinorTickCount ticks between those, a bar up to the value, and the value
' as text under it. It shows Value when ControlIn turns True. The alarms are held, not acted on.
Namespace VI
    Public Class BarMeter
        Inherits Instrument

        Private shown As Decimal

        Public Property Value As Decimal
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property BarColor As Color
        Public Property DisplayValue As ReadOnlyDisplay
        Public Property LabelFont As Font
        Public Property LabelPrecision As Integer
        Public Property TickLabelColor As Color
        Public Property MajorTickColor As Color
        Public Property MajorTickCount As Integer
        Public Property MinorTickColor As Color
        Public Property MinorTickCount As Integer
        Public Property HighAlarmColor As Color
        Public Property HighAlarmEnable As Boolean
        Public Property HighAlarmValue As Decimal
        Public Property LowAlarmColor As Color
        Public Property LowAlarmEnable As Boolean
        Public Property LowAlarmValue As Decimal

        Protected Overrides Sub ShowInput()
            shown = Value
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = Body()
            Dim font As Font = If(LabelFont, Me.Font)
            Dim valueHeight As Integer = 0
            If DisplayValue IsNot Nothing Then valueHeight = DisplayValue.Height()
            Dim top As Integer = area.Y + font.Height \ 2 + 2
            Dim bottom As Integer = area.Bottom - valueHeight - font.Height \ 2 - 2
            Dim barLeft As Integer = Width \ 2 + 4
            If bottom <= top Or MaxValue <= MinValue Then Exit Sub

            Dim spans As Integer = MajorTickCount + 1
            Dim steps As Integer = MinorTickCount + 1
            Dim right As New StringFormat()
            right.Alignment = StringAlignment.Far
            right.LineAlignment = StringAlignment.Center
            Using major As New Pen(MajorTickColor), minor As New Pen(MinorTickColor), labels As New SolidBrush(TickLabelColor)
                For i As Integer = 0 To spans
                    Dim y As Integer = bottom - (bottom - top) * i \ spans
                    g.DrawLine(major, barLeft - 10, y, barLeft - 2, y)
                    Dim mark As Decimal = MinValue + (MaxValue - MinValue) * i / spans
                    g.DrawString(mark.ToString("F" & LabelPrecision), font, labels, New Rectangle(0, y - font.Height, barLeft - 11, font.Height * 2), right)
                    For j As Integer = 1 To MinorTickCount
                        If i = spans Then Exit For
                        Dim y2 As Integer = y - (bottom - top) * j \ (spans * steps)
                        g.DrawLine(minor, barLeft - 6, y2, barLeft - 2, y2)
                    Next
                Next
            End Using

            Dim track As New Rectangle(barLeft, top, Width - barLeft - 8, bottom - top)
            g.FillRectangle(Brushes.White, track)
            Dim part As Decimal = Math.Min(Math.Max((shown - MinValue) / (MaxValue - MinValue), 0D), 1D)
            Dim filled As Integer = CInt(track.Height * part)
            Using bar As New SolidBrush(BarColor)
                g.FillRectangle(bar, track.X, track.Bottom - filled, track.Width, filled)
            End Using
            g.DrawRectangle(Pens.DimGray, track)
            If DisplayValue IsNot Nothing Then DisplayValue.Draw(g, New Rectangle(0, area.Bottom - valueHeight, Width * 2 \ 3, valueHeight), shown.ToString("F" & DisplayValue.Precision))
        End Sub
    End Class
End Namespace
