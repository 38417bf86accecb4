' Start, open, save and cancel calibration.
Public Class CalibrationTests
    ''' <summary>
    ''' The calibration panel, found by its designer name anywhere in the form's control tree.
    ''' </summary>
    Private Shared Function Panel(ByVal w As Window) As Control
        Return w.Item(Of Control)("GroupBox14")
    End Function

    <Fact>
    Public Sub StartReadsTheLastLineOfAyarIntoTheBoxes()
        ' ayar.txt gets two lines, a line of ones and then Settings; the boxes must show Settings,
        ' so only the last line counts.
        Using w As New Window("1;1;1;1;1;1;1;1;1;1;1;1;1;1;1;1;1;" & vbCrLf & Window.Settings)
            Assert.Equal("Bralario Kontrol Sistemleri", w.Form.Text)
            For number As Integer = 1 To 10
                If number <= 7 Then Assert.IsType(Of SoftWIRE.VI.BarMeter)(w.Item(Of Control)("BarMeter" & number))
                Assert.IsType(Of SoftWIRE.VI.Led)(w.Item(Of Control)("Led" & number))
            Next
            Dim expected() As String = Window.Settings.Split(";"c)
            ' Boxes 2 to 16 hold fields 0 to 14 (the meter zeros and gains, then the counter
            ' factor) and box 17 the port; field 15, the counter reference, is not checked here.
            For number As Integer = 2 To 16
                Assert.Equal(expected(number - 2), w.Box(number).Text)
            Next
            Assert.Equal("7", w.Box(17).Text)
            ' With a readable line the panel starts hidden.
            Assert.False(Panel(w).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutAReadableAyarThePanelOpensAtOnce()
        ' Both a missing ayar.txt and a line with a non-numeric field make the form open with the
        ' panel already visible.
        Using w As New Window()
            Assert.True(Panel(w).Visible)
        End Using
        Using w As New Window("0;1;0;1;0;1;0;1;0;1;0;1;0;1;1;reference;7;")
            Assert.True(Panel(w).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CalibrationOpensOnlyWhileTheSwitchIsOff()
        Using w As New Window(Window.Settings)
            w.Click("Button1")
            Assert.True(Panel(w).Visible)
            ' The switch is hidden while the panel is open and comes back when Button4 cancels.
            Assert.False(w.Item(Of Control)("ToggleSwitch2").Visible)
            w.Click("Button4")
            ' With the switch on, Button1 shows only the warning and the panel stays closed.
            w.FlipSwitch()
            Assert.Equal("HABERLEŞME AÇIKKEN KALİBRASYON YAPAMAZSINIZ!", w.Message("Button1"))
            Assert.False(Panel(w).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesOneLineOf17FieldsOnlyWhenEveryBoxIsNumeric()
        ' No ayar.txt, so the panel is open for entry at once.
        Using w As New Window()
            For number As Integer = 2 To 16
                w.Box(number).Text = CStr(number)
            Next
            w.Box(17).Text = "3"
            w.Click("Button3")
            ' Field 15, the counter reference, has no box and is written as 0 here, where no
            ' ayar.txt was read; saving closes the panel and shows the switch again.
            Assert.Equal(New String() {"2;3;4;5;6;7;8;9;10;11;12;13;14;15;16;0;3;"}, File.ReadAllLines("ayar.txt"))
            Assert.False(Panel(w).Visible)
            Assert.True(w.Item(Of Control)("ToggleSwitch2").Visible)

            w.Click("Button1")
            ' A value that isn't numeric makes Button3 warn, leaves ayar.txt with its earlier line
            ' and keeps the panel open.
            w.Box(9).Text = "1,5x"
            Assert.Equal("Hatalı değer tespit edildi.", w.Message("Button3"))
            Assert.Equal(New String() {"2;3;4;5;6;7;8;9;10;11;12;13;14;15;16;0;3;"}, File.ReadAllLines("ayar.txt"))
            Assert.True(Panel(w).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CancelDropsTheEditsAndClosesThePanel()
        Using w As New Window(Window.Settings)
            w.Click("Button1")
            w.Box(3).Text = "9"
            w.Box(17).Text = "4"
            w.Click("Button4")
            ' Both boxes are back to the saved line: box 3 to Settings' second field, box 17 to
            ' its port.
            Assert.Equal("0.05", w.Box(3).Text)
            Assert.Equal("7", w.Box(17).Text)
            Assert.False(Panel(w).Visible)
            Assert.True(w.Item(Of Control)("ToggleSwitch2").Visible)
        End Using
    End Sub
End Class
