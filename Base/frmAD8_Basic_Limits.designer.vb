<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAD8_Basic_Limits
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AD8 = New System.Windows.Forms.ProgressBar()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AD7 = New System.Windows.Forms.ProgressBar()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AD6 = New System.Windows.Forms.ProgressBar()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AD5 = New System.Windows.Forms.ProgressBar()
        Me.Res = New System.Windows.Forms.GroupBox()
        Me.BIT10 = New System.Windows.Forms.RadioButton()
        Me.BIT8 = New System.Windows.Forms.RadioButton()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.btnReadOneInput = New System.Windows.Forms.Button()
        Me.btnRead8 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.LimitType1 = New System.Windows.Forms.ComboBox()
        Me.LL1 = New System.Windows.Forms.NumericUpDown()
        Me.UL1 = New System.Windows.Forms.NumericUpDown()
        Me.UL2 = New System.Windows.Forms.NumericUpDown()
        Me.LL2 = New System.Windows.Forms.NumericUpDown()
        Me.UL3 = New System.Windows.Forms.NumericUpDown()
        Me.LL3 = New System.Windows.Forms.NumericUpDown()
        Me.UL4 = New System.Windows.Forms.NumericUpDown()
        Me.LL4 = New System.Windows.Forms.NumericUpDown()
        Me.UL5 = New System.Windows.Forms.NumericUpDown()
        Me.LL5 = New System.Windows.Forms.NumericUpDown()
        Me.UL6 = New System.Windows.Forms.NumericUpDown()
        Me.LL6 = New System.Windows.Forms.NumericUpDown()
        Me.UL7 = New System.Windows.Forms.NumericUpDown()
        Me.LL7 = New System.Windows.Forms.NumericUpDown()
        Me.UL8 = New System.Windows.Forms.NumericUpDown()
        Me.LL8 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LimitType2 = New System.Windows.Forms.ComboBox()
        Me.LimitType3 = New System.Windows.Forms.ComboBox()
        Me.LimitType4 = New System.Windows.Forms.ComboBox()
        Me.LimitType5 = New System.Windows.Forms.ComboBox()
        Me.LimitType6 = New System.Windows.Forms.ComboBox()
        Me.LimitType7 = New System.Windows.Forms.ComboBox()
        Me.LimitType8 = New System.Windows.Forms.ComboBox()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.StoreSettings = New System.Windows.Forms.Button()
        Me.Res.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.LL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UL8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LL8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(208, 28)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(504, 20)
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "1"
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(718, 31)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(83, 20)
        Me.ADT1.TabIndex = 271
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(718, 57)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(83, 20)
        Me.ADT2.TabIndex = 274
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "2"
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(208, 54)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(504, 20)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 272
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(718, 83)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(83, 20)
        Me.ADT3.TabIndex = 277
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "3"
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(208, 80)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(504, 20)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 275
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(718, 109)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(83, 20)
        Me.ADT4.TabIndex = 280
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "4"
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(208, 106)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(504, 20)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 278
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(718, 213)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(83, 20)
        Me.ADT8.TabIndex = 292
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 291
        Me.Label5.Text = "8"
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(208, 210)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(504, 20)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 290
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(718, 187)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(83, 20)
        Me.ADT7.TabIndex = 289
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "7"
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(208, 184)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(504, 20)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 287
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(718, 161)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(83, 20)
        Me.ADT6.TabIndex = 286
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 285
        Me.Label7.Text = "6"
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(208, 158)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(504, 20)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 284
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(718, 135)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(83, 20)
        Me.ADT5.TabIndex = 283
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "5"
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(208, 132)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(504, 20)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 281
        '
        'Res
        '
        Me.Res.Controls.Add(Me.BIT10)
        Me.Res.Controls.Add(Me.BIT8)
        Me.Res.Controls.Add(Me.chkLoop)
        Me.Res.Location = New System.Drawing.Point(558, 382)
        Me.Res.Name = "Res"
        Me.Res.Size = New System.Drawing.Size(164, 44)
        Me.Res.TabIndex = 417
        Me.Res.TabStop = False
        Me.Res.Text = "Resolution:"
        Me.Res.Visible = False
        '
        'BIT10
        '
        Me.BIT10.AutoSize = True
        Me.BIT10.Location = New System.Drawing.Point(50, 19)
        Me.BIT10.Name = "BIT10"
        Me.BIT10.Size = New System.Drawing.Size(52, 17)
        Me.BIT10.TabIndex = 419
        Me.BIT10.TabStop = True
        Me.BIT10.Text = "10-Bit"
        Me.BIT10.UseVisualStyleBackColor = True
        Me.BIT10.Visible = False
        '
        'BIT8
        '
        Me.BIT8.AutoSize = True
        Me.BIT8.Checked = True
        Me.BIT8.Location = New System.Drawing.Point(7, 19)
        Me.BIT8.Name = "BIT8"
        Me.BIT8.Size = New System.Drawing.Size(46, 17)
        Me.BIT8.TabIndex = 418
        Me.BIT8.TabStop = True
        Me.BIT8.Text = "8-Bit"
        Me.BIT8.UseVisualStyleBackColor = True
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Checked = True
        Me.chkLoop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLoop.Location = New System.Drawing.Point(108, 19)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(50, 17)
        Me.chkLoop.TabIndex = 421
        Me.chkLoop.Text = "Loop"
        Me.chkLoop.UseVisualStyleBackColor = True
        Me.chkLoop.Visible = False
        '
        'btnReadOneInput
        '
        Me.btnReadOneInput.Location = New System.Drawing.Point(156, 382)
        Me.btnReadOneInput.Name = "btnReadOneInput"
        Me.btnReadOneInput.Size = New System.Drawing.Size(170, 25)
        Me.btnReadOneInput.TabIndex = 419
        Me.btnReadOneInput.Text = "Read One Input at a Time"
        Me.btnReadOneInput.UseVisualStyleBackColor = True
        Me.btnReadOneInput.Visible = False
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(332, 382)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(170, 25)
        Me.btnRead8.TabIndex = 420
        Me.btnRead8.Text = "Read 8 Inputs at a Time"
        Me.btnRead8.UseVisualStyleBackColor = True
        Me.btnRead8.Visible = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label15)
        Me.GroupBox23.Controls.Add(Me.Label16)
        Me.GroupBox23.Controls.Add(Me.Label17)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(25, 417)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(690, 106)
        Me.GroupBox23.TabIndex = 458
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        Me.GroupBox23.Visible = False
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(603, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 15)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Method"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Description"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(24, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Receive"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 15)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(603, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(22, 526)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(115, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AD8 Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(725, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        Me.MORE.Visible = False
        '
        'LimitType1
        '
        Me.LimitType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType1.DropDownWidth = 450
        Me.LimitType1.FormattingEnabled = True
        Me.LimitType1.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType1.Location = New System.Drawing.Point(22, 29)
        Me.LimitType1.Name = "LimitType1"
        Me.LimitType1.Size = New System.Drawing.Size(79, 21)
        Me.LimitType1.TabIndex = 483
        '
        'LL1
        '
        Me.LL1.Location = New System.Drawing.Point(106, 30)
        Me.LL1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL1.Name = "LL1"
        Me.LL1.Size = New System.Drawing.Size(44, 20)
        Me.LL1.TabIndex = 491
        Me.LL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL1
        '
        Me.UL1.Location = New System.Drawing.Point(156, 29)
        Me.UL1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL1.Name = "UL1"
        Me.UL1.Size = New System.Drawing.Size(44, 20)
        Me.UL1.TabIndex = 492
        Me.UL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL2
        '
        Me.UL2.Location = New System.Drawing.Point(156, 54)
        Me.UL2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL2.Name = "UL2"
        Me.UL2.Size = New System.Drawing.Size(44, 20)
        Me.UL2.TabIndex = 494
        Me.UL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL2
        '
        Me.LL2.Location = New System.Drawing.Point(106, 55)
        Me.LL2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL2.Name = "LL2"
        Me.LL2.Size = New System.Drawing.Size(44, 20)
        Me.LL2.TabIndex = 493
        Me.LL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL3
        '
        Me.UL3.Location = New System.Drawing.Point(156, 80)
        Me.UL3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL3.Name = "UL3"
        Me.UL3.Size = New System.Drawing.Size(44, 20)
        Me.UL3.TabIndex = 496
        Me.UL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL3
        '
        Me.LL3.Location = New System.Drawing.Point(106, 81)
        Me.LL3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL3.Name = "LL3"
        Me.LL3.Size = New System.Drawing.Size(44, 20)
        Me.LL3.TabIndex = 495
        Me.LL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL4
        '
        Me.UL4.Location = New System.Drawing.Point(156, 106)
        Me.UL4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL4.Name = "UL4"
        Me.UL4.Size = New System.Drawing.Size(44, 20)
        Me.UL4.TabIndex = 498
        Me.UL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL4
        '
        Me.LL4.Location = New System.Drawing.Point(106, 107)
        Me.LL4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL4.Name = "LL4"
        Me.LL4.Size = New System.Drawing.Size(44, 20)
        Me.LL4.TabIndex = 497
        Me.LL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL5
        '
        Me.UL5.Location = New System.Drawing.Point(156, 132)
        Me.UL5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL5.Name = "UL5"
        Me.UL5.Size = New System.Drawing.Size(44, 20)
        Me.UL5.TabIndex = 500
        Me.UL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL5
        '
        Me.LL5.Location = New System.Drawing.Point(106, 133)
        Me.LL5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL5.Name = "LL5"
        Me.LL5.Size = New System.Drawing.Size(44, 20)
        Me.LL5.TabIndex = 499
        Me.LL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL6
        '
        Me.UL6.Location = New System.Drawing.Point(156, 158)
        Me.UL6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL6.Name = "UL6"
        Me.UL6.Size = New System.Drawing.Size(44, 20)
        Me.UL6.TabIndex = 502
        Me.UL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL6
        '
        Me.LL6.Location = New System.Drawing.Point(106, 159)
        Me.LL6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL6.Name = "LL6"
        Me.LL6.Size = New System.Drawing.Size(44, 20)
        Me.LL6.TabIndex = 501
        Me.LL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL7
        '
        Me.UL7.Location = New System.Drawing.Point(156, 184)
        Me.UL7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL7.Name = "UL7"
        Me.UL7.Size = New System.Drawing.Size(44, 20)
        Me.UL7.TabIndex = 504
        Me.UL7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL7
        '
        Me.LL7.Location = New System.Drawing.Point(106, 185)
        Me.LL7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL7.Name = "LL7"
        Me.LL7.Size = New System.Drawing.Size(44, 20)
        Me.LL7.TabIndex = 503
        Me.LL7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UL8
        '
        Me.UL8.Location = New System.Drawing.Point(156, 210)
        Me.UL8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UL8.Name = "UL8"
        Me.UL8.Size = New System.Drawing.Size(44, 20)
        Me.UL8.TabIndex = 506
        Me.UL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UL8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LL8
        '
        Me.LL8.Location = New System.Drawing.Point(106, 211)
        Me.LL8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.LL8.Name = "LL8"
        Me.LL8.Size = New System.Drawing.Size(44, 20)
        Me.LL8.TabIndex = 505
        Me.LL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LL8.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(103, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 27)
        Me.Label9.TabIndex = 507
        Me.Label9.Text = "Lower Limit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(153, -1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 27)
        Me.Label10.TabIndex = 508
        Me.Label10.Text = "Upper Limit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 700
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(206, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(506, 27)
        Me.Label11.TabIndex = 509
        Me.Label11.Text = "Analog Input Value"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(22, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 27)
        Me.Label12.TabIndex = 510
        Me.Label12.Text = "Limit Type"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LimitType2
        '
        Me.LimitType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType2.DropDownWidth = 450
        Me.LimitType2.FormattingEnabled = True
        Me.LimitType2.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType2.Location = New System.Drawing.Point(22, 55)
        Me.LimitType2.Name = "LimitType2"
        Me.LimitType2.Size = New System.Drawing.Size(79, 21)
        Me.LimitType2.TabIndex = 511
        '
        'LimitType3
        '
        Me.LimitType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType3.DropDownWidth = 450
        Me.LimitType3.FormattingEnabled = True
        Me.LimitType3.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType3.Location = New System.Drawing.Point(22, 81)
        Me.LimitType3.Name = "LimitType3"
        Me.LimitType3.Size = New System.Drawing.Size(79, 21)
        Me.LimitType3.TabIndex = 512
        '
        'LimitType4
        '
        Me.LimitType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType4.DropDownWidth = 450
        Me.LimitType4.FormattingEnabled = True
        Me.LimitType4.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType4.Location = New System.Drawing.Point(22, 105)
        Me.LimitType4.Name = "LimitType4"
        Me.LimitType4.Size = New System.Drawing.Size(79, 21)
        Me.LimitType4.TabIndex = 513
        '
        'LimitType5
        '
        Me.LimitType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType5.DropDownWidth = 450
        Me.LimitType5.FormattingEnabled = True
        Me.LimitType5.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType5.Location = New System.Drawing.Point(22, 131)
        Me.LimitType5.Name = "LimitType5"
        Me.LimitType5.Size = New System.Drawing.Size(79, 21)
        Me.LimitType5.TabIndex = 514
        '
        'LimitType6
        '
        Me.LimitType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType6.DropDownWidth = 450
        Me.LimitType6.FormattingEnabled = True
        Me.LimitType6.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType6.Location = New System.Drawing.Point(22, 157)
        Me.LimitType6.Name = "LimitType6"
        Me.LimitType6.Size = New System.Drawing.Size(79, 21)
        Me.LimitType6.TabIndex = 515
        '
        'LimitType7
        '
        Me.LimitType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType7.DropDownWidth = 450
        Me.LimitType7.FormattingEnabled = True
        Me.LimitType7.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType7.Location = New System.Drawing.Point(22, 183)
        Me.LimitType7.Name = "LimitType7"
        Me.LimitType7.Size = New System.Drawing.Size(79, 21)
        Me.LimitType7.TabIndex = 516
        '
        'LimitType8
        '
        Me.LimitType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LimitType8.DropDownWidth = 450
        Me.LimitType8.FormattingEnabled = True
        Me.LimitType8.Items.AddRange(New Object() {"Single Limit  (Lower = Open Event, Upper = Closed Event)", "Dual Limit    (Lower = Open Event  , Middle = Dead Zone    , Upper = Closed Event)"})
        Me.LimitType8.Location = New System.Drawing.Point(22, 210)
        Me.LimitType8.Name = "LimitType8"
        Me.LimitType8.Size = New System.Drawing.Size(79, 21)
        Me.LimitType8.TabIndex = 517
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(435, 239)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(366, 25)
        Me.btnChangeMode.TabIndex = 518
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'StoreSettings
        '
        Me.StoreSettings.Location = New System.Drawing.Point(22, 239)
        Me.StoreSettings.Name = "StoreSettings"
        Me.StoreSettings.Size = New System.Drawing.Size(178, 22)
        Me.StoreSettings.TabIndex = 519
        Me.StoreSettings.Text = "Store Settings"
        Me.StoreSettings.UseVisualStyleBackColor = True
        '
        'frmAD8_Basic_Limits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 273)
        Me.Controls.Add(Me.StoreSettings)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.LimitType8)
        Me.Controls.Add(Me.LimitType7)
        Me.Controls.Add(Me.LimitType6)
        Me.Controls.Add(Me.LimitType5)
        Me.Controls.Add(Me.LimitType4)
        Me.Controls.Add(Me.LimitType3)
        Me.Controls.Add(Me.LimitType2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.UL8)
        Me.Controls.Add(Me.LL8)
        Me.Controls.Add(Me.UL7)
        Me.Controls.Add(Me.LL7)
        Me.Controls.Add(Me.UL6)
        Me.Controls.Add(Me.LL6)
        Me.Controls.Add(Me.UL5)
        Me.Controls.Add(Me.LL5)
        Me.Controls.Add(Me.UL4)
        Me.Controls.Add(Me.LL4)
        Me.Controls.Add(Me.UL3)
        Me.Controls.Add(Me.LL3)
        Me.Controls.Add(Me.UL2)
        Me.Controls.Add(Me.LL2)
        Me.Controls.Add(Me.UL1)
        Me.Controls.Add(Me.LL1)
        Me.Controls.Add(Me.LimitType1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.btnRead8)
        Me.Controls.Add(Me.btnReadOneInput)
        Me.Controls.Add(Me.Res)
        Me.Controls.Add(Me.ADT8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AD8)
        Me.Controls.Add(Me.ADT7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AD7)
        Me.Controls.Add(Me.ADT6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AD6)
        Me.Controls.Add(Me.ADT5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AD5)
        Me.Controls.Add(Me.ADT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AD4)
        Me.Controls.Add(Me.ADT3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AD3)
        Me.Controls.Add(Me.ADT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AD2)
        Me.Controls.Add(Me.ADT1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AD1)
        Me.Name = "frmAD8_Basic_Limits"
        Me.Text = "+"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.LL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UL8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AD1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ADT1 As System.Windows.Forms.TextBox
    Friend WithEvents ADT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AD2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AD3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AD4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT8 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AD8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AD7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AD6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AD5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Res As System.Windows.Forms.GroupBox
    Friend WithEvents BIT10 As System.Windows.Forms.RadioButton
    Friend WithEvents BIT8 As System.Windows.Forms.RadioButton
    Friend WithEvents btnReadOneInput As System.Windows.Forms.Button
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents LimitType1 As System.Windows.Forms.ComboBox
    Friend WithEvents LL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UL8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LL8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LimitType2 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType3 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType4 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType5 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType6 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType7 As System.Windows.Forms.ComboBox
    Friend WithEvents LimitType8 As System.Windows.Forms.ComboBox
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents StoreSettings As System.Windows.Forms.Button
End Class
