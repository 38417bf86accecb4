Partial Public Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Led1 As SoftWIRE.VI.Led
    Friend WithEvents BarMeter1 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter2 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter3 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter4 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter5 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter6 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter7 As SoftWIRE.VI.BarMeter
    Friend WithEvents ToggleSwitch2 As SoftWIRE.VI.ToggleSwitch
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Led2 As SoftWIRE.VI.Led
    Friend WithEvents AxMSComm1 As AxMSCommLib.AxMSComm
    Friend WithEvents Led3 As SoftWIRE.VI.Led
    Friend WithEvents Led4 As SoftWIRE.VI.Led
    Friend WithEvents Led5 As SoftWIRE.VI.Led
    Friend WithEvents Led6 As SoftWIRE.VI.Led
    Friend WithEvents Led7 As SoftWIRE.VI.Led
    Friend WithEvents Led8 As SoftWIRE.VI.Led
    Friend WithEvents Led9 As SoftWIRE.VI.Led
    Friend WithEvents Led10 As SoftWIRE.VI.Led
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox

    Private sayıcı As Integer '(anlık değer)
    Private sayıcı2 As Integer '(sayıcıyı 0 değerine getirmek için)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ToggleSwitch2.OutputValue = True Then
            MsgBox("HABERLEŞME AÇIKKEN KALİBRASYON YAPAMAZSINIZ!")
        Else
            ' The switch is hidden while calibrating, so communication cannot be turned on
            ' mid-edit.
            ToggleSwitch2.Visible = False
            GroupBox14.Visible = True
            GroupBox14.BringToFront()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        GroupBox14.Visible = False
        ToggleSwitch2.Visible = True
        ' Cancel reloads the saved file and drops unsaved edits.
        kayıt_getir()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        kayıt()
    End Sub
    Private Sub kayıt()
        ' Only the 15 calibration boxes are checked; nothing is written if any of them is not
        ' numeric.
        If Not IsNumeric(TextBox2.Text) Or Not IsNumeric(TextBox3.Text) Or Not IsNumeric(TextBox4.Text) Or Not IsNumeric(TextBox5.Text) Or Not IsNumeric(TextBox6.Text) Or Not IsNumeric(TextBox7.Text) Or _
            Not IsNumeric(TextBox8.Text) Or Not IsNumeric(TextBox9.Text) Or Not IsNumeric(TextBox10.Text) Or Not IsNumeric(TextBox11.Text) Or Not IsNumeric(TextBox12.Text) Or Not IsNumeric(TextBox13.Text) Or Not IsNumeric(TextBox14.Text) Or Not IsNumeric(TextBox15.Text) Or Not IsNumeric(TextBox16.Text) Then

            MsgBox("Hatalı değer tespit edildi.")
            Exit Sub
        End If
        Dim yol As String = "ayar.txt"
        Dim Dosyadaki_yazi As String

        FileOpen(1, yol, OpenMode.Output)
        ' One line of 17 fields, each followed by ";": 15 calibration values, the counter
        ' reference, then the port number.
        Dosyadaki_yazi = TextBox2.Text + ";" & TextBox3.Text + ";" & TextBox4.Text + ";" & TextBox5.Text + ";" & TextBox6.Text + ";" & TextBox7.Text + ";" & TextBox8.Text + ";" & TextBox9.Text + ";" & TextBox10.Text + ";" & TextBox11.Text + ";" & TextBox12.Text + ";" & TextBox13.Text + ";" & TextBox14.Text + ";" & TextBox15.Text + ";" & TextBox16.Text + ";" & CStr(sayıcı2) + ";" & TextBox17.Text + ";"
        PrintLine(1, Dosyadaki_yazi)
        FileClose(1)
        GroupBox14.Visible = False
        ToggleSwitch2.Visible = True
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = "0"
        ' The last raw counter value becomes the reference, so the count reads zero from here on.
        ' It is saved at once so it persists.
        sayıcı2 = sayıcı
        kayıt()
    End Sub
    Private Sub form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox14.Visible = False
        ' kayıt_getir shows the panel again if the file cannot be read.
        kayıt_getir()
    End Sub
    Private Sub kayıt_getir()
        Dim yol As String = "ayar.txt"
        Dim konum, son_ayırıcı, alan_no As Integer
        Dim karakter, deger As String
        On Error GoTo hata

        If System.IO.File.Exists(yol) Then
            FileOpen(1, yol, OpenMode.Input)
            ' Only the last line of the file is kept.
            Do While Not EOF(1)
                deger = LineInput(1)
            Loop
            FileClose(1)
        End If
        ' When the file is missing, deger is Nothing and this line raises an error, which lands in
        ' hata and opens the calibration panel.
        For konum = 1 To deger.Length
            karakter = Mid(deger, konum, 1)
            If karakter = ";" Then
                alan_no = alan_no + 1
            End If
            ' Field n is the text between semicolon n-1 and semicolon n, so the order here must
            ' match the order kayıt writes.
            If karakter = ";" And alan_no = 1 Then
                TextBox2.Text = Mid(deger, 1, konum - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 2 Then
                TextBox3.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 3 Then
                TextBox4.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 4 Then
                TextBox5.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 5 Then
                TextBox6.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 6 Then
                TextBox7.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 7 Then
                TextBox8.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 8 Then
                TextBox9.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 9 Then
                TextBox10.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 10 Then
                TextBox11.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 11 Then
                TextBox12.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 12 Then
                TextBox13.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 13 Then
                TextBox14.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 14 Then
                TextBox15.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 15 Then
                TextBox16.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 16 Then
                ' The counter reference is restored here so a reset survives a restart.
                sayıcı2 = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 17 Then
                TextBox17.Text = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
            If karakter = ";" And alan_no = 18 Then
                sayıcı2 = Mid(deger, son_ayırıcı + 1, konum - son_ayırıcı - 1)
                son_ayırıcı = konum
            End If
        Next
        Exit Sub
hata:
        GroupBox14.Visible = True
        GroupBox14.BringToFront()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim rec_data As String, temp As Long
        On Error GoTo hata
        If ToggleSwitch2.OutputValue = True Then
            ' Port number and settings are applied only when the port opens. A new port number
            ' takes effect after the switch is turned off and on again.
            If AxMSComm1.PortOpen = False Then
                AxMSComm1.CommPort = Val(TextBox17.Text)
                AxMSComm1.Settings = "9600,N,8,1"
                AxMSComm1.PortOpen = True
            End If
            Dim komple As String
            ' Nothing is kept between ticks, so a frame only shows if it arrives whole within one
            ' read.
            komple = AxMSComm1.Input
            ' A frame is 52 characters that start with "A" and end with "B", so the scan stops
            ' where a whole frame can still fit. If no "A" is found, temp ends one past the limit,
            ' the remainder is 51 characters long and the length check sends it to hata.
            For temp = 1 To komple.Length - 51
                If Mid(komple, temp, 1) = "A" Then
                    Exit For
                End If
            Next
            rec_data = Mid$(komple, temp, komple.Length)
            If rec_data.Length >= 52 Then
                If Mid$(rec_data, 52, 1) = "B" Then
                    ' temp is a Long, so any non-numeric field raises an error and On Error jumps
                    ' to hata, which blanks every display for this tick.
                    temp = Mid$(rec_data, 2, 5)
                    ' Each reading is (raw - offset) * gain, with the offset and gain in
                    ' consecutive boxes: raw 1000, offset 200, gain 0.5 shows 400.
                    BarMeter1.Value = (temp - Val(TextBox2.Text)) * Val(TextBox3.Text)
                    temp = Mid$(rec_data, 7, 5)
                    BarMeter2.Value = (temp - Val(TextBox4.Text)) * Val(TextBox5.Text)
                    temp = Mid$(rec_data, 12, 5)
                    BarMeter3.Value = (temp - Val(TextBox6.Text)) * Val(TextBox7.Text)
                    temp = Mid$(rec_data, 17, 5)
                    BarMeter4.Value = (temp - Val(TextBox8.Text)) * Val(TextBox9.Text)
                    temp = Mid$(rec_data, 22, 5)
                    BarMeter5.Value = (temp - Val(TextBox10.Text)) * Val(TextBox11.Text)
                    temp = Mid$(rec_data, 27, 5)
                    BarMeter6.Value = (temp - Val(TextBox12.Text)) * Val(TextBox13.Text)
                    temp = Mid$(rec_data, 32, 5)
                    BarMeter7.Value = (temp - Val(TextBox14.Text)) * Val(TextBox15.Text)
                    temp = Mid$(rec_data, 37, 5)
                    If temp >= sayıcı2 Then
                        TextBox1.Text = (temp - sayıcı2) * Val(TextBox16.Text)
                    Else
                        ' The device counter wraps, so a raw value below the reference is counted
                        ' across the wrap: reference 65000, raw 500 gives (500 + 65536 - 65000) =
                        ' 1036, times the factor in TextBox16.
                        TextBox1.Text = (temp + 65536 - sayıcı2) * Val(TextBox16.Text)
                    End If
                    ' The raw value is kept so Button2 can take it as the new reference.
                    sayıcı = temp
                    ' Positions 42 to 51 carry one character per lamp.
                    temp = Mid$(rec_data, 42, 1) 'led
                    Led1.InputValue = temp
                    temp = Mid$(rec_data, 43, 1)
                    Led2.InputValue = temp
                    temp = Mid$(rec_data, 44, 1)
                    Led3.InputValue = temp
                    temp = Mid$(rec_data, 45, 1)
                    Led4.InputValue = temp
                    temp = Mid$(rec_data, 46, 1)
                    Led5.InputValue = temp
                    temp = Mid$(rec_data, 47, 1)
                    Led6.InputValue = temp
                    temp = Mid$(rec_data, 48, 1)
                    Led7.InputValue = temp
                    temp = Mid$(rec_data, 49, 1)
                    Led8.InputValue = temp
                    temp = Mid$(rec_data, 50, 1)
                    Led9.InputValue = temp
                    temp = Mid$(rec_data, 51, 1)
                    Led10.InputValue = temp
                Else
                    GoTo hata
                End If
            Else
                GoTo hata
            End If
            BarMeter1.ControlIn = True
        Else
            If AxMSComm1.PortOpen = True Then
                AxMSComm1.PortOpen = False
            End If
' Reached three ways: a bad or short frame, any runtime error, and the switch being off. While the
' switch is off, the meters are zeroed on every tick.
hata:
            BarMeter1.Value = 0
            BarMeter2.Value = 0
            BarMeter3.Value = 0
            BarMeter4.Value = 0
            BarMeter5.Value = 0
            BarMeter6.Value = 0
            BarMeter7.Value = 0
            TextBox1.Text = 0
            Led1.InputValue = False
            Led2.InputValue = False
            Led3.InputValue = False
            Led4.InputValue = False
            Led5.InputValue = False
            Led6.InputValue = False
            Led7.InputValue = False
            Led8.InputValue = False
            Led9.InputValue = False
            Led10.InputValue = False
            BarMeter1.ControlIn = True
        End If
    End Sub

End Class
