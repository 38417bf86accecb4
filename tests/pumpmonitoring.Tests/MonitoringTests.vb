' Live monitoring through the pump controller's stand-in, and the counter reset.
Public Class MonitoringTests
    ' Raw channels 1-7, raw counter 600, lamps 1, 3 and 10 on.
    Private Const Frame As String = "1000 2000 300 100 1000 3000 4000 600 1010000001"

    ''' <summary>
    ''' Meters at 0, every lamp's input false with no pixel drawn in its on colour, and the counter
    ''' box at 0.
    ''' </summary>
    Private Shared Sub AssertAllZeroAndOff(ByVal w As Window)
        For number As Integer = 1 To 10
            If number <= 7 Then Assert.Equal(0D, w.Item(Of SoftWIRE.VI.BarMeter)("BarMeter" & number).Value)
            Dim lamp = w.Item(Of SoftWIRE.VI.Led)("Led" & number)
            Assert.False(lamp.InputValue)
            Assert.Equal(0, Window.Pixels(lamp, lamp.OnColor))
        Next
        Assert.Equal("0", w.Box(1).Text)
    End Sub

    <Fact>
    Public Sub AFrameSetsMetersCounterAndLampsAndTheyAreDrawn()
        Using w As New Window(Window.Settings)
            w.StartController(7, Frame)
            w.FlipSwitch()
            w.Wait(1500)
            ' Each meter is (raw - zero) × gain from Settings: meter 1 is (1000 - 200) × 0.05 =
            ' 40, meter 3 is (300 - 100) × 0.1 = 20, meter 7 is 4000 × 0.25 = 1000.
            Dim expected() As Decimal = {40D, 80D, 20D, 60D, 1000D, 1500D, 1000D}
            For number As Integer = 1 To 7
                Dim meter = w.Item(Of SoftWIRE.VI.BarMeter)("BarMeter" & number)
                Assert.Equal(expected(number - 1), meter.Value)
                ' The drawn bar fills the part of its white track that the value takes of the scale.
                Dim filled As Integer = Window.Pixels(meter, meter.BarColor, meter.Width - 12)
                Dim empty As Integer = Window.Pixels(meter, Color.White, meter.Width - 12)
                ' Column Width - 12 lies inside the bar's track, right of the ticks; the expected
                ' share is value / MaxValue, which takes the scale as starting at 0, with 0.01 of
                ' room for rounding to whole pixels.
                Assert.InRange(filled / (filled + empty), expected(number - 1) / meter.MaxValue - 0.01, expected(number - 1) / meter.MaxValue + 0.01)
            Next
            ' Counter: (600 - reference 100) × factor 2 = 1000.
            Assert.Equal("1000", w.Box(1).Text)
            For number As Integer = 1 To 10
                Dim lamp = w.Item(Of SoftWIRE.VI.Led)("Led" & number)
                ' Lamp n follows the nth digit of the frame's last field.
                Dim lit As Boolean = "1010000001"(number - 1) = "1"c
                Assert.Equal(lit, lamp.InputValue)
                Assert.Equal(lit, Window.Pixels(lamp, lamp.OnColor) > 0)
                Assert.Equal(Not lit, Window.Pixels(lamp, lamp.OffColor) > 0)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NoDeviceABrokenFrameOrTheSwitchOffShowAllZeroAndOff()
        Using w As New Window(Window.Settings)
            Dim port = w.Item(Of AxMSCommLib.AxMSComm)("AxMSComm1")
            w.FlipSwitch()
            w.Wait(1200)
            AssertAllZeroAndOff(w)
            Assert.False(port.PortOpen)

            w.StartController(7, Frame)
            w.Wait(1200)
            Assert.Equal("1000", w.Box(1).Text)
            ' The lamp field has nine digits, one short: the whole frame is rejected and
            ' everything drops to zero and off.
            w.StartController(7, "1000 2000 300 100 1000 3000 4000 600 101000001")
            w.Wait(1500)
            AssertAllZeroAndOff(w)

            w.StartController(7, Frame)
            w.Wait(1500)
            Assert.Equal("1000", w.Box(1).Text)
            ' Turning the switch off clears the display and closes the port.
            w.FlipSwitch()
            w.Wait(1200)
            AssertAllZeroAndOff(w)
            Assert.False(port.PortOpen)
        End Using
    End Sub

    <Fact>
    Public Sub ResetCountsOnFromTheSavedReferenceAcrossTheWrap()
        Using w As New Window(Window.Settings)
            ' 65000 with reference 100 and factor 2 gives (65000 - 100) × 2 = 129800.
            w.StartController(7, "0 0 0 0 0 0 0 65000 0000000000")
            w.FlipSwitch()
            w.Wait(1200)
            Assert.Equal("129800", w.Box(1).Text)
            ' Reset makes the current raw count the reference: it is saved as field 15 of
            ' ayar.txt, and the box reads 0 while the raw count stays the same.
            w.Click("Button2")
            Assert.Equal("0", w.Box(1).Text)
            Assert.Equal("65000", File.ReadAllText("ayar.txt").Split(";"c)(15))
            w.Wait(1200)
            Assert.Equal("0", w.Box(1).Text)

            w.FlipSwitch()
            w.Wait(1200)
            w.StartController(7, "0 0 0 0 0 0 0 500 0000000000")
            ' Reopening the form reads the reference 65000 back from ayar.txt, so the smaller raw
            ' count 500 is taken as having wrapped past 65535.
            w.Open()
            w.FlipSwitch()
            w.Wait(1200)
            ' 535 steps up to 65535, one to 0 and 500 more: 1036 counts, times the factor 2.
            Assert.Equal("2072", w.Box(1).Text)
        End Using
    End Sub
End Class
