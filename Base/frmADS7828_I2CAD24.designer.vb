<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADS7828_I2CAD24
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
        Me.lbCh7_1 = New System.Windows.Forms.Label()
        Me.lbCh6_1 = New System.Windows.Forms.Label()
        Me.btnReadCh7_1 = New System.Windows.Forms.Button()
        Me.btnReadCh6_1 = New System.Windows.Forms.Button()
        Me.lbCh5_1 = New System.Windows.Forms.Label()
        Me.lbCh4_1 = New System.Windows.Forms.Label()
        Me.btnReadCh5_1 = New System.Windows.Forms.Button()
        Me.btnReadCh4_1 = New System.Windows.Forms.Button()
        Me.lbCh3_1 = New System.Windows.Forms.Label()
        Me.lbCh2_1 = New System.Windows.Forms.Label()
        Me.btnReadCh3_1 = New System.Windows.Forms.Button()
        Me.btnReadCh2_1 = New System.Windows.Forms.Button()
        Me.lbCh1_1 = New System.Windows.Forms.Label()
        Me.lbCh0_1 = New System.Windows.Forms.Label()
        Me.btnReadCh1_1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Address3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Address2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Address1 = New System.Windows.Forms.NumericUpDown()
        Me._ERROR = New System.Windows.Forms.Label()
        Me.btnReadCh0_1 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lbCh7_2 = New System.Windows.Forms.Label()
        Me.lbCh6_2 = New System.Windows.Forms.Label()
        Me.btnReadCh7_2 = New System.Windows.Forms.Button()
        Me.btnReadCh6_2 = New System.Windows.Forms.Button()
        Me.lbCh5_2 = New System.Windows.Forms.Label()
        Me.lbCh4_2 = New System.Windows.Forms.Label()
        Me.btnReadCh5_2 = New System.Windows.Forms.Button()
        Me.btnReadCh4_2 = New System.Windows.Forms.Button()
        Me.lbCh3_2 = New System.Windows.Forms.Label()
        Me.lbCh2_2 = New System.Windows.Forms.Label()
        Me.btnReadCh3_2 = New System.Windows.Forms.Button()
        Me.btnReadCh2_2 = New System.Windows.Forms.Button()
        Me.lbCh1_2 = New System.Windows.Forms.Label()
        Me.lbCh0_2 = New System.Windows.Forms.Label()
        Me.btnReadCh1_2 = New System.Windows.Forms.Button()
        Me.btnReadCh0_2 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbCh7_3 = New System.Windows.Forms.Label()
        Me.lbCh6_3 = New System.Windows.Forms.Label()
        Me.btnReadCh7_3 = New System.Windows.Forms.Button()
        Me.btnReadCh6_3 = New System.Windows.Forms.Button()
        Me.lbCh5_3 = New System.Windows.Forms.Label()
        Me.lbCh4_3 = New System.Windows.Forms.Label()
        Me.btnReadCh5_3 = New System.Windows.Forms.Button()
        Me.btnReadCh4_3 = New System.Windows.Forms.Button()
        Me.lbCh3_3 = New System.Windows.Forms.Label()
        Me.lbCh2_3 = New System.Windows.Forms.Label()
        Me.btnReadCh3_3 = New System.Windows.Forms.Button()
        Me.btnReadCh2_3 = New System.Windows.Forms.Button()
        Me.lbCh1_3 = New System.Windows.Forms.Label()
        Me.lbCh0_3 = New System.Windows.Forms.Label()
        Me.btnReadCh1_3 = New System.Windows.Forms.Button()
        Me.btnReadCh0_3 = New System.Windows.Forms.Button()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Address3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Address2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbCh7_1
        '
        Me.lbCh7_1.AutoSize = True
        Me.lbCh7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh7_1.Location = New System.Drawing.Point(291, 176)
        Me.lbCh7_1.Name = "lbCh7_1"
        Me.lbCh7_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh7_1.TabIndex = 530
        Me.lbCh7_1.Text = "---"
        '
        'lbCh6_1
        '
        Me.lbCh6_1.AutoSize = True
        Me.lbCh6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh6_1.Location = New System.Drawing.Point(291, 131)
        Me.lbCh6_1.Name = "lbCh6_1"
        Me.lbCh6_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh6_1.TabIndex = 531
        Me.lbCh6_1.Text = "---"
        '
        'btnReadCh7_1
        '
        Me.btnReadCh7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh7_1.Location = New System.Drawing.Point(221, 150)
        Me.btnReadCh7_1.Name = "btnReadCh7_1"
        Me.btnReadCh7_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh7_1.TabIndex = 528
        Me.btnReadCh7_1.Text = "Read Channel 7"
        Me.btnReadCh7_1.UseVisualStyleBackColor = True
        '
        'btnReadCh6_1
        '
        Me.btnReadCh6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh6_1.Location = New System.Drawing.Point(221, 105)
        Me.btnReadCh6_1.Name = "btnReadCh6_1"
        Me.btnReadCh6_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh6_1.TabIndex = 529
        Me.btnReadCh6_1.Text = "Read Channel 6"
        Me.btnReadCh6_1.UseVisualStyleBackColor = True
        '
        'lbCh5_1
        '
        Me.lbCh5_1.AutoSize = True
        Me.lbCh5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh5_1.Location = New System.Drawing.Point(291, 86)
        Me.lbCh5_1.Name = "lbCh5_1"
        Me.lbCh5_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh5_1.TabIndex = 526
        Me.lbCh5_1.Text = "---"
        '
        'lbCh4_1
        '
        Me.lbCh4_1.AutoSize = True
        Me.lbCh4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh4_1.Location = New System.Drawing.Point(291, 41)
        Me.lbCh4_1.Name = "lbCh4_1"
        Me.lbCh4_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh4_1.TabIndex = 527
        Me.lbCh4_1.Text = "---"
        '
        'btnReadCh5_1
        '
        Me.btnReadCh5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh5_1.Location = New System.Drawing.Point(221, 60)
        Me.btnReadCh5_1.Name = "btnReadCh5_1"
        Me.btnReadCh5_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh5_1.TabIndex = 524
        Me.btnReadCh5_1.Text = "Read Channel 5"
        Me.btnReadCh5_1.UseVisualStyleBackColor = True
        '
        'btnReadCh4_1
        '
        Me.btnReadCh4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh4_1.Location = New System.Drawing.Point(221, 13)
        Me.btnReadCh4_1.Name = "btnReadCh4_1"
        Me.btnReadCh4_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh4_1.TabIndex = 525
        Me.btnReadCh4_1.Text = "Read Channel 4"
        Me.btnReadCh4_1.UseVisualStyleBackColor = True
        '
        'lbCh3_1
        '
        Me.lbCh3_1.AutoSize = True
        Me.lbCh3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh3_1.Location = New System.Drawing.Point(105, 174)
        Me.lbCh3_1.Name = "lbCh3_1"
        Me.lbCh3_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh3_1.TabIndex = 522
        Me.lbCh3_1.Text = "---"
        '
        'lbCh2_1
        '
        Me.lbCh2_1.AutoSize = True
        Me.lbCh2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh2_1.Location = New System.Drawing.Point(105, 129)
        Me.lbCh2_1.Name = "lbCh2_1"
        Me.lbCh2_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh2_1.TabIndex = 523
        Me.lbCh2_1.Text = "---"
        '
        'btnReadCh3_1
        '
        Me.btnReadCh3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh3_1.Location = New System.Drawing.Point(35, 148)
        Me.btnReadCh3_1.Name = "btnReadCh3_1"
        Me.btnReadCh3_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh3_1.TabIndex = 520
        Me.btnReadCh3_1.Text = "Read Channel 3"
        Me.btnReadCh3_1.UseVisualStyleBackColor = True
        '
        'btnReadCh2_1
        '
        Me.btnReadCh2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh2_1.Location = New System.Drawing.Point(35, 103)
        Me.btnReadCh2_1.Name = "btnReadCh2_1"
        Me.btnReadCh2_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh2_1.TabIndex = 521
        Me.btnReadCh2_1.Text = "Read Channel 2"
        Me.btnReadCh2_1.UseVisualStyleBackColor = True
        '
        'lbCh1_1
        '
        Me.lbCh1_1.AutoSize = True
        Me.lbCh1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh1_1.Location = New System.Drawing.Point(105, 84)
        Me.lbCh1_1.Name = "lbCh1_1"
        Me.lbCh1_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh1_1.TabIndex = 518
        Me.lbCh1_1.Text = "---"
        '
        'lbCh0_1
        '
        Me.lbCh0_1.AutoSize = True
        Me.lbCh0_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh0_1.Location = New System.Drawing.Point(105, 39)
        Me.lbCh0_1.Name = "lbCh0_1"
        Me.lbCh0_1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh0_1.TabIndex = 519
        Me.lbCh0_1.Text = "---"
        '
        'btnReadCh1_1
        '
        Me.btnReadCh1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh1_1.Location = New System.Drawing.Point(35, 58)
        Me.btnReadCh1_1.Name = "btnReadCh1_1"
        Me.btnReadCh1_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh1_1.TabIndex = 516
        Me.btnReadCh1_1.Text = "Read Channel 1"
        Me.btnReadCh1_1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox3)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(305, 510)
        Me.GroupBox6.TabIndex = 515
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Setup I2CAD8 Controller"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Address3)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 407)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(287, 68)
        Me.GroupBox8.TabIndex = 493
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ADS7828-3 Hardware Address"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox9.TabIndex = 487
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'Address3
        '
        Me.Address3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address3.Location = New System.Drawing.Point(11, 21)
        Me.Address3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address3.Name = "Address3"
        Me.Address3.Size = New System.Drawing.Size(82, 35)
        Me.Address3.TabIndex = 490
        Me.Address3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address3.Value = New Decimal(New Integer() {74, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Address2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(287, 68)
        Me.GroupBox3.TabIndex = 492
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ADS7828-2 Hardware Address"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox5.TabIndex = 487
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'Address2
        '
        Me.Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2.Location = New System.Drawing.Point(11, 21)
        Me.Address2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(82, 35)
        Me.Address2.TabIndex = 490
        Me.Address2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address2.Value = New Decimal(New Integer() {73, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Controls.Add(Me.Port)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(287, 68)
        Me.GroupBox4.TabIndex = 485
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Choose an I2C Communication Port"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 489
        Me.Label3.Text = "0 = Internal I2C Port"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox7.TabIndex = 487
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        '
        'Port
        '
        Me.Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port.Location = New System.Drawing.Point(11, 21)
        Me.Port.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(82, 35)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Address1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 68)
        Me.GroupBox1.TabIndex = 491
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ADS7828-1 Hardware Address"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(372, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 52)
        Me.GroupBox2.TabIndex = 487
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Address1
        '
        Me.Address1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address1.Location = New System.Drawing.Point(11, 21)
        Me.Address1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(82, 35)
        Me.Address1.TabIndex = 490
        Me.Address1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address1.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        '_ERROR
        '
        Me._ERROR.BackColor = System.Drawing.Color.Red
        Me._ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ERROR.Location = New System.Drawing.Point(9, 554)
        Me._ERROR.Name = "_ERROR"
        Me._ERROR.Size = New System.Drawing.Size(296, 46)
        Me._ERROR.TabIndex = 514
        Me._ERROR.Text = "ubuntu"
        Me._ERROR.Visible = False
        '
        'btnReadCh0_1
        '
        Me.btnReadCh0_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh0_1.Location = New System.Drawing.Point(35, 13)
        Me.btnReadCh0_1.Name = "btnReadCh0_1"
        Me.btnReadCh0_1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh0_1.TabIndex = 517
        Me.btnReadCh0_1.Text = "Read Channel 0"
        Me.btnReadCh0_1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lbCh7_1)
        Me.GroupBox10.Controls.Add(Me.lbCh6_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh7_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh6_1)
        Me.GroupBox10.Controls.Add(Me.lbCh5_1)
        Me.GroupBox10.Controls.Add(Me.lbCh4_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh5_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh4_1)
        Me.GroupBox10.Controls.Add(Me.lbCh3_1)
        Me.GroupBox10.Controls.Add(Me.lbCh2_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh3_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh2_1)
        Me.GroupBox10.Controls.Add(Me.lbCh1_1)
        Me.GroupBox10.Controls.Add(Me.lbCh0_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh1_1)
        Me.GroupBox10.Controls.Add(Me.btnReadCh0_1)
        Me.GroupBox10.Location = New System.Drawing.Point(331, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(412, 203)
        Me.GroupBox10.TabIndex = 564
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "1"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lbCh7_2)
        Me.GroupBox11.Controls.Add(Me.lbCh6_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh7_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh6_2)
        Me.GroupBox11.Controls.Add(Me.lbCh5_2)
        Me.GroupBox11.Controls.Add(Me.lbCh4_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh5_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh4_2)
        Me.GroupBox11.Controls.Add(Me.lbCh3_2)
        Me.GroupBox11.Controls.Add(Me.lbCh2_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh3_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh2_2)
        Me.GroupBox11.Controls.Add(Me.lbCh1_2)
        Me.GroupBox11.Controls.Add(Me.lbCh0_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh1_2)
        Me.GroupBox11.Controls.Add(Me.btnReadCh0_2)
        Me.GroupBox11.Location = New System.Drawing.Point(331, 210)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(412, 203)
        Me.GroupBox11.TabIndex = 565
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "2"
        '
        'lbCh7_2
        '
        Me.lbCh7_2.AutoSize = True
        Me.lbCh7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh7_2.Location = New System.Drawing.Point(291, 176)
        Me.lbCh7_2.Name = "lbCh7_2"
        Me.lbCh7_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh7_2.TabIndex = 530
        Me.lbCh7_2.Text = "---"
        '
        'lbCh6_2
        '
        Me.lbCh6_2.AutoSize = True
        Me.lbCh6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh6_2.Location = New System.Drawing.Point(291, 131)
        Me.lbCh6_2.Name = "lbCh6_2"
        Me.lbCh6_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh6_2.TabIndex = 531
        Me.lbCh6_2.Text = "---"
        '
        'btnReadCh7_2
        '
        Me.btnReadCh7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh7_2.Location = New System.Drawing.Point(221, 150)
        Me.btnReadCh7_2.Name = "btnReadCh7_2"
        Me.btnReadCh7_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh7_2.TabIndex = 528
        Me.btnReadCh7_2.Text = "Read Channel 7"
        Me.btnReadCh7_2.UseVisualStyleBackColor = True
        '
        'btnReadCh6_2
        '
        Me.btnReadCh6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh6_2.Location = New System.Drawing.Point(221, 105)
        Me.btnReadCh6_2.Name = "btnReadCh6_2"
        Me.btnReadCh6_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh6_2.TabIndex = 529
        Me.btnReadCh6_2.Text = "Read Channel 6"
        Me.btnReadCh6_2.UseVisualStyleBackColor = True
        '
        'lbCh5_2
        '
        Me.lbCh5_2.AutoSize = True
        Me.lbCh5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh5_2.Location = New System.Drawing.Point(291, 86)
        Me.lbCh5_2.Name = "lbCh5_2"
        Me.lbCh5_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh5_2.TabIndex = 526
        Me.lbCh5_2.Text = "---"
        '
        'lbCh4_2
        '
        Me.lbCh4_2.AutoSize = True
        Me.lbCh4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh4_2.Location = New System.Drawing.Point(291, 41)
        Me.lbCh4_2.Name = "lbCh4_2"
        Me.lbCh4_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh4_2.TabIndex = 527
        Me.lbCh4_2.Text = "---"
        '
        'btnReadCh5_2
        '
        Me.btnReadCh5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh5_2.Location = New System.Drawing.Point(221, 60)
        Me.btnReadCh5_2.Name = "btnReadCh5_2"
        Me.btnReadCh5_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh5_2.TabIndex = 524
        Me.btnReadCh5_2.Text = "Read Channel 5"
        Me.btnReadCh5_2.UseVisualStyleBackColor = True
        '
        'btnReadCh4_2
        '
        Me.btnReadCh4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh4_2.Location = New System.Drawing.Point(221, 13)
        Me.btnReadCh4_2.Name = "btnReadCh4_2"
        Me.btnReadCh4_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh4_2.TabIndex = 525
        Me.btnReadCh4_2.Text = "Read Channel 4"
        Me.btnReadCh4_2.UseVisualStyleBackColor = True
        '
        'lbCh3_2
        '
        Me.lbCh3_2.AutoSize = True
        Me.lbCh3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh3_2.Location = New System.Drawing.Point(105, 174)
        Me.lbCh3_2.Name = "lbCh3_2"
        Me.lbCh3_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh3_2.TabIndex = 522
        Me.lbCh3_2.Text = "---"
        '
        'lbCh2_2
        '
        Me.lbCh2_2.AutoSize = True
        Me.lbCh2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh2_2.Location = New System.Drawing.Point(105, 129)
        Me.lbCh2_2.Name = "lbCh2_2"
        Me.lbCh2_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh2_2.TabIndex = 523
        Me.lbCh2_2.Text = "---"
        '
        'btnReadCh3_2
        '
        Me.btnReadCh3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh3_2.Location = New System.Drawing.Point(35, 148)
        Me.btnReadCh3_2.Name = "btnReadCh3_2"
        Me.btnReadCh3_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh3_2.TabIndex = 520
        Me.btnReadCh3_2.Text = "Read Channel 3"
        Me.btnReadCh3_2.UseVisualStyleBackColor = True
        '
        'btnReadCh2_2
        '
        Me.btnReadCh2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh2_2.Location = New System.Drawing.Point(35, 103)
        Me.btnReadCh2_2.Name = "btnReadCh2_2"
        Me.btnReadCh2_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh2_2.TabIndex = 521
        Me.btnReadCh2_2.Text = "Read Channel 2"
        Me.btnReadCh2_2.UseVisualStyleBackColor = True
        '
        'lbCh1_2
        '
        Me.lbCh1_2.AutoSize = True
        Me.lbCh1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh1_2.Location = New System.Drawing.Point(105, 84)
        Me.lbCh1_2.Name = "lbCh1_2"
        Me.lbCh1_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh1_2.TabIndex = 518
        Me.lbCh1_2.Text = "---"
        '
        'lbCh0_2
        '
        Me.lbCh0_2.AutoSize = True
        Me.lbCh0_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh0_2.Location = New System.Drawing.Point(105, 39)
        Me.lbCh0_2.Name = "lbCh0_2"
        Me.lbCh0_2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh0_2.TabIndex = 519
        Me.lbCh0_2.Text = "---"
        '
        'btnReadCh1_2
        '
        Me.btnReadCh1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh1_2.Location = New System.Drawing.Point(35, 58)
        Me.btnReadCh1_2.Name = "btnReadCh1_2"
        Me.btnReadCh1_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh1_2.TabIndex = 516
        Me.btnReadCh1_2.Text = "Read Channel 1"
        Me.btnReadCh1_2.UseVisualStyleBackColor = True
        '
        'btnReadCh0_2
        '
        Me.btnReadCh0_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh0_2.Location = New System.Drawing.Point(35, 13)
        Me.btnReadCh0_2.Name = "btnReadCh0_2"
        Me.btnReadCh0_2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh0_2.TabIndex = 517
        Me.btnReadCh0_2.Text = "Read Channel 0"
        Me.btnReadCh0_2.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lbCh7_3)
        Me.GroupBox12.Controls.Add(Me.lbCh6_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh7_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh6_3)
        Me.GroupBox12.Controls.Add(Me.lbCh5_3)
        Me.GroupBox12.Controls.Add(Me.lbCh4_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh5_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh4_3)
        Me.GroupBox12.Controls.Add(Me.lbCh3_3)
        Me.GroupBox12.Controls.Add(Me.lbCh2_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh3_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh2_3)
        Me.GroupBox12.Controls.Add(Me.lbCh1_3)
        Me.GroupBox12.Controls.Add(Me.lbCh0_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh1_3)
        Me.GroupBox12.Controls.Add(Me.btnReadCh0_3)
        Me.GroupBox12.Location = New System.Drawing.Point(331, 419)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(412, 203)
        Me.GroupBox12.TabIndex = 566
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "3"
        '
        'lbCh7_3
        '
        Me.lbCh7_3.AutoSize = True
        Me.lbCh7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh7_3.Location = New System.Drawing.Point(291, 176)
        Me.lbCh7_3.Name = "lbCh7_3"
        Me.lbCh7_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh7_3.TabIndex = 530
        Me.lbCh7_3.Text = "---"
        '
        'lbCh6_3
        '
        Me.lbCh6_3.AutoSize = True
        Me.lbCh6_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh6_3.Location = New System.Drawing.Point(291, 131)
        Me.lbCh6_3.Name = "lbCh6_3"
        Me.lbCh6_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh6_3.TabIndex = 531
        Me.lbCh6_3.Text = "---"
        '
        'btnReadCh7_3
        '
        Me.btnReadCh7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh7_3.Location = New System.Drawing.Point(221, 150)
        Me.btnReadCh7_3.Name = "btnReadCh7_3"
        Me.btnReadCh7_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh7_3.TabIndex = 528
        Me.btnReadCh7_3.Text = "Read Channel 7"
        Me.btnReadCh7_3.UseVisualStyleBackColor = True
        '
        'btnReadCh6_3
        '
        Me.btnReadCh6_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh6_3.Location = New System.Drawing.Point(221, 105)
        Me.btnReadCh6_3.Name = "btnReadCh6_3"
        Me.btnReadCh6_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh6_3.TabIndex = 529
        Me.btnReadCh6_3.Text = "Read Channel 6"
        Me.btnReadCh6_3.UseVisualStyleBackColor = True
        '
        'lbCh5_3
        '
        Me.lbCh5_3.AutoSize = True
        Me.lbCh5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh5_3.Location = New System.Drawing.Point(291, 86)
        Me.lbCh5_3.Name = "lbCh5_3"
        Me.lbCh5_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh5_3.TabIndex = 526
        Me.lbCh5_3.Text = "---"
        '
        'lbCh4_3
        '
        Me.lbCh4_3.AutoSize = True
        Me.lbCh4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh4_3.Location = New System.Drawing.Point(291, 41)
        Me.lbCh4_3.Name = "lbCh4_3"
        Me.lbCh4_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh4_3.TabIndex = 527
        Me.lbCh4_3.Text = "---"
        '
        'btnReadCh5_3
        '
        Me.btnReadCh5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh5_3.Location = New System.Drawing.Point(221, 60)
        Me.btnReadCh5_3.Name = "btnReadCh5_3"
        Me.btnReadCh5_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh5_3.TabIndex = 524
        Me.btnReadCh5_3.Text = "Read Channel 5"
        Me.btnReadCh5_3.UseVisualStyleBackColor = True
        '
        'btnReadCh4_3
        '
        Me.btnReadCh4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh4_3.Location = New System.Drawing.Point(221, 13)
        Me.btnReadCh4_3.Name = "btnReadCh4_3"
        Me.btnReadCh4_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh4_3.TabIndex = 525
        Me.btnReadCh4_3.Text = "Read Channel 4"
        Me.btnReadCh4_3.UseVisualStyleBackColor = True
        '
        'lbCh3_3
        '
        Me.lbCh3_3.AutoSize = True
        Me.lbCh3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh3_3.Location = New System.Drawing.Point(105, 174)
        Me.lbCh3_3.Name = "lbCh3_3"
        Me.lbCh3_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh3_3.TabIndex = 522
        Me.lbCh3_3.Text = "---"
        '
        'lbCh2_3
        '
        Me.lbCh2_3.AutoSize = True
        Me.lbCh2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh2_3.Location = New System.Drawing.Point(105, 129)
        Me.lbCh2_3.Name = "lbCh2_3"
        Me.lbCh2_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh2_3.TabIndex = 523
        Me.lbCh2_3.Text = "---"
        '
        'btnReadCh3_3
        '
        Me.btnReadCh3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh3_3.Location = New System.Drawing.Point(35, 148)
        Me.btnReadCh3_3.Name = "btnReadCh3_3"
        Me.btnReadCh3_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh3_3.TabIndex = 520
        Me.btnReadCh3_3.Text = "Read Channel 3"
        Me.btnReadCh3_3.UseVisualStyleBackColor = True
        '
        'btnReadCh2_3
        '
        Me.btnReadCh2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh2_3.Location = New System.Drawing.Point(35, 103)
        Me.btnReadCh2_3.Name = "btnReadCh2_3"
        Me.btnReadCh2_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh2_3.TabIndex = 521
        Me.btnReadCh2_3.Text = "Read Channel 2"
        Me.btnReadCh2_3.UseVisualStyleBackColor = True
        '
        'lbCh1_3
        '
        Me.lbCh1_3.AutoSize = True
        Me.lbCh1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh1_3.Location = New System.Drawing.Point(105, 84)
        Me.lbCh1_3.Name = "lbCh1_3"
        Me.lbCh1_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh1_3.TabIndex = 518
        Me.lbCh1_3.Text = "---"
        '
        'lbCh0_3
        '
        Me.lbCh0_3.AutoSize = True
        Me.lbCh0_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh0_3.Location = New System.Drawing.Point(105, 39)
        Me.lbCh0_3.Name = "lbCh0_3"
        Me.lbCh0_3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh0_3.TabIndex = 519
        Me.lbCh0_3.Text = "---"
        '
        'btnReadCh1_3
        '
        Me.btnReadCh1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh1_3.Location = New System.Drawing.Point(35, 58)
        Me.btnReadCh1_3.Name = "btnReadCh1_3"
        Me.btnReadCh1_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh1_3.TabIndex = 516
        Me.btnReadCh1_3.Text = "Read Channel 1"
        Me.btnReadCh1_3.UseVisualStyleBackColor = True
        '
        'btnReadCh0_3
        '
        Me.btnReadCh0_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh0_3.Location = New System.Drawing.Point(35, 13)
        Me.btnReadCh0_3.Name = "btnReadCh0_3"
        Me.btnReadCh0_3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh0_3.TabIndex = 517
        Me.btnReadCh0_3.Text = "Read Channel 0"
        Me.btnReadCh0_3.UseVisualStyleBackColor = True
        '
        'frmADS7828_I2CAD24
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 632)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me._ERROR)
        Me.Name = "frmADS7828_I2CAD24"
        Me.Text = "I2CAD24 Control Panel"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.Address3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Address2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Address1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbCh7_1 As System.Windows.Forms.Label
    Friend WithEvents lbCh6_1 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh7_1 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh6_1 As System.Windows.Forms.Button
    Friend WithEvents lbCh5_1 As System.Windows.Forms.Label
    Friend WithEvents lbCh4_1 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh5_1 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh4_1 As System.Windows.Forms.Button
    Friend WithEvents lbCh3_1 As System.Windows.Forms.Label
    Friend WithEvents lbCh2_1 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh3_1 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh2_1 As System.Windows.Forms.Button
    Friend WithEvents lbCh1_1 As System.Windows.Forms.Label
    Friend WithEvents lbCh0_1 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh1_1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Port As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Address1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _ERROR As System.Windows.Forms.Label
    Friend WithEvents btnReadCh0_1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Address3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Address2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents lbCh7_2 As System.Windows.Forms.Label
    Friend WithEvents lbCh6_2 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh7_2 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh6_2 As System.Windows.Forms.Button
    Friend WithEvents lbCh5_2 As System.Windows.Forms.Label
    Friend WithEvents lbCh4_2 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh5_2 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh4_2 As System.Windows.Forms.Button
    Friend WithEvents lbCh3_2 As System.Windows.Forms.Label
    Friend WithEvents lbCh2_2 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh3_2 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh2_2 As System.Windows.Forms.Button
    Friend WithEvents lbCh1_2 As System.Windows.Forms.Label
    Friend WithEvents lbCh0_2 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh1_2 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh0_2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lbCh7_3 As System.Windows.Forms.Label
    Friend WithEvents lbCh6_3 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh7_3 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh6_3 As System.Windows.Forms.Button
    Friend WithEvents lbCh5_3 As System.Windows.Forms.Label
    Friend WithEvents lbCh4_3 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh5_3 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh4_3 As System.Windows.Forms.Button
    Friend WithEvents lbCh3_3 As System.Windows.Forms.Label
    Friend WithEvents lbCh2_3 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh3_3 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh2_3 As System.Windows.Forms.Button
    Friend WithEvents lbCh1_3 As System.Windows.Forms.Label
    Friend WithEvents lbCh0_3 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh1_3 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh0_3 As System.Windows.Forms.Button
End Class
