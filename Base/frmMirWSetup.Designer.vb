Partial Class frmMirWSetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.M1C8 = New System.Windows.Forms.TextBox()
        Me.M1C7 = New System.Windows.Forms.TextBox()
        Me.M1C6 = New System.Windows.Forms.TextBox()
        Me.M1C5 = New System.Windows.Forms.TextBox()
        Me.M1C4 = New System.Windows.Forms.TextBox()
        Me.M1C3 = New System.Windows.Forms.TextBox()
        Me.M1C2 = New System.Windows.Forms.TextBox()
        Me.M1C1 = New System.Windows.Forms.TextBox()
        Me.btnStoreMemory = New System.Windows.Forms.Button()
        Me.btnReadMemory = New System.Windows.Forms.Button()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.M1C9 = New System.Windows.Forms.TextBox()
        Me.TX1C = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TX1O = New System.Windows.Forms.NumericUpDown()
        Me.M1O1 = New System.Windows.Forms.TextBox()
        Me.M1O9 = New System.Windows.Forms.TextBox()
        Me.M1O2 = New System.Windows.Forms.TextBox()
        Me.M1O3 = New System.Windows.Forms.TextBox()
        Me.M1O8 = New System.Windows.Forms.TextBox()
        Me.M1O4 = New System.Windows.Forms.TextBox()
        Me.M1O5 = New System.Windows.Forms.TextBox()
        Me.M1O7 = New System.Windows.Forms.TextBox()
        Me.M1O6 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXType1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TX2O = New System.Windows.Forms.NumericUpDown()
        Me.M2O1 = New System.Windows.Forms.TextBox()
        Me.M2O9 = New System.Windows.Forms.TextBox()
        Me.M2O2 = New System.Windows.Forms.TextBox()
        Me.M2O3 = New System.Windows.Forms.TextBox()
        Me.M2O8 = New System.Windows.Forms.TextBox()
        Me.M2O4 = New System.Windows.Forms.TextBox()
        Me.M2O5 = New System.Windows.Forms.TextBox()
        Me.M2O7 = New System.Windows.Forms.TextBox()
        Me.M2O6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TX2C = New System.Windows.Forms.NumericUpDown()
        Me.M2C1 = New System.Windows.Forms.TextBox()
        Me.M2C9 = New System.Windows.Forms.TextBox()
        Me.M2C2 = New System.Windows.Forms.TextBox()
        Me.M2C3 = New System.Windows.Forms.TextBox()
        Me.M2C8 = New System.Windows.Forms.TextBox()
        Me.M2C4 = New System.Windows.Forms.TextBox()
        Me.M2C5 = New System.Windows.Forms.TextBox()
        Me.M2C7 = New System.Windows.Forms.TextBox()
        Me.M2C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TX3O = New System.Windows.Forms.NumericUpDown()
        Me.M3O1 = New System.Windows.Forms.TextBox()
        Me.M3O9 = New System.Windows.Forms.TextBox()
        Me.M3O2 = New System.Windows.Forms.TextBox()
        Me.M3O3 = New System.Windows.Forms.TextBox()
        Me.M3O8 = New System.Windows.Forms.TextBox()
        Me.M3O4 = New System.Windows.Forms.TextBox()
        Me.M3O5 = New System.Windows.Forms.TextBox()
        Me.M3O7 = New System.Windows.Forms.TextBox()
        Me.M3O6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TX3C = New System.Windows.Forms.NumericUpDown()
        Me.M3C1 = New System.Windows.Forms.TextBox()
        Me.M3C9 = New System.Windows.Forms.TextBox()
        Me.M3C2 = New System.Windows.Forms.TextBox()
        Me.M3C3 = New System.Windows.Forms.TextBox()
        Me.M3C8 = New System.Windows.Forms.TextBox()
        Me.M3C4 = New System.Windows.Forms.TextBox()
        Me.M3C5 = New System.Windows.Forms.TextBox()
        Me.M3C7 = New System.Windows.Forms.TextBox()
        Me.M3C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TX4O = New System.Windows.Forms.NumericUpDown()
        Me.M4O1 = New System.Windows.Forms.TextBox()
        Me.M4O9 = New System.Windows.Forms.TextBox()
        Me.M4O2 = New System.Windows.Forms.TextBox()
        Me.M4O3 = New System.Windows.Forms.TextBox()
        Me.M4O8 = New System.Windows.Forms.TextBox()
        Me.M4O4 = New System.Windows.Forms.TextBox()
        Me.M4O5 = New System.Windows.Forms.TextBox()
        Me.M4O7 = New System.Windows.Forms.TextBox()
        Me.M4O6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TX4C = New System.Windows.Forms.NumericUpDown()
        Me.M4C1 = New System.Windows.Forms.TextBox()
        Me.M4C9 = New System.Windows.Forms.TextBox()
        Me.M4C2 = New System.Windows.Forms.TextBox()
        Me.M4C3 = New System.Windows.Forms.TextBox()
        Me.M4C8 = New System.Windows.Forms.TextBox()
        Me.M4C4 = New System.Windows.Forms.TextBox()
        Me.M4C5 = New System.Windows.Forms.TextBox()
        Me.M4C7 = New System.Windows.Forms.TextBox()
        Me.M4C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TX5O = New System.Windows.Forms.NumericUpDown()
        Me.M5O1 = New System.Windows.Forms.TextBox()
        Me.M5O9 = New System.Windows.Forms.TextBox()
        Me.M5O2 = New System.Windows.Forms.TextBox()
        Me.M5O3 = New System.Windows.Forms.TextBox()
        Me.M5O8 = New System.Windows.Forms.TextBox()
        Me.M5O4 = New System.Windows.Forms.TextBox()
        Me.M5O5 = New System.Windows.Forms.TextBox()
        Me.M5O7 = New System.Windows.Forms.TextBox()
        Me.M5O6 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TX5C = New System.Windows.Forms.NumericUpDown()
        Me.M5C1 = New System.Windows.Forms.TextBox()
        Me.M5C9 = New System.Windows.Forms.TextBox()
        Me.M5C2 = New System.Windows.Forms.TextBox()
        Me.M5C3 = New System.Windows.Forms.TextBox()
        Me.M5C8 = New System.Windows.Forms.TextBox()
        Me.M5C4 = New System.Windows.Forms.TextBox()
        Me.M5C5 = New System.Windows.Forms.TextBox()
        Me.M5C7 = New System.Windows.Forms.TextBox()
        Me.M5C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TX6O = New System.Windows.Forms.NumericUpDown()
        Me.M6O1 = New System.Windows.Forms.TextBox()
        Me.M6O9 = New System.Windows.Forms.TextBox()
        Me.M6O2 = New System.Windows.Forms.TextBox()
        Me.M6O3 = New System.Windows.Forms.TextBox()
        Me.M6O8 = New System.Windows.Forms.TextBox()
        Me.M6O4 = New System.Windows.Forms.TextBox()
        Me.M6O5 = New System.Windows.Forms.TextBox()
        Me.M6O7 = New System.Windows.Forms.TextBox()
        Me.M6O6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TX6C = New System.Windows.Forms.NumericUpDown()
        Me.M6C1 = New System.Windows.Forms.TextBox()
        Me.M6C9 = New System.Windows.Forms.TextBox()
        Me.M6C2 = New System.Windows.Forms.TextBox()
        Me.M6C3 = New System.Windows.Forms.TextBox()
        Me.M6C8 = New System.Windows.Forms.TextBox()
        Me.M6C4 = New System.Windows.Forms.TextBox()
        Me.M6C5 = New System.Windows.Forms.TextBox()
        Me.M6C7 = New System.Windows.Forms.TextBox()
        Me.M6C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TX7O = New System.Windows.Forms.NumericUpDown()
        Me.M7O1 = New System.Windows.Forms.TextBox()
        Me.M7O9 = New System.Windows.Forms.TextBox()
        Me.M7O2 = New System.Windows.Forms.TextBox()
        Me.M7O3 = New System.Windows.Forms.TextBox()
        Me.M7O8 = New System.Windows.Forms.TextBox()
        Me.M7O4 = New System.Windows.Forms.TextBox()
        Me.M7O5 = New System.Windows.Forms.TextBox()
        Me.M7O7 = New System.Windows.Forms.TextBox()
        Me.M7O6 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TX7C = New System.Windows.Forms.NumericUpDown()
        Me.M7C1 = New System.Windows.Forms.TextBox()
        Me.M7C9 = New System.Windows.Forms.TextBox()
        Me.M7C2 = New System.Windows.Forms.TextBox()
        Me.M7C3 = New System.Windows.Forms.TextBox()
        Me.M7C8 = New System.Windows.Forms.TextBox()
        Me.M7C4 = New System.Windows.Forms.TextBox()
        Me.M7C5 = New System.Windows.Forms.TextBox()
        Me.M7C7 = New System.Windows.Forms.TextBox()
        Me.M7C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TX8O = New System.Windows.Forms.NumericUpDown()
        Me.M8O1 = New System.Windows.Forms.TextBox()
        Me.M8O9 = New System.Windows.Forms.TextBox()
        Me.M8O2 = New System.Windows.Forms.TextBox()
        Me.M8O3 = New System.Windows.Forms.TextBox()
        Me.M8O8 = New System.Windows.Forms.TextBox()
        Me.M8O4 = New System.Windows.Forms.TextBox()
        Me.M8O5 = New System.Windows.Forms.TextBox()
        Me.M8O7 = New System.Windows.Forms.TextBox()
        Me.M8O6 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TX8C = New System.Windows.Forms.NumericUpDown()
        Me.M8C1 = New System.Windows.Forms.TextBox()
        Me.M8C9 = New System.Windows.Forms.TextBox()
        Me.M8C2 = New System.Windows.Forms.TextBox()
        Me.M8C3 = New System.Windows.Forms.TextBox()
        Me.M8C8 = New System.Windows.Forms.TextBox()
        Me.M8C4 = New System.Windows.Forms.TextBox()
        Me.M8C5 = New System.Windows.Forms.TextBox()
        Me.M8C7 = New System.Windows.Forms.TextBox()
        Me.M8C6 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.BankMonitor = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LED1 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LED2 = New System.Windows.Forms.NumericUpDown()
        Me.LED3 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LED4 = New System.Windows.Forms.NumericUpDown()
        Me.LED5 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LED6 = New System.Windows.Forms.NumericUpDown()
        Me.LED7 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LED8 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RA = New System.Windows.Forms.RadioButton()
        Me.RAW = New System.Windows.Forms.RadioButton()
        Me.API = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TimeSlotInterval = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Ref8 = New System.Windows.Forms.CheckBox()
        Me.Ref7 = New System.Windows.Forms.CheckBox()
        Me.Ref6 = New System.Windows.Forms.CheckBox()
        Me.Ref5 = New System.Windows.Forms.CheckBox()
        Me.Ref4 = New System.Windows.Forms.CheckBox()
        Me.Ref3 = New System.Windows.Forms.CheckBox()
        Me.Ref2 = New System.Windows.Forms.CheckBox()
        Me.Ref1 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ADValues = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox23.SuspendLayout()
        CType(Me.TX1C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TX1O, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TX2O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX2C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TX3O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX3C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TX4O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX4C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TX5O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX5C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TX6O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX6C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TX7O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX7C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TX8O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TX8C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.BankMonitor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TimeSlotInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.ADValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'M1C8
        '
        Me.M1C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C8.Location = New System.Drawing.Point(401, 10)
        Me.M1C8.MaxLength = 3
        Me.M1C8.Name = "M1C8"
        Me.M1C8.Size = New System.Drawing.Size(39, 21)
        Me.M1C8.TabIndex = 10
        Me.M1C8.Text = "255"
        Me.M1C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C7
        '
        Me.M1C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C7.Location = New System.Drawing.Point(359, 10)
        Me.M1C7.MaxLength = 3
        Me.M1C7.Name = "M1C7"
        Me.M1C7.Size = New System.Drawing.Size(39, 21)
        Me.M1C7.TabIndex = 8
        Me.M1C7.Text = "255"
        Me.M1C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C6
        '
        Me.M1C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C6.Location = New System.Drawing.Point(317, 10)
        Me.M1C6.MaxLength = 3
        Me.M1C6.Name = "M1C6"
        Me.M1C6.Size = New System.Drawing.Size(39, 21)
        Me.M1C6.TabIndex = 7
        Me.M1C6.Text = "255"
        Me.M1C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C5
        '
        Me.M1C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C5.Location = New System.Drawing.Point(275, 10)
        Me.M1C5.MaxLength = 3
        Me.M1C5.Name = "M1C5"
        Me.M1C5.Size = New System.Drawing.Size(39, 21)
        Me.M1C5.TabIndex = 6
        Me.M1C5.Text = "255"
        Me.M1C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C4
        '
        Me.M1C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C4.Location = New System.Drawing.Point(233, 10)
        Me.M1C4.MaxLength = 3
        Me.M1C4.Name = "M1C4"
        Me.M1C4.Size = New System.Drawing.Size(39, 21)
        Me.M1C4.TabIndex = 5
        Me.M1C4.Text = "255"
        Me.M1C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C3
        '
        Me.M1C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C3.Location = New System.Drawing.Point(191, 10)
        Me.M1C3.MaxLength = 3
        Me.M1C3.Name = "M1C3"
        Me.M1C3.Size = New System.Drawing.Size(39, 21)
        Me.M1C3.TabIndex = 4
        Me.M1C3.Text = "255"
        Me.M1C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C2
        '
        Me.M1C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C2.Location = New System.Drawing.Point(149, 10)
        Me.M1C2.MaxLength = 3
        Me.M1C2.Name = "M1C2"
        Me.M1C2.Size = New System.Drawing.Size(39, 21)
        Me.M1C2.TabIndex = 3
        Me.M1C2.Text = "255"
        Me.M1C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1C1
        '
        Me.M1C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C1.Location = New System.Drawing.Point(107, 10)
        Me.M1C1.MaxLength = 3
        Me.M1C1.Name = "M1C1"
        Me.M1C1.Size = New System.Drawing.Size(39, 21)
        Me.M1C1.TabIndex = 2
        Me.M1C1.Text = "255"
        Me.M1C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnStoreMemory
        '
        Me.btnStoreMemory.Location = New System.Drawing.Point(509, 463)
        Me.btnStoreMemory.Name = "btnStoreMemory"
        Me.btnStoreMemory.Size = New System.Drawing.Size(189, 46)
        Me.btnStoreMemory.TabIndex = 2
        Me.btnStoreMemory.Text = "Store Configuration Settings"
        Me.btnStoreMemory.UseVisualStyleBackColor = True
        '
        'btnReadMemory
        '
        Me.btnReadMemory.Location = New System.Drawing.Point(509, 429)
        Me.btnReadMemory.Name = "btnReadMemory"
        Me.btnReadMemory.Size = New System.Drawing.Size(189, 29)
        Me.btnReadMemory.TabIndex = 3
        Me.btnReadMemory.Text = "Read Configuration Settings"
        Me.btnReadMemory.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(703, 464)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(366, 789)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 40)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Scratchpad Memory can be Write Protected in RUN Mode, Go to Device Coniguration t" & _
            "o Change Settings"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 799)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(189, 13)
        Me.LinkLabel1.TabIndex = 467
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Scratchpad Memory Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Controls.Add(Me.Label11)
        Me.GroupBox23.Controls.Add(Me.Label12)
        Me.GroupBox23.Controls.Add(Me.Label13)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 519)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(644, 106)
        Me.GroupBox23.TabIndex = 466
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(559, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(26, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 15)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Method"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 15)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 15)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Receive"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 15)
        Me.Label13.TabIndex = 95
        Me.Label13.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(559, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(559, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(559, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(855, 12)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 474
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        Me.MORE.Visible = False
        '
        'M1C9
        '
        Me.M1C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1C9.Location = New System.Drawing.Point(443, 10)
        Me.M1C9.MaxLength = 3
        Me.M1C9.Name = "M1C9"
        Me.M1C9.Size = New System.Drawing.Size(39, 21)
        Me.M1C9.TabIndex = 11
        Me.M1C9.Text = "255"
        Me.M1C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TX1C
        '
        Me.TX1C.Location = New System.Drawing.Point(58, 10)
        Me.TX1C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX1C.Name = "TX1C"
        Me.TX1C.Size = New System.Drawing.Size(46, 20)
        Me.TX1C.TabIndex = 475
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TX1O)
        Me.GroupBox1.Controls.Add(Me.M1O1)
        Me.GroupBox1.Controls.Add(Me.M1O9)
        Me.GroupBox1.Controls.Add(Me.M1O2)
        Me.GroupBox1.Controls.Add(Me.M1O3)
        Me.GroupBox1.Controls.Add(Me.M1O8)
        Me.GroupBox1.Controls.Add(Me.M1O4)
        Me.GroupBox1.Controls.Add(Me.M1O5)
        Me.GroupBox1.Controls.Add(Me.M1O7)
        Me.GroupBox1.Controls.Add(Me.M1O6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TX1C)
        Me.GroupBox1.Controls.Add(Me.M1C1)
        Me.GroupBox1.Controls.Add(Me.M1C9)
        Me.GroupBox1.Controls.Add(Me.M1C2)
        Me.GroupBox1.Controls.Add(Me.M1C3)
        Me.GroupBox1.Controls.Add(Me.M1C8)
        Me.GroupBox1.Controls.Add(Me.M1C4)
        Me.GroupBox1.Controls.Add(Me.M1C5)
        Me.GroupBox1.Controls.Add(Me.M1C7)
        Me.GroupBox1.Controls.Add(Me.M1C6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox1.TabIndex = 476
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 487
        Me.Label3.Text = "Open:"
        '
        'TX1O
        '
        Me.TX1O.Location = New System.Drawing.Point(58, 33)
        Me.TX1O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX1O.Name = "TX1O"
        Me.TX1O.Size = New System.Drawing.Size(46, 20)
        Me.TX1O.TabIndex = 486
        '
        'M1O1
        '
        Me.M1O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O1.Location = New System.Drawing.Point(107, 33)
        Me.M1O1.MaxLength = 3
        Me.M1O1.Name = "M1O1"
        Me.M1O1.Size = New System.Drawing.Size(39, 21)
        Me.M1O1.TabIndex = 477
        Me.M1O1.Text = "255"
        Me.M1O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O9
        '
        Me.M1O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O9.Location = New System.Drawing.Point(443, 33)
        Me.M1O9.MaxLength = 3
        Me.M1O9.Name = "M1O9"
        Me.M1O9.Size = New System.Drawing.Size(39, 21)
        Me.M1O9.TabIndex = 485
        Me.M1O9.Text = "255"
        Me.M1O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O2
        '
        Me.M1O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O2.Location = New System.Drawing.Point(149, 33)
        Me.M1O2.MaxLength = 3
        Me.M1O2.Name = "M1O2"
        Me.M1O2.Size = New System.Drawing.Size(39, 21)
        Me.M1O2.TabIndex = 478
        Me.M1O2.Text = "255"
        Me.M1O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O3
        '
        Me.M1O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O3.Location = New System.Drawing.Point(191, 33)
        Me.M1O3.MaxLength = 3
        Me.M1O3.Name = "M1O3"
        Me.M1O3.Size = New System.Drawing.Size(39, 21)
        Me.M1O3.TabIndex = 479
        Me.M1O3.Text = "255"
        Me.M1O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O8
        '
        Me.M1O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O8.Location = New System.Drawing.Point(401, 33)
        Me.M1O8.MaxLength = 3
        Me.M1O8.Name = "M1O8"
        Me.M1O8.Size = New System.Drawing.Size(39, 21)
        Me.M1O8.TabIndex = 484
        Me.M1O8.Text = "255"
        Me.M1O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O4
        '
        Me.M1O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O4.Location = New System.Drawing.Point(233, 33)
        Me.M1O4.MaxLength = 3
        Me.M1O4.Name = "M1O4"
        Me.M1O4.Size = New System.Drawing.Size(39, 21)
        Me.M1O4.TabIndex = 480
        Me.M1O4.Text = "255"
        Me.M1O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O5
        '
        Me.M1O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O5.Location = New System.Drawing.Point(275, 33)
        Me.M1O5.MaxLength = 3
        Me.M1O5.Name = "M1O5"
        Me.M1O5.Size = New System.Drawing.Size(39, 21)
        Me.M1O5.TabIndex = 481
        Me.M1O5.Text = "255"
        Me.M1O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O7
        '
        Me.M1O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O7.Location = New System.Drawing.Point(359, 33)
        Me.M1O7.MaxLength = 3
        Me.M1O7.Name = "M1O7"
        Me.M1O7.Size = New System.Drawing.Size(39, 21)
        Me.M1O7.TabIndex = 483
        Me.M1O7.Text = "255"
        Me.M1O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M1O6
        '
        Me.M1O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1O6.Location = New System.Drawing.Point(317, 33)
        Me.M1O6.MaxLength = 3
        Me.M1O6.Name = "M1O6"
        Me.M1O6.Size = New System.Drawing.Size(39, 21)
        Me.M1O6.TabIndex = 482
        Me.M1O6.Text = "255"
        Me.M1O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 476
        Me.Label1.Text = "Closed:"
        '
        'TXType1
        '
        Me.TXType1.DropDownWidth = 200
        Me.TXType1.FormattingEnabled = True
        Me.TXType1.Items.AddRange(New Object() {"State Change", "Time Slot", "Smart Mode"})
        Me.TXType1.Location = New System.Drawing.Point(9, 19)
        Me.TXType1.Name = "TXType1"
        Me.TXType1.Size = New System.Drawing.Size(269, 21)
        Me.TXType1.TabIndex = 486
        Me.TXType1.Text = "State Change Only"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TX2O)
        Me.GroupBox2.Controls.Add(Me.M2O1)
        Me.GroupBox2.Controls.Add(Me.M2O9)
        Me.GroupBox2.Controls.Add(Me.M2O2)
        Me.GroupBox2.Controls.Add(Me.M2O3)
        Me.GroupBox2.Controls.Add(Me.M2O8)
        Me.GroupBox2.Controls.Add(Me.M2O4)
        Me.GroupBox2.Controls.Add(Me.M2O5)
        Me.GroupBox2.Controls.Add(Me.M2O7)
        Me.GroupBox2.Controls.Add(Me.M2O6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TX2C)
        Me.GroupBox2.Controls.Add(Me.M2C1)
        Me.GroupBox2.Controls.Add(Me.M2C9)
        Me.GroupBox2.Controls.Add(Me.M2C2)
        Me.GroupBox2.Controls.Add(Me.M2C3)
        Me.GroupBox2.Controls.Add(Me.M2C8)
        Me.GroupBox2.Controls.Add(Me.M2C4)
        Me.GroupBox2.Controls.Add(Me.M2C5)
        Me.GroupBox2.Controls.Add(Me.M2C7)
        Me.GroupBox2.Controls.Add(Me.M2C6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 75)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox2.TabIndex = 477
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 487
        Me.Label4.Text = "Open:"
        '
        'TX2O
        '
        Me.TX2O.Location = New System.Drawing.Point(58, 33)
        Me.TX2O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX2O.Name = "TX2O"
        Me.TX2O.Size = New System.Drawing.Size(46, 20)
        Me.TX2O.TabIndex = 486
        '
        'M2O1
        '
        Me.M2O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O1.Location = New System.Drawing.Point(107, 33)
        Me.M2O1.MaxLength = 3
        Me.M2O1.Name = "M2O1"
        Me.M2O1.Size = New System.Drawing.Size(39, 21)
        Me.M2O1.TabIndex = 477
        Me.M2O1.Text = "255"
        Me.M2O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O9
        '
        Me.M2O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O9.Location = New System.Drawing.Point(443, 33)
        Me.M2O9.MaxLength = 3
        Me.M2O9.Name = "M2O9"
        Me.M2O9.Size = New System.Drawing.Size(39, 21)
        Me.M2O9.TabIndex = 485
        Me.M2O9.Text = "255"
        Me.M2O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O2
        '
        Me.M2O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O2.Location = New System.Drawing.Point(149, 33)
        Me.M2O2.MaxLength = 3
        Me.M2O2.Name = "M2O2"
        Me.M2O2.Size = New System.Drawing.Size(39, 21)
        Me.M2O2.TabIndex = 478
        Me.M2O2.Text = "255"
        Me.M2O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O3
        '
        Me.M2O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O3.Location = New System.Drawing.Point(191, 33)
        Me.M2O3.MaxLength = 3
        Me.M2O3.Name = "M2O3"
        Me.M2O3.Size = New System.Drawing.Size(39, 21)
        Me.M2O3.TabIndex = 479
        Me.M2O3.Text = "255"
        Me.M2O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O8
        '
        Me.M2O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O8.Location = New System.Drawing.Point(401, 33)
        Me.M2O8.MaxLength = 3
        Me.M2O8.Name = "M2O8"
        Me.M2O8.Size = New System.Drawing.Size(39, 21)
        Me.M2O8.TabIndex = 484
        Me.M2O8.Text = "255"
        Me.M2O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O4
        '
        Me.M2O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O4.Location = New System.Drawing.Point(233, 33)
        Me.M2O4.MaxLength = 3
        Me.M2O4.Name = "M2O4"
        Me.M2O4.Size = New System.Drawing.Size(39, 21)
        Me.M2O4.TabIndex = 480
        Me.M2O4.Text = "255"
        Me.M2O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O5
        '
        Me.M2O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O5.Location = New System.Drawing.Point(275, 33)
        Me.M2O5.MaxLength = 3
        Me.M2O5.Name = "M2O5"
        Me.M2O5.Size = New System.Drawing.Size(39, 21)
        Me.M2O5.TabIndex = 481
        Me.M2O5.Text = "255"
        Me.M2O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O7
        '
        Me.M2O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O7.Location = New System.Drawing.Point(359, 33)
        Me.M2O7.MaxLength = 3
        Me.M2O7.Name = "M2O7"
        Me.M2O7.Size = New System.Drawing.Size(39, 21)
        Me.M2O7.TabIndex = 483
        Me.M2O7.Text = "255"
        Me.M2O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2O6
        '
        Me.M2O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2O6.Location = New System.Drawing.Point(317, 33)
        Me.M2O6.MaxLength = 3
        Me.M2O6.Name = "M2O6"
        Me.M2O6.Size = New System.Drawing.Size(39, 21)
        Me.M2O6.TabIndex = 482
        Me.M2O6.Text = "255"
        Me.M2O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 476
        Me.Label5.Text = "Closed:"
        '
        'TX2C
        '
        Me.TX2C.Location = New System.Drawing.Point(58, 10)
        Me.TX2C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX2C.Name = "TX2C"
        Me.TX2C.Size = New System.Drawing.Size(46, 20)
        Me.TX2C.TabIndex = 475
        '
        'M2C1
        '
        Me.M2C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C1.Location = New System.Drawing.Point(107, 10)
        Me.M2C1.MaxLength = 3
        Me.M2C1.Name = "M2C1"
        Me.M2C1.Size = New System.Drawing.Size(39, 21)
        Me.M2C1.TabIndex = 2
        Me.M2C1.Text = "255"
        Me.M2C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C9
        '
        Me.M2C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C9.Location = New System.Drawing.Point(443, 10)
        Me.M2C9.MaxLength = 3
        Me.M2C9.Name = "M2C9"
        Me.M2C9.Size = New System.Drawing.Size(39, 21)
        Me.M2C9.TabIndex = 11
        Me.M2C9.Text = "255"
        Me.M2C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C2
        '
        Me.M2C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C2.Location = New System.Drawing.Point(149, 10)
        Me.M2C2.MaxLength = 3
        Me.M2C2.Name = "M2C2"
        Me.M2C2.Size = New System.Drawing.Size(39, 21)
        Me.M2C2.TabIndex = 3
        Me.M2C2.Text = "255"
        Me.M2C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C3
        '
        Me.M2C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C3.Location = New System.Drawing.Point(191, 10)
        Me.M2C3.MaxLength = 3
        Me.M2C3.Name = "M2C3"
        Me.M2C3.Size = New System.Drawing.Size(39, 21)
        Me.M2C3.TabIndex = 4
        Me.M2C3.Text = "255"
        Me.M2C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C8
        '
        Me.M2C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C8.Location = New System.Drawing.Point(401, 10)
        Me.M2C8.MaxLength = 3
        Me.M2C8.Name = "M2C8"
        Me.M2C8.Size = New System.Drawing.Size(39, 21)
        Me.M2C8.TabIndex = 10
        Me.M2C8.Text = "255"
        Me.M2C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C4
        '
        Me.M2C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C4.Location = New System.Drawing.Point(233, 10)
        Me.M2C4.MaxLength = 3
        Me.M2C4.Name = "M2C4"
        Me.M2C4.Size = New System.Drawing.Size(39, 21)
        Me.M2C4.TabIndex = 5
        Me.M2C4.Text = "255"
        Me.M2C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C5
        '
        Me.M2C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C5.Location = New System.Drawing.Point(275, 10)
        Me.M2C5.MaxLength = 3
        Me.M2C5.Name = "M2C5"
        Me.M2C5.Size = New System.Drawing.Size(39, 21)
        Me.M2C5.TabIndex = 6
        Me.M2C5.Text = "255"
        Me.M2C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C7
        '
        Me.M2C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C7.Location = New System.Drawing.Point(359, 10)
        Me.M2C7.MaxLength = 3
        Me.M2C7.Name = "M2C7"
        Me.M2C7.Size = New System.Drawing.Size(39, 21)
        Me.M2C7.TabIndex = 8
        Me.M2C7.Text = "255"
        Me.M2C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M2C6
        '
        Me.M2C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2C6.Location = New System.Drawing.Point(317, 10)
        Me.M2C6.MaxLength = 3
        Me.M2C6.Name = "M2C6"
        Me.M2C6.Size = New System.Drawing.Size(39, 21)
        Me.M2C6.TabIndex = 7
        Me.M2C6.Text = "255"
        Me.M2C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TX3O)
        Me.GroupBox3.Controls.Add(Me.M3O1)
        Me.GroupBox3.Controls.Add(Me.M3O9)
        Me.GroupBox3.Controls.Add(Me.M3O2)
        Me.GroupBox3.Controls.Add(Me.M3O3)
        Me.GroupBox3.Controls.Add(Me.M3O8)
        Me.GroupBox3.Controls.Add(Me.M3O4)
        Me.GroupBox3.Controls.Add(Me.M3O5)
        Me.GroupBox3.Controls.Add(Me.M3O7)
        Me.GroupBox3.Controls.Add(Me.M3O6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TX3C)
        Me.GroupBox3.Controls.Add(Me.M3C1)
        Me.GroupBox3.Controls.Add(Me.M3C9)
        Me.GroupBox3.Controls.Add(Me.M3C2)
        Me.GroupBox3.Controls.Add(Me.M3C3)
        Me.GroupBox3.Controls.Add(Me.M3C8)
        Me.GroupBox3.Controls.Add(Me.M3C4)
        Me.GroupBox3.Controls.Add(Me.M3C5)
        Me.GroupBox3.Controls.Add(Me.M3C7)
        Me.GroupBox3.Controls.Add(Me.M3C6)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 138)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox3.TabIndex = 478
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Input 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 487
        Me.Label6.Text = "Open:"
        '
        'TX3O
        '
        Me.TX3O.Location = New System.Drawing.Point(58, 33)
        Me.TX3O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX3O.Name = "TX3O"
        Me.TX3O.Size = New System.Drawing.Size(46, 20)
        Me.TX3O.TabIndex = 486
        '
        'M3O1
        '
        Me.M3O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O1.Location = New System.Drawing.Point(107, 33)
        Me.M3O1.MaxLength = 3
        Me.M3O1.Name = "M3O1"
        Me.M3O1.Size = New System.Drawing.Size(39, 21)
        Me.M3O1.TabIndex = 477
        Me.M3O1.Text = "255"
        Me.M3O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O9
        '
        Me.M3O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O9.Location = New System.Drawing.Point(443, 33)
        Me.M3O9.MaxLength = 3
        Me.M3O9.Name = "M3O9"
        Me.M3O9.Size = New System.Drawing.Size(39, 21)
        Me.M3O9.TabIndex = 485
        Me.M3O9.Text = "255"
        Me.M3O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O2
        '
        Me.M3O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O2.Location = New System.Drawing.Point(149, 33)
        Me.M3O2.MaxLength = 3
        Me.M3O2.Name = "M3O2"
        Me.M3O2.Size = New System.Drawing.Size(39, 21)
        Me.M3O2.TabIndex = 478
        Me.M3O2.Text = "255"
        Me.M3O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O3
        '
        Me.M3O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O3.Location = New System.Drawing.Point(191, 33)
        Me.M3O3.MaxLength = 3
        Me.M3O3.Name = "M3O3"
        Me.M3O3.Size = New System.Drawing.Size(39, 21)
        Me.M3O3.TabIndex = 479
        Me.M3O3.Text = "255"
        Me.M3O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O8
        '
        Me.M3O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O8.Location = New System.Drawing.Point(401, 33)
        Me.M3O8.MaxLength = 3
        Me.M3O8.Name = "M3O8"
        Me.M3O8.Size = New System.Drawing.Size(39, 21)
        Me.M3O8.TabIndex = 484
        Me.M3O8.Text = "255"
        Me.M3O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O4
        '
        Me.M3O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O4.Location = New System.Drawing.Point(233, 33)
        Me.M3O4.MaxLength = 3
        Me.M3O4.Name = "M3O4"
        Me.M3O4.Size = New System.Drawing.Size(39, 21)
        Me.M3O4.TabIndex = 480
        Me.M3O4.Text = "255"
        Me.M3O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O5
        '
        Me.M3O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O5.Location = New System.Drawing.Point(275, 33)
        Me.M3O5.MaxLength = 3
        Me.M3O5.Name = "M3O5"
        Me.M3O5.Size = New System.Drawing.Size(39, 21)
        Me.M3O5.TabIndex = 481
        Me.M3O5.Text = "255"
        Me.M3O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O7
        '
        Me.M3O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O7.Location = New System.Drawing.Point(359, 33)
        Me.M3O7.MaxLength = 3
        Me.M3O7.Name = "M3O7"
        Me.M3O7.Size = New System.Drawing.Size(39, 21)
        Me.M3O7.TabIndex = 483
        Me.M3O7.Text = "255"
        Me.M3O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3O6
        '
        Me.M3O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3O6.Location = New System.Drawing.Point(317, 33)
        Me.M3O6.MaxLength = 3
        Me.M3O6.Name = "M3O6"
        Me.M3O6.Size = New System.Drawing.Size(39, 21)
        Me.M3O6.TabIndex = 482
        Me.M3O6.Text = "255"
        Me.M3O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 476
        Me.Label7.Text = "Closed:"
        '
        'TX3C
        '
        Me.TX3C.Location = New System.Drawing.Point(58, 10)
        Me.TX3C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX3C.Name = "TX3C"
        Me.TX3C.Size = New System.Drawing.Size(46, 20)
        Me.TX3C.TabIndex = 475
        '
        'M3C1
        '
        Me.M3C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C1.Location = New System.Drawing.Point(107, 10)
        Me.M3C1.MaxLength = 3
        Me.M3C1.Name = "M3C1"
        Me.M3C1.Size = New System.Drawing.Size(39, 21)
        Me.M3C1.TabIndex = 2
        Me.M3C1.Text = "255"
        Me.M3C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C9
        '
        Me.M3C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C9.Location = New System.Drawing.Point(443, 10)
        Me.M3C9.MaxLength = 3
        Me.M3C9.Name = "M3C9"
        Me.M3C9.Size = New System.Drawing.Size(39, 21)
        Me.M3C9.TabIndex = 11
        Me.M3C9.Text = "255"
        Me.M3C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C2
        '
        Me.M3C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C2.Location = New System.Drawing.Point(149, 10)
        Me.M3C2.MaxLength = 3
        Me.M3C2.Name = "M3C2"
        Me.M3C2.Size = New System.Drawing.Size(39, 21)
        Me.M3C2.TabIndex = 3
        Me.M3C2.Text = "255"
        Me.M3C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C3
        '
        Me.M3C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C3.Location = New System.Drawing.Point(191, 10)
        Me.M3C3.MaxLength = 3
        Me.M3C3.Name = "M3C3"
        Me.M3C3.Size = New System.Drawing.Size(39, 21)
        Me.M3C3.TabIndex = 4
        Me.M3C3.Text = "255"
        Me.M3C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C8
        '
        Me.M3C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C8.Location = New System.Drawing.Point(401, 10)
        Me.M3C8.MaxLength = 3
        Me.M3C8.Name = "M3C8"
        Me.M3C8.Size = New System.Drawing.Size(39, 21)
        Me.M3C8.TabIndex = 10
        Me.M3C8.Text = "255"
        Me.M3C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C4
        '
        Me.M3C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C4.Location = New System.Drawing.Point(233, 10)
        Me.M3C4.MaxLength = 3
        Me.M3C4.Name = "M3C4"
        Me.M3C4.Size = New System.Drawing.Size(39, 21)
        Me.M3C4.TabIndex = 5
        Me.M3C4.Text = "255"
        Me.M3C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C5
        '
        Me.M3C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C5.Location = New System.Drawing.Point(275, 10)
        Me.M3C5.MaxLength = 3
        Me.M3C5.Name = "M3C5"
        Me.M3C5.Size = New System.Drawing.Size(39, 21)
        Me.M3C5.TabIndex = 6
        Me.M3C5.Text = "255"
        Me.M3C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C7
        '
        Me.M3C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C7.Location = New System.Drawing.Point(359, 10)
        Me.M3C7.MaxLength = 3
        Me.M3C7.Name = "M3C7"
        Me.M3C7.Size = New System.Drawing.Size(39, 21)
        Me.M3C7.TabIndex = 8
        Me.M3C7.Text = "255"
        Me.M3C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M3C6
        '
        Me.M3C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3C6.Location = New System.Drawing.Point(317, 10)
        Me.M3C6.MaxLength = 3
        Me.M3C6.Name = "M3C6"
        Me.M3C6.Size = New System.Drawing.Size(39, 21)
        Me.M3C6.TabIndex = 7
        Me.M3C6.Text = "255"
        Me.M3C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TX4O)
        Me.GroupBox4.Controls.Add(Me.M4O1)
        Me.GroupBox4.Controls.Add(Me.M4O9)
        Me.GroupBox4.Controls.Add(Me.M4O2)
        Me.GroupBox4.Controls.Add(Me.M4O3)
        Me.GroupBox4.Controls.Add(Me.M4O8)
        Me.GroupBox4.Controls.Add(Me.M4O4)
        Me.GroupBox4.Controls.Add(Me.M4O5)
        Me.GroupBox4.Controls.Add(Me.M4O7)
        Me.GroupBox4.Controls.Add(Me.M4O6)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TX4C)
        Me.GroupBox4.Controls.Add(Me.M4C1)
        Me.GroupBox4.Controls.Add(Me.M4C9)
        Me.GroupBox4.Controls.Add(Me.M4C2)
        Me.GroupBox4.Controls.Add(Me.M4C3)
        Me.GroupBox4.Controls.Add(Me.M4C8)
        Me.GroupBox4.Controls.Add(Me.M4C4)
        Me.GroupBox4.Controls.Add(Me.M4C5)
        Me.GroupBox4.Controls.Add(Me.M4C7)
        Me.GroupBox4.Controls.Add(Me.M4C6)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 201)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox4.TabIndex = 479
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input 4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 487
        Me.Label8.Text = "Open:"
        '
        'TX4O
        '
        Me.TX4O.Location = New System.Drawing.Point(58, 33)
        Me.TX4O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX4O.Name = "TX4O"
        Me.TX4O.Size = New System.Drawing.Size(46, 20)
        Me.TX4O.TabIndex = 486
        '
        'M4O1
        '
        Me.M4O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O1.Location = New System.Drawing.Point(107, 33)
        Me.M4O1.MaxLength = 3
        Me.M4O1.Name = "M4O1"
        Me.M4O1.Size = New System.Drawing.Size(39, 21)
        Me.M4O1.TabIndex = 477
        Me.M4O1.Text = "255"
        Me.M4O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O9
        '
        Me.M4O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O9.Location = New System.Drawing.Point(443, 33)
        Me.M4O9.MaxLength = 3
        Me.M4O9.Name = "M4O9"
        Me.M4O9.Size = New System.Drawing.Size(39, 21)
        Me.M4O9.TabIndex = 485
        Me.M4O9.Text = "255"
        Me.M4O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O2
        '
        Me.M4O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O2.Location = New System.Drawing.Point(149, 33)
        Me.M4O2.MaxLength = 3
        Me.M4O2.Name = "M4O2"
        Me.M4O2.Size = New System.Drawing.Size(39, 21)
        Me.M4O2.TabIndex = 478
        Me.M4O2.Text = "255"
        Me.M4O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O3
        '
        Me.M4O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O3.Location = New System.Drawing.Point(191, 33)
        Me.M4O3.MaxLength = 3
        Me.M4O3.Name = "M4O3"
        Me.M4O3.Size = New System.Drawing.Size(39, 21)
        Me.M4O3.TabIndex = 479
        Me.M4O3.Text = "255"
        Me.M4O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O8
        '
        Me.M4O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O8.Location = New System.Drawing.Point(401, 33)
        Me.M4O8.MaxLength = 3
        Me.M4O8.Name = "M4O8"
        Me.M4O8.Size = New System.Drawing.Size(39, 21)
        Me.M4O8.TabIndex = 484
        Me.M4O8.Text = "255"
        Me.M4O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O4
        '
        Me.M4O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O4.Location = New System.Drawing.Point(233, 33)
        Me.M4O4.MaxLength = 3
        Me.M4O4.Name = "M4O4"
        Me.M4O4.Size = New System.Drawing.Size(39, 21)
        Me.M4O4.TabIndex = 480
        Me.M4O4.Text = "255"
        Me.M4O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O5
        '
        Me.M4O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O5.Location = New System.Drawing.Point(275, 33)
        Me.M4O5.MaxLength = 3
        Me.M4O5.Name = "M4O5"
        Me.M4O5.Size = New System.Drawing.Size(39, 21)
        Me.M4O5.TabIndex = 481
        Me.M4O5.Text = "255"
        Me.M4O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O7
        '
        Me.M4O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O7.Location = New System.Drawing.Point(359, 33)
        Me.M4O7.MaxLength = 3
        Me.M4O7.Name = "M4O7"
        Me.M4O7.Size = New System.Drawing.Size(39, 21)
        Me.M4O7.TabIndex = 483
        Me.M4O7.Text = "255"
        Me.M4O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4O6
        '
        Me.M4O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4O6.Location = New System.Drawing.Point(317, 33)
        Me.M4O6.MaxLength = 3
        Me.M4O6.Name = "M4O6"
        Me.M4O6.Size = New System.Drawing.Size(39, 21)
        Me.M4O6.TabIndex = 482
        Me.M4O6.Text = "255"
        Me.M4O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 476
        Me.Label9.Text = "Closed:"
        '
        'TX4C
        '
        Me.TX4C.Location = New System.Drawing.Point(58, 10)
        Me.TX4C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX4C.Name = "TX4C"
        Me.TX4C.Size = New System.Drawing.Size(46, 20)
        Me.TX4C.TabIndex = 475
        '
        'M4C1
        '
        Me.M4C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C1.Location = New System.Drawing.Point(107, 10)
        Me.M4C1.MaxLength = 3
        Me.M4C1.Name = "M4C1"
        Me.M4C1.Size = New System.Drawing.Size(39, 21)
        Me.M4C1.TabIndex = 2
        Me.M4C1.Text = "255"
        Me.M4C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C9
        '
        Me.M4C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C9.Location = New System.Drawing.Point(443, 10)
        Me.M4C9.MaxLength = 3
        Me.M4C9.Name = "M4C9"
        Me.M4C9.Size = New System.Drawing.Size(39, 21)
        Me.M4C9.TabIndex = 11
        Me.M4C9.Text = "255"
        Me.M4C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C2
        '
        Me.M4C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C2.Location = New System.Drawing.Point(149, 10)
        Me.M4C2.MaxLength = 3
        Me.M4C2.Name = "M4C2"
        Me.M4C2.Size = New System.Drawing.Size(39, 21)
        Me.M4C2.TabIndex = 3
        Me.M4C2.Text = "255"
        Me.M4C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C3
        '
        Me.M4C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C3.Location = New System.Drawing.Point(191, 10)
        Me.M4C3.MaxLength = 3
        Me.M4C3.Name = "M4C3"
        Me.M4C3.Size = New System.Drawing.Size(39, 21)
        Me.M4C3.TabIndex = 4
        Me.M4C3.Text = "255"
        Me.M4C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C8
        '
        Me.M4C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C8.Location = New System.Drawing.Point(401, 10)
        Me.M4C8.MaxLength = 3
        Me.M4C8.Name = "M4C8"
        Me.M4C8.Size = New System.Drawing.Size(39, 21)
        Me.M4C8.TabIndex = 10
        Me.M4C8.Text = "255"
        Me.M4C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C4
        '
        Me.M4C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C4.Location = New System.Drawing.Point(233, 10)
        Me.M4C4.MaxLength = 3
        Me.M4C4.Name = "M4C4"
        Me.M4C4.Size = New System.Drawing.Size(39, 21)
        Me.M4C4.TabIndex = 5
        Me.M4C4.Text = "255"
        Me.M4C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C5
        '
        Me.M4C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C5.Location = New System.Drawing.Point(275, 10)
        Me.M4C5.MaxLength = 3
        Me.M4C5.Name = "M4C5"
        Me.M4C5.Size = New System.Drawing.Size(39, 21)
        Me.M4C5.TabIndex = 6
        Me.M4C5.Text = "255"
        Me.M4C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C7
        '
        Me.M4C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C7.Location = New System.Drawing.Point(359, 10)
        Me.M4C7.MaxLength = 3
        Me.M4C7.Name = "M4C7"
        Me.M4C7.Size = New System.Drawing.Size(39, 21)
        Me.M4C7.TabIndex = 8
        Me.M4C7.Text = "255"
        Me.M4C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M4C6
        '
        Me.M4C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M4C6.Location = New System.Drawing.Point(317, 10)
        Me.M4C6.MaxLength = 3
        Me.M4C6.Name = "M4C6"
        Me.M4C6.Size = New System.Drawing.Size(39, 21)
        Me.M4C6.TabIndex = 7
        Me.M4C6.Text = "255"
        Me.M4C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TX5O)
        Me.GroupBox5.Controls.Add(Me.M5O1)
        Me.GroupBox5.Controls.Add(Me.M5O9)
        Me.GroupBox5.Controls.Add(Me.M5O2)
        Me.GroupBox5.Controls.Add(Me.M5O3)
        Me.GroupBox5.Controls.Add(Me.M5O8)
        Me.GroupBox5.Controls.Add(Me.M5O4)
        Me.GroupBox5.Controls.Add(Me.M5O5)
        Me.GroupBox5.Controls.Add(Me.M5O7)
        Me.GroupBox5.Controls.Add(Me.M5O6)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.TX5C)
        Me.GroupBox5.Controls.Add(Me.M5C1)
        Me.GroupBox5.Controls.Add(Me.M5C9)
        Me.GroupBox5.Controls.Add(Me.M5C2)
        Me.GroupBox5.Controls.Add(Me.M5C3)
        Me.GroupBox5.Controls.Add(Me.M5C8)
        Me.GroupBox5.Controls.Add(Me.M5C4)
        Me.GroupBox5.Controls.Add(Me.M5C5)
        Me.GroupBox5.Controls.Add(Me.M5C7)
        Me.GroupBox5.Controls.Add(Me.M5C6)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 264)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox5.TabIndex = 480
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Input 5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 487
        Me.Label14.Text = "Open:"
        '
        'TX5O
        '
        Me.TX5O.Location = New System.Drawing.Point(58, 33)
        Me.TX5O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX5O.Name = "TX5O"
        Me.TX5O.Size = New System.Drawing.Size(46, 20)
        Me.TX5O.TabIndex = 486
        '
        'M5O1
        '
        Me.M5O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O1.Location = New System.Drawing.Point(107, 33)
        Me.M5O1.MaxLength = 3
        Me.M5O1.Name = "M5O1"
        Me.M5O1.Size = New System.Drawing.Size(39, 21)
        Me.M5O1.TabIndex = 477
        Me.M5O1.Text = "255"
        Me.M5O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O9
        '
        Me.M5O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O9.Location = New System.Drawing.Point(443, 33)
        Me.M5O9.MaxLength = 3
        Me.M5O9.Name = "M5O9"
        Me.M5O9.Size = New System.Drawing.Size(39, 21)
        Me.M5O9.TabIndex = 485
        Me.M5O9.Text = "255"
        Me.M5O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O2
        '
        Me.M5O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O2.Location = New System.Drawing.Point(149, 33)
        Me.M5O2.MaxLength = 3
        Me.M5O2.Name = "M5O2"
        Me.M5O2.Size = New System.Drawing.Size(39, 21)
        Me.M5O2.TabIndex = 478
        Me.M5O2.Text = "255"
        Me.M5O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O3
        '
        Me.M5O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O3.Location = New System.Drawing.Point(191, 33)
        Me.M5O3.MaxLength = 3
        Me.M5O3.Name = "M5O3"
        Me.M5O3.Size = New System.Drawing.Size(39, 21)
        Me.M5O3.TabIndex = 479
        Me.M5O3.Text = "255"
        Me.M5O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O8
        '
        Me.M5O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O8.Location = New System.Drawing.Point(401, 33)
        Me.M5O8.MaxLength = 3
        Me.M5O8.Name = "M5O8"
        Me.M5O8.Size = New System.Drawing.Size(39, 21)
        Me.M5O8.TabIndex = 484
        Me.M5O8.Text = "255"
        Me.M5O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O4
        '
        Me.M5O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O4.Location = New System.Drawing.Point(233, 33)
        Me.M5O4.MaxLength = 3
        Me.M5O4.Name = "M5O4"
        Me.M5O4.Size = New System.Drawing.Size(39, 21)
        Me.M5O4.TabIndex = 480
        Me.M5O4.Text = "255"
        Me.M5O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O5
        '
        Me.M5O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O5.Location = New System.Drawing.Point(275, 33)
        Me.M5O5.MaxLength = 3
        Me.M5O5.Name = "M5O5"
        Me.M5O5.Size = New System.Drawing.Size(39, 21)
        Me.M5O5.TabIndex = 481
        Me.M5O5.Text = "255"
        Me.M5O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O7
        '
        Me.M5O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O7.Location = New System.Drawing.Point(359, 33)
        Me.M5O7.MaxLength = 3
        Me.M5O7.Name = "M5O7"
        Me.M5O7.Size = New System.Drawing.Size(39, 21)
        Me.M5O7.TabIndex = 483
        Me.M5O7.Text = "255"
        Me.M5O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5O6
        '
        Me.M5O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5O6.Location = New System.Drawing.Point(317, 33)
        Me.M5O6.MaxLength = 3
        Me.M5O6.Name = "M5O6"
        Me.M5O6.Size = New System.Drawing.Size(39, 21)
        Me.M5O6.TabIndex = 482
        Me.M5O6.Text = "255"
        Me.M5O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 476
        Me.Label15.Text = "Closed:"
        '
        'TX5C
        '
        Me.TX5C.Location = New System.Drawing.Point(58, 10)
        Me.TX5C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX5C.Name = "TX5C"
        Me.TX5C.Size = New System.Drawing.Size(46, 20)
        Me.TX5C.TabIndex = 475
        '
        'M5C1
        '
        Me.M5C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C1.Location = New System.Drawing.Point(107, 10)
        Me.M5C1.MaxLength = 3
        Me.M5C1.Name = "M5C1"
        Me.M5C1.Size = New System.Drawing.Size(39, 21)
        Me.M5C1.TabIndex = 2
        Me.M5C1.Text = "255"
        Me.M5C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C9
        '
        Me.M5C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C9.Location = New System.Drawing.Point(443, 10)
        Me.M5C9.MaxLength = 3
        Me.M5C9.Name = "M5C9"
        Me.M5C9.Size = New System.Drawing.Size(39, 21)
        Me.M5C9.TabIndex = 11
        Me.M5C9.Text = "255"
        Me.M5C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C2
        '
        Me.M5C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C2.Location = New System.Drawing.Point(149, 10)
        Me.M5C2.MaxLength = 3
        Me.M5C2.Name = "M5C2"
        Me.M5C2.Size = New System.Drawing.Size(39, 21)
        Me.M5C2.TabIndex = 3
        Me.M5C2.Text = "255"
        Me.M5C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C3
        '
        Me.M5C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C3.Location = New System.Drawing.Point(191, 10)
        Me.M5C3.MaxLength = 3
        Me.M5C3.Name = "M5C3"
        Me.M5C3.Size = New System.Drawing.Size(39, 21)
        Me.M5C3.TabIndex = 4
        Me.M5C3.Text = "255"
        Me.M5C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C8
        '
        Me.M5C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C8.Location = New System.Drawing.Point(401, 10)
        Me.M5C8.MaxLength = 3
        Me.M5C8.Name = "M5C8"
        Me.M5C8.Size = New System.Drawing.Size(39, 21)
        Me.M5C8.TabIndex = 10
        Me.M5C8.Text = "255"
        Me.M5C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C4
        '
        Me.M5C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C4.Location = New System.Drawing.Point(233, 10)
        Me.M5C4.MaxLength = 3
        Me.M5C4.Name = "M5C4"
        Me.M5C4.Size = New System.Drawing.Size(39, 21)
        Me.M5C4.TabIndex = 5
        Me.M5C4.Text = "255"
        Me.M5C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C5
        '
        Me.M5C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C5.Location = New System.Drawing.Point(275, 10)
        Me.M5C5.MaxLength = 3
        Me.M5C5.Name = "M5C5"
        Me.M5C5.Size = New System.Drawing.Size(39, 21)
        Me.M5C5.TabIndex = 6
        Me.M5C5.Text = "255"
        Me.M5C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C7
        '
        Me.M5C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C7.Location = New System.Drawing.Point(359, 10)
        Me.M5C7.MaxLength = 3
        Me.M5C7.Name = "M5C7"
        Me.M5C7.Size = New System.Drawing.Size(39, 21)
        Me.M5C7.TabIndex = 8
        Me.M5C7.Text = "255"
        Me.M5C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M5C6
        '
        Me.M5C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M5C6.Location = New System.Drawing.Point(317, 10)
        Me.M5C6.MaxLength = 3
        Me.M5C6.Name = "M5C6"
        Me.M5C6.Size = New System.Drawing.Size(39, 21)
        Me.M5C6.TabIndex = 7
        Me.M5C6.Text = "255"
        Me.M5C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.TX6O)
        Me.GroupBox6.Controls.Add(Me.M6O1)
        Me.GroupBox6.Controls.Add(Me.M6O9)
        Me.GroupBox6.Controls.Add(Me.M6O2)
        Me.GroupBox6.Controls.Add(Me.M6O3)
        Me.GroupBox6.Controls.Add(Me.M6O8)
        Me.GroupBox6.Controls.Add(Me.M6O4)
        Me.GroupBox6.Controls.Add(Me.M6O5)
        Me.GroupBox6.Controls.Add(Me.M6O7)
        Me.GroupBox6.Controls.Add(Me.M6O6)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.TX6C)
        Me.GroupBox6.Controls.Add(Me.M6C1)
        Me.GroupBox6.Controls.Add(Me.M6C9)
        Me.GroupBox6.Controls.Add(Me.M6C2)
        Me.GroupBox6.Controls.Add(Me.M6C3)
        Me.GroupBox6.Controls.Add(Me.M6C8)
        Me.GroupBox6.Controls.Add(Me.M6C4)
        Me.GroupBox6.Controls.Add(Me.M6C5)
        Me.GroupBox6.Controls.Add(Me.M6C7)
        Me.GroupBox6.Controls.Add(Me.M6C6)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 327)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox6.TabIndex = 481
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Input 6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 487
        Me.Label16.Text = "Open:"
        '
        'TX6O
        '
        Me.TX6O.Location = New System.Drawing.Point(58, 33)
        Me.TX6O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX6O.Name = "TX6O"
        Me.TX6O.Size = New System.Drawing.Size(46, 20)
        Me.TX6O.TabIndex = 486
        '
        'M6O1
        '
        Me.M6O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O1.Location = New System.Drawing.Point(107, 33)
        Me.M6O1.MaxLength = 3
        Me.M6O1.Name = "M6O1"
        Me.M6O1.Size = New System.Drawing.Size(39, 21)
        Me.M6O1.TabIndex = 477
        Me.M6O1.Text = "255"
        Me.M6O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O9
        '
        Me.M6O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O9.Location = New System.Drawing.Point(443, 33)
        Me.M6O9.MaxLength = 3
        Me.M6O9.Name = "M6O9"
        Me.M6O9.Size = New System.Drawing.Size(39, 21)
        Me.M6O9.TabIndex = 485
        Me.M6O9.Text = "255"
        Me.M6O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O2
        '
        Me.M6O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O2.Location = New System.Drawing.Point(149, 33)
        Me.M6O2.MaxLength = 3
        Me.M6O2.Name = "M6O2"
        Me.M6O2.Size = New System.Drawing.Size(39, 21)
        Me.M6O2.TabIndex = 478
        Me.M6O2.Text = "255"
        Me.M6O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O3
        '
        Me.M6O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O3.Location = New System.Drawing.Point(191, 33)
        Me.M6O3.MaxLength = 3
        Me.M6O3.Name = "M6O3"
        Me.M6O3.Size = New System.Drawing.Size(39, 21)
        Me.M6O3.TabIndex = 479
        Me.M6O3.Text = "255"
        Me.M6O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O8
        '
        Me.M6O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O8.Location = New System.Drawing.Point(401, 33)
        Me.M6O8.MaxLength = 3
        Me.M6O8.Name = "M6O8"
        Me.M6O8.Size = New System.Drawing.Size(39, 21)
        Me.M6O8.TabIndex = 484
        Me.M6O8.Text = "255"
        Me.M6O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O4
        '
        Me.M6O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O4.Location = New System.Drawing.Point(233, 33)
        Me.M6O4.MaxLength = 3
        Me.M6O4.Name = "M6O4"
        Me.M6O4.Size = New System.Drawing.Size(39, 21)
        Me.M6O4.TabIndex = 480
        Me.M6O4.Text = "255"
        Me.M6O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O5
        '
        Me.M6O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O5.Location = New System.Drawing.Point(275, 33)
        Me.M6O5.MaxLength = 3
        Me.M6O5.Name = "M6O5"
        Me.M6O5.Size = New System.Drawing.Size(39, 21)
        Me.M6O5.TabIndex = 481
        Me.M6O5.Text = "255"
        Me.M6O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O7
        '
        Me.M6O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O7.Location = New System.Drawing.Point(359, 33)
        Me.M6O7.MaxLength = 3
        Me.M6O7.Name = "M6O7"
        Me.M6O7.Size = New System.Drawing.Size(39, 21)
        Me.M6O7.TabIndex = 483
        Me.M6O7.Text = "255"
        Me.M6O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6O6
        '
        Me.M6O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6O6.Location = New System.Drawing.Point(317, 33)
        Me.M6O6.MaxLength = 3
        Me.M6O6.Name = "M6O6"
        Me.M6O6.Size = New System.Drawing.Size(39, 21)
        Me.M6O6.TabIndex = 482
        Me.M6O6.Text = "255"
        Me.M6O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 476
        Me.Label17.Text = "Closed:"
        '
        'TX6C
        '
        Me.TX6C.Location = New System.Drawing.Point(58, 10)
        Me.TX6C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX6C.Name = "TX6C"
        Me.TX6C.Size = New System.Drawing.Size(46, 20)
        Me.TX6C.TabIndex = 475
        '
        'M6C1
        '
        Me.M6C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C1.Location = New System.Drawing.Point(107, 10)
        Me.M6C1.MaxLength = 3
        Me.M6C1.Name = "M6C1"
        Me.M6C1.Size = New System.Drawing.Size(39, 21)
        Me.M6C1.TabIndex = 2
        Me.M6C1.Text = "255"
        Me.M6C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C9
        '
        Me.M6C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C9.Location = New System.Drawing.Point(443, 10)
        Me.M6C9.MaxLength = 3
        Me.M6C9.Name = "M6C9"
        Me.M6C9.Size = New System.Drawing.Size(39, 21)
        Me.M6C9.TabIndex = 11
        Me.M6C9.Text = "255"
        Me.M6C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C2
        '
        Me.M6C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C2.Location = New System.Drawing.Point(149, 10)
        Me.M6C2.MaxLength = 3
        Me.M6C2.Name = "M6C2"
        Me.M6C2.Size = New System.Drawing.Size(39, 21)
        Me.M6C2.TabIndex = 3
        Me.M6C2.Text = "255"
        Me.M6C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C3
        '
        Me.M6C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C3.Location = New System.Drawing.Point(191, 10)
        Me.M6C3.MaxLength = 3
        Me.M6C3.Name = "M6C3"
        Me.M6C3.Size = New System.Drawing.Size(39, 21)
        Me.M6C3.TabIndex = 4
        Me.M6C3.Text = "255"
        Me.M6C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C8
        '
        Me.M6C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C8.Location = New System.Drawing.Point(401, 10)
        Me.M6C8.MaxLength = 3
        Me.M6C8.Name = "M6C8"
        Me.M6C8.Size = New System.Drawing.Size(39, 21)
        Me.M6C8.TabIndex = 10
        Me.M6C8.Text = "255"
        Me.M6C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C4
        '
        Me.M6C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C4.Location = New System.Drawing.Point(233, 10)
        Me.M6C4.MaxLength = 3
        Me.M6C4.Name = "M6C4"
        Me.M6C4.Size = New System.Drawing.Size(39, 21)
        Me.M6C4.TabIndex = 5
        Me.M6C4.Text = "255"
        Me.M6C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C5
        '
        Me.M6C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C5.Location = New System.Drawing.Point(275, 10)
        Me.M6C5.MaxLength = 3
        Me.M6C5.Name = "M6C5"
        Me.M6C5.Size = New System.Drawing.Size(39, 21)
        Me.M6C5.TabIndex = 6
        Me.M6C5.Text = "255"
        Me.M6C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C7
        '
        Me.M6C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C7.Location = New System.Drawing.Point(359, 10)
        Me.M6C7.MaxLength = 3
        Me.M6C7.Name = "M6C7"
        Me.M6C7.Size = New System.Drawing.Size(39, 21)
        Me.M6C7.TabIndex = 8
        Me.M6C7.Text = "255"
        Me.M6C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M6C6
        '
        Me.M6C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M6C6.Location = New System.Drawing.Point(317, 10)
        Me.M6C6.MaxLength = 3
        Me.M6C6.Name = "M6C6"
        Me.M6C6.Size = New System.Drawing.Size(39, 21)
        Me.M6C6.TabIndex = 7
        Me.M6C6.Text = "255"
        Me.M6C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.TX7O)
        Me.GroupBox7.Controls.Add(Me.M7O1)
        Me.GroupBox7.Controls.Add(Me.M7O9)
        Me.GroupBox7.Controls.Add(Me.M7O2)
        Me.GroupBox7.Controls.Add(Me.M7O3)
        Me.GroupBox7.Controls.Add(Me.M7O8)
        Me.GroupBox7.Controls.Add(Me.M7O4)
        Me.GroupBox7.Controls.Add(Me.M7O5)
        Me.GroupBox7.Controls.Add(Me.M7O7)
        Me.GroupBox7.Controls.Add(Me.M7O6)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.TX7C)
        Me.GroupBox7.Controls.Add(Me.M7C1)
        Me.GroupBox7.Controls.Add(Me.M7C9)
        Me.GroupBox7.Controls.Add(Me.M7C2)
        Me.GroupBox7.Controls.Add(Me.M7C3)
        Me.GroupBox7.Controls.Add(Me.M7C8)
        Me.GroupBox7.Controls.Add(Me.M7C4)
        Me.GroupBox7.Controls.Add(Me.M7C5)
        Me.GroupBox7.Controls.Add(Me.M7C7)
        Me.GroupBox7.Controls.Add(Me.M7C6)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 390)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox7.TabIndex = 482
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Input 7"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 487
        Me.Label18.Text = "Open:"
        '
        'TX7O
        '
        Me.TX7O.Location = New System.Drawing.Point(58, 33)
        Me.TX7O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX7O.Name = "TX7O"
        Me.TX7O.Size = New System.Drawing.Size(46, 20)
        Me.TX7O.TabIndex = 486
        '
        'M7O1
        '
        Me.M7O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O1.Location = New System.Drawing.Point(107, 33)
        Me.M7O1.MaxLength = 3
        Me.M7O1.Name = "M7O1"
        Me.M7O1.Size = New System.Drawing.Size(39, 21)
        Me.M7O1.TabIndex = 477
        Me.M7O1.Text = "255"
        Me.M7O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O9
        '
        Me.M7O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O9.Location = New System.Drawing.Point(443, 33)
        Me.M7O9.MaxLength = 3
        Me.M7O9.Name = "M7O9"
        Me.M7O9.Size = New System.Drawing.Size(39, 21)
        Me.M7O9.TabIndex = 485
        Me.M7O9.Text = "255"
        Me.M7O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O2
        '
        Me.M7O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O2.Location = New System.Drawing.Point(149, 33)
        Me.M7O2.MaxLength = 3
        Me.M7O2.Name = "M7O2"
        Me.M7O2.Size = New System.Drawing.Size(39, 21)
        Me.M7O2.TabIndex = 478
        Me.M7O2.Text = "255"
        Me.M7O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O3
        '
        Me.M7O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O3.Location = New System.Drawing.Point(191, 33)
        Me.M7O3.MaxLength = 3
        Me.M7O3.Name = "M7O3"
        Me.M7O3.Size = New System.Drawing.Size(39, 21)
        Me.M7O3.TabIndex = 479
        Me.M7O3.Text = "255"
        Me.M7O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O8
        '
        Me.M7O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O8.Location = New System.Drawing.Point(401, 33)
        Me.M7O8.MaxLength = 3
        Me.M7O8.Name = "M7O8"
        Me.M7O8.Size = New System.Drawing.Size(39, 21)
        Me.M7O8.TabIndex = 484
        Me.M7O8.Text = "255"
        Me.M7O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O4
        '
        Me.M7O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O4.Location = New System.Drawing.Point(233, 33)
        Me.M7O4.MaxLength = 3
        Me.M7O4.Name = "M7O4"
        Me.M7O4.Size = New System.Drawing.Size(39, 21)
        Me.M7O4.TabIndex = 480
        Me.M7O4.Text = "255"
        Me.M7O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O5
        '
        Me.M7O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O5.Location = New System.Drawing.Point(275, 33)
        Me.M7O5.MaxLength = 3
        Me.M7O5.Name = "M7O5"
        Me.M7O5.Size = New System.Drawing.Size(39, 21)
        Me.M7O5.TabIndex = 481
        Me.M7O5.Text = "255"
        Me.M7O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O7
        '
        Me.M7O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O7.Location = New System.Drawing.Point(359, 33)
        Me.M7O7.MaxLength = 3
        Me.M7O7.Name = "M7O7"
        Me.M7O7.Size = New System.Drawing.Size(39, 21)
        Me.M7O7.TabIndex = 483
        Me.M7O7.Text = "255"
        Me.M7O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7O6
        '
        Me.M7O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7O6.Location = New System.Drawing.Point(317, 33)
        Me.M7O6.MaxLength = 3
        Me.M7O6.Name = "M7O6"
        Me.M7O6.Size = New System.Drawing.Size(39, 21)
        Me.M7O6.TabIndex = 482
        Me.M7O6.Text = "255"
        Me.M7O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 476
        Me.Label19.Text = "Closed:"
        '
        'TX7C
        '
        Me.TX7C.Location = New System.Drawing.Point(58, 10)
        Me.TX7C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX7C.Name = "TX7C"
        Me.TX7C.Size = New System.Drawing.Size(46, 20)
        Me.TX7C.TabIndex = 475
        '
        'M7C1
        '
        Me.M7C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C1.Location = New System.Drawing.Point(107, 10)
        Me.M7C1.MaxLength = 3
        Me.M7C1.Name = "M7C1"
        Me.M7C1.Size = New System.Drawing.Size(39, 21)
        Me.M7C1.TabIndex = 2
        Me.M7C1.Text = "255"
        Me.M7C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C9
        '
        Me.M7C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C9.Location = New System.Drawing.Point(443, 10)
        Me.M7C9.MaxLength = 3
        Me.M7C9.Name = "M7C9"
        Me.M7C9.Size = New System.Drawing.Size(39, 21)
        Me.M7C9.TabIndex = 11
        Me.M7C9.Text = "255"
        Me.M7C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C2
        '
        Me.M7C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C2.Location = New System.Drawing.Point(149, 10)
        Me.M7C2.MaxLength = 3
        Me.M7C2.Name = "M7C2"
        Me.M7C2.Size = New System.Drawing.Size(39, 21)
        Me.M7C2.TabIndex = 3
        Me.M7C2.Text = "255"
        Me.M7C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C3
        '
        Me.M7C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C3.Location = New System.Drawing.Point(191, 10)
        Me.M7C3.MaxLength = 3
        Me.M7C3.Name = "M7C3"
        Me.M7C3.Size = New System.Drawing.Size(39, 21)
        Me.M7C3.TabIndex = 4
        Me.M7C3.Text = "255"
        Me.M7C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C8
        '
        Me.M7C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C8.Location = New System.Drawing.Point(401, 10)
        Me.M7C8.MaxLength = 3
        Me.M7C8.Name = "M7C8"
        Me.M7C8.Size = New System.Drawing.Size(39, 21)
        Me.M7C8.TabIndex = 10
        Me.M7C8.Text = "255"
        Me.M7C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C4
        '
        Me.M7C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C4.Location = New System.Drawing.Point(233, 10)
        Me.M7C4.MaxLength = 3
        Me.M7C4.Name = "M7C4"
        Me.M7C4.Size = New System.Drawing.Size(39, 21)
        Me.M7C4.TabIndex = 5
        Me.M7C4.Text = "255"
        Me.M7C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C5
        '
        Me.M7C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C5.Location = New System.Drawing.Point(275, 10)
        Me.M7C5.MaxLength = 3
        Me.M7C5.Name = "M7C5"
        Me.M7C5.Size = New System.Drawing.Size(39, 21)
        Me.M7C5.TabIndex = 6
        Me.M7C5.Text = "255"
        Me.M7C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C7
        '
        Me.M7C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C7.Location = New System.Drawing.Point(359, 10)
        Me.M7C7.MaxLength = 3
        Me.M7C7.Name = "M7C7"
        Me.M7C7.Size = New System.Drawing.Size(39, 21)
        Me.M7C7.TabIndex = 8
        Me.M7C7.Text = "255"
        Me.M7C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M7C6
        '
        Me.M7C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M7C6.Location = New System.Drawing.Point(317, 10)
        Me.M7C6.MaxLength = 3
        Me.M7C6.Name = "M7C6"
        Me.M7C6.Size = New System.Drawing.Size(39, 21)
        Me.M7C6.TabIndex = 7
        Me.M7C6.Text = "255"
        Me.M7C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.TX8O)
        Me.GroupBox8.Controls.Add(Me.M8O1)
        Me.GroupBox8.Controls.Add(Me.M8O9)
        Me.GroupBox8.Controls.Add(Me.M8O2)
        Me.GroupBox8.Controls.Add(Me.M8O3)
        Me.GroupBox8.Controls.Add(Me.M8O8)
        Me.GroupBox8.Controls.Add(Me.M8O4)
        Me.GroupBox8.Controls.Add(Me.M8O5)
        Me.GroupBox8.Controls.Add(Me.M8O7)
        Me.GroupBox8.Controls.Add(Me.M8O6)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.TX8C)
        Me.GroupBox8.Controls.Add(Me.M8C1)
        Me.GroupBox8.Controls.Add(Me.M8C9)
        Me.GroupBox8.Controls.Add(Me.M8C2)
        Me.GroupBox8.Controls.Add(Me.M8C3)
        Me.GroupBox8.Controls.Add(Me.M8C8)
        Me.GroupBox8.Controls.Add(Me.M8C4)
        Me.GroupBox8.Controls.Add(Me.M8C5)
        Me.GroupBox8.Controls.Add(Me.M8C7)
        Me.GroupBox8.Controls.Add(Me.M8C6)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 453)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(490, 60)
        Me.GroupBox8.TabIndex = 483
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Input 8"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 487
        Me.Label20.Text = "Open:"
        '
        'TX8O
        '
        Me.TX8O.Location = New System.Drawing.Point(58, 33)
        Me.TX8O.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX8O.Name = "TX8O"
        Me.TX8O.Size = New System.Drawing.Size(46, 20)
        Me.TX8O.TabIndex = 486
        '
        'M8O1
        '
        Me.M8O1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O1.Location = New System.Drawing.Point(107, 33)
        Me.M8O1.MaxLength = 3
        Me.M8O1.Name = "M8O1"
        Me.M8O1.Size = New System.Drawing.Size(39, 21)
        Me.M8O1.TabIndex = 477
        Me.M8O1.Text = "255"
        Me.M8O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O9
        '
        Me.M8O9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O9.Location = New System.Drawing.Point(443, 33)
        Me.M8O9.MaxLength = 3
        Me.M8O9.Name = "M8O9"
        Me.M8O9.Size = New System.Drawing.Size(39, 21)
        Me.M8O9.TabIndex = 485
        Me.M8O9.Text = "255"
        Me.M8O9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O2
        '
        Me.M8O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O2.Location = New System.Drawing.Point(149, 33)
        Me.M8O2.MaxLength = 3
        Me.M8O2.Name = "M8O2"
        Me.M8O2.Size = New System.Drawing.Size(39, 21)
        Me.M8O2.TabIndex = 478
        Me.M8O2.Text = "255"
        Me.M8O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O3
        '
        Me.M8O3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O3.Location = New System.Drawing.Point(191, 33)
        Me.M8O3.MaxLength = 3
        Me.M8O3.Name = "M8O3"
        Me.M8O3.Size = New System.Drawing.Size(39, 21)
        Me.M8O3.TabIndex = 479
        Me.M8O3.Text = "255"
        Me.M8O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O8
        '
        Me.M8O8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O8.Location = New System.Drawing.Point(401, 33)
        Me.M8O8.MaxLength = 3
        Me.M8O8.Name = "M8O8"
        Me.M8O8.Size = New System.Drawing.Size(39, 21)
        Me.M8O8.TabIndex = 484
        Me.M8O8.Text = "255"
        Me.M8O8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O4
        '
        Me.M8O4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O4.Location = New System.Drawing.Point(233, 33)
        Me.M8O4.MaxLength = 3
        Me.M8O4.Name = "M8O4"
        Me.M8O4.Size = New System.Drawing.Size(39, 21)
        Me.M8O4.TabIndex = 480
        Me.M8O4.Text = "255"
        Me.M8O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O5
        '
        Me.M8O5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O5.Location = New System.Drawing.Point(275, 33)
        Me.M8O5.MaxLength = 3
        Me.M8O5.Name = "M8O5"
        Me.M8O5.Size = New System.Drawing.Size(39, 21)
        Me.M8O5.TabIndex = 481
        Me.M8O5.Text = "255"
        Me.M8O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O7
        '
        Me.M8O7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O7.Location = New System.Drawing.Point(359, 33)
        Me.M8O7.MaxLength = 3
        Me.M8O7.Name = "M8O7"
        Me.M8O7.Size = New System.Drawing.Size(39, 21)
        Me.M8O7.TabIndex = 483
        Me.M8O7.Text = "255"
        Me.M8O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8O6
        '
        Me.M8O6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8O6.Location = New System.Drawing.Point(317, 33)
        Me.M8O6.MaxLength = 3
        Me.M8O6.Name = "M8O6"
        Me.M8O6.Size = New System.Drawing.Size(39, 21)
        Me.M8O6.TabIndex = 482
        Me.M8O6.Text = "255"
        Me.M8O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 13)
        Me.Label21.TabIndex = 476
        Me.Label21.Text = "Closed:"
        '
        'TX8C
        '
        Me.TX8C.Location = New System.Drawing.Point(58, 10)
        Me.TX8C.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TX8C.Name = "TX8C"
        Me.TX8C.Size = New System.Drawing.Size(46, 20)
        Me.TX8C.TabIndex = 475
        '
        'M8C1
        '
        Me.M8C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C1.Location = New System.Drawing.Point(107, 10)
        Me.M8C1.MaxLength = 3
        Me.M8C1.Name = "M8C1"
        Me.M8C1.Size = New System.Drawing.Size(39, 21)
        Me.M8C1.TabIndex = 2
        Me.M8C1.Text = "255"
        Me.M8C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C9
        '
        Me.M8C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C9.Location = New System.Drawing.Point(443, 10)
        Me.M8C9.MaxLength = 3
        Me.M8C9.Name = "M8C9"
        Me.M8C9.Size = New System.Drawing.Size(39, 21)
        Me.M8C9.TabIndex = 11
        Me.M8C9.Text = "255"
        Me.M8C9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C2
        '
        Me.M8C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C2.Location = New System.Drawing.Point(149, 10)
        Me.M8C2.MaxLength = 3
        Me.M8C2.Name = "M8C2"
        Me.M8C2.Size = New System.Drawing.Size(39, 21)
        Me.M8C2.TabIndex = 3
        Me.M8C2.Text = "255"
        Me.M8C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C3
        '
        Me.M8C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C3.Location = New System.Drawing.Point(191, 10)
        Me.M8C3.MaxLength = 3
        Me.M8C3.Name = "M8C3"
        Me.M8C3.Size = New System.Drawing.Size(39, 21)
        Me.M8C3.TabIndex = 4
        Me.M8C3.Text = "255"
        Me.M8C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C8
        '
        Me.M8C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C8.Location = New System.Drawing.Point(401, 10)
        Me.M8C8.MaxLength = 3
        Me.M8C8.Name = "M8C8"
        Me.M8C8.Size = New System.Drawing.Size(39, 21)
        Me.M8C8.TabIndex = 10
        Me.M8C8.Text = "255"
        Me.M8C8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C4
        '
        Me.M8C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C4.Location = New System.Drawing.Point(233, 10)
        Me.M8C4.MaxLength = 3
        Me.M8C4.Name = "M8C4"
        Me.M8C4.Size = New System.Drawing.Size(39, 21)
        Me.M8C4.TabIndex = 5
        Me.M8C4.Text = "255"
        Me.M8C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C5
        '
        Me.M8C5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C5.Location = New System.Drawing.Point(275, 10)
        Me.M8C5.MaxLength = 3
        Me.M8C5.Name = "M8C5"
        Me.M8C5.Size = New System.Drawing.Size(39, 21)
        Me.M8C5.TabIndex = 6
        Me.M8C5.Text = "255"
        Me.M8C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C7
        '
        Me.M8C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C7.Location = New System.Drawing.Point(359, 10)
        Me.M8C7.MaxLength = 3
        Me.M8C7.Name = "M8C7"
        Me.M8C7.Size = New System.Drawing.Size(39, 21)
        Me.M8C7.TabIndex = 8
        Me.M8C7.Text = "255"
        Me.M8C7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M8C6
        '
        Me.M8C6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M8C6.Location = New System.Drawing.Point(317, 10)
        Me.M8C6.MaxLength = 3
        Me.M8C6.Name = "M8C6"
        Me.M8C6.Size = New System.Drawing.Size(39, 21)
        Me.M8C6.TabIndex = 7
        Me.M8C6.Text = "255"
        Me.M8C6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.BankMonitor)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.LED1)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.LED2)
        Me.GroupBox9.Controls.Add(Me.LED3)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.LED4)
        Me.GroupBox9.Controls.Add(Me.LED5)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.LED6)
        Me.GroupBox9.Controls.Add(Me.LED7)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.LED8)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Location = New System.Drawing.Point(509, 219)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(248, 204)
        Me.GroupBox9.TabIndex = 484
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "LED Status Indicators"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 78)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(127, 120)
        Me.Label40.TabIndex = 487
        Me.Label40.Text = "LED Status Lights Work with MirW and Fusion Class Target Controllers ONLY"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(144, 177)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 13)
        Me.Label30.TabIndex = 493
        Me.Label30.Text = "LED 8:"
        '
        'BankMonitor
        '
        Me.BankMonitor.Location = New System.Drawing.Point(87, 47)
        Me.BankMonitor.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.BankMonitor.Name = "BankMonitor"
        Me.BankMonitor.Size = New System.Drawing.Size(46, 20)
        Me.BankMonitor.TabIndex = 479
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(18, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(115, 13)
        Me.Label23.TabIndex = 478
        Me.Label23.Text = "Relay Bank to Monitor:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(144, 154)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 13)
        Me.Label29.TabIndex = 492
        Me.Label29.Text = "LED 7:"
        '
        'LED1
        '
        Me.LED1.Location = New System.Drawing.Point(192, 14)
        Me.LED1.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED1.Name = "LED1"
        Me.LED1.Size = New System.Drawing.Size(46, 20)
        Me.LED1.TabIndex = 476
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(144, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 477
        Me.Label22.Text = "LED 1:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(144, 131)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 491
        Me.Label28.Text = "LED 6:"
        '
        'LED2
        '
        Me.LED2.Location = New System.Drawing.Point(192, 37)
        Me.LED2.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED2.Name = "LED2"
        Me.LED2.Size = New System.Drawing.Size(46, 20)
        Me.LED2.TabIndex = 480
        '
        'LED3
        '
        Me.LED3.Location = New System.Drawing.Point(192, 60)
        Me.LED3.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED3.Name = "LED3"
        Me.LED3.Size = New System.Drawing.Size(46, 20)
        Me.LED3.TabIndex = 481
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(144, 108)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 13)
        Me.Label27.TabIndex = 490
        Me.Label27.Text = "LED 5:"
        '
        'LED4
        '
        Me.LED4.Location = New System.Drawing.Point(192, 83)
        Me.LED4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED4.Name = "LED4"
        Me.LED4.Size = New System.Drawing.Size(46, 20)
        Me.LED4.TabIndex = 482
        '
        'LED5
        '
        Me.LED5.Location = New System.Drawing.Point(192, 106)
        Me.LED5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED5.Name = "LED5"
        Me.LED5.Size = New System.Drawing.Size(46, 20)
        Me.LED5.TabIndex = 483
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(145, 85)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 489
        Me.Label26.Text = "LED 4:"
        '
        'LED6
        '
        Me.LED6.Location = New System.Drawing.Point(192, 129)
        Me.LED6.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED6.Name = "LED6"
        Me.LED6.Size = New System.Drawing.Size(46, 20)
        Me.LED6.TabIndex = 484
        '
        'LED7
        '
        Me.LED7.Location = New System.Drawing.Point(192, 152)
        Me.LED7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED7.Name = "LED7"
        Me.LED7.Size = New System.Drawing.Size(46, 20)
        Me.LED7.TabIndex = 485
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(145, 62)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 488
        Me.Label25.Text = "LED 3:"
        '
        'LED8
        '
        Me.LED8.Location = New System.Drawing.Point(192, 175)
        Me.LED8.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.LED8.Name = "LED8"
        Me.LED8.Size = New System.Drawing.Size(46, 20)
        Me.LED8.TabIndex = 486
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(144, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 487
        Me.Label24.Text = "LED 2:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RA)
        Me.GroupBox10.Controls.Add(Me.RAW)
        Me.GroupBox10.Controls.Add(Me.API)
        Me.GroupBox10.Location = New System.Drawing.Point(508, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(292, 94)
        Me.GroupBox10.TabIndex = 485
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Protocol"
        '
        'RA
        '
        Me.RA.AutoSize = True
        Me.RA.Checked = True
        Me.RA.Location = New System.Drawing.Point(9, 19)
        Me.RA.Name = "RA"
        Me.RA.Size = New System.Drawing.Size(270, 17)
        Me.RA.TabIndex = 488
        Me.RA.TabStop = True
        Me.RA.Text = "S3B Mesh/802.15.4 API  Remote Access Encoding"
        Me.RA.UseVisualStyleBackColor = True
        '
        'RAW
        '
        Me.RAW.AutoSize = True
        Me.RAW.Location = New System.Drawing.Point(9, 60)
        Me.RAW.Name = "RAW"
        Me.RAW.Size = New System.Drawing.Size(51, 17)
        Me.RAW.TabIndex = 487
        Me.RAW.Text = "RAW"
        Me.RAW.UseVisualStyleBackColor = True
        '
        'API
        '
        Me.API.AutoSize = True
        Me.API.Location = New System.Drawing.Point(9, 40)
        Me.API.Name = "API"
        Me.API.Size = New System.Drawing.Size(68, 17)
        Me.API.TabIndex = 486
        Me.API.Text = "NCD API"
        Me.API.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.TimeSlotInterval)
        Me.GroupBox11.Location = New System.Drawing.Point(509, 171)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(248, 41)
        Me.GroupBox11.TabIndex = 486
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Time Slot Interval:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(84, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(143, 13)
        Me.Label39.TabIndex = 496
        Me.Label39.Text = "Note: 184 is about 1 Second"
        '
        'TimeSlotInterval
        '
        Me.TimeSlotInterval.Location = New System.Drawing.Point(9, 16)
        Me.TimeSlotInterval.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.TimeSlotInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TimeSlotInterval.Name = "TimeSlotInterval"
        Me.TimeSlotInterval.Size = New System.Drawing.Size(46, 20)
        Me.TimeSlotInterval.TabIndex = 496
        Me.TimeSlotInterval.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TXType1)
        Me.GroupBox12.Location = New System.Drawing.Point(509, 110)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(291, 49)
        Me.GroupBox12.TabIndex = 487
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Event Trigger Method"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Ref8)
        Me.GroupBox13.Controls.Add(Me.Ref7)
        Me.GroupBox13.Controls.Add(Me.Ref6)
        Me.GroupBox13.Controls.Add(Me.Ref5)
        Me.GroupBox13.Controls.Add(Me.Ref4)
        Me.GroupBox13.Controls.Add(Me.Ref3)
        Me.GroupBox13.Controls.Add(Me.Ref2)
        Me.GroupBox13.Controls.Add(Me.Ref1)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.ADValues)
        Me.GroupBox13.Location = New System.Drawing.Point(763, 177)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(156, 281)
        Me.GroupBox13.TabIndex = 488
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Powerup:"
        '
        'Ref8
        '
        Me.Ref8.AutoSize = True
        Me.Ref8.Location = New System.Drawing.Point(27, 244)
        Me.Ref8.Name = "Ref8"
        Me.Ref8.Size = New System.Drawing.Size(114, 17)
        Me.Ref8.TabIndex = 496
        Me.Ref8.Text = "Refresh Channel 8"
        Me.Ref8.UseVisualStyleBackColor = True
        '
        'Ref7
        '
        Me.Ref7.AutoSize = True
        Me.Ref7.Location = New System.Drawing.Point(27, 218)
        Me.Ref7.Name = "Ref7"
        Me.Ref7.Size = New System.Drawing.Size(114, 17)
        Me.Ref7.TabIndex = 495
        Me.Ref7.Text = "Refresh Channel 7"
        Me.Ref7.UseVisualStyleBackColor = True
        '
        'Ref6
        '
        Me.Ref6.AutoSize = True
        Me.Ref6.Location = New System.Drawing.Point(27, 190)
        Me.Ref6.Name = "Ref6"
        Me.Ref6.Size = New System.Drawing.Size(114, 17)
        Me.Ref6.TabIndex = 494
        Me.Ref6.Text = "Refresh Channel 6"
        Me.Ref6.UseVisualStyleBackColor = True
        '
        'Ref5
        '
        Me.Ref5.AutoSize = True
        Me.Ref5.Location = New System.Drawing.Point(27, 165)
        Me.Ref5.Name = "Ref5"
        Me.Ref5.Size = New System.Drawing.Size(114, 17)
        Me.Ref5.TabIndex = 493
        Me.Ref5.Text = "Refresh Channel 5"
        Me.Ref5.UseVisualStyleBackColor = True
        '
        'Ref4
        '
        Me.Ref4.AutoSize = True
        Me.Ref4.Location = New System.Drawing.Point(27, 142)
        Me.Ref4.Name = "Ref4"
        Me.Ref4.Size = New System.Drawing.Size(114, 17)
        Me.Ref4.TabIndex = 492
        Me.Ref4.Text = "Refresh Channel 4"
        Me.Ref4.UseVisualStyleBackColor = True
        '
        'Ref3
        '
        Me.Ref3.AutoSize = True
        Me.Ref3.Location = New System.Drawing.Point(27, 117)
        Me.Ref3.Name = "Ref3"
        Me.Ref3.Size = New System.Drawing.Size(114, 17)
        Me.Ref3.TabIndex = 491
        Me.Ref3.Text = "Refresh Channel 3"
        Me.Ref3.UseVisualStyleBackColor = True
        '
        'Ref2
        '
        Me.Ref2.AutoSize = True
        Me.Ref2.Location = New System.Drawing.Point(27, 94)
        Me.Ref2.Name = "Ref2"
        Me.Ref2.Size = New System.Drawing.Size(114, 17)
        Me.Ref2.TabIndex = 490
        Me.Ref2.Text = "Refresh Channel 2"
        Me.Ref2.UseVisualStyleBackColor = True
        '
        'Ref1
        '
        Me.Ref1.AutoSize = True
        Me.Ref1.Location = New System.Drawing.Point(27, 70)
        Me.Ref1.Name = "Ref1"
        Me.Ref1.Size = New System.Drawing.Size(114, 17)
        Me.Ref1.TabIndex = 489
        Me.Ref1.Text = "Refresh Channel 1"
        Me.Ref1.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(135, 13)
        Me.Label31.TabIndex = 488
        Me.Label31.Text = "Startup Value for All Inputs:"
        '
        'ADValues
        '
        Me.ADValues.Location = New System.Drawing.Point(92, 33)
        Me.ADValues.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ADValues.Name = "ADValues"
        Me.ADValues.Size = New System.Drawing.Size(58, 20)
        Me.ADValues.TabIndex = 476
        '
        'frmMirWSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(923, 518)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.btnStoreMemory)
        Me.Controls.Add(Me.btnReadMemory)
        Me.Name = "frmMirWSetup"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "MirW Transmitter Configuration"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.TX1C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TX1O, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TX2O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX2C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TX3O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX3C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TX4O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX4C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TX5O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX5C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TX6O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX6C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TX7O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX7C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TX8O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TX8C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.BankMonitor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.TimeSlotInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.ADValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
