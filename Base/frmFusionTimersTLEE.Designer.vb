Partial Public Class frmFusionTimersTLEE

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SetupTimerEvents1 = New System.Windows.Forms.CheckBox()
        Me.Hours1 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes1 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds1 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent1 = New System.Windows.Forms.ComboBox()
        Me.EndEvent1 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime1 = New System.Windows.Forms.Label()
        Me.TriggerTimer1 = New System.Windows.Forms.Button()
        Me.CancelTimer1 = New System.Windows.Forms.Button()
        Me.Relay1 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents2 = New System.Windows.Forms.CheckBox()
        Me.Hours2 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes2 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds2 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent2 = New System.Windows.Forms.ComboBox()
        Me.EndEvent2 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime2 = New System.Windows.Forms.Label()
        Me.TriggerTimer2 = New System.Windows.Forms.Button()
        Me.CancelTimer2 = New System.Windows.Forms.Button()
        Me.Relay2 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents3 = New System.Windows.Forms.CheckBox()
        Me.Hours3 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes3 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds3 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent3 = New System.Windows.Forms.ComboBox()
        Me.EndEvent3 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime3 = New System.Windows.Forms.Label()
        Me.TriggerTimer3 = New System.Windows.Forms.Button()
        Me.CancelTimer3 = New System.Windows.Forms.Button()
        Me.Relay3 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents4 = New System.Windows.Forms.CheckBox()
        Me.Hours4 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes4 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds4 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent4 = New System.Windows.Forms.ComboBox()
        Me.EndEvent4 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime4 = New System.Windows.Forms.Label()
        Me.TriggerTimer4 = New System.Windows.Forms.Button()
        Me.CancelTimer4 = New System.Windows.Forms.Button()
        Me.Relay4 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents5 = New System.Windows.Forms.CheckBox()
        Me.Hours5 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes5 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds5 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent5 = New System.Windows.Forms.ComboBox()
        Me.EndEvent5 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime5 = New System.Windows.Forms.Label()
        Me.TriggerTimer5 = New System.Windows.Forms.Button()
        Me.CancelTimer5 = New System.Windows.Forms.Button()
        Me.Relay5 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents6 = New System.Windows.Forms.CheckBox()
        Me.Hours6 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes6 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds6 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent6 = New System.Windows.Forms.ComboBox()
        Me.EndEvent6 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime6 = New System.Windows.Forms.Label()
        Me.TriggerTimer6 = New System.Windows.Forms.Button()
        Me.CancelTimer6 = New System.Windows.Forms.Button()
        Me.Relay6 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents7 = New System.Windows.Forms.CheckBox()
        Me.Hours7 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes7 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds7 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent7 = New System.Windows.Forms.ComboBox()
        Me.EndEvent7 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime7 = New System.Windows.Forms.Label()
        Me.TriggerTimer7 = New System.Windows.Forms.Button()
        Me.CancelTimer7 = New System.Windows.Forms.Button()
        Me.Relay7 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents8 = New System.Windows.Forms.CheckBox()
        Me.Hours8 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes8 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds8 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent8 = New System.Windows.Forms.ComboBox()
        Me.EndEvent8 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime8 = New System.Windows.Forms.Label()
        Me.TriggerTimer8 = New System.Windows.Forms.Button()
        Me.CancelTimer8 = New System.Windows.Forms.Button()
        Me.Relay8 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents9 = New System.Windows.Forms.CheckBox()
        Me.Hours9 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes9 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds9 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent9 = New System.Windows.Forms.ComboBox()
        Me.EndEvent9 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime9 = New System.Windows.Forms.Label()
        Me.TriggerTimer9 = New System.Windows.Forms.Button()
        Me.CancelTimer9 = New System.Windows.Forms.Button()
        Me.Relay9 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents10 = New System.Windows.Forms.CheckBox()
        Me.Hours10 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes10 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds10 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent10 = New System.Windows.Forms.ComboBox()
        Me.EndEvent10 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime10 = New System.Windows.Forms.Label()
        Me.TriggerTimer10 = New System.Windows.Forms.Button()
        Me.CancelTimer10 = New System.Windows.Forms.Button()
        Me.Relay10 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents11 = New System.Windows.Forms.CheckBox()
        Me.Hours11 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes11 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds11 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent11 = New System.Windows.Forms.ComboBox()
        Me.EndEvent11 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime11 = New System.Windows.Forms.Label()
        Me.TriggerTimer11 = New System.Windows.Forms.Button()
        Me.CancelTimer11 = New System.Windows.Forms.Button()
        Me.Relay11 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents12 = New System.Windows.Forms.CheckBox()
        Me.Hours12 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes12 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds12 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent12 = New System.Windows.Forms.ComboBox()
        Me.EndEvent12 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime12 = New System.Windows.Forms.Label()
        Me.TriggerTimer12 = New System.Windows.Forms.Button()
        Me.CancelTimer12 = New System.Windows.Forms.Button()
        Me.Relay12 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents13 = New System.Windows.Forms.CheckBox()
        Me.Hours13 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes13 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds13 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent13 = New System.Windows.Forms.ComboBox()
        Me.EndEvent13 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime13 = New System.Windows.Forms.Label()
        Me.TriggerTimer13 = New System.Windows.Forms.Button()
        Me.CancelTimer13 = New System.Windows.Forms.Button()
        Me.Relay13 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents14 = New System.Windows.Forms.CheckBox()
        Me.Hours14 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes14 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds14 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent14 = New System.Windows.Forms.ComboBox()
        Me.EndEvent14 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime14 = New System.Windows.Forms.Label()
        Me.TriggerTimer14 = New System.Windows.Forms.Button()
        Me.CancelTimer14 = New System.Windows.Forms.Button()
        Me.Relay14 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents15 = New System.Windows.Forms.CheckBox()
        Me.Hours15 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes15 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds15 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent15 = New System.Windows.Forms.ComboBox()
        Me.EndEvent15 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime15 = New System.Windows.Forms.Label()
        Me.TriggerTimer15 = New System.Windows.Forms.Button()
        Me.CancelTimer15 = New System.Windows.Forms.Button()
        Me.Relay15 = New System.Windows.Forms.NumericUpDown()
        Me.SetupTimerEvents16 = New System.Windows.Forms.CheckBox()
        Me.Hours16 = New System.Windows.Forms.NumericUpDown()
        Me.Minutes16 = New System.Windows.Forms.NumericUpDown()
        Me.Seconds16 = New System.Windows.Forms.NumericUpDown()
        Me.ConstantEvent16 = New System.Windows.Forms.ComboBox()
        Me.EndEvent16 = New System.Windows.Forms.ComboBox()
        Me.CurrentTime16 = New System.Windows.Forms.Label()
        Me.TriggerTimer16 = New System.Windows.Forms.Button()
        Me.CancelTimer16 = New System.Windows.Forms.Button()
        Me.Relay16 = New System.Windows.Forms.NumericUpDown()
        CType(Me.Hours1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(90, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 17)
        Me.Label1.Text = "Hours"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(145, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.Text = "Minutes"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(200, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 17)
        Me.Label3.Text = "Seconds"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(255, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 17)
        Me.Label4.Text = "Constant Event"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(430, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 17)
        Me.Label5.Text = "End Event"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(605, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 17)
        Me.Label6.Text = "Current Time"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(805, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 17)
        Me.Label7.Text = "Relay"
        '
        'SetupTimerEvents1
        '
        Me.SetupTimerEvents1.Location = New System.Drawing.Point(10, 34)
        Me.SetupTimerEvents1.Name = "SetupTimerEvents1"
        Me.SetupTimerEvents1.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents1.Text = "Timer 1"
        '
        'Hours1
        '
        Me.Hours1.Location = New System.Drawing.Point(90, 34)
        Me.Hours1.Name = "Hours1"
        Me.Hours1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours1.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes1
        '
        Me.Minutes1.Location = New System.Drawing.Point(145, 34)
        Me.Minutes1.Name = "Minutes1"
        Me.Minutes1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes1.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds1
        '
        Me.Seconds1.Location = New System.Drawing.Point(200, 34)
        Me.Seconds1.Name = "Seconds1"
        Me.Seconds1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds1.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent1
        '
        Me.ConstantEvent1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent1.DropDownWidth = 250
        Me.ConstantEvent1.Location = New System.Drawing.Point(255, 34)
        Me.ConstantEvent1.Name = "ConstantEvent1"
        Me.ConstantEvent1.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent1
        '
        Me.EndEvent1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent1.DropDownWidth = 250
        Me.EndEvent1.Location = New System.Drawing.Point(430, 34)
        Me.EndEvent1.Name = "EndEvent1"
        Me.EndEvent1.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime1
        '
        Me.CurrentTime1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime1.Location = New System.Drawing.Point(605, 34)
        Me.CurrentTime1.Name = "CurrentTime1"
        Me.CurrentTime1.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime1.Text = "00:00:00"
        Me.CurrentTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer1
        '
        Me.TriggerTimer1.Location = New System.Drawing.Point(675, 33)
        Me.TriggerTimer1.Name = "TriggerTimer1"
        Me.TriggerTimer1.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer1.Text = "Trigger"
        '
        'CancelTimer1
        '
        Me.CancelTimer1.Location = New System.Drawing.Point(740, 33)
        Me.CancelTimer1.Name = "CancelTimer1"
        Me.CancelTimer1.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer1.Text = "Cancel"
        '
        'Relay1
        '
        Me.Relay1.Location = New System.Drawing.Point(805, 34)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay1.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents2
        '
        Me.SetupTimerEvents2.Location = New System.Drawing.Point(10, 62)
        Me.SetupTimerEvents2.Name = "SetupTimerEvents2"
        Me.SetupTimerEvents2.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents2.Text = "Timer 2"
        '
        'Hours2
        '
        Me.Hours2.Location = New System.Drawing.Point(90, 62)
        Me.Hours2.Name = "Hours2"
        Me.Hours2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours2.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes2
        '
        Me.Minutes2.Location = New System.Drawing.Point(145, 62)
        Me.Minutes2.Name = "Minutes2"
        Me.Minutes2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes2.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds2
        '
        Me.Seconds2.Location = New System.Drawing.Point(200, 62)
        Me.Seconds2.Name = "Seconds2"
        Me.Seconds2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds2.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent2
        '
        Me.ConstantEvent2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent2.DropDownWidth = 250
        Me.ConstantEvent2.Location = New System.Drawing.Point(255, 62)
        Me.ConstantEvent2.Name = "ConstantEvent2"
        Me.ConstantEvent2.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent2
        '
        Me.EndEvent2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent2.DropDownWidth = 250
        Me.EndEvent2.Location = New System.Drawing.Point(430, 62)
        Me.EndEvent2.Name = "EndEvent2"
        Me.EndEvent2.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime2
        '
        Me.CurrentTime2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime2.Location = New System.Drawing.Point(605, 62)
        Me.CurrentTime2.Name = "CurrentTime2"
        Me.CurrentTime2.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime2.Text = "00:00:00"
        Me.CurrentTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer2
        '
        Me.TriggerTimer2.Location = New System.Drawing.Point(675, 61)
        Me.TriggerTimer2.Name = "TriggerTimer2"
        Me.TriggerTimer2.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer2.Text = "Trigger"
        '
        'CancelTimer2
        '
        Me.CancelTimer2.Location = New System.Drawing.Point(740, 61)
        Me.CancelTimer2.Name = "CancelTimer2"
        Me.CancelTimer2.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer2.Text = "Cancel"
        '
        'Relay2
        '
        Me.Relay2.Location = New System.Drawing.Point(805, 62)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay2.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents3
        '
        Me.SetupTimerEvents3.Location = New System.Drawing.Point(10, 90)
        Me.SetupTimerEvents3.Name = "SetupTimerEvents3"
        Me.SetupTimerEvents3.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents3.Text = "Timer 3"
        '
        'Hours3
        '
        Me.Hours3.Location = New System.Drawing.Point(90, 90)
        Me.Hours3.Name = "Hours3"
        Me.Hours3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours3.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes3
        '
        Me.Minutes3.Location = New System.Drawing.Point(145, 90)
        Me.Minutes3.Name = "Minutes3"
        Me.Minutes3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes3.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds3
        '
        Me.Seconds3.Location = New System.Drawing.Point(200, 90)
        Me.Seconds3.Name = "Seconds3"
        Me.Seconds3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds3.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent3
        '
        Me.ConstantEvent3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent3.DropDownWidth = 250
        Me.ConstantEvent3.Location = New System.Drawing.Point(255, 90)
        Me.ConstantEvent3.Name = "ConstantEvent3"
        Me.ConstantEvent3.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent3
        '
        Me.EndEvent3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent3.DropDownWidth = 250
        Me.EndEvent3.Location = New System.Drawing.Point(430, 90)
        Me.EndEvent3.Name = "EndEvent3"
        Me.EndEvent3.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime3
        '
        Me.CurrentTime3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime3.Location = New System.Drawing.Point(605, 90)
        Me.CurrentTime3.Name = "CurrentTime3"
        Me.CurrentTime3.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime3.Text = "00:00:00"
        Me.CurrentTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer3
        '
        Me.TriggerTimer3.Location = New System.Drawing.Point(675, 89)
        Me.TriggerTimer3.Name = "TriggerTimer3"
        Me.TriggerTimer3.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer3.Text = "Trigger"
        '
        'CancelTimer3
        '
        Me.CancelTimer3.Location = New System.Drawing.Point(740, 89)
        Me.CancelTimer3.Name = "CancelTimer3"
        Me.CancelTimer3.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer3.Text = "Cancel"
        '
        'Relay3
        '
        Me.Relay3.Location = New System.Drawing.Point(805, 90)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay3.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents4
        '
        Me.SetupTimerEvents4.Location = New System.Drawing.Point(10, 118)
        Me.SetupTimerEvents4.Name = "SetupTimerEvents4"
        Me.SetupTimerEvents4.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents4.Text = "Timer 4"
        '
        'Hours4
        '
        Me.Hours4.Location = New System.Drawing.Point(90, 118)
        Me.Hours4.Name = "Hours4"
        Me.Hours4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours4.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes4
        '
        Me.Minutes4.Location = New System.Drawing.Point(145, 118)
        Me.Minutes4.Name = "Minutes4"
        Me.Minutes4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes4.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds4
        '
        Me.Seconds4.Location = New System.Drawing.Point(200, 118)
        Me.Seconds4.Name = "Seconds4"
        Me.Seconds4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds4.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent4
        '
        Me.ConstantEvent4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent4.DropDownWidth = 250
        Me.ConstantEvent4.Location = New System.Drawing.Point(255, 118)
        Me.ConstantEvent4.Name = "ConstantEvent4"
        Me.ConstantEvent4.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent4
        '
        Me.EndEvent4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent4.DropDownWidth = 250
        Me.EndEvent4.Location = New System.Drawing.Point(430, 118)
        Me.EndEvent4.Name = "EndEvent4"
        Me.EndEvent4.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime4
        '
        Me.CurrentTime4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime4.Location = New System.Drawing.Point(605, 118)
        Me.CurrentTime4.Name = "CurrentTime4"
        Me.CurrentTime4.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime4.Text = "00:00:00"
        Me.CurrentTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer4
        '
        Me.TriggerTimer4.Location = New System.Drawing.Point(675, 117)
        Me.TriggerTimer4.Name = "TriggerTimer4"
        Me.TriggerTimer4.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer4.Text = "Trigger"
        '
        'CancelTimer4
        '
        Me.CancelTimer4.Location = New System.Drawing.Point(740, 117)
        Me.CancelTimer4.Name = "CancelTimer4"
        Me.CancelTimer4.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer4.Text = "Cancel"
        '
        'Relay4
        '
        Me.Relay4.Location = New System.Drawing.Point(805, 118)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay4.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents5
        '
        Me.SetupTimerEvents5.Location = New System.Drawing.Point(10, 146)
        Me.SetupTimerEvents5.Name = "SetupTimerEvents5"
        Me.SetupTimerEvents5.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents5.Text = "Timer 5"
        '
        'Hours5
        '
        Me.Hours5.Location = New System.Drawing.Point(90, 146)
        Me.Hours5.Name = "Hours5"
        Me.Hours5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours5.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes5
        '
        Me.Minutes5.Location = New System.Drawing.Point(145, 146)
        Me.Minutes5.Name = "Minutes5"
        Me.Minutes5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes5.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds5
        '
        Me.Seconds5.Location = New System.Drawing.Point(200, 146)
        Me.Seconds5.Name = "Seconds5"
        Me.Seconds5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds5.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent5
        '
        Me.ConstantEvent5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent5.DropDownWidth = 250
        Me.ConstantEvent5.Location = New System.Drawing.Point(255, 146)
        Me.ConstantEvent5.Name = "ConstantEvent5"
        Me.ConstantEvent5.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent5
        '
        Me.EndEvent5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent5.DropDownWidth = 250
        Me.EndEvent5.Location = New System.Drawing.Point(430, 146)
        Me.EndEvent5.Name = "EndEvent5"
        Me.EndEvent5.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime5
        '
        Me.CurrentTime5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime5.Location = New System.Drawing.Point(605, 146)
        Me.CurrentTime5.Name = "CurrentTime5"
        Me.CurrentTime5.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime5.Text = "00:00:00"
        Me.CurrentTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer5
        '
        Me.TriggerTimer5.Location = New System.Drawing.Point(675, 145)
        Me.TriggerTimer5.Name = "TriggerTimer5"
        Me.TriggerTimer5.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer5.Text = "Trigger"
        '
        'CancelTimer5
        '
        Me.CancelTimer5.Location = New System.Drawing.Point(740, 145)
        Me.CancelTimer5.Name = "CancelTimer5"
        Me.CancelTimer5.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer5.Text = "Cancel"
        '
        'Relay5
        '
        Me.Relay5.Location = New System.Drawing.Point(805, 146)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay5.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents6
        '
        Me.SetupTimerEvents6.Location = New System.Drawing.Point(10, 174)
        Me.SetupTimerEvents6.Name = "SetupTimerEvents6"
        Me.SetupTimerEvents6.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents6.Text = "Timer 6"
        '
        'Hours6
        '
        Me.Hours6.Location = New System.Drawing.Point(90, 174)
        Me.Hours6.Name = "Hours6"
        Me.Hours6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours6.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes6
        '
        Me.Minutes6.Location = New System.Drawing.Point(145, 174)
        Me.Minutes6.Name = "Minutes6"
        Me.Minutes6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes6.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds6
        '
        Me.Seconds6.Location = New System.Drawing.Point(200, 174)
        Me.Seconds6.Name = "Seconds6"
        Me.Seconds6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds6.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent6
        '
        Me.ConstantEvent6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent6.DropDownWidth = 250
        Me.ConstantEvent6.Location = New System.Drawing.Point(255, 174)
        Me.ConstantEvent6.Name = "ConstantEvent6"
        Me.ConstantEvent6.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent6
        '
        Me.EndEvent6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent6.DropDownWidth = 250
        Me.EndEvent6.Location = New System.Drawing.Point(430, 174)
        Me.EndEvent6.Name = "EndEvent6"
        Me.EndEvent6.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime6
        '
        Me.CurrentTime6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime6.Location = New System.Drawing.Point(605, 174)
        Me.CurrentTime6.Name = "CurrentTime6"
        Me.CurrentTime6.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime6.Text = "00:00:00"
        Me.CurrentTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer6
        '
        Me.TriggerTimer6.Location = New System.Drawing.Point(675, 173)
        Me.TriggerTimer6.Name = "TriggerTimer6"
        Me.TriggerTimer6.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer6.Text = "Trigger"
        '
        'CancelTimer6
        '
        Me.CancelTimer6.Location = New System.Drawing.Point(740, 173)
        Me.CancelTimer6.Name = "CancelTimer6"
        Me.CancelTimer6.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer6.Text = "Cancel"
        '
        'Relay6
        '
        Me.Relay6.Location = New System.Drawing.Point(805, 174)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay6.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents7
        '
        Me.SetupTimerEvents7.Location = New System.Drawing.Point(10, 202)
        Me.SetupTimerEvents7.Name = "SetupTimerEvents7"
        Me.SetupTimerEvents7.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents7.Text = "Timer 7"
        '
        'Hours7
        '
        Me.Hours7.Location = New System.Drawing.Point(90, 202)
        Me.Hours7.Name = "Hours7"
        Me.Hours7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours7.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes7
        '
        Me.Minutes7.Location = New System.Drawing.Point(145, 202)
        Me.Minutes7.Name = "Minutes7"
        Me.Minutes7.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes7.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds7
        '
        Me.Seconds7.Location = New System.Drawing.Point(200, 202)
        Me.Seconds7.Name = "Seconds7"
        Me.Seconds7.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds7.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent7
        '
        Me.ConstantEvent7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent7.DropDownWidth = 250
        Me.ConstantEvent7.Location = New System.Drawing.Point(255, 202)
        Me.ConstantEvent7.Name = "ConstantEvent7"
        Me.ConstantEvent7.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent7
        '
        Me.EndEvent7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent7.DropDownWidth = 250
        Me.EndEvent7.Location = New System.Drawing.Point(430, 202)
        Me.EndEvent7.Name = "EndEvent7"
        Me.EndEvent7.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime7
        '
        Me.CurrentTime7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime7.Location = New System.Drawing.Point(605, 202)
        Me.CurrentTime7.Name = "CurrentTime7"
        Me.CurrentTime7.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime7.Text = "00:00:00"
        Me.CurrentTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer7
        '
        Me.TriggerTimer7.Location = New System.Drawing.Point(675, 201)
        Me.TriggerTimer7.Name = "TriggerTimer7"
        Me.TriggerTimer7.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer7.Text = "Trigger"
        '
        'CancelTimer7
        '
        Me.CancelTimer7.Location = New System.Drawing.Point(740, 201)
        Me.CancelTimer7.Name = "CancelTimer7"
        Me.CancelTimer7.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer7.Text = "Cancel"
        '
        'Relay7
        '
        Me.Relay7.Location = New System.Drawing.Point(805, 202)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay7.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents8
        '
        Me.SetupTimerEvents8.Location = New System.Drawing.Point(10, 230)
        Me.SetupTimerEvents8.Name = "SetupTimerEvents8"
        Me.SetupTimerEvents8.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents8.Text = "Timer 8"
        '
        'Hours8
        '
        Me.Hours8.Location = New System.Drawing.Point(90, 230)
        Me.Hours8.Name = "Hours8"
        Me.Hours8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours8.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes8
        '
        Me.Minutes8.Location = New System.Drawing.Point(145, 230)
        Me.Minutes8.Name = "Minutes8"
        Me.Minutes8.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes8.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds8
        '
        Me.Seconds8.Location = New System.Drawing.Point(200, 230)
        Me.Seconds8.Name = "Seconds8"
        Me.Seconds8.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds8.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent8
        '
        Me.ConstantEvent8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent8.DropDownWidth = 250
        Me.ConstantEvent8.Location = New System.Drawing.Point(255, 230)
        Me.ConstantEvent8.Name = "ConstantEvent8"
        Me.ConstantEvent8.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent8
        '
        Me.EndEvent8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent8.DropDownWidth = 250
        Me.EndEvent8.Location = New System.Drawing.Point(430, 230)
        Me.EndEvent8.Name = "EndEvent8"
        Me.EndEvent8.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime8
        '
        Me.CurrentTime8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime8.Location = New System.Drawing.Point(605, 230)
        Me.CurrentTime8.Name = "CurrentTime8"
        Me.CurrentTime8.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime8.Text = "00:00:00"
        Me.CurrentTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer8
        '
        Me.TriggerTimer8.Location = New System.Drawing.Point(675, 229)
        Me.TriggerTimer8.Name = "TriggerTimer8"
        Me.TriggerTimer8.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer8.Text = "Trigger"
        '
        'CancelTimer8
        '
        Me.CancelTimer8.Location = New System.Drawing.Point(740, 229)
        Me.CancelTimer8.Name = "CancelTimer8"
        Me.CancelTimer8.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer8.Text = "Cancel"
        '
        'Relay8
        '
        Me.Relay8.Location = New System.Drawing.Point(805, 230)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay8.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents9
        '
        Me.SetupTimerEvents9.Location = New System.Drawing.Point(10, 258)
        Me.SetupTimerEvents9.Name = "SetupTimerEvents9"
        Me.SetupTimerEvents9.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents9.Text = "Timer 9"
        '
        'Hours9
        '
        Me.Hours9.Location = New System.Drawing.Point(90, 258)
        Me.Hours9.Name = "Hours9"
        Me.Hours9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours9.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes9
        '
        Me.Minutes9.Location = New System.Drawing.Point(145, 258)
        Me.Minutes9.Name = "Minutes9"
        Me.Minutes9.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes9.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds9
        '
        Me.Seconds9.Location = New System.Drawing.Point(200, 258)
        Me.Seconds9.Name = "Seconds9"
        Me.Seconds9.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds9.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent9
        '
        Me.ConstantEvent9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent9.DropDownWidth = 250
        Me.ConstantEvent9.Location = New System.Drawing.Point(255, 258)
        Me.ConstantEvent9.Name = "ConstantEvent9"
        Me.ConstantEvent9.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent9
        '
        Me.EndEvent9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent9.DropDownWidth = 250
        Me.EndEvent9.Location = New System.Drawing.Point(430, 258)
        Me.EndEvent9.Name = "EndEvent9"
        Me.EndEvent9.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime9
        '
        Me.CurrentTime9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime9.Location = New System.Drawing.Point(605, 258)
        Me.CurrentTime9.Name = "CurrentTime9"
        Me.CurrentTime9.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime9.Text = "00:00:00"
        Me.CurrentTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer9
        '
        Me.TriggerTimer9.Location = New System.Drawing.Point(675, 257)
        Me.TriggerTimer9.Name = "TriggerTimer9"
        Me.TriggerTimer9.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer9.Text = "Trigger"
        '
        'CancelTimer9
        '
        Me.CancelTimer9.Location = New System.Drawing.Point(740, 257)
        Me.CancelTimer9.Name = "CancelTimer9"
        Me.CancelTimer9.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer9.Text = "Cancel"
        '
        'Relay9
        '
        Me.Relay9.Location = New System.Drawing.Point(805, 258)
        Me.Relay9.Name = "Relay9"
        Me.Relay9.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay9.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents10
        '
        Me.SetupTimerEvents10.Location = New System.Drawing.Point(10, 286)
        Me.SetupTimerEvents10.Name = "SetupTimerEvents10"
        Me.SetupTimerEvents10.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents10.Text = "Timer 10"
        '
        'Hours10
        '
        Me.Hours10.Location = New System.Drawing.Point(90, 286)
        Me.Hours10.Name = "Hours10"
        Me.Hours10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours10.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes10
        '
        Me.Minutes10.Location = New System.Drawing.Point(145, 286)
        Me.Minutes10.Name = "Minutes10"
        Me.Minutes10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes10.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds10
        '
        Me.Seconds10.Location = New System.Drawing.Point(200, 286)
        Me.Seconds10.Name = "Seconds10"
        Me.Seconds10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds10.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent10
        '
        Me.ConstantEvent10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent10.DropDownWidth = 250
        Me.ConstantEvent10.Location = New System.Drawing.Point(255, 286)
        Me.ConstantEvent10.Name = "ConstantEvent10"
        Me.ConstantEvent10.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent10
        '
        Me.EndEvent10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent10.DropDownWidth = 250
        Me.EndEvent10.Location = New System.Drawing.Point(430, 286)
        Me.EndEvent10.Name = "EndEvent10"
        Me.EndEvent10.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime10
        '
        Me.CurrentTime10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime10.Location = New System.Drawing.Point(605, 286)
        Me.CurrentTime10.Name = "CurrentTime10"
        Me.CurrentTime10.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime10.Text = "00:00:00"
        Me.CurrentTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer10
        '
        Me.TriggerTimer10.Location = New System.Drawing.Point(675, 285)
        Me.TriggerTimer10.Name = "TriggerTimer10"
        Me.TriggerTimer10.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer10.Text = "Trigger"
        '
        'CancelTimer10
        '
        Me.CancelTimer10.Location = New System.Drawing.Point(740, 285)
        Me.CancelTimer10.Name = "CancelTimer10"
        Me.CancelTimer10.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer10.Text = "Cancel"
        '
        'Relay10
        '
        Me.Relay10.Location = New System.Drawing.Point(805, 286)
        Me.Relay10.Name = "Relay10"
        Me.Relay10.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay10.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents11
        '
        Me.SetupTimerEvents11.Location = New System.Drawing.Point(10, 314)
        Me.SetupTimerEvents11.Name = "SetupTimerEvents11"
        Me.SetupTimerEvents11.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents11.Text = "Timer 11"
        '
        'Hours11
        '
        Me.Hours11.Location = New System.Drawing.Point(90, 314)
        Me.Hours11.Name = "Hours11"
        Me.Hours11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours11.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes11
        '
        Me.Minutes11.Location = New System.Drawing.Point(145, 314)
        Me.Minutes11.Name = "Minutes11"
        Me.Minutes11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes11.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds11
        '
        Me.Seconds11.Location = New System.Drawing.Point(200, 314)
        Me.Seconds11.Name = "Seconds11"
        Me.Seconds11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds11.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent11
        '
        Me.ConstantEvent11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent11.DropDownWidth = 250
        Me.ConstantEvent11.Location = New System.Drawing.Point(255, 314)
        Me.ConstantEvent11.Name = "ConstantEvent11"
        Me.ConstantEvent11.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent11
        '
        Me.EndEvent11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent11.DropDownWidth = 250
        Me.EndEvent11.Location = New System.Drawing.Point(430, 314)
        Me.EndEvent11.Name = "EndEvent11"
        Me.EndEvent11.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime11
        '
        Me.CurrentTime11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime11.Location = New System.Drawing.Point(605, 314)
        Me.CurrentTime11.Name = "CurrentTime11"
        Me.CurrentTime11.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime11.Text = "00:00:00"
        Me.CurrentTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer11
        '
        Me.TriggerTimer11.Location = New System.Drawing.Point(675, 313)
        Me.TriggerTimer11.Name = "TriggerTimer11"
        Me.TriggerTimer11.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer11.Text = "Trigger"
        '
        'CancelTimer11
        '
        Me.CancelTimer11.Location = New System.Drawing.Point(740, 313)
        Me.CancelTimer11.Name = "CancelTimer11"
        Me.CancelTimer11.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer11.Text = "Cancel"
        '
        'Relay11
        '
        Me.Relay11.Location = New System.Drawing.Point(805, 314)
        Me.Relay11.Name = "Relay11"
        Me.Relay11.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay11.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents12
        '
        Me.SetupTimerEvents12.Location = New System.Drawing.Point(10, 342)
        Me.SetupTimerEvents12.Name = "SetupTimerEvents12"
        Me.SetupTimerEvents12.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents12.Text = "Timer 12"
        '
        'Hours12
        '
        Me.Hours12.Location = New System.Drawing.Point(90, 342)
        Me.Hours12.Name = "Hours12"
        Me.Hours12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours12.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes12
        '
        Me.Minutes12.Location = New System.Drawing.Point(145, 342)
        Me.Minutes12.Name = "Minutes12"
        Me.Minutes12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes12.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds12
        '
        Me.Seconds12.Location = New System.Drawing.Point(200, 342)
        Me.Seconds12.Name = "Seconds12"
        Me.Seconds12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds12.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent12
        '
        Me.ConstantEvent12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent12.DropDownWidth = 250
        Me.ConstantEvent12.Location = New System.Drawing.Point(255, 342)
        Me.ConstantEvent12.Name = "ConstantEvent12"
        Me.ConstantEvent12.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent12
        '
        Me.EndEvent12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent12.DropDownWidth = 250
        Me.EndEvent12.Location = New System.Drawing.Point(430, 342)
        Me.EndEvent12.Name = "EndEvent12"
        Me.EndEvent12.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime12
        '
        Me.CurrentTime12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime12.Location = New System.Drawing.Point(605, 342)
        Me.CurrentTime12.Name = "CurrentTime12"
        Me.CurrentTime12.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime12.Text = "00:00:00"
        Me.CurrentTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer12
        '
        Me.TriggerTimer12.Location = New System.Drawing.Point(675, 341)
        Me.TriggerTimer12.Name = "TriggerTimer12"
        Me.TriggerTimer12.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer12.Text = "Trigger"
        '
        'CancelTimer12
        '
        Me.CancelTimer12.Location = New System.Drawing.Point(740, 341)
        Me.CancelTimer12.Name = "CancelTimer12"
        Me.CancelTimer12.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer12.Text = "Cancel"
        '
        'Relay12
        '
        Me.Relay12.Location = New System.Drawing.Point(805, 342)
        Me.Relay12.Name = "Relay12"
        Me.Relay12.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay12.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents13
        '
        Me.SetupTimerEvents13.Location = New System.Drawing.Point(10, 370)
        Me.SetupTimerEvents13.Name = "SetupTimerEvents13"
        Me.SetupTimerEvents13.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents13.Text = "Timer 13"
        '
        'Hours13
        '
        Me.Hours13.Location = New System.Drawing.Point(90, 370)
        Me.Hours13.Name = "Hours13"
        Me.Hours13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours13.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes13
        '
        Me.Minutes13.Location = New System.Drawing.Point(145, 370)
        Me.Minutes13.Name = "Minutes13"
        Me.Minutes13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes13.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds13
        '
        Me.Seconds13.Location = New System.Drawing.Point(200, 370)
        Me.Seconds13.Name = "Seconds13"
        Me.Seconds13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds13.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent13
        '
        Me.ConstantEvent13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent13.DropDownWidth = 250
        Me.ConstantEvent13.Location = New System.Drawing.Point(255, 370)
        Me.ConstantEvent13.Name = "ConstantEvent13"
        Me.ConstantEvent13.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent13
        '
        Me.EndEvent13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent13.DropDownWidth = 250
        Me.EndEvent13.Location = New System.Drawing.Point(430, 370)
        Me.EndEvent13.Name = "EndEvent13"
        Me.EndEvent13.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime13
        '
        Me.CurrentTime13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime13.Location = New System.Drawing.Point(605, 370)
        Me.CurrentTime13.Name = "CurrentTime13"
        Me.CurrentTime13.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime13.Text = "00:00:00"
        Me.CurrentTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer13
        '
        Me.TriggerTimer13.Location = New System.Drawing.Point(675, 369)
        Me.TriggerTimer13.Name = "TriggerTimer13"
        Me.TriggerTimer13.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer13.Text = "Trigger"
        '
        'CancelTimer13
        '
        Me.CancelTimer13.Location = New System.Drawing.Point(740, 369)
        Me.CancelTimer13.Name = "CancelTimer13"
        Me.CancelTimer13.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer13.Text = "Cancel"
        '
        'Relay13
        '
        Me.Relay13.Location = New System.Drawing.Point(805, 370)
        Me.Relay13.Name = "Relay13"
        Me.Relay13.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay13.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents14
        '
        Me.SetupTimerEvents14.Location = New System.Drawing.Point(10, 398)
        Me.SetupTimerEvents14.Name = "SetupTimerEvents14"
        Me.SetupTimerEvents14.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents14.Text = "Timer 14"
        '
        'Hours14
        '
        Me.Hours14.Location = New System.Drawing.Point(90, 398)
        Me.Hours14.Name = "Hours14"
        Me.Hours14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours14.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes14
        '
        Me.Minutes14.Location = New System.Drawing.Point(145, 398)
        Me.Minutes14.Name = "Minutes14"
        Me.Minutes14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes14.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds14
        '
        Me.Seconds14.Location = New System.Drawing.Point(200, 398)
        Me.Seconds14.Name = "Seconds14"
        Me.Seconds14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds14.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent14
        '
        Me.ConstantEvent14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent14.DropDownWidth = 250
        Me.ConstantEvent14.Location = New System.Drawing.Point(255, 398)
        Me.ConstantEvent14.Name = "ConstantEvent14"
        Me.ConstantEvent14.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent14
        '
        Me.EndEvent14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent14.DropDownWidth = 250
        Me.EndEvent14.Location = New System.Drawing.Point(430, 398)
        Me.EndEvent14.Name = "EndEvent14"
        Me.EndEvent14.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime14
        '
        Me.CurrentTime14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime14.Location = New System.Drawing.Point(605, 398)
        Me.CurrentTime14.Name = "CurrentTime14"
        Me.CurrentTime14.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime14.Text = "00:00:00"
        Me.CurrentTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer14
        '
        Me.TriggerTimer14.Location = New System.Drawing.Point(675, 397)
        Me.TriggerTimer14.Name = "TriggerTimer14"
        Me.TriggerTimer14.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer14.Text = "Trigger"
        '
        'CancelTimer14
        '
        Me.CancelTimer14.Location = New System.Drawing.Point(740, 397)
        Me.CancelTimer14.Name = "CancelTimer14"
        Me.CancelTimer14.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer14.Text = "Cancel"
        '
        'Relay14
        '
        Me.Relay14.Location = New System.Drawing.Point(805, 398)
        Me.Relay14.Name = "Relay14"
        Me.Relay14.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay14.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents15
        '
        Me.SetupTimerEvents15.Location = New System.Drawing.Point(10, 426)
        Me.SetupTimerEvents15.Name = "SetupTimerEvents15"
        Me.SetupTimerEvents15.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents15.Text = "Timer 15"
        '
        'Hours15
        '
        Me.Hours15.Location = New System.Drawing.Point(90, 426)
        Me.Hours15.Name = "Hours15"
        Me.Hours15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours15.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes15
        '
        Me.Minutes15.Location = New System.Drawing.Point(145, 426)
        Me.Minutes15.Name = "Minutes15"
        Me.Minutes15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes15.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds15
        '
        Me.Seconds15.Location = New System.Drawing.Point(200, 426)
        Me.Seconds15.Name = "Seconds15"
        Me.Seconds15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds15.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent15
        '
        Me.ConstantEvent15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent15.DropDownWidth = 250
        Me.ConstantEvent15.Location = New System.Drawing.Point(255, 426)
        Me.ConstantEvent15.Name = "ConstantEvent15"
        Me.ConstantEvent15.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent15
        '
        Me.EndEvent15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent15.DropDownWidth = 250
        Me.EndEvent15.Location = New System.Drawing.Point(430, 426)
        Me.EndEvent15.Name = "EndEvent15"
        Me.EndEvent15.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime15
        '
        Me.CurrentTime15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime15.Location = New System.Drawing.Point(605, 426)
        Me.CurrentTime15.Name = "CurrentTime15"
        Me.CurrentTime15.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime15.Text = "00:00:00"
        Me.CurrentTime15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer15
        '
        Me.TriggerTimer15.Location = New System.Drawing.Point(675, 425)
        Me.TriggerTimer15.Name = "TriggerTimer15"
        Me.TriggerTimer15.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer15.Text = "Trigger"
        '
        'CancelTimer15
        '
        Me.CancelTimer15.Location = New System.Drawing.Point(740, 425)
        Me.CancelTimer15.Name = "CancelTimer15"
        Me.CancelTimer15.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer15.Text = "Cancel"
        '
        'Relay15
        '
        Me.Relay15.Location = New System.Drawing.Point(805, 426)
        Me.Relay15.Name = "Relay15"
        Me.Relay15.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay15.Size = New System.Drawing.Size(50, 20)
        '
        'SetupTimerEvents16
        '
        Me.SetupTimerEvents16.Location = New System.Drawing.Point(10, 454)
        Me.SetupTimerEvents16.Name = "SetupTimerEvents16"
        Me.SetupTimerEvents16.Size = New System.Drawing.Size(75, 21)
        Me.SetupTimerEvents16.Text = "Timer 16"
        '
        'Hours16
        '
        Me.Hours16.Location = New System.Drawing.Point(90, 454)
        Me.Hours16.Name = "Hours16"
        Me.Hours16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours16.Size = New System.Drawing.Size(50, 20)
        '
        'Minutes16
        '
        Me.Minutes16.Location = New System.Drawing.Point(145, 454)
        Me.Minutes16.Name = "Minutes16"
        Me.Minutes16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Minutes16.Size = New System.Drawing.Size(50, 20)
        '
        'Seconds16
        '
        Me.Seconds16.Location = New System.Drawing.Point(200, 454)
        Me.Seconds16.Name = "Seconds16"
        Me.Seconds16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Seconds16.Size = New System.Drawing.Size(50, 20)
        '
        'ConstantEvent16
        '
        Me.ConstantEvent16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConstantEvent16.DropDownWidth = 250
        Me.ConstantEvent16.Location = New System.Drawing.Point(255, 454)
        Me.ConstantEvent16.Name = "ConstantEvent16"
        Me.ConstantEvent16.Size = New System.Drawing.Size(170, 21)
        '
        'EndEvent16
        '
        Me.EndEvent16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndEvent16.DropDownWidth = 250
        Me.EndEvent16.Location = New System.Drawing.Point(430, 454)
        Me.EndEvent16.Name = "EndEvent16"
        Me.EndEvent16.Size = New System.Drawing.Size(170, 21)
        '
        'CurrentTime16
        '
        Me.CurrentTime16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime16.Location = New System.Drawing.Point(605, 454)
        Me.CurrentTime16.Name = "CurrentTime16"
        Me.CurrentTime16.Size = New System.Drawing.Size(65, 21)
        Me.CurrentTime16.Text = "00:00:00"
        Me.CurrentTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer16
        '
        Me.TriggerTimer16.Location = New System.Drawing.Point(675, 453)
        Me.TriggerTimer16.Name = "TriggerTimer16"
        Me.TriggerTimer16.Size = New System.Drawing.Size(60, 23)
        Me.TriggerTimer16.Text = "Trigger"
        '
        'CancelTimer16
        '
        Me.CancelTimer16.Location = New System.Drawing.Point(740, 453)
        Me.CancelTimer16.Name = "CancelTimer16"
        Me.CancelTimer16.Size = New System.Drawing.Size(60, 23)
        Me.CancelTimer16.Text = "Cancel"
        '
        'Relay16
        '
        Me.Relay16.Location = New System.Drawing.Point(805, 454)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Relay16.Size = New System.Drawing.Size(50, 20)
        '
        'frmFusionTimersTLEE
        '
        Me.ClientSize = New System.Drawing.Size(868, 487)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SetupTimerEvents1)
        Me.Controls.Add(Me.Hours1)
        Me.Controls.Add(Me.Minutes1)
        Me.Controls.Add(Me.Seconds1)
        Me.Controls.Add(Me.ConstantEvent1)
        Me.Controls.Add(Me.EndEvent1)
        Me.Controls.Add(Me.CurrentTime1)
        Me.Controls.Add(Me.TriggerTimer1)
        Me.Controls.Add(Me.CancelTimer1)
        Me.Controls.Add(Me.Relay1)
        Me.Controls.Add(Me.SetupTimerEvents2)
        Me.Controls.Add(Me.Hours2)
        Me.Controls.Add(Me.Minutes2)
        Me.Controls.Add(Me.Seconds2)
        Me.Controls.Add(Me.ConstantEvent2)
        Me.Controls.Add(Me.EndEvent2)
        Me.Controls.Add(Me.CurrentTime2)
        Me.Controls.Add(Me.TriggerTimer2)
        Me.Controls.Add(Me.CancelTimer2)
        Me.Controls.Add(Me.Relay2)
        Me.Controls.Add(Me.SetupTimerEvents3)
        Me.Controls.Add(Me.Hours3)
        Me.Controls.Add(Me.Minutes3)
        Me.Controls.Add(Me.Seconds3)
        Me.Controls.Add(Me.ConstantEvent3)
        Me.Controls.Add(Me.EndEvent3)
        Me.Controls.Add(Me.CurrentTime3)
        Me.Controls.Add(Me.TriggerTimer3)
        Me.Controls.Add(Me.CancelTimer3)
        Me.Controls.Add(Me.Relay3)
        Me.Controls.Add(Me.SetupTimerEvents4)
        Me.Controls.Add(Me.Hours4)
        Me.Controls.Add(Me.Minutes4)
        Me.Controls.Add(Me.Seconds4)
        Me.Controls.Add(Me.ConstantEvent4)
        Me.Controls.Add(Me.EndEvent4)
        Me.Controls.Add(Me.CurrentTime4)
        Me.Controls.Add(Me.TriggerTimer4)
        Me.Controls.Add(Me.CancelTimer4)
        Me.Controls.Add(Me.Relay4)
        Me.Controls.Add(Me.SetupTimerEvents5)
        Me.Controls.Add(Me.Hours5)
        Me.Controls.Add(Me.Minutes5)
        Me.Controls.Add(Me.Seconds5)
        Me.Controls.Add(Me.ConstantEvent5)
        Me.Controls.Add(Me.EndEvent5)
        Me.Controls.Add(Me.CurrentTime5)
        Me.Controls.Add(Me.TriggerTimer5)
        Me.Controls.Add(Me.CancelTimer5)
        Me.Controls.Add(Me.Relay5)
        Me.Controls.Add(Me.SetupTimerEvents6)
        Me.Controls.Add(Me.Hours6)
        Me.Controls.Add(Me.Minutes6)
        Me.Controls.Add(Me.Seconds6)
        Me.Controls.Add(Me.ConstantEvent6)
        Me.Controls.Add(Me.EndEvent6)
        Me.Controls.Add(Me.CurrentTime6)
        Me.Controls.Add(Me.TriggerTimer6)
        Me.Controls.Add(Me.CancelTimer6)
        Me.Controls.Add(Me.Relay6)
        Me.Controls.Add(Me.SetupTimerEvents7)
        Me.Controls.Add(Me.Hours7)
        Me.Controls.Add(Me.Minutes7)
        Me.Controls.Add(Me.Seconds7)
        Me.Controls.Add(Me.ConstantEvent7)
        Me.Controls.Add(Me.EndEvent7)
        Me.Controls.Add(Me.CurrentTime7)
        Me.Controls.Add(Me.TriggerTimer7)
        Me.Controls.Add(Me.CancelTimer7)
        Me.Controls.Add(Me.Relay7)
        Me.Controls.Add(Me.SetupTimerEvents8)
        Me.Controls.Add(Me.Hours8)
        Me.Controls.Add(Me.Minutes8)
        Me.Controls.Add(Me.Seconds8)
        Me.Controls.Add(Me.ConstantEvent8)
        Me.Controls.Add(Me.EndEvent8)
        Me.Controls.Add(Me.CurrentTime8)
        Me.Controls.Add(Me.TriggerTimer8)
        Me.Controls.Add(Me.CancelTimer8)
        Me.Controls.Add(Me.Relay8)
        Me.Controls.Add(Me.SetupTimerEvents9)
        Me.Controls.Add(Me.Hours9)
        Me.Controls.Add(Me.Minutes9)
        Me.Controls.Add(Me.Seconds9)
        Me.Controls.Add(Me.ConstantEvent9)
        Me.Controls.Add(Me.EndEvent9)
        Me.Controls.Add(Me.CurrentTime9)
        Me.Controls.Add(Me.TriggerTimer9)
        Me.Controls.Add(Me.CancelTimer9)
        Me.Controls.Add(Me.Relay9)
        Me.Controls.Add(Me.SetupTimerEvents10)
        Me.Controls.Add(Me.Hours10)
        Me.Controls.Add(Me.Minutes10)
        Me.Controls.Add(Me.Seconds10)
        Me.Controls.Add(Me.ConstantEvent10)
        Me.Controls.Add(Me.EndEvent10)
        Me.Controls.Add(Me.CurrentTime10)
        Me.Controls.Add(Me.TriggerTimer10)
        Me.Controls.Add(Me.CancelTimer10)
        Me.Controls.Add(Me.Relay10)
        Me.Controls.Add(Me.SetupTimerEvents11)
        Me.Controls.Add(Me.Hours11)
        Me.Controls.Add(Me.Minutes11)
        Me.Controls.Add(Me.Seconds11)
        Me.Controls.Add(Me.ConstantEvent11)
        Me.Controls.Add(Me.EndEvent11)
        Me.Controls.Add(Me.CurrentTime11)
        Me.Controls.Add(Me.TriggerTimer11)
        Me.Controls.Add(Me.CancelTimer11)
        Me.Controls.Add(Me.Relay11)
        Me.Controls.Add(Me.SetupTimerEvents12)
        Me.Controls.Add(Me.Hours12)
        Me.Controls.Add(Me.Minutes12)
        Me.Controls.Add(Me.Seconds12)
        Me.Controls.Add(Me.ConstantEvent12)
        Me.Controls.Add(Me.EndEvent12)
        Me.Controls.Add(Me.CurrentTime12)
        Me.Controls.Add(Me.TriggerTimer12)
        Me.Controls.Add(Me.CancelTimer12)
        Me.Controls.Add(Me.Relay12)
        Me.Controls.Add(Me.SetupTimerEvents13)
        Me.Controls.Add(Me.Hours13)
        Me.Controls.Add(Me.Minutes13)
        Me.Controls.Add(Me.Seconds13)
        Me.Controls.Add(Me.ConstantEvent13)
        Me.Controls.Add(Me.EndEvent13)
        Me.Controls.Add(Me.CurrentTime13)
        Me.Controls.Add(Me.TriggerTimer13)
        Me.Controls.Add(Me.CancelTimer13)
        Me.Controls.Add(Me.Relay13)
        Me.Controls.Add(Me.SetupTimerEvents14)
        Me.Controls.Add(Me.Hours14)
        Me.Controls.Add(Me.Minutes14)
        Me.Controls.Add(Me.Seconds14)
        Me.Controls.Add(Me.ConstantEvent14)
        Me.Controls.Add(Me.EndEvent14)
        Me.Controls.Add(Me.CurrentTime14)
        Me.Controls.Add(Me.TriggerTimer14)
        Me.Controls.Add(Me.CancelTimer14)
        Me.Controls.Add(Me.Relay14)
        Me.Controls.Add(Me.SetupTimerEvents15)
        Me.Controls.Add(Me.Hours15)
        Me.Controls.Add(Me.Minutes15)
        Me.Controls.Add(Me.Seconds15)
        Me.Controls.Add(Me.ConstantEvent15)
        Me.Controls.Add(Me.EndEvent15)
        Me.Controls.Add(Me.CurrentTime15)
        Me.Controls.Add(Me.TriggerTimer15)
        Me.Controls.Add(Me.CancelTimer15)
        Me.Controls.Add(Me.Relay15)
        Me.Controls.Add(Me.SetupTimerEvents16)
        Me.Controls.Add(Me.Hours16)
        Me.Controls.Add(Me.Minutes16)
        Me.Controls.Add(Me.Seconds16)
        Me.Controls.Add(Me.ConstantEvent16)
        Me.Controls.Add(Me.EndEvent16)
        Me.Controls.Add(Me.CurrentTime16)
        Me.Controls.Add(Me.TriggerTimer16)
        Me.Controls.Add(Me.CancelTimer16)
        Me.Controls.Add(Me.Relay16)
        Me.Name = "frmFusionTimersTLEE"
        Me.Text = "Fusion Reactor: Timers with TLEE Expansion"
        CType(Me.Hours1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SetupTimerEvents1 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent1 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent1 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime1 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer1 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer1 As System.Windows.Forms.Button
    Friend WithEvents Relay1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents2 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent2 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent2 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime2 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer2 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer2 As System.Windows.Forms.Button
    Friend WithEvents Relay2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents3 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent3 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent3 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime3 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer3 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer3 As System.Windows.Forms.Button
    Friend WithEvents Relay3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents4 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent4 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent4 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime4 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer4 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer4 As System.Windows.Forms.Button
    Friend WithEvents Relay4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents5 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent5 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent5 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime5 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer5 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer5 As System.Windows.Forms.Button
    Friend WithEvents Relay5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents6 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent6 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent6 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime6 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer6 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer6 As System.Windows.Forms.Button
    Friend WithEvents Relay6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents7 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent7 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent7 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime7 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer7 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer7 As System.Windows.Forms.Button
    Friend WithEvents Relay7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents8 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent8 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent8 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime8 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer8 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer8 As System.Windows.Forms.Button
    Friend WithEvents Relay8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents9 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent9 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent9 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime9 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer9 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer9 As System.Windows.Forms.Button
    Friend WithEvents Relay9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents10 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent10 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent10 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime10 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer10 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer10 As System.Windows.Forms.Button
    Friend WithEvents Relay10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents11 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent11 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent11 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime11 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer11 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer11 As System.Windows.Forms.Button
    Friend WithEvents Relay11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents12 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent12 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent12 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime12 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer12 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer12 As System.Windows.Forms.Button
    Friend WithEvents Relay12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents13 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent13 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent13 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime13 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer13 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer13 As System.Windows.Forms.Button
    Friend WithEvents Relay13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents14 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent14 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent14 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime14 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer14 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer14 As System.Windows.Forms.Button
    Friend WithEvents Relay14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents15 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent15 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent15 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime15 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer15 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer15 As System.Windows.Forms.Button
    Friend WithEvents Relay15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetupTimerEvents16 As System.Windows.Forms.CheckBox
    Friend WithEvents Hours16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Minutes16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Seconds16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConstantEvent16 As System.Windows.Forms.ComboBox
    Friend WithEvents EndEvent16 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentTime16 As System.Windows.Forms.Label
    Friend WithEvents TriggerTimer16 As System.Windows.Forms.Button
    Friend WithEvents CancelTimer16 As System.Windows.Forms.Button
    Friend WithEvents Relay16 As System.Windows.Forms.NumericUpDown
End Class
