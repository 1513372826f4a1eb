<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBASE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBASE))
        Me.btnActivate = New System.Windows.Forms.Button()
        Me.btnDeviceConfiguration = New System.Windows.Forms.Button()
        Me.btnDeviceIdentification = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Commands = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.HexDec1 = New System.Windows.Forms.RadioButton()
        Me.UseAPI = New System.Windows.Forms.CheckBox()
        Me.NcdComponent1 = New NCD.NCDComponent(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShowAll = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TView = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.Color.Red
        Me.btnActivate.Font = New System.Drawing.Font("Calibri", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.Location = New System.Drawing.Point(11, 228)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(212, 75)
        Me.btnActivate.TabIndex = 6
        Me.btnActivate.Text = "Activate Device"
        Me.btnActivate.UseVisualStyleBackColor = False
        Me.btnActivate.Visible = False
        '
        'btnDeviceConfiguration
        '
        Me.btnDeviceConfiguration.Location = New System.Drawing.Point(9, 21)
        Me.btnDeviceConfiguration.Name = "btnDeviceConfiguration"
        Me.btnDeviceConfiguration.Size = New System.Drawing.Size(214, 38)
        Me.btnDeviceConfiguration.TabIndex = 67
        Me.btnDeviceConfiguration.Text = "Device Configuration"
        Me.btnDeviceConfiguration.UseVisualStyleBackColor = True
        '
        'btnDeviceIdentification
        '
        Me.btnDeviceIdentification.Location = New System.Drawing.Point(9, 65)
        Me.btnDeviceIdentification.Name = "btnDeviceIdentification"
        Me.btnDeviceIdentification.Size = New System.Drawing.Size(214, 40)
        Me.btnDeviceIdentification.TabIndex = 68
        Me.btnDeviceIdentification.Text = "Device Identification"
        Me.btnDeviceIdentification.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(230, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(360, 16)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Click Below: Control Panels Supported by this Controller"
        '
        'Commands
        '
        Me.Commands.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commands.ForeColor = System.Drawing.Color.Blue
        Me.Commands.FormattingEnabled = True
        Me.Commands.ItemHeight = 18
        Me.Commands.Location = New System.Drawing.Point(233, 24)
        Me.Commands.Name = "Commands"
        Me.Commands.Size = New System.Drawing.Size(512, 418)
        Me.Commands.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(747, 442)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(356, 19)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "The Controller is Responding to Communication Requests "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Visible = False
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(9, 364)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 52)
        Me.btnChangeMode.TabIndex = 74
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.HexDec1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 41)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Display Command Set:"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(110, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton1.TabIndex = 76
        Me.RadioButton1.Text = "Hex Format"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'HexDec1
        '
        Me.HexDec1.AutoSize = True
        Me.HexDec1.Checked = True
        Me.HexDec1.Location = New System.Drawing.Point(6, 19)
        Me.HexDec1.Name = "HexDec1"
        Me.HexDec1.Size = New System.Drawing.Size(98, 17)
        Me.HexDec1.TabIndex = 75
        Me.HexDec1.TabStop = True
        Me.HexDec1.Text = "Decimal Format"
        Me.HexDec1.UseVisualStyleBackColor = True
        '
        'UseAPI
        '
        Me.UseAPI.AutoSize = True
        Me.UseAPI.Checked = True
        Me.UseAPI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UseAPI.Location = New System.Drawing.Point(15, 205)
        Me.UseAPI.Name = "UseAPI"
        Me.UseAPI.Size = New System.Drawing.Size(166, 17)
        Me.UseAPI.TabIndex = 77
        Me.UseAPI.Text = "Use API Mode when Possible"
        Me.UseAPI.UseVisualStyleBackColor = True
        '
        'NcdComponent1
        '
        Me.NcdComponent1.BaudRate = 115200
        Me.NcdComponent1.IPAddress = "192.168.0.104"
        Me.NcdComponent1.IsTwoWay = True
        Me.NcdComponent1.Port = 2101
        Me.NcdComponent1.PortName = "COM1"
        Me.NcdComponent1.ReadTimeOut = 100
        Me.NcdComponent1.UsingComPort = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(214, 41)
        Me.Button1.TabIndex = 75
        Me.Button1.Text = "COMM Operator"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ShowAll
        '
        Me.ShowAll.Location = New System.Drawing.Point(610, 5)
        Me.ShowAll.Name = "ShowAll"
        Me.ShowAll.Size = New System.Drawing.Size(135, 20)
        Me.ShowAll.TabIndex = 76
        Me.ShowAll.Text = "Show All"
        Me.ShowAll.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 444)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(154, 13)
        Me.LinkLabel1.TabIndex = 462
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Base Station Quick Start Guide"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 427)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(171, 13)
        Me.LinkLabel2.TabIndex = 463
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "COMM Operator Quick Start Guide"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(872, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 23)
        Me.Label1.TabIndex = 467
        Me.Label1.Text = "ProXR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(872, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 23)
        Me.Label3.TabIndex = 468
        Me.Label3.Text = "Computer Controlled Relays"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(871, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 23)
        Me.Label4.TabIndex = 469
        Me.Label4.Text = "Reactor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(873, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 23)
        Me.Label5.TabIndex = 470
        Me.Label5.Text = "Sensor Controlled Relays"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(873, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 30)
        Me.Label6.TabIndex = 471
        Me.Label6.Text = "Time Activated Relays"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(872, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 23)
        Me.Label7.TabIndex = 472
        Me.Label7.Text = "Taralist"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(785, 198)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 475
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(785, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 474
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(785, 111)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 81)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 473
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TView
        '
        Me.TView.Location = New System.Drawing.Point(9, 309)
        Me.TView.Name = "TView"
        Me.TView.Size = New System.Drawing.Size(214, 49)
        Me.TView.TabIndex = 476
        Me.TView.Text = "TLEE Block Viewer"
        Me.TView.UseVisualStyleBackColor = True
        Me.TView.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(230, 451)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(175, 13)
        Me.LinkLabel3.TabIndex = 477
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Fusion Essentials Quick Start Guide"
        Me.LinkLabel3.Visible = False
        '
        'frmBASE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 472)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.TView)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Commands)
        Me.Controls.Add(Me.UseAPI)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ShowAll)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnDeviceIdentification)
        Me.Controls.Add(Me.btnDeviceConfiguration)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(772, 511)
        Me.MinimumSize = New System.Drawing.Size(772, 511)
        Me.Name = "frmBASE"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "BASE Station                                                                                                                  relays.example"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NcdComponent1 As NCD.NCDComponent
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents btnDeviceConfiguration As System.Windows.Forms.Button
    Friend WithEvents btnDeviceIdentification As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Commands As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents HexDec1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ShowAll As System.Windows.Forms.Button
    Friend WithEvents UseAPI As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TView As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
End Class
