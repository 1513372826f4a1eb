<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupConfiguration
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
        Me.LengthA = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ByteH7 = New System.Windows.Forms.NumericUpDown
        Me.ByteH6 = New System.Windows.Forms.NumericUpDown
        Me.ByteH5 = New System.Windows.Forms.NumericUpDown
        Me.ByteH4 = New System.Windows.Forms.NumericUpDown
        Me.ByteH3 = New System.Windows.Forms.NumericUpDown
        Me.ByteH2 = New System.Windows.Forms.NumericUpDown
        Me.ByteH1 = New System.Windows.Forms.NumericUpDown
        Me.LengthH = New System.Windows.Forms.NumericUpDown
        Me.ByteG7 = New System.Windows.Forms.NumericUpDown
        Me.ByteG6 = New System.Windows.Forms.NumericUpDown
        Me.ByteG5 = New System.Windows.Forms.NumericUpDown
        Me.ByteG4 = New System.Windows.Forms.NumericUpDown
        Me.ByteG3 = New System.Windows.Forms.NumericUpDown
        Me.ByteG2 = New System.Windows.Forms.NumericUpDown
        Me.ByteG1 = New System.Windows.Forms.NumericUpDown
        Me.LengthG = New System.Windows.Forms.NumericUpDown
        Me.ByteF7 = New System.Windows.Forms.NumericUpDown
        Me.ByteF6 = New System.Windows.Forms.NumericUpDown
        Me.ByteF5 = New System.Windows.Forms.NumericUpDown
        Me.ByteF4 = New System.Windows.Forms.NumericUpDown
        Me.ByteF3 = New System.Windows.Forms.NumericUpDown
        Me.ByteF2 = New System.Windows.Forms.NumericUpDown
        Me.ByteF1 = New System.Windows.Forms.NumericUpDown
        Me.LengthF = New System.Windows.Forms.NumericUpDown
        Me.ByteE7 = New System.Windows.Forms.NumericUpDown
        Me.ByteE6 = New System.Windows.Forms.NumericUpDown
        Me.ByteE5 = New System.Windows.Forms.NumericUpDown
        Me.ByteE4 = New System.Windows.Forms.NumericUpDown
        Me.ByteE3 = New System.Windows.Forms.NumericUpDown
        Me.ByteE2 = New System.Windows.Forms.NumericUpDown
        Me.ByteE1 = New System.Windows.Forms.NumericUpDown
        Me.LengthE = New System.Windows.Forms.NumericUpDown
        Me.ByteD7 = New System.Windows.Forms.NumericUpDown
        Me.ByteD6 = New System.Windows.Forms.NumericUpDown
        Me.ByteD5 = New System.Windows.Forms.NumericUpDown
        Me.ByteD4 = New System.Windows.Forms.NumericUpDown
        Me.ByteD3 = New System.Windows.Forms.NumericUpDown
        Me.ByteD2 = New System.Windows.Forms.NumericUpDown
        Me.ByteD1 = New System.Windows.Forms.NumericUpDown
        Me.LengthD = New System.Windows.Forms.NumericUpDown
        Me.ByteC7 = New System.Windows.Forms.NumericUpDown
        Me.ByteC6 = New System.Windows.Forms.NumericUpDown
        Me.ByteC5 = New System.Windows.Forms.NumericUpDown
        Me.ByteC4 = New System.Windows.Forms.NumericUpDown
        Me.ByteC3 = New System.Windows.Forms.NumericUpDown
        Me.ByteC2 = New System.Windows.Forms.NumericUpDown
        Me.ByteC1 = New System.Windows.Forms.NumericUpDown
        Me.LengthC = New System.Windows.Forms.NumericUpDown
        Me.ByteB7 = New System.Windows.Forms.NumericUpDown
        Me.ByteB6 = New System.Windows.Forms.NumericUpDown
        Me.ByteB5 = New System.Windows.Forms.NumericUpDown
        Me.ByteB4 = New System.Windows.Forms.NumericUpDown
        Me.ByteB3 = New System.Windows.Forms.NumericUpDown
        Me.ByteB2 = New System.Windows.Forms.NumericUpDown
        Me.ByteB1 = New System.Windows.Forms.NumericUpDown
        Me.LengthB = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.ByteA7 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.ByteA6 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.ByteA5 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.ByteA4 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.ByteA3 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.ByteA2 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.ByteA1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Baud = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SaveSettings = New System.Windows.Forms.Button
        Me.LoadSettings = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.UI = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CPUPriority = New System.Windows.Forms.NumericUpDown
        CType(Me.LengthA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ByteH7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByteA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.CPUPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LengthA
        '
        Me.LengthA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthA.Location = New System.Drawing.Point(22, 37)
        Me.LengthA.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthA.Name = "LengthA"
        Me.LengthA.Size = New System.Drawing.Size(61, 22)
        Me.LengthA.TabIndex = 0
        Me.LengthA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthA.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ByteH7)
        Me.GroupBox1.Controls.Add(Me.ByteH6)
        Me.GroupBox1.Controls.Add(Me.ByteH5)
        Me.GroupBox1.Controls.Add(Me.ByteH4)
        Me.GroupBox1.Controls.Add(Me.ByteH3)
        Me.GroupBox1.Controls.Add(Me.ByteH2)
        Me.GroupBox1.Controls.Add(Me.ByteH1)
        Me.GroupBox1.Controls.Add(Me.LengthH)
        Me.GroupBox1.Controls.Add(Me.ByteG7)
        Me.GroupBox1.Controls.Add(Me.ByteG6)
        Me.GroupBox1.Controls.Add(Me.ByteG5)
        Me.GroupBox1.Controls.Add(Me.ByteG4)
        Me.GroupBox1.Controls.Add(Me.ByteG3)
        Me.GroupBox1.Controls.Add(Me.ByteG2)
        Me.GroupBox1.Controls.Add(Me.ByteG1)
        Me.GroupBox1.Controls.Add(Me.LengthG)
        Me.GroupBox1.Controls.Add(Me.ByteF7)
        Me.GroupBox1.Controls.Add(Me.ByteF6)
        Me.GroupBox1.Controls.Add(Me.ByteF5)
        Me.GroupBox1.Controls.Add(Me.ByteF4)
        Me.GroupBox1.Controls.Add(Me.ByteF3)
        Me.GroupBox1.Controls.Add(Me.ByteF2)
        Me.GroupBox1.Controls.Add(Me.ByteF1)
        Me.GroupBox1.Controls.Add(Me.LengthF)
        Me.GroupBox1.Controls.Add(Me.ByteE7)
        Me.GroupBox1.Controls.Add(Me.ByteE6)
        Me.GroupBox1.Controls.Add(Me.ByteE5)
        Me.GroupBox1.Controls.Add(Me.ByteE4)
        Me.GroupBox1.Controls.Add(Me.ByteE3)
        Me.GroupBox1.Controls.Add(Me.ByteE2)
        Me.GroupBox1.Controls.Add(Me.ByteE1)
        Me.GroupBox1.Controls.Add(Me.LengthE)
        Me.GroupBox1.Controls.Add(Me.ByteD7)
        Me.GroupBox1.Controls.Add(Me.ByteD6)
        Me.GroupBox1.Controls.Add(Me.ByteD5)
        Me.GroupBox1.Controls.Add(Me.ByteD4)
        Me.GroupBox1.Controls.Add(Me.ByteD3)
        Me.GroupBox1.Controls.Add(Me.ByteD2)
        Me.GroupBox1.Controls.Add(Me.ByteD1)
        Me.GroupBox1.Controls.Add(Me.LengthD)
        Me.GroupBox1.Controls.Add(Me.ByteC7)
        Me.GroupBox1.Controls.Add(Me.ByteC6)
        Me.GroupBox1.Controls.Add(Me.ByteC5)
        Me.GroupBox1.Controls.Add(Me.ByteC4)
        Me.GroupBox1.Controls.Add(Me.ByteC3)
        Me.GroupBox1.Controls.Add(Me.ByteC2)
        Me.GroupBox1.Controls.Add(Me.ByteC1)
        Me.GroupBox1.Controls.Add(Me.LengthC)
        Me.GroupBox1.Controls.Add(Me.ByteB7)
        Me.GroupBox1.Controls.Add(Me.ByteB6)
        Me.GroupBox1.Controls.Add(Me.ByteB5)
        Me.GroupBox1.Controls.Add(Me.ByteB4)
        Me.GroupBox1.Controls.Add(Me.ByteB3)
        Me.GroupBox1.Controls.Add(Me.ByteB2)
        Me.GroupBox1.Controls.Add(Me.ByteB1)
        Me.GroupBox1.Controls.Add(Me.LengthB)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ByteA7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ByteA6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ByteA5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ByteA4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ByteA3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ByteA2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ByteA1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LengthA)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(543, 267)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "I2C Initialization Sequence"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 18)
        Me.Label16.TabIndex = 77
        Me.Label16.Text = "H"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 18)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "G"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 181)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 18)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "F"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 153)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 18)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "E"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 18)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "D"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 18)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "C"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 18)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "B"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "A"
        '
        'ByteH7
        '
        Me.ByteH7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH7.Location = New System.Drawing.Point(470, 233)
        Me.ByteH7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH7.Name = "ByteH7"
        Me.ByteH7.Size = New System.Drawing.Size(61, 22)
        Me.ByteH7.TabIndex = 71
        Me.ByteH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH6
        '
        Me.ByteH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH6.Location = New System.Drawing.Point(406, 233)
        Me.ByteH6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH6.Name = "ByteH6"
        Me.ByteH6.Size = New System.Drawing.Size(61, 22)
        Me.ByteH6.TabIndex = 70
        Me.ByteH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH5
        '
        Me.ByteH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH5.Location = New System.Drawing.Point(342, 233)
        Me.ByteH5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH5.Name = "ByteH5"
        Me.ByteH5.Size = New System.Drawing.Size(61, 22)
        Me.ByteH5.TabIndex = 69
        Me.ByteH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH4
        '
        Me.ByteH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH4.Location = New System.Drawing.Point(278, 233)
        Me.ByteH4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH4.Name = "ByteH4"
        Me.ByteH4.Size = New System.Drawing.Size(61, 22)
        Me.ByteH4.TabIndex = 68
        Me.ByteH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH3
        '
        Me.ByteH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH3.Location = New System.Drawing.Point(214, 233)
        Me.ByteH3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH3.Name = "ByteH3"
        Me.ByteH3.Size = New System.Drawing.Size(61, 22)
        Me.ByteH3.TabIndex = 67
        Me.ByteH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH2
        '
        Me.ByteH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH2.Location = New System.Drawing.Point(150, 233)
        Me.ByteH2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH2.Name = "ByteH2"
        Me.ByteH2.Size = New System.Drawing.Size(61, 22)
        Me.ByteH2.TabIndex = 66
        Me.ByteH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteH1
        '
        Me.ByteH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteH1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteH1.Location = New System.Drawing.Point(86, 233)
        Me.ByteH1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteH1.Name = "ByteH1"
        Me.ByteH1.Size = New System.Drawing.Size(61, 22)
        Me.ByteH1.TabIndex = 65
        Me.ByteH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteH1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthH
        '
        Me.LengthH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthH.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthH.Location = New System.Drawing.Point(22, 233)
        Me.LengthH.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthH.Name = "LengthH"
        Me.LengthH.Size = New System.Drawing.Size(61, 22)
        Me.LengthH.TabIndex = 64
        Me.LengthH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthH.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteG7
        '
        Me.ByteG7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG7.Location = New System.Drawing.Point(470, 205)
        Me.ByteG7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG7.Name = "ByteG7"
        Me.ByteG7.Size = New System.Drawing.Size(61, 22)
        Me.ByteG7.TabIndex = 63
        Me.ByteG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG6
        '
        Me.ByteG6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG6.Location = New System.Drawing.Point(406, 205)
        Me.ByteG6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG6.Name = "ByteG6"
        Me.ByteG6.Size = New System.Drawing.Size(61, 22)
        Me.ByteG6.TabIndex = 62
        Me.ByteG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG5
        '
        Me.ByteG5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG5.Location = New System.Drawing.Point(342, 205)
        Me.ByteG5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG5.Name = "ByteG5"
        Me.ByteG5.Size = New System.Drawing.Size(61, 22)
        Me.ByteG5.TabIndex = 61
        Me.ByteG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG4
        '
        Me.ByteG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG4.Location = New System.Drawing.Point(278, 205)
        Me.ByteG4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG4.Name = "ByteG4"
        Me.ByteG4.Size = New System.Drawing.Size(61, 22)
        Me.ByteG4.TabIndex = 60
        Me.ByteG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG3
        '
        Me.ByteG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG3.Location = New System.Drawing.Point(214, 205)
        Me.ByteG3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG3.Name = "ByteG3"
        Me.ByteG3.Size = New System.Drawing.Size(61, 22)
        Me.ByteG3.TabIndex = 59
        Me.ByteG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG2
        '
        Me.ByteG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG2.Location = New System.Drawing.Point(150, 205)
        Me.ByteG2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG2.Name = "ByteG2"
        Me.ByteG2.Size = New System.Drawing.Size(61, 22)
        Me.ByteG2.TabIndex = 58
        Me.ByteG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteG1
        '
        Me.ByteG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteG1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteG1.Location = New System.Drawing.Point(86, 205)
        Me.ByteG1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteG1.Name = "ByteG1"
        Me.ByteG1.Size = New System.Drawing.Size(61, 22)
        Me.ByteG1.TabIndex = 57
        Me.ByteG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteG1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthG
        '
        Me.LengthG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthG.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthG.Location = New System.Drawing.Point(22, 205)
        Me.LengthG.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthG.Name = "LengthG"
        Me.LengthG.Size = New System.Drawing.Size(61, 22)
        Me.LengthG.TabIndex = 56
        Me.LengthG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthG.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteF7
        '
        Me.ByteF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF7.Location = New System.Drawing.Point(470, 177)
        Me.ByteF7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF7.Name = "ByteF7"
        Me.ByteF7.Size = New System.Drawing.Size(61, 22)
        Me.ByteF7.TabIndex = 55
        Me.ByteF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF6
        '
        Me.ByteF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF6.Location = New System.Drawing.Point(406, 177)
        Me.ByteF6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF6.Name = "ByteF6"
        Me.ByteF6.Size = New System.Drawing.Size(61, 22)
        Me.ByteF6.TabIndex = 54
        Me.ByteF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF5
        '
        Me.ByteF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF5.Location = New System.Drawing.Point(342, 177)
        Me.ByteF5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF5.Name = "ByteF5"
        Me.ByteF5.Size = New System.Drawing.Size(61, 22)
        Me.ByteF5.TabIndex = 53
        Me.ByteF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF4
        '
        Me.ByteF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF4.Location = New System.Drawing.Point(278, 177)
        Me.ByteF4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF4.Name = "ByteF4"
        Me.ByteF4.Size = New System.Drawing.Size(61, 22)
        Me.ByteF4.TabIndex = 52
        Me.ByteF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF3
        '
        Me.ByteF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF3.Location = New System.Drawing.Point(214, 177)
        Me.ByteF3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF3.Name = "ByteF3"
        Me.ByteF3.Size = New System.Drawing.Size(61, 22)
        Me.ByteF3.TabIndex = 51
        Me.ByteF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF2
        '
        Me.ByteF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF2.Location = New System.Drawing.Point(150, 177)
        Me.ByteF2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF2.Name = "ByteF2"
        Me.ByteF2.Size = New System.Drawing.Size(61, 22)
        Me.ByteF2.TabIndex = 50
        Me.ByteF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteF1
        '
        Me.ByteF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteF1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteF1.Location = New System.Drawing.Point(86, 177)
        Me.ByteF1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteF1.Name = "ByteF1"
        Me.ByteF1.Size = New System.Drawing.Size(61, 22)
        Me.ByteF1.TabIndex = 49
        Me.ByteF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteF1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthF
        '
        Me.LengthF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthF.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthF.Location = New System.Drawing.Point(22, 177)
        Me.LengthF.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthF.Name = "LengthF"
        Me.LengthF.Size = New System.Drawing.Size(61, 22)
        Me.LengthF.TabIndex = 48
        Me.LengthF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthF.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteE7
        '
        Me.ByteE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE7.Location = New System.Drawing.Point(470, 149)
        Me.ByteE7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE7.Name = "ByteE7"
        Me.ByteE7.Size = New System.Drawing.Size(61, 22)
        Me.ByteE7.TabIndex = 47
        Me.ByteE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE6
        '
        Me.ByteE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE6.Location = New System.Drawing.Point(406, 149)
        Me.ByteE6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE6.Name = "ByteE6"
        Me.ByteE6.Size = New System.Drawing.Size(61, 22)
        Me.ByteE6.TabIndex = 46
        Me.ByteE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE5
        '
        Me.ByteE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE5.Location = New System.Drawing.Point(342, 149)
        Me.ByteE5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE5.Name = "ByteE5"
        Me.ByteE5.Size = New System.Drawing.Size(61, 22)
        Me.ByteE5.TabIndex = 45
        Me.ByteE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE4
        '
        Me.ByteE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE4.Location = New System.Drawing.Point(278, 149)
        Me.ByteE4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE4.Name = "ByteE4"
        Me.ByteE4.Size = New System.Drawing.Size(61, 22)
        Me.ByteE4.TabIndex = 44
        Me.ByteE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE3
        '
        Me.ByteE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE3.Location = New System.Drawing.Point(214, 149)
        Me.ByteE3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE3.Name = "ByteE3"
        Me.ByteE3.Size = New System.Drawing.Size(61, 22)
        Me.ByteE3.TabIndex = 43
        Me.ByteE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE2
        '
        Me.ByteE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE2.Location = New System.Drawing.Point(150, 149)
        Me.ByteE2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE2.Name = "ByteE2"
        Me.ByteE2.Size = New System.Drawing.Size(61, 22)
        Me.ByteE2.TabIndex = 42
        Me.ByteE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteE1
        '
        Me.ByteE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteE1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteE1.Location = New System.Drawing.Point(86, 149)
        Me.ByteE1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteE1.Name = "ByteE1"
        Me.ByteE1.Size = New System.Drawing.Size(61, 22)
        Me.ByteE1.TabIndex = 41
        Me.ByteE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteE1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthE
        '
        Me.LengthE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthE.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthE.Location = New System.Drawing.Point(22, 149)
        Me.LengthE.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthE.Name = "LengthE"
        Me.LengthE.Size = New System.Drawing.Size(61, 22)
        Me.LengthE.TabIndex = 40
        Me.LengthE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthE.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteD7
        '
        Me.ByteD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD7.Location = New System.Drawing.Point(470, 121)
        Me.ByteD7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD7.Name = "ByteD7"
        Me.ByteD7.Size = New System.Drawing.Size(61, 22)
        Me.ByteD7.TabIndex = 39
        Me.ByteD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD6
        '
        Me.ByteD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD6.Location = New System.Drawing.Point(406, 121)
        Me.ByteD6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD6.Name = "ByteD6"
        Me.ByteD6.Size = New System.Drawing.Size(61, 22)
        Me.ByteD6.TabIndex = 38
        Me.ByteD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD5
        '
        Me.ByteD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD5.Location = New System.Drawing.Point(342, 121)
        Me.ByteD5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD5.Name = "ByteD5"
        Me.ByteD5.Size = New System.Drawing.Size(61, 22)
        Me.ByteD5.TabIndex = 37
        Me.ByteD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD4
        '
        Me.ByteD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD4.Location = New System.Drawing.Point(278, 121)
        Me.ByteD4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD4.Name = "ByteD4"
        Me.ByteD4.Size = New System.Drawing.Size(61, 22)
        Me.ByteD4.TabIndex = 36
        Me.ByteD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD3
        '
        Me.ByteD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD3.Location = New System.Drawing.Point(214, 121)
        Me.ByteD3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD3.Name = "ByteD3"
        Me.ByteD3.Size = New System.Drawing.Size(61, 22)
        Me.ByteD3.TabIndex = 35
        Me.ByteD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD2
        '
        Me.ByteD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD2.Location = New System.Drawing.Point(150, 121)
        Me.ByteD2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD2.Name = "ByteD2"
        Me.ByteD2.Size = New System.Drawing.Size(61, 22)
        Me.ByteD2.TabIndex = 34
        Me.ByteD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteD1
        '
        Me.ByteD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteD1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteD1.Location = New System.Drawing.Point(86, 121)
        Me.ByteD1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteD1.Name = "ByteD1"
        Me.ByteD1.Size = New System.Drawing.Size(61, 22)
        Me.ByteD1.TabIndex = 33
        Me.ByteD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteD1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthD
        '
        Me.LengthD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthD.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthD.Location = New System.Drawing.Point(22, 121)
        Me.LengthD.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthD.Name = "LengthD"
        Me.LengthD.Size = New System.Drawing.Size(61, 22)
        Me.LengthD.TabIndex = 32
        Me.LengthD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthD.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteC7
        '
        Me.ByteC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC7.Location = New System.Drawing.Point(470, 93)
        Me.ByteC7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC7.Name = "ByteC7"
        Me.ByteC7.Size = New System.Drawing.Size(61, 22)
        Me.ByteC7.TabIndex = 31
        Me.ByteC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC6
        '
        Me.ByteC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC6.Location = New System.Drawing.Point(406, 93)
        Me.ByteC6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC6.Name = "ByteC6"
        Me.ByteC6.Size = New System.Drawing.Size(61, 22)
        Me.ByteC6.TabIndex = 30
        Me.ByteC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC5
        '
        Me.ByteC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC5.Location = New System.Drawing.Point(342, 93)
        Me.ByteC5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC5.Name = "ByteC5"
        Me.ByteC5.Size = New System.Drawing.Size(61, 22)
        Me.ByteC5.TabIndex = 29
        Me.ByteC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC4
        '
        Me.ByteC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC4.Location = New System.Drawing.Point(278, 93)
        Me.ByteC4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC4.Name = "ByteC4"
        Me.ByteC4.Size = New System.Drawing.Size(61, 22)
        Me.ByteC4.TabIndex = 28
        Me.ByteC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC3
        '
        Me.ByteC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC3.Location = New System.Drawing.Point(214, 93)
        Me.ByteC3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC3.Name = "ByteC3"
        Me.ByteC3.Size = New System.Drawing.Size(61, 22)
        Me.ByteC3.TabIndex = 27
        Me.ByteC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC2
        '
        Me.ByteC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC2.Location = New System.Drawing.Point(150, 93)
        Me.ByteC2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC2.Name = "ByteC2"
        Me.ByteC2.Size = New System.Drawing.Size(61, 22)
        Me.ByteC2.TabIndex = 26
        Me.ByteC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteC1
        '
        Me.ByteC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteC1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteC1.Location = New System.Drawing.Point(86, 93)
        Me.ByteC1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteC1.Name = "ByteC1"
        Me.ByteC1.Size = New System.Drawing.Size(61, 22)
        Me.ByteC1.TabIndex = 25
        Me.ByteC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteC1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthC
        '
        Me.LengthC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthC.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthC.Location = New System.Drawing.Point(22, 93)
        Me.LengthC.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthC.Name = "LengthC"
        Me.LengthC.Size = New System.Drawing.Size(61, 22)
        Me.LengthC.TabIndex = 24
        Me.LengthC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthC.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ByteB7
        '
        Me.ByteB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB7.Location = New System.Drawing.Point(470, 65)
        Me.ByteB7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB7.Name = "ByteB7"
        Me.ByteB7.Size = New System.Drawing.Size(61, 22)
        Me.ByteB7.TabIndex = 23
        Me.ByteB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB6
        '
        Me.ByteB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB6.Location = New System.Drawing.Point(406, 65)
        Me.ByteB6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB6.Name = "ByteB6"
        Me.ByteB6.Size = New System.Drawing.Size(61, 22)
        Me.ByteB6.TabIndex = 22
        Me.ByteB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB5
        '
        Me.ByteB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB5.Location = New System.Drawing.Point(342, 65)
        Me.ByteB5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB5.Name = "ByteB5"
        Me.ByteB5.Size = New System.Drawing.Size(61, 22)
        Me.ByteB5.TabIndex = 21
        Me.ByteB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB4
        '
        Me.ByteB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB4.Location = New System.Drawing.Point(278, 65)
        Me.ByteB4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB4.Name = "ByteB4"
        Me.ByteB4.Size = New System.Drawing.Size(61, 22)
        Me.ByteB4.TabIndex = 20
        Me.ByteB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB3
        '
        Me.ByteB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB3.Location = New System.Drawing.Point(214, 65)
        Me.ByteB3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB3.Name = "ByteB3"
        Me.ByteB3.Size = New System.Drawing.Size(61, 22)
        Me.ByteB3.TabIndex = 19
        Me.ByteB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB2
        '
        Me.ByteB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB2.Location = New System.Drawing.Point(150, 65)
        Me.ByteB2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB2.Name = "ByteB2"
        Me.ByteB2.Size = New System.Drawing.Size(61, 22)
        Me.ByteB2.TabIndex = 18
        Me.ByteB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'ByteB1
        '
        Me.ByteB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteB1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteB1.Location = New System.Drawing.Point(86, 65)
        Me.ByteB1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteB1.Name = "ByteB1"
        Me.ByteB1.Size = New System.Drawing.Size(61, 22)
        Me.ByteB1.TabIndex = 17
        Me.ByteB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteB1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'LengthB
        '
        Me.LengthB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthB.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LengthB.Location = New System.Drawing.Point(22, 65)
        Me.LengthB.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.LengthB.Name = "LengthB"
        Me.LengthB.Size = New System.Drawing.Size(61, 22)
        Me.LengthB.TabIndex = 16
        Me.LengthB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthB.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(472, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Byte 7"
        '
        'ByteA7
        '
        Me.ByteA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA7.Location = New System.Drawing.Point(470, 37)
        Me.ByteA7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA7.Name = "ByteA7"
        Me.ByteA7.Size = New System.Drawing.Size(61, 22)
        Me.ByteA7.TabIndex = 14
        Me.ByteA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(408, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Byte 6"
        '
        'ByteA6
        '
        Me.ByteA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA6.Location = New System.Drawing.Point(406, 37)
        Me.ByteA6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA6.Name = "ByteA6"
        Me.ByteA6.Size = New System.Drawing.Size(61, 22)
        Me.ByteA6.TabIndex = 12
        Me.ByteA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(344, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 18)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Byte 5"
        '
        'ByteA5
        '
        Me.ByteA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA5.Location = New System.Drawing.Point(342, 37)
        Me.ByteA5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA5.Name = "ByteA5"
        Me.ByteA5.Size = New System.Drawing.Size(61, 22)
        Me.ByteA5.TabIndex = 10
        Me.ByteA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(281, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Byte 4"
        '
        'ByteA4
        '
        Me.ByteA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA4.Location = New System.Drawing.Point(278, 37)
        Me.ByteA4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA4.Name = "ByteA4"
        Me.ByteA4.Size = New System.Drawing.Size(61, 22)
        Me.ByteA4.TabIndex = 8
        Me.ByteA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(217, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Byte 3"
        '
        'ByteA3
        '
        Me.ByteA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA3.Location = New System.Drawing.Point(214, 37)
        Me.ByteA3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA3.Name = "ByteA3"
        Me.ByteA3.Size = New System.Drawing.Size(61, 22)
        Me.ByteA3.TabIndex = 6
        Me.ByteA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(152, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Byte 2"
        '
        'ByteA2
        '
        Me.ByteA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA2.Location = New System.Drawing.Point(150, 37)
        Me.ByteA2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA2.Name = "ByteA2"
        Me.ByteA2.Size = New System.Drawing.Size(61, 22)
        Me.ByteA2.TabIndex = 4
        Me.ByteA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(88, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Start Addr"
        '
        'ByteA1
        '
        Me.ByteA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByteA1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ByteA1.Location = New System.Drawing.Point(86, 37)
        Me.ByteA1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ByteA1.Name = "ByteA1"
        Me.ByteA1.Size = New System.Drawing.Size(61, 22)
        Me.ByteA1.TabIndex = 2
        Me.ByteA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ByteA1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Length"
        '
        'Baud
        '
        Me.Baud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Baud.FormattingEnabled = True
        Me.Baud.Items.AddRange(New Object() {"9600", "19,200", "38,400", "57,600", "115,200", "230,400"})
        Me.Baud.Location = New System.Drawing.Point(9, 19)
        Me.Baud.Name = "Baud"
        Me.Baud.Size = New System.Drawing.Size(89, 24)
        Me.Baud.TabIndex = 1050
        Me.Baud.Text = "57,600"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Baud)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(104, 53)
        Me.GroupBox2.TabIndex = 1051
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Baud Rate"
        '
        'SaveSettings
        '
        Me.SaveSettings.Location = New System.Drawing.Point(359, 344)
        Me.SaveSettings.Name = "SaveSettings"
        Me.SaveSettings.Size = New System.Drawing.Size(196, 23)
        Me.SaveSettings.TabIndex = 1052
        Me.SaveSettings.Text = "Save Settings"
        Me.SaveSettings.UseVisualStyleBackColor = True
        '
        'LoadSettings
        '
        Me.LoadSettings.Location = New System.Drawing.Point(12, 344)
        Me.LoadSettings.Name = "LoadSettings"
        Me.LoadSettings.Size = New System.Drawing.Size(196, 23)
        Me.LoadSettings.TabIndex = 1053
        Me.LoadSettings.Text = "Load Settings"
        Me.LoadSettings.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UI)
        Me.GroupBox3.Location = New System.Drawing.Point(122, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(104, 53)
        Me.GroupBox3.TabIndex = 1054
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Interface"
        '
        'UI
        '
        Me.UI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UI.FormattingEnabled = True
        Me.UI.Items.AddRange(New Object() {"DEC", "HEX"})
        Me.UI.Location = New System.Drawing.Point(6, 19)
        Me.UI.Name = "UI"
        Me.UI.Size = New System.Drawing.Size(92, 24)
        Me.UI.TabIndex = 1050
        Me.UI.Text = "DEC"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CPUPriority)
        Me.GroupBox4.Location = New System.Drawing.Point(232, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(104, 53)
        Me.GroupBox4.TabIndex = 1055
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CPU Priority"
        '
        'CPUPriority
        '
        Me.CPUPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUPriority.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CPUPriority.Location = New System.Drawing.Point(6, 21)
        Me.CPUPriority.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CPUPriority.Name = "CPUPriority"
        Me.CPUPriority.Size = New System.Drawing.Size(91, 22)
        Me.CPUPriority.TabIndex = 9
        Me.CPUPriority.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CPUPriority.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'StartupConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 379)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LoadSettings)
        Me.Controls.Add(Me.SaveSettings)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "StartupConfiguration"
        Me.Text = "Configuration and Startup Control Panel"
        CType(Me.LengthA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ByteH7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByteA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.CPUPriority, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LengthA As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ByteH7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthH As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteG1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthG As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteF1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthF As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteE1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthE As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteD1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthD As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthC As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteB1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ByteA7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ByteA6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ByteA5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ByteA4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ByteA3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ByteA2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ByteA1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Baud As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveSettings As System.Windows.Forms.Button
    Friend WithEvents LoadSettings As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents UI As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CPUPriority As System.Windows.Forms.NumericUpDown
End Class
