<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmI2CDeviceTester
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
        Dim ADS7828_I2CAD8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ADS7828_I2CAD8")
        Dim MCP3427_I2CADC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP3427_I2CADC")
        Dim MCP3426_I2CADC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP3426_I2CADC")
        Dim MCP3425_I2CADC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP3425_I2CADC")
        Dim ADS7828_I2CAD24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ADS7828_I2CAD24")
        Dim ADCNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog to Digital", New System.Windows.Forms.TreeNode() {ADS7828_I2CAD8, MCP3427_I2CADC, MCP3426_I2CADC, MCP3425_I2CADC, ADS7828_I2CAD24})
        Dim TMP100_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("TMP100_I2CS")
        Dim BMP180_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("BMP180_I2CS")
        Dim MMA8452Q_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MMA8452Q_I2CS")
        Dim TSL4531_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("TSL4531_I2CS")
        Dim HMC5883_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HMC5883_I2CS")
        Dim HTU21D_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HTU21D_I2CS")
        Dim HIH6130_I2CS As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HIH6130_I2CS")
        Dim SensorsNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sensors", New System.Windows.Forms.TreeNode() {TMP100_I2CS, BMP180_I2CS, MMA8452Q_I2CS, TSL4531_I2CS, HMC5883_I2CS, HTU21D_I2CS, HIH6130_I2CS})
        Dim AD5241_I2CPOT As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5241_I2CPOT")
        Dim AD5254_I2CPOT As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5254_I2CPOT")
        Dim AD5252_I2CPOT As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5252_I2CPOT")
        Dim AD5259_I2CPOT As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5259_I2CPOT")
        Dim PotNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Potentiometers", New System.Windows.Forms.TreeNode() {AD5241_I2CPOT, AD5254_I2CPOT, AD5252_I2CPOT, AD5259_I2CPOT})
        Dim MCP23008_I2COC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP23008_I2COC")
        Dim OCNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("OC", New System.Windows.Forms.TreeNode() {MCP23008_I2COC})
        Dim MCP23017_I2CR32X As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP23017_I2CR32X")
        Dim MCP23017_I2CR4X As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MCP23017_I2CR4X")
        Dim RelaysNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Relays", New System.Windows.Forms.TreeNode() {MCP23017_I2CR32X, MCP23017_I2CR4X})
        Dim AD5693_I2CDAC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5693_I2CDAC")
        Dim AD5667_I2CDAC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD5667_I2CDAC")
        Dim DACNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital To Analog", New System.Windows.Forms.TreeNode() {AD5693_I2CDAC, AD5667_I2CDAC})
        Dim SSD1306_I2COLED As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SSD1306_I2COLED")
        Dim OLEDNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("OLED", New System.Windows.Forms.TreeNode() {SSD1306_I2COLED})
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
        Me.Demos = New System.Windows.Forms.GroupBox()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.Samples = New System.Windows.Forms.TreeView()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me._ERROR = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbDataFormat = New System.Windows.Forms.ComboBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.cmbDataType = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox23.SuspendLayout()
        Me.Demos.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 724)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(144, 13)
        Me.LinkLabel1.TabIndex = 467
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion I2C Quick Start Guide"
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
        Me.GroupBox23.Location = New System.Drawing.Point(11, 615)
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
        Me.MORE.Location = New System.Drawing.Point(883, 7)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 474
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'Demos
        '
        Me.Demos.Controls.Add(Me.cmbType)
        Me.Demos.Controls.Add(Me.Samples)
        Me.Demos.Location = New System.Drawing.Point(7, 7)
        Me.Demos.Name = "Demos"
        Me.Demos.Size = New System.Drawing.Size(290, 604)
        Me.Demos.TabIndex = 488
        Me.Demos.TabStop = False
        Me.Demos.Text = "Choose an I2C Device to Test"
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Items.AddRange(New Object() {"Show Board Part Numbers", "Show Chip Part Numbers"})
        Me.cmbType.Location = New System.Drawing.Point(6, 19)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(276, 21)
        Me.cmbType.TabIndex = 489
        '
        'Samples
        '
        Me.Samples.Location = New System.Drawing.Point(6, 46)
        Me.Samples.Name = "Samples"
        ADS7828_I2CAD8.Name = "ADS7828_I2CAD8"
        ADS7828_I2CAD8.Text = "ADS7828_I2CAD8"
        MCP3427_I2CADC.Name = "Node1"
        MCP3427_I2CADC.Text = "MCP3427_I2CADC"
        MCP3426_I2CADC.Name = "Node0"
        MCP3426_I2CADC.Text = "MCP3426_I2CADC"
        MCP3425_I2CADC.Name = "Node0"
        MCP3425_I2CADC.Text = "MCP3425_I2CADC"
        ADS7828_I2CAD24.Name = "Node0"
        ADS7828_I2CAD24.Text = "ADS7828_I2CAD24"
        ADCNode.Name = "ADC"
        ADCNode.Text = "Analog to Digital"
        TMP100_I2CS.Name = "Node1"
        TMP100_I2CS.Text = "TMP100_I2CS"
        BMP180_I2CS.Name = "Node0"
        BMP180_I2CS.Text = "BMP180_I2CS"
        MMA8452Q_I2CS.Name = "Node1"
        MMA8452Q_I2CS.Text = "MMA8452Q_I2CS"
        TSL4531_I2CS.Name = "Node0"
        TSL4531_I2CS.Text = "TSL4531_I2CS"
        HMC5883_I2CS.Name = "Node0"
        HMC5883_I2CS.Text = "HMC5883_I2CS"
        HTU21D_I2CS.Name = "Node0"
        HTU21D_I2CS.Text = "HTU21D_I2CS"
        HIH6130_I2CS.Name = "Node1"
        HIH6130_I2CS.Text = "HIH6130_I2CS"
        SensorsNode.Name = "Node0"
        SensorsNode.Text = "Sensors"
        AD5241_I2CPOT.Name = "Node1"
        AD5241_I2CPOT.Text = "AD5241_I2CPOT"
        AD5254_I2CPOT.Name = "Node1"
        AD5254_I2CPOT.Text = "AD5254_I2CPOT"
        AD5252_I2CPOT.Name = "Node2"
        AD5252_I2CPOT.Text = "AD5252_I2CPOT"
        AD5259_I2CPOT.Name = "Node3"
        AD5259_I2CPOT.Text = "AD5259_I2CPOT"
        PotNode.Name = "Node0"
        PotNode.Text = "Potentiometers"
        MCP23008_I2COC.Name = "Node1"
        MCP23008_I2COC.Text = "MCP23008_I2COC"
        OCNode.Name = "Node0"
        OCNode.Text = "OC"
        MCP23017_I2CR32X.Name = "Node1"
        MCP23017_I2CR32X.Text = "MCP23017_I2CR32X"
        MCP23017_I2CR4X.Name = "Node3"
        MCP23017_I2CR4X.Text = "MCP23017_I2CR4X"
        RelaysNode.Name = "Node0"
        RelaysNode.Text = "Relays"
        AD5693_I2CDAC.Name = "Node1"
        AD5693_I2CDAC.Text = "AD5693_I2CDAC"
        AD5667_I2CDAC.Name = "Node1"
        AD5667_I2CDAC.Text = "AD5667_I2CDAC"
        DACNode.Name = "Node0"
        DACNode.Text = "Digital To Analog"
        SSD1306_I2COLED.Name = "Node2"
        SSD1306_I2COLED.Text = "SSD1306_I2COLED"
        OLEDNode.Name = "Node1"
        OLEDNode.Text = "OLED"
        Me.Samples.Nodes.AddRange(New System.Windows.Forms.TreeNode() {ADCNode, SensorsNode, PotNode, OCNode, RelaysNode, DACNode, OLEDNode})
        Me.Samples.Size = New System.Drawing.Size(276, 552)
        Me.Samples.TabIndex = 488
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Controls.Add(Me.Port)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(303, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(643, 68)
        Me.GroupBox4.TabIndex = 489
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
        Me.Port.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(82, 35)
        Me.Port.TabIndex = 482
        Me.Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_ERROR
        '
        Me._ERROR.BackColor = System.Drawing.Color.Red
        Me._ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ERROR.Location = New System.Drawing.Point(609, 559)
        Me._ERROR.Name = "_ERROR"
        Me._ERROR.Size = New System.Drawing.Size(337, 46)
        Me._ERROR.TabIndex = 490
        Me._ERROR.Text = "ERROR: <X> Device did Not Respond"
        Me._ERROR.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbDataFormat)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtLog)
        Me.GroupBox1.Controls.Add(Me.cmbDataType)
        Me.GroupBox1.Location = New System.Drawing.Point(303, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 467)
        Me.GroupBox1.TabIndex = 491
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Log Window"
        '
        'cmbDataFormat
        '
        Me.cmbDataFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataFormat.FormattingEnabled = True
        Me.cmbDataFormat.Items.AddRange(New Object() {"HEX Format", "Decimal Format"})
        Me.cmbDataFormat.Location = New System.Drawing.Point(385, 17)
        Me.cmbDataFormat.Name = "cmbDataFormat"
        Me.cmbDataFormat.Size = New System.Drawing.Size(133, 21)
        Me.cmbDataFormat.TabIndex = 494
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(524, 16)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(113, 23)
        Me.btnClear.TabIndex = 493
        Me.btnClear.Text = "Clear Window"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(11, 42)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.Size = New System.Drawing.Size(626, 422)
        Me.txtLog.TabIndex = 492
        '
        'cmbDataType
        '
        Me.cmbDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataType.FormattingEnabled = True
        Me.cmbDataType.Items.AddRange(New Object() {"Show RAW I2C Data", "Show Device Serial Communications Data (API Encoded)", "Show Device Serial Communications Data (Requires API Encoding)"})
        Me.cmbDataType.Location = New System.Drawing.Point(11, 17)
        Me.cmbDataType.Name = "cmbDataType"
        Me.cmbDataType.Size = New System.Drawing.Size(368, 21)
        Me.cmbDataType.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnSearch)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(303, 556)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 55)
        Me.GroupBox2.TabIndex = 492
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(219, 17)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 493
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(11, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(202, 20)
        Me.TextBox2.TabIndex = 0
        '
        'frmI2CDeviceTester
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 616)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me._ERROR)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Demos)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmI2CDeviceTester"
        Me.Text = "I2C Device Tester: Test NCD I2C Devices with this Control Panel"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.Demos.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents Demos As System.Windows.Forms.GroupBox
    Friend WithEvents Samples As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Port As System.Windows.Forms.NumericUpDown
    Friend WithEvents _ERROR As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents cmbDataType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDataFormat As System.Windows.Forms.ComboBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
