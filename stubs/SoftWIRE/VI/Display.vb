' Stand-in for SoftWIRE.VI's text parts and the settings they take: each holds what its constructor
' gets, and draws itself centred in an area, with a grey shadow where its style is Shadowed.
Namespace VI
    Public Enum Border
        Lowered
    End Enum

    Public Enum ControlSurface
        Standard
    End Enum

    Public Enum CaptionPlacement
        Top
    End Enum

    Public Enum TextDisplayStyle
        Standard
        Shadowed
    End Enum

    Public Class TextDisplay
        Public ReadOnly Shown As Boolean
        Public ReadOnly Text As String
        Public ReadOnly Font As Font
        Public ReadOnly ForeColor As Color
        Public ReadOnly Style As TextDisplayStyle

        Public Sub New(ByVal shown As Boolean, ByVal text As String, ByVal font As Font, ByVal foreColor As Color, ByVal style As TextDisplayStyle)
            Me.Shown = shown
            Me.Text = text
            Me.Font = font
            Me.ForeColor = foreColor
            Me.Style = style
        End Sub

        ' The height it takes: none when it is not shown.
        Friend Function Height() As Integer
            If Shown Then Return Font.Height + 2
            Return 0
        End Function

        Friend Sub Draw(ByVal g As Graphics, ByVal area As Rectangle, Optional ByVal what As String = Nothing)
            If Not Shown Then Exit Sub
            Dim centred As New StringFormat()
            centred.Alignment = StringAlignment.Center
            centred.LineAlignment = StringAlignment.Center
            If what Is Nothing Then what = Text
            If Style = TextDisplayStyle.Shadowed Then
                g.DrawString(what, Font, Brushes.Gray, New Rectangle(area.X + 1, area.Y + 1, area.Width, area.Height), centred)
            End If
            Using brush As New SolidBrush(ForeColor)
                g.DrawString(what, Font, brush, area, centred)
            End Using
        End Sub
    End Class

    Public Class Caption
        Inherits TextDisplay

        Public ReadOnly Placement As CaptionPlacement

        Public Sub New(ByVal shown As Boolean, ByVal placement As CaptionPlacement, ByVal text As String, ByVal font As Font, ByVal foreColor As Color, ByVal style As TextDisplayStyle)
            MyBase.New(shown, text, font, foreColor, style)
            Me.Placement = placement
        End Sub
    End Class

    ' A value shown as text, with Precision decimals.
    Public Class ReadOnlyDisplay
        Inherits TextDisplay

        Public ReadOnly Precision As Integer

        Public Sub New(ByVal shown As Boolean, ByVal font As Font, ByVal foreColor As Color, ByVal style As TextDisplayStyle, ByVal precision As Integer)
            MyBase.New(shown, "", font, foreColor, style)
            Me.Precision = precision
        End Sub
    End Class
End Namespace
