Partial Public Class form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ErrorCatcher1 As SoftWIRE.ErrorCatcher
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ToggleSwitch1 As SoftWIRE.VI.ToggleSwitch
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Wire2 As SoftWIRE.Wire
    Friend WithEvents Wire3 As SoftWIRE.Wire
    Friend WithEvents Wire4 As SoftWIRE.Wire
    Friend WithEvents Wire5 As SoftWIRE.Wire
    Friend WithEvents Wire6 As SoftWIRE.Wire
    Friend WithEvents Wire7 As SoftWIRE.Wire
    Friend WithEvents Wire8 As SoftWIRE.Wire
    Friend WithEvents Wire9 As SoftWIRE.Wire
    Friend WithEvents Wire10 As SoftWIRE.Wire
    Friend WithEvents Wire11 As SoftWIRE.Wire
    Friend WithEvents Wire12 As SoftWIRE.Wire
    Friend WithEvents Wire13 As SoftWIRE.Wire
    Friend WithEvents Wire14 As SoftWIRE.Wire
    Friend WithEvents Wire15 As SoftWIRE.Wire
    Friend WithEvents Wire16 As SoftWIRE.Wire
    Friend WithEvents Wire17 As SoftWIRE.Wire
    Friend WithEvents Wire18 As SoftWIRE.Wire
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form1))
        Me.ErrorCatcher1 = New SoftWIRE.ErrorCatcher()
        Me.Led1 = New SoftWIRE.VI.Led()
        Me.BarMeter1 = New SoftWIRE.VI.BarMeter()
        Me.BarMeter2 = New SoftWIRE.VI.BarMeter()
        Me.BarMeter3 = New SoftWIRE.VI.BarMeter()
        Me.BarMeter4 = New SoftWIRE.VI.BarMeter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BarMeter7 = New SoftWIRE.VI.BarMeter()
        Me.BarMeter6 = New SoftWIRE.VI.BarMeter()
        Me.BarMeter5 = New SoftWIRE.VI.BarMeter()
        Me.ToggleSwitch1 = New SoftWIRE.VI.ToggleSwitch()
        Me.ToggleSwitch2 = New SoftWIRE.VI.ToggleSwitch()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Led10 = New SoftWIRE.VI.Led()
        Me.Led9 = New SoftWIRE.VI.Led()
        Me.Led8 = New SoftWIRE.VI.Led()
        Me.Led7 = New SoftWIRE.VI.Led()
        Me.Led4 = New SoftWIRE.VI.Led()
        Me.Led3 = New SoftWIRE.VI.Led()
        Me.Led2 = New SoftWIRE.VI.Led()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Wire2 = New SoftWIRE.Wire()
        Me.Wire3 = New SoftWIRE.Wire()
        Me.Wire4 = New SoftWIRE.Wire()
        Me.Wire5 = New SoftWIRE.Wire()
        Me.Wire6 = New SoftWIRE.Wire()
        Me.Wire7 = New SoftWIRE.Wire()
        Me.Wire8 = New SoftWIRE.Wire()
        Me.Wire9 = New SoftWIRE.Wire()
        Me.Wire10 = New SoftWIRE.Wire()
        Me.AxMSComm1 = New AxMSCommLib.AxMSComm()
        Me.Wire11 = New SoftWIRE.Wire()
        Me.Wire12 = New SoftWIRE.Wire()
        Me.Led5 = New SoftWIRE.VI.Led()
        Me.Led6 = New SoftWIRE.VI.Led()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Wire13 = New SoftWIRE.Wire()
        Me.Wire14 = New SoftWIRE.Wire()
        Me.Wire15 = New SoftWIRE.Wire()
        Me.Wire16 = New SoftWIRE.Wire()
        Me.Wire17 = New SoftWIRE.Wire()
        Me.Wire18 = New SoftWIRE.Wire()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.AxMSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorCatcher1
        '
        Me.ErrorCatcher1.AllowThrowExceptions = False
        Me.ErrorCatcher1.CancelBlock = False
        Me.ErrorCatcher1.ControlIn = True
        Me.ErrorCatcher1.ControlName = "ErrorCatcher1"
        Me.ErrorCatcher1.DisplayFormat = SoftWIRE.DisplayFormat.Standard
        Me.ErrorCatcher1.FileName = ""
        Me.ErrorCatcher1.FormName = "form1"
        Me.ErrorCatcher1.Location = New System.Drawing.Point(20000, 20000)
        Me.ErrorCatcher1.LogToFile = False
        Me.ErrorCatcher1.Name = "ErrorCatcher1"
        Me.ErrorCatcher1.Namespace = Nothing
        Me.ErrorCatcher1.Size = New System.Drawing.Size(25, 25)
        Me.ErrorCatcher1.SoftWIRE_Tag = Nothing
        Me.ErrorCatcher1.TabIndex = 0
        Me.ErrorCatcher1.TabStop = False
        '
        'Led1
        '
        Me.Led1.AllowThrowExceptions = False
        Me.Led1.BackColor = System.Drawing.SystemColors.Control
        Me.Led1.Border = SoftWIRE.VI.Border.Lowered
        Me.Led1.CancelBlock = False
        Me.Led1.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "1.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led1.ControlIn = True
        Me.Led1.ControlName = "Led1"
        Me.Led1.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led1.FormName = "form1"
        Me.Led1.InputValue = False
        Me.Led1.Location = New System.Drawing.Point(8, 16)
        Me.Led1.Name = "Led1"
        Me.Led1.Namespace = Nothing
        Me.Led1.OffColor = System.Drawing.Color.Red
        Me.Led1.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led1.OnColor = System.Drawing.Color.Lime
        Me.Led1.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led1.Size = New System.Drawing.Size(72, 72)
        Me.Led1.SoftWIRE_Tag = Nothing
        Me.Led1.TabIndex = 2
        '
        'BarMeter1
        '
        Me.BarMeter1.AllowThrowExceptions = False
        Me.BarMeter1.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter1.BarColor = System.Drawing.Color.IndianRed
        Me.BarMeter1.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter1.CancelBlock = False
        Me.BarMeter1.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "1.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.BarMeter1.ControlIn = True
        Me.BarMeter1.ControlName = "BarMeter1"
        Me.BarMeter1.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter1.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter1.FormName = "form1"
        Me.BarMeter1.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter1.HighAlarmEnable = False
        Me.BarMeter1.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter1.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter1.LabelPrecision = 0
        Me.BarMeter1.Location = New System.Drawing.Point(8, 24)
        Me.BarMeter1.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter1.LowAlarmEnable = False
        Me.BarMeter1.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter1.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter1.MajorTickCount = 9
        Me.BarMeter1.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BarMeter1.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter1.MinorTickCount = 4
        Me.BarMeter1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter1.Name = "BarMeter1"
        Me.BarMeter1.Namespace = Nothing
        Me.BarMeter1.Size = New System.Drawing.Size(88, 424)
        Me.BarMeter1.SoftWIRE_Tag = Nothing
        Me.BarMeter1.TabIndex = 3
        Me.BarMeter1.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter2
        '
        Me.BarMeter2.AllowThrowExceptions = False
        Me.BarMeter2.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter2.BarColor = System.Drawing.Color.IndianRed
        Me.BarMeter2.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter2.CancelBlock = False
        Me.BarMeter2.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "2.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.BarMeter2.ControlIn = True
        Me.BarMeter2.ControlName = "BarMeter2"
        Me.BarMeter2.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter2.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter2.FormName = "form1"
        Me.BarMeter2.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter2.HighAlarmEnable = False
        Me.BarMeter2.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter2.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter2.LabelPrecision = 0
        Me.BarMeter2.Location = New System.Drawing.Point(104, 24)
        Me.BarMeter2.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter2.LowAlarmEnable = False
        Me.BarMeter2.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter2.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter2.MajorTickCount = 9
        Me.BarMeter2.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BarMeter2.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter2.MinorTickCount = 4
        Me.BarMeter2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter2.Name = "BarMeter2"
        Me.BarMeter2.Namespace = Nothing
        Me.BarMeter2.Size = New System.Drawing.Size(88, 424)
        Me.BarMeter2.SoftWIRE_Tag = Nothing
        Me.BarMeter2.TabIndex = 4
        Me.BarMeter2.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter3
        '
        Me.BarMeter3.AllowThrowExceptions = False
        Me.BarMeter3.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter3.BarColor = System.Drawing.Color.IndianRed
        Me.BarMeter3.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter3.CancelBlock = False
        Me.BarMeter3.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "3.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.BarMeter3.ControlIn = True
        Me.BarMeter3.ControlName = "BarMeter3"
        Me.BarMeter3.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter3.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter3.FormName = "form1"
        Me.BarMeter3.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter3.HighAlarmEnable = False
        Me.BarMeter3.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter3.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter3.LabelPrecision = 0
        Me.BarMeter3.Location = New System.Drawing.Point(200, 24)
        Me.BarMeter3.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter3.LowAlarmEnable = False
        Me.BarMeter3.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter3.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter3.MajorTickCount = 9
        Me.BarMeter3.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BarMeter3.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter3.MinorTickCount = 4
        Me.BarMeter3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter3.Name = "BarMeter3"
        Me.BarMeter3.Namespace = Nothing
        Me.BarMeter3.Size = New System.Drawing.Size(88, 424)
        Me.BarMeter3.SoftWIRE_Tag = Nothing
        Me.BarMeter3.TabIndex = 5
        Me.BarMeter3.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter4
        '
        Me.BarMeter4.AllowThrowExceptions = False
        Me.BarMeter4.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter4.BarColor = System.Drawing.Color.IndianRed
        Me.BarMeter4.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter4.CancelBlock = False
        Me.BarMeter4.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "4.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.BarMeter4.ControlIn = True
        Me.BarMeter4.ControlName = "BarMeter4"
        Me.BarMeter4.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter4.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter4.FormName = "form1"
        Me.BarMeter4.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter4.HighAlarmEnable = False
        Me.BarMeter4.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter4.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter4.LabelPrecision = 0
        Me.BarMeter4.Location = New System.Drawing.Point(296, 24)
        Me.BarMeter4.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter4.LowAlarmEnable = False
        Me.BarMeter4.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter4.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter4.MajorTickCount = 9
        Me.BarMeter4.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BarMeter4.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter4.MinorTickCount = 4
        Me.BarMeter4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter4.Name = "BarMeter4"
        Me.BarMeter4.Namespace = Nothing
        Me.BarMeter4.Size = New System.Drawing.Size(86, 424)
        Me.BarMeter4.SoftWIRE_Tag = Nothing
        Me.BarMeter4.TabIndex = 6
        Me.BarMeter4.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.BarMeter1)
        Me.GroupBox1.Controls.Add(Me.BarMeter2)
        Me.GroupBox1.Controls.Add(Me.BarMeter3)
        Me.GroupBox1.Controls.Add(Me.BarMeter4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 456)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sıcaklıklar"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(352, 426)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 16)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "°C"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(257, 426)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "°C"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(161, 426)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "°C"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(66, 426)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "°C"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.BarMeter7)
        Me.GroupBox2.Controls.Add(Me.BarMeter6)
        Me.GroupBox2.Controls.Add(Me.BarMeter5)
        Me.GroupBox2.Location = New System.Drawing.Point(400, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 416)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Seviyeler"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(257, 386)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 16)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "mm"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(162, 386)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 16)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "mm"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(66, 386)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "mm"
        '
        'BarMeter7
        '
        Me.BarMeter7.AllowThrowExceptions = False
        Me.BarMeter7.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter7.BarColor = System.Drawing.Color.RoyalBlue
        Me.BarMeter7.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter7.CancelBlock = False
        Me.BarMeter7.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "3.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.BarMeter7.ControlIn = True
        Me.BarMeter7.ControlName = "BarMeter7"
        Me.BarMeter7.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter7.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter7.FormName = "form1"
        Me.BarMeter7.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter7.HighAlarmEnable = False
        Me.BarMeter7.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter7.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter7.LabelPrecision = 0
        Me.BarMeter7.Location = New System.Drawing.Point(200, 24)
        Me.BarMeter7.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter7.LowAlarmEnable = False
        Me.BarMeter7.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter7.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter7.MajorTickCount = 9
        Me.BarMeter7.MaxValue = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.BarMeter7.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter7.MinorTickCount = 3
        Me.BarMeter7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter7.Name = "BarMeter7"
        Me.BarMeter7.Namespace = Nothing
        Me.BarMeter7.Size = New System.Drawing.Size(88, 384)
        Me.BarMeter7.SoftWIRE_Tag = Nothing
        Me.BarMeter7.TabIndex = 6
        Me.BarMeter7.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter6
        '
        Me.BarMeter6.AllowThrowExceptions = False
        Me.BarMeter6.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter6.BarColor = System.Drawing.Color.RoyalBlue
        Me.BarMeter6.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter6.CancelBlock = False
        Me.BarMeter6.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "2.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.BarMeter6.ControlIn = True
        Me.BarMeter6.ControlName = "BarMeter6"
        Me.BarMeter6.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter6.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter6.FormName = "form1"
        Me.BarMeter6.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter6.HighAlarmEnable = False
        Me.BarMeter6.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter6.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter6.LabelPrecision = 0
        Me.BarMeter6.Location = New System.Drawing.Point(104, 24)
        Me.BarMeter6.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter6.LowAlarmEnable = False
        Me.BarMeter6.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter6.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter6.MajorTickCount = 9
        Me.BarMeter6.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.BarMeter6.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter6.MinorTickCount = 5
        Me.BarMeter6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter6.Name = "BarMeter6"
        Me.BarMeter6.Namespace = Nothing
        Me.BarMeter6.Size = New System.Drawing.Size(88, 384)
        Me.BarMeter6.SoftWIRE_Tag = Nothing
        Me.BarMeter6.TabIndex = 5
        Me.BarMeter6.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter5
        '
        Me.BarMeter5.AllowThrowExceptions = False
        Me.BarMeter5.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter5.BarColor = System.Drawing.Color.RoyalBlue
        Me.BarMeter5.Border = SoftWIRE.VI.Border.Lowered
        Me.BarMeter5.CancelBlock = False
        Me.BarMeter5.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "1.Kanal", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.BarMeter5.ControlIn = True
        Me.BarMeter5.ControlName = "BarMeter5"
        Me.BarMeter5.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.BarMeter5.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Standard, 0)
        Me.BarMeter5.FormName = "form1"
        Me.BarMeter5.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter5.HighAlarmEnable = False
        Me.BarMeter5.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter5.LabelFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarMeter5.LabelPrecision = 0
        Me.BarMeter5.Location = New System.Drawing.Point(8, 24)
        Me.BarMeter5.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter5.LowAlarmEnable = False
        Me.BarMeter5.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter5.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter5.MajorTickCount = 9
        Me.BarMeter5.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.BarMeter5.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter5.MinorTickCount = 3
        Me.BarMeter5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter5.Name = "BarMeter5"
        Me.BarMeter5.Namespace = Nothing
        Me.BarMeter5.Size = New System.Drawing.Size(88, 384)
        Me.BarMeter5.SoftWIRE_Tag = Nothing
        Me.BarMeter5.TabIndex = 4
        Me.BarMeter5.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.AllowThrowExceptions = False
        Me.ToggleSwitch1.Border = SoftWIRE.VI.Border.Lowered
        Me.ToggleSwitch1.CancelBlock = False
        Me.ToggleSwitch1.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.ToggleSwitch1.ControlIn = True
        Me.ToggleSwitch1.ControlName = ""
        Me.ToggleSwitch1.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.ToggleSwitch1.FormName = "form1"
        Me.ToggleSwitch1.InputValue = False
        Me.ToggleSwitch1.Location = New System.Drawing.Point(0, 0)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Namespace = Nothing
        Me.ToggleSwitch1.OffText = New SoftWIRE.VI.TextDisplay(False, "OFF", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.ToggleSwitch1.OnText = New SoftWIRE.VI.TextDisplay(False, "ON", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.ToggleSwitch1.SoftWIRE_Tag = Nothing
        Me.ToggleSwitch1.SwitchColor = System.Drawing.Color.Gray
        Me.ToggleSwitch1.TabIndex = 0
        '
        'ToggleSwitch2
        '
        Me.ToggleSwitch2.AllowThrowExceptions = False
        Me.ToggleSwitch2.BackColor = System.Drawing.SystemColors.Control
        Me.ToggleSwitch2.Border = SoftWIRE.VI.Border.Lowered
        Me.ToggleSwitch2.CancelBlock = False
        Me.ToggleSwitch2.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "Haberleşme", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.ToggleSwitch2.ControlIn = True
        Me.ToggleSwitch2.ControlName = "ToggleSwitch2"
        Me.ToggleSwitch2.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.ToggleSwitch2.FormName = "form1"
        Me.ToggleSwitch2.InputValue = False
        Me.ToggleSwitch2.Location = New System.Drawing.Point(8, 48)
        Me.ToggleSwitch2.Name = "ToggleSwitch2"
        Me.ToggleSwitch2.Namespace = Nothing
        Me.ToggleSwitch2.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.ToggleSwitch2.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Lime, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.ToggleSwitch2.Size = New System.Drawing.Size(72, 88)
        Me.ToggleSwitch2.SoftWIRE_Tag = Nothing
        Me.ToggleSwitch2.SwitchColor = System.Drawing.Color.Gray
        Me.ToggleSwitch2.TabIndex = 10
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Location = New System.Drawing.Point(8, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(72, 26)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Sıfırla"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Led10)
        Me.GroupBox3.Controls.Add(Me.Led9)
        Me.GroupBox3.Controls.Add(Me.Led8)
        Me.GroupBox3.Controls.Add(Me.Led7)
        Me.GroupBox3.Location = New System.Drawing.Point(696, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 320)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "İnputlar"
        '
        'Led10
        '
        Me.Led10.AllowThrowExceptions = False
        Me.Led10.BackColor = System.Drawing.SystemColors.Control
        Me.Led10.Border = SoftWIRE.VI.Border.Lowered
        Me.Led10.CancelBlock = False
        Me.Led10.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "Vana", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led10.ControlIn = True
        Me.Led10.ControlName = "Led10"
        Me.Led10.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led10.FormName = "form1"
        Me.Led10.InputValue = False
        Me.Led10.Location = New System.Drawing.Point(8, 240)
        Me.Led10.Name = "Led10"
        Me.Led10.Namespace = Nothing
        Me.Led10.OffColor = System.Drawing.Color.Red
        Me.Led10.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led10.OnColor = System.Drawing.Color.Lime
        Me.Led10.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led10.Size = New System.Drawing.Size(72, 72)
        Me.Led10.SoftWIRE_Tag = Nothing
        Me.Led10.TabIndex = 18
        '
        'Led9
        '
        Me.Led9.AllowThrowExceptions = False
        Me.Led9.BackColor = System.Drawing.SystemColors.Control
        Me.Led9.Border = SoftWIRE.VI.Border.Lowered
        Me.Led9.CancelBlock = False
        Me.Led9.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "Ters yıkama", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led9.ControlIn = True
        Me.Led9.ControlName = "Led9"
        Me.Led9.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led9.FormName = "form1"
        Me.Led9.InputValue = False
        Me.Led9.Location = New System.Drawing.Point(8, 168)
        Me.Led9.Name = "Led9"
        Me.Led9.Namespace = Nothing
        Me.Led9.OffColor = System.Drawing.Color.Red
        Me.Led9.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led9.OnColor = System.Drawing.Color.Lime
        Me.Led9.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led9.Size = New System.Drawing.Size(72, 72)
        Me.Led9.SoftWIRE_Tag = Nothing
        Me.Led9.TabIndex = 17
        '
        'Led8
        '
        Me.Led8.AllowThrowExceptions = False
        Me.Led8.BackColor = System.Drawing.SystemColors.Control
        Me.Led8.Border = SoftWIRE.VI.Border.Lowered
        Me.Led8.CancelBlock = False
        Me.Led8.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "Filitre", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led8.ControlIn = True
        Me.Led8.ControlName = "Led8"
        Me.Led8.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led8.FormName = "form1"
        Me.Led8.InputValue = False
        Me.Led8.Location = New System.Drawing.Point(8, 96)
        Me.Led8.Name = "Led8"
        Me.Led8.Namespace = Nothing
        Me.Led8.OffColor = System.Drawing.Color.Red
        Me.Led8.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led8.OnColor = System.Drawing.Color.Lime
        Me.Led8.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led8.Size = New System.Drawing.Size(72, 72)
        Me.Led8.SoftWIRE_Tag = Nothing
        Me.Led8.TabIndex = 16
        '
        'Led7
        '
        Me.Led7.AllowThrowExceptions = False
        Me.Led7.BackColor = System.Drawing.SystemColors.Control
        Me.Led7.Border = SoftWIRE.VI.Border.Lowered
        Me.Led7.CancelBlock = False
        Me.Led7.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "Seviye", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led7.ControlIn = True
        Me.Led7.ControlName = "Led7"
        Me.Led7.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led7.FormName = "form1"
        Me.Led7.InputValue = False
        Me.Led7.Location = New System.Drawing.Point(8, 24)
        Me.Led7.Name = "Led7"
        Me.Led7.Namespace = Nothing
        Me.Led7.OffColor = System.Drawing.Color.Red
        Me.Led7.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led7.OnColor = System.Drawing.Color.Lime
        Me.Led7.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led7.Size = New System.Drawing.Size(72, 72)
        Me.Led7.SoftWIRE_Tag = Nothing
        Me.Led7.TabIndex = 15
        '
        'Led4
        '
        Me.Led4.AllowThrowExceptions = False
        Me.Led4.BackColor = System.Drawing.SystemColors.Control
        Me.Led4.Border = SoftWIRE.VI.Border.Lowered
        Me.Led4.CancelBlock = False
        Me.Led4.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "4.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led4.ControlIn = True
        Me.Led4.ControlName = "Led4"
        Me.Led4.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led4.FormName = "form1"
        Me.Led4.InputValue = False
        Me.Led4.Location = New System.Drawing.Point(224, 16)
        Me.Led4.Name = "Led4"
        Me.Led4.Namespace = Nothing
        Me.Led4.OffColor = System.Drawing.Color.Red
        Me.Led4.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led4.OnColor = System.Drawing.Color.Lime
        Me.Led4.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led4.Size = New System.Drawing.Size(72, 72)
        Me.Led4.SoftWIRE_Tag = Nothing
        Me.Led4.TabIndex = 5
        '
        'Led3
        '
        Me.Led3.AllowThrowExceptions = False
        Me.Led3.BackColor = System.Drawing.SystemColors.Control
        Me.Led3.Border = SoftWIRE.VI.Border.Lowered
        Me.Led3.CancelBlock = False
        Me.Led3.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "3.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led3.ControlIn = True
        Me.Led3.ControlName = "Led3"
        Me.Led3.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led3.FormName = "form1"
        Me.Led3.InputValue = False
        Me.Led3.Location = New System.Drawing.Point(152, 16)
        Me.Led3.Name = "Led3"
        Me.Led3.Namespace = Nothing
        Me.Led3.OffColor = System.Drawing.Color.Red
        Me.Led3.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led3.OnColor = System.Drawing.Color.Lime
        Me.Led3.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led3.Size = New System.Drawing.Size(72, 72)
        Me.Led3.SoftWIRE_Tag = Nothing
        Me.Led3.TabIndex = 4
        '
        'Led2
        '
        Me.Led2.AllowThrowExceptions = False
        Me.Led2.BackColor = System.Drawing.SystemColors.Control
        Me.Led2.Border = SoftWIRE.VI.Border.Lowered
        Me.Led2.CancelBlock = False
        Me.Led2.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "2.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led2.ControlIn = True
        Me.Led2.ControlName = "Led2"
        Me.Led2.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led2.FormName = "form1"
        Me.Led2.InputValue = False
        Me.Led2.Location = New System.Drawing.Point(80, 16)
        Me.Led2.Name = "Led2"
        Me.Led2.Namespace = Nothing
        Me.Led2.OffColor = System.Drawing.Color.Red
        Me.Led2.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led2.OnColor = System.Drawing.Color.Lime
        Me.Led2.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led2.Size = New System.Drawing.Size(72, 72)
        Me.Led2.SoftWIRE_Tag = Nothing
        Me.Led2.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Location = New System.Drawing.Point(696, 328)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(88, 80)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sayaç"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.ToggleSwitch2)
        Me.GroupBox5.Location = New System.Drawing.Point(696, 408)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(88, 152)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kontrol"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 24)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Kalibrasyon"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Sıfır:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Çarpan:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(56, 16)
        Me.TextBox2.MaxLength = 7
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(48, 20)
        Me.TextBox2.TabIndex = 19
        Me.TextBox2.Text = "0"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(56, 40)
        Me.TextBox3.MaxLength = 7
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(48, 20)
        Me.TextBox3.TabIndex = 20
        Me.TextBox3.Text = "0"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Kanal 1"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox5)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Kanal 2"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Çarpan:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Sıfır:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(56, 16)
        Me.TextBox4.MaxLength = 7
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4.TabIndex = 20
        Me.TextBox4.Text = "0"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(56, 40)
        Me.TextBox5.MaxLength = 7
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(48, 20)
        Me.TextBox5.TabIndex = 19
        Me.TextBox5.Text = "0"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.TextBox6)
        Me.GroupBox8.Controls.Add(Me.TextBox7)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Kanal 3"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Çarpan:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Sıfır:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(56, 16)
        Me.TextBox6.MaxLength = 7
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(48, 20)
        Me.TextBox6.TabIndex = 20
        Me.TextBox6.Text = "0"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(56, 40)
        Me.TextBox7.MaxLength = 7
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(48, 20)
        Me.TextBox7.TabIndex = 19
        Me.TextBox7.Text = "0"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.TextBox8)
        Me.GroupBox9.Controls.Add(Me.TextBox9)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox9.TabIndex = 24
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Kanal 4"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Çarpan:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Sıfır:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(56, 16)
        Me.TextBox8.MaxLength = 7
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(48, 20)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.Text = "0"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(56, 40)
        Me.TextBox9.MaxLength = 7
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(48, 20)
        Me.TextBox9.TabIndex = 19
        Me.TextBox9.Text = "0"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.TextBox10)
        Me.GroupBox10.Controls.Add(Me.TextBox11)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Kanal 1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Çarpan:"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Sıfır:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(56, 16)
        Me.TextBox10.MaxLength = 7
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(48, 20)
        Me.TextBox10.TabIndex = 20
        Me.TextBox10.Text = "0"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(56, 40)
        Me.TextBox11.MaxLength = 7
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(48, 20)
        Me.TextBox11.TabIndex = 19
        Me.TextBox11.Text = "0"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Controls.Add(Me.TextBox12)
        Me.GroupBox11.Controls.Add(Me.TextBox13)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox11.TabIndex = 26
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Kanal 2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Çarpan:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 16)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Sıfır:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(56, 16)
        Me.TextBox12.MaxLength = 7
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(48, 20)
        Me.TextBox12.TabIndex = 20
        Me.TextBox12.Text = "0"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(56, 40)
        Me.TextBox13.MaxLength = 7
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(48, 20)
        Me.TextBox13.TabIndex = 19
        Me.TextBox13.Text = "0"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label11)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Controls.Add(Me.TextBox14)
        Me.GroupBox12.Controls.Add(Me.TextBox15)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox12.TabIndex = 27
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Kanal 3"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Çarpan:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Sıfır:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(56, 16)
        Me.TextBox14.MaxLength = 7
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(48, 20)
        Me.TextBox14.TabIndex = 20
        Me.TextBox14.Text = "0"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(56, 40)
        Me.TextBox15.MaxLength = 7
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(48, 20)
        Me.TextBox15.TabIndex = 19
        Me.TextBox15.Text = "0"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox16)
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Location = New System.Drawing.Point(144, 280)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(128, 64)
        Me.GroupBox13.TabIndex = 28
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Sayaç"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(56, 24)
        Me.TextBox16.MaxLength = 7
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(64, 20)
        Me.TextBox16.TabIndex = 20
        Me.TextBox16.Text = "0"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Çarpan:"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox18)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.Button4)
        Me.GroupBox14.Controls.Add(Me.Button3)
        Me.GroupBox14.Controls.Add(Me.GroupBox16)
        Me.GroupBox14.Controls.Add(Me.GroupBox15)
        Me.GroupBox14.Controls.Add(Me.GroupBox13)
        Me.GroupBox14.Location = New System.Drawing.Point(272, 50)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(280, 438)
        Me.GroupBox14.TabIndex = 29
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Kalibrasyon"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(48, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(208, 16)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Formül: Sonuç=(değer - sıfır) X çarpan"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(152, 408)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 24)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Vazgeç"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 408)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 24)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "Kaydet"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.GroupBox10)
        Me.GroupBox16.Controls.Add(Me.GroupBox11)
        Me.GroupBox16.Controls.Add(Me.GroupBox12)
        Me.GroupBox16.Location = New System.Drawing.Point(144, 40)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(128, 232)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Seviyeler"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox6)
        Me.GroupBox15.Controls.Add(Me.GroupBox7)
        Me.GroupBox15.Controls.Add(Me.GroupBox8)
        Me.GroupBox15.Controls.Add(Me.GroupBox9)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(128, 304)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Sıcaklıklar"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Wire2
        '
        Me.Wire2.AllowThrowExceptions = False
        Me.Wire2.Beep = False
        Me.Wire2.CancelBlock = False
        Me.Wire2.ControlName = "Wire2"
        Me.Wire2.Enable = True
        Me.Wire2.FormName = "form1"
        Me.Wire2.Namespace = ""
        Me.Wire2.OneShotEnable = False
        Me.Wire2.Sink = "form1.BarMeter1"
        Me.Wire2.SinkProperty = "ControlIn"
        Me.Wire2.Source = "form1.ToggleSwitch2"
        Me.Wire2.SourceGroup = CType(1, Long)
        Me.Wire2.SourceProperty = "OutputValue"
        Me.Wire2.TriggerEvent = "DataReady"
        Me.Wire2.Value = Nothing
        '
        'Wire3
        '
        Me.Wire3.AllowThrowExceptions = False
        Me.Wire3.Beep = False
        Me.Wire3.CancelBlock = False
        Me.Wire3.ControlName = "Wire3"
        Me.Wire3.Enable = True
        Me.Wire3.FormName = "form1"
        Me.Wire3.Namespace = ""
        Me.Wire3.OneShotEnable = False
        Me.Wire3.Sink = "form1.BarMeter2"
        Me.Wire3.SinkProperty = "ControlIn"
        Me.Wire3.Source = "form1.BarMeter1"
        Me.Wire3.SourceGroup = CType(999, Long)
        Me.Wire3.SourceProperty = ""
        Me.Wire3.TriggerEvent = "ControlOut"
        Me.Wire3.Value = Nothing
        '
        'Wire4
        '
        Me.Wire4.AllowThrowExceptions = False
        Me.Wire4.Beep = False
        Me.Wire4.CancelBlock = False
        Me.Wire4.ControlName = "Wire4"
        Me.Wire4.Enable = True
        Me.Wire4.FormName = "form1"
        Me.Wire4.Namespace = ""
        Me.Wire4.OneShotEnable = False
        Me.Wire4.Sink = "form1.BarMeter3"
        Me.Wire4.SinkProperty = "ControlIn"
        Me.Wire4.Source = "form1.BarMeter2"
        Me.Wire4.SourceGroup = CType(999, Long)
        Me.Wire4.SourceProperty = ""
        Me.Wire4.TriggerEvent = "ControlOut"
        Me.Wire4.Value = Nothing
        '
        'Wire5
        '
        Me.Wire5.AllowThrowExceptions = False
        Me.Wire5.Beep = False
        Me.Wire5.CancelBlock = False
        Me.Wire5.ControlName = "Wire5"
        Me.Wire5.Enable = True
        Me.Wire5.FormName = "form1"
        Me.Wire5.Namespace = ""
        Me.Wire5.OneShotEnable = False
        Me.Wire5.Sink = "form1.BarMeter4"
        Me.Wire5.SinkProperty = "ControlIn"
        Me.Wire5.Source = "form1.BarMeter3"
        Me.Wire5.SourceGroup = CType(999, Long)
        Me.Wire5.SourceProperty = ""
        Me.Wire5.TriggerEvent = "ControlOut"
        Me.Wire5.Value = Nothing
        '
        'Wire6
        '
        Me.Wire6.AllowThrowExceptions = False
        Me.Wire6.Beep = False
        Me.Wire6.CancelBlock = False
        Me.Wire6.ControlName = "Wire6"
        Me.Wire6.Enable = True
        Me.Wire6.FormName = "form1"
        Me.Wire6.Namespace = ""
        Me.Wire6.OneShotEnable = False
        Me.Wire6.Sink = "form1.BarMeter5"
        Me.Wire6.SinkProperty = "ControlIn"
        Me.Wire6.Source = "form1.BarMeter4"
        Me.Wire6.SourceGroup = CType(999, Long)
        Me.Wire6.SourceProperty = ""
        Me.Wire6.TriggerEvent = "ControlOut"
        Me.Wire6.Value = Nothing
        '
        'Wire7
        '
        Me.Wire7.AllowThrowExceptions = False
        Me.Wire7.Beep = False
        Me.Wire7.CancelBlock = False
        Me.Wire7.ControlName = "Wire7"
        Me.Wire7.Enable = True
        Me.Wire7.FormName = "form1"
        Me.Wire7.Namespace = ""
        Me.Wire7.OneShotEnable = False
        Me.Wire7.Sink = "form1.BarMeter6"
        Me.Wire7.SinkProperty = "ControlIn"
        Me.Wire7.Source = "form1.BarMeter5"
        Me.Wire7.SourceGroup = CType(999, Long)
        Me.Wire7.SourceProperty = ""
        Me.Wire7.TriggerEvent = "ControlOut"
        Me.Wire7.Value = Nothing
        '
        'Wire8
        '
        Me.Wire8.AllowThrowExceptions = False
        Me.Wire8.Beep = False
        Me.Wire8.CancelBlock = False
        Me.Wire8.ControlName = "Wire8"
        Me.Wire8.Enable = True
        Me.Wire8.FormName = "form1"
        Me.Wire8.Namespace = ""
        Me.Wire8.OneShotEnable = False
        Me.Wire8.Sink = "form1.BarMeter7"
        Me.Wire8.SinkProperty = "ControlIn"
        Me.Wire8.Source = "form1.BarMeter6"
        Me.Wire8.SourceGroup = CType(999, Long)
        Me.Wire8.SourceProperty = ""
        Me.Wire8.TriggerEvent = "ControlOut"
        Me.Wire8.Value = Nothing
        '
        'Wire9
        '
        Me.Wire9.AllowThrowExceptions = False
        Me.Wire9.Beep = False
        Me.Wire9.CancelBlock = False
        Me.Wire9.ControlName = "Wire9"
        Me.Wire9.Enable = True
        Me.Wire9.FormName = "form1"
        Me.Wire9.Namespace = ""
        Me.Wire9.OneShotEnable = False
        Me.Wire9.Sink = "form1.Led1"
        Me.Wire9.SinkProperty = "ControlIn"
        Me.Wire9.Source = "form1.BarMeter7"
        Me.Wire9.SourceGroup = CType(999, Long)
        Me.Wire9.SourceProperty = ""
        Me.Wire9.TriggerEvent = "ControlOut"
        Me.Wire9.Value = Nothing
        '
        'Wire10
        '
        Me.Wire10.AllowThrowExceptions = False
        Me.Wire10.Beep = False
        Me.Wire10.CancelBlock = False
        Me.Wire10.ControlName = "Wire10"
        Me.Wire10.Enable = True
        Me.Wire10.FormName = "form1"
        Me.Wire10.Namespace = ""
        Me.Wire10.OneShotEnable = False
        Me.Wire10.Sink = "form1.Led2"
        Me.Wire10.SinkProperty = "ControlIn"
        Me.Wire10.Source = "form1.Led1"
        Me.Wire10.SourceGroup = CType(16, Long)
        Me.Wire10.SourceProperty = ""
        Me.Wire10.TriggerEvent = "ControlOut"
        Me.Wire10.Value = Nothing
        '
        'AxMSComm1
        '
        Me.AxMSComm1.Enabled = True
        Me.AxMSComm1.Location = New System.Drawing.Point(688, 336)
        Me.AxMSComm1.Name = "AxMSComm1"
        Me.AxMSComm1.OcxState = CType(resources.GetObject("AxMSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSComm1.Size = New System.Drawing.Size(38, 38)
        Me.AxMSComm1.TabIndex = 23
        '
        'Wire11
        '
        Me.Wire11.AllowThrowExceptions = False
        Me.Wire11.Beep = False
        Me.Wire11.CancelBlock = False
        Me.Wire11.ControlName = "Wire11"
        Me.Wire11.Enable = True
        Me.Wire11.FormName = "form1"
        Me.Wire11.Namespace = ""
        Me.Wire11.OneShotEnable = False
        Me.Wire11.Sink = "form1.Led3"
        Me.Wire11.SinkProperty = "ControlIn"
        Me.Wire11.Source = "form1.Led2"
        Me.Wire11.SourceGroup = CType(16, Long)
        Me.Wire11.SourceProperty = ""
        Me.Wire11.TriggerEvent = "ControlOut"
        Me.Wire11.Value = Nothing
        '
        'Wire12
        '
        Me.Wire12.AllowThrowExceptions = False
        Me.Wire12.Beep = False
        Me.Wire12.CancelBlock = False
        Me.Wire12.ControlName = "Wire12"
        Me.Wire12.Enable = True
        Me.Wire12.FormName = "form1"
        Me.Wire12.Namespace = ""
        Me.Wire12.OneShotEnable = False
        Me.Wire12.Sink = "form1.Led4"
        Me.Wire12.SinkProperty = "ControlIn"
        Me.Wire12.Source = "form1.Led3"
        Me.Wire12.SourceGroup = CType(16, Long)
        Me.Wire12.SourceProperty = ""
        Me.Wire12.TriggerEvent = "ControlOut"
        Me.Wire12.Value = Nothing
        '
        'Led5
        '
        Me.Led5.AllowThrowExceptions = False
        Me.Led5.BackColor = System.Drawing.SystemColors.Control
        Me.Led5.Border = SoftWIRE.VI.Border.Lowered
        Me.Led5.CancelBlock = False
        Me.Led5.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "5.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led5.ControlIn = True
        Me.Led5.ControlName = "Led5"
        Me.Led5.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led5.FormName = "form1"
        Me.Led5.InputValue = False
        Me.Led5.Location = New System.Drawing.Point(296, 16)
        Me.Led5.Name = "Led5"
        Me.Led5.Namespace = Nothing
        Me.Led5.OffColor = System.Drawing.Color.Red
        Me.Led5.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led5.OnColor = System.Drawing.Color.Lime
        Me.Led5.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led5.Size = New System.Drawing.Size(72, 72)
        Me.Led5.SoftWIRE_Tag = Nothing
        Me.Led5.TabIndex = 13
        '
        'Led6
        '
        Me.Led6.AllowThrowExceptions = False
        Me.Led6.BackColor = System.Drawing.SystemColors.Control
        Me.Led6.Border = SoftWIRE.VI.Border.Lowered
        Me.Led6.CancelBlock = False
        Me.Led6.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "6.Pompa", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Standard)
        Me.Led6.ControlIn = True
        Me.Led6.ControlName = "Led6"
        Me.Led6.ControlSurface = SoftWIRE.VI.ControlSurface.Standard
        Me.Led6.FormName = "form1"
        Me.Led6.InputValue = False
        Me.Led6.Location = New System.Drawing.Point(368, 16)
        Me.Led6.Name = "Led6"
        Me.Led6.Namespace = Nothing
        Me.Led6.OffColor = System.Drawing.Color.Red
        Me.Led6.OffText = New SoftWIRE.VI.TextDisplay(True, "Kapalı", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led6.OnColor = System.Drawing.Color.Lime
        Me.Led6.OnText = New SoftWIRE.VI.TextDisplay(True, "Açık", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Shadowed)
        Me.Led6.Size = New System.Drawing.Size(72, 72)
        Me.Led6.SoftWIRE_Tag = Nothing
        Me.Led6.TabIndex = 14
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Led2)
        Me.GroupBox17.Controls.Add(Me.Led1)
        Me.GroupBox17.Controls.Add(Me.Led3)
        Me.GroupBox17.Controls.Add(Me.Led4)
        Me.GroupBox17.Controls.Add(Me.Led5)
        Me.GroupBox17.Controls.Add(Me.Led6)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 464)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(448, 96)
        Me.GroupBox17.TabIndex = 24
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Pompalar"
        '
        'Wire13
        '
        Me.Wire13.AllowThrowExceptions = False
        Me.Wire13.Beep = False
        Me.Wire13.CancelBlock = False
        Me.Wire13.ControlName = "Wire13"
        Me.Wire13.Enable = True
        Me.Wire13.FormName = "form1"
        Me.Wire13.Namespace = ""
        Me.Wire13.OneShotEnable = False
        Me.Wire13.Sink = "form1.Led5"
        Me.Wire13.SinkProperty = "ControlIn"
        Me.Wire13.Source = "form1.Led4"
        Me.Wire13.SourceGroup = CType(16, Long)
        Me.Wire13.SourceProperty = ""
        Me.Wire13.TriggerEvent = "ControlOut"
        Me.Wire13.Value = Nothing
        '
        'Wire14
        '
        Me.Wire14.AllowThrowExceptions = False
        Me.Wire14.Beep = False
        Me.Wire14.CancelBlock = False
        Me.Wire14.ControlName = "Wire14"
        Me.Wire14.Enable = True
        Me.Wire14.FormName = "form1"
        Me.Wire14.Namespace = ""
        Me.Wire14.OneShotEnable = False
        Me.Wire14.Sink = "form1.Led6"
        Me.Wire14.SinkProperty = "ControlIn"
        Me.Wire14.Source = "form1.Led5"
        Me.Wire14.SourceGroup = CType(16, Long)
        Me.Wire14.SourceProperty = ""
        Me.Wire14.TriggerEvent = "ControlOut"
        Me.Wire14.Value = Nothing
        '
        'Wire15
        '
        Me.Wire15.AllowThrowExceptions = False
        Me.Wire15.Beep = False
        Me.Wire15.CancelBlock = False
        Me.Wire15.ControlName = "Wire15"
        Me.Wire15.Enable = True
        Me.Wire15.FormName = "form1"
        Me.Wire15.Namespace = ""
        Me.Wire15.OneShotEnable = False
        Me.Wire15.Sink = "form1.Led7"
        Me.Wire15.SinkProperty = "ControlIn"
        Me.Wire15.Source = "form1.Led6"
        Me.Wire15.SourceGroup = CType(16, Long)
        Me.Wire15.SourceProperty = ""
        Me.Wire15.TriggerEvent = "ControlOut"
        Me.Wire15.Value = Nothing
        '
        'Wire16
        '
        Me.Wire16.AllowThrowExceptions = False
        Me.Wire16.Beep = False
        Me.Wire16.CancelBlock = False
        Me.Wire16.ControlName = "Wire16"
        Me.Wire16.Enable = True
        Me.Wire16.FormName = "form1"
        Me.Wire16.Namespace = ""
        Me.Wire16.OneShotEnable = False
        Me.Wire16.Sink = "form1.Led8"
        Me.Wire16.SinkProperty = "ControlIn"
        Me.Wire16.Source = "form1.Led7"
        Me.Wire16.SourceGroup = CType(16, Long)
        Me.Wire16.SourceProperty = ""
        Me.Wire16.TriggerEvent = "ControlOut"
        Me.Wire16.Value = Nothing
        '
        'Wire17
        '
        Me.Wire17.AllowThrowExceptions = False
        Me.Wire17.Beep = False
        Me.Wire17.CancelBlock = False
        Me.Wire17.ControlName = "Wire17"
        Me.Wire17.Enable = True
        Me.Wire17.FormName = "form1"
        Me.Wire17.Namespace = ""
        Me.Wire17.OneShotEnable = False
        Me.Wire17.Sink = "form1.Led9"
        Me.Wire17.SinkProperty = "ControlIn"
        Me.Wire17.Source = "form1.Led8"
        Me.Wire17.SourceGroup = CType(16, Long)
        Me.Wire17.SourceProperty = ""
        Me.Wire17.TriggerEvent = "ControlOut"
        Me.Wire17.Value = Nothing
        '
        'Wire18
        '
        Me.Wire18.AllowThrowExceptions = False
        Me.Wire18.Beep = False
        Me.Wire18.CancelBlock = False
        Me.Wire18.ControlName = "Wire18"
        Me.Wire18.Enable = True
        Me.Wire18.FormName = "form1"
        Me.Wire18.Namespace = ""
        Me.Wire18.OneShotEnable = False
        Me.Wire18.Sink = "form1.Led10"
        Me.Wire18.SinkProperty = "ControlIn"
        Me.Wire18.Source = "form1.Led9"
        Me.Wire18.SourceGroup = CType(16, Long)
        Me.Wire18.SourceProperty = ""
        Me.Wire18.TriggerEvent = "ControlOut"
        Me.Wire18.Value = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(472, 432)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(208, 136)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox17)
        Me.GroupBox18.Controls.Add(Me.Label24)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(128, 48)
        Me.GroupBox18.TabIndex = 32
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Haberleşme Portu"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Com Port No:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(80, 16)
        Me.TextBox17.MaxLength = 7
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(32, 20)
        Me.TextBox17.TabIndex = 25
        Me.TextBox17.Text = "0"
        '
        'form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ErrorCatcher1)
        Me.Controls.Add(Me.AxMSComm1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form1"
        Me.Text = "Bralario Kontrol Sistemleri"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.AxMSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
