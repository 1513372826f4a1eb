<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFusionCounterEvents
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
        Me.Event1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CounterA = New System.Windows.Forms.NumericUpDown()
        Me.Event4 = New System.Windows.Forms.ComboBox()
        Me.Event3 = New System.Windows.Forms.ComboBox()
        Me.Event2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CounterB = New System.Windows.Forms.NumericUpDown()
        Me.Event8 = New System.Windows.Forms.ComboBox()
        Me.Event7 = New System.Windows.Forms.ComboBox()
        Me.Event6 = New System.Windows.Forms.ComboBox()
        Me.Event5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CounterC = New System.Windows.Forms.NumericUpDown()
        Me.Event12 = New System.Windows.Forms.ComboBox()
        Me.Event11 = New System.Windows.Forms.ComboBox()
        Me.Event10 = New System.Windows.Forms.ComboBox()
        Me.Event9 = New System.Windows.Forms.ComboBox()
        Me.CounterSelection = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CounterF = New System.Windows.Forms.NumericUpDown()
        Me.Event24 = New System.Windows.Forms.ComboBox()
        Me.Event23 = New System.Windows.Forms.ComboBox()
        Me.Event22 = New System.Windows.Forms.ComboBox()
        Me.Event21 = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CounterE = New System.Windows.Forms.NumericUpDown()
        Me.Event20 = New System.Windows.Forms.ComboBox()
        Me.Event19 = New System.Windows.Forms.ComboBox()
        Me.Event18 = New System.Windows.Forms.ComboBox()
        Me.Event17 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CounterD = New System.Windows.Forms.NumericUpDown()
        Me.Event16 = New System.Windows.Forms.ComboBox()
        Me.Event15 = New System.Windows.Forms.ComboBox()
        Me.Event14 = New System.Windows.Forms.ComboBox()
        Me.Event13 = New System.Windows.Forms.ComboBox()
        Me.Page1 = New System.Windows.Forms.RadioButton()
        Me.Page2 = New System.Windows.Forms.RadioButton()
        Me.Page3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CounterA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CounterB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CounterC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.CounterF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.CounterE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.CounterD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Event1
        '
        Me.Event1.DropDownWidth = 200
        Me.Event1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event1.FormattingEnabled = True
        Me.Event1.Location = New System.Drawing.Point(15, 68)
        Me.Event1.Name = "Event1"
        Me.Event1.Size = New System.Drawing.Size(212, 21)
        Me.Event1.TabIndex = 855
        Me.Event1.Tag = "1"
        Me.Event1.Text = "Do Nothing"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CounterA)
        Me.GroupBox1.Controls.Add(Me.Event4)
        Me.GroupBox1.Controls.Add(Me.Event3)
        Me.GroupBox1.Controls.Add(Me.Event2)
        Me.GroupBox1.Controls.Add(Me.Event1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox1.TabIndex = 856
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trigger Events when Counter Equals:"
        '
        'CounterA
        '
        Me.CounterA.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterA.Location = New System.Drawing.Point(62, 24)
        Me.CounterA.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterA.Name = "CounterA"
        Me.CounterA.Size = New System.Drawing.Size(120, 38)
        Me.CounterA.TabIndex = 863
        Me.CounterA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event4
        '
        Me.Event4.DropDownWidth = 200
        Me.Event4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event4.FormattingEnabled = True
        Me.Event4.Location = New System.Drawing.Point(16, 149)
        Me.Event4.Name = "Event4"
        Me.Event4.Size = New System.Drawing.Size(212, 21)
        Me.Event4.TabIndex = 858
        Me.Event4.Tag = "1"
        Me.Event4.Text = "Do Nothing"
        '
        'Event3
        '
        Me.Event3.DropDownWidth = 200
        Me.Event3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event3.FormattingEnabled = True
        Me.Event3.Location = New System.Drawing.Point(16, 122)
        Me.Event3.Name = "Event3"
        Me.Event3.Size = New System.Drawing.Size(212, 21)
        Me.Event3.TabIndex = 857
        Me.Event3.Tag = "1"
        Me.Event3.Text = "Do Nothing"
        '
        'Event2
        '
        Me.Event2.DropDownWidth = 200
        Me.Event2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event2.FormattingEnabled = True
        Me.Event2.Location = New System.Drawing.Point(15, 95)
        Me.Event2.Name = "Event2"
        Me.Event2.Size = New System.Drawing.Size(212, 21)
        Me.Event2.TabIndex = 856
        Me.Event2.Tag = "1"
        Me.Event2.Text = "Do Nothing"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CounterB)
        Me.GroupBox2.Controls.Add(Me.Event8)
        Me.GroupBox2.Controls.Add(Me.Event7)
        Me.GroupBox2.Controls.Add(Me.Event6)
        Me.GroupBox2.Controls.Add(Me.Event5)
        Me.GroupBox2.Location = New System.Drawing.Point(261, 65)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox2.TabIndex = 859
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Trigger Events when Counter Equals:"
        '
        'CounterB
        '
        Me.CounterB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterB.Location = New System.Drawing.Point(60, 24)
        Me.CounterB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterB.Name = "CounterB"
        Me.CounterB.Size = New System.Drawing.Size(120, 38)
        Me.CounterB.TabIndex = 864
        Me.CounterB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event8
        '
        Me.Event8.DropDownWidth = 200
        Me.Event8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event8.FormattingEnabled = True
        Me.Event8.Location = New System.Drawing.Point(16, 149)
        Me.Event8.Name = "Event8"
        Me.Event8.Size = New System.Drawing.Size(212, 21)
        Me.Event8.TabIndex = 858
        Me.Event8.Tag = "1"
        Me.Event8.Text = "Do Nothing"
        '
        'Event7
        '
        Me.Event7.DropDownWidth = 200
        Me.Event7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event7.FormattingEnabled = True
        Me.Event7.Location = New System.Drawing.Point(16, 122)
        Me.Event7.Name = "Event7"
        Me.Event7.Size = New System.Drawing.Size(212, 21)
        Me.Event7.TabIndex = 857
        Me.Event7.Tag = "1"
        Me.Event7.Text = "Do Nothing"
        '
        'Event6
        '
        Me.Event6.DropDownWidth = 200
        Me.Event6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event6.FormattingEnabled = True
        Me.Event6.Location = New System.Drawing.Point(15, 95)
        Me.Event6.Name = "Event6"
        Me.Event6.Size = New System.Drawing.Size(212, 21)
        Me.Event6.TabIndex = 856
        Me.Event6.Tag = "1"
        Me.Event6.Text = "Do Nothing"
        '
        'Event5
        '
        Me.Event5.DropDownWidth = 200
        Me.Event5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event5.FormattingEnabled = True
        Me.Event5.Location = New System.Drawing.Point(15, 68)
        Me.Event5.Name = "Event5"
        Me.Event5.Size = New System.Drawing.Size(212, 21)
        Me.Event5.TabIndex = 855
        Me.Event5.Tag = "1"
        Me.Event5.Text = "Do Nothing"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CounterC)
        Me.GroupBox3.Controls.Add(Me.Event12)
        Me.GroupBox3.Controls.Add(Me.Event11)
        Me.GroupBox3.Controls.Add(Me.Event10)
        Me.GroupBox3.Controls.Add(Me.Event9)
        Me.GroupBox3.Location = New System.Drawing.Point(510, 65)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox3.TabIndex = 860
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Trigger Events when Counter Equals:"
        '
        'CounterC
        '
        Me.CounterC.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterC.Location = New System.Drawing.Point(56, 24)
        Me.CounterC.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterC.Name = "CounterC"
        Me.CounterC.Size = New System.Drawing.Size(120, 38)
        Me.CounterC.TabIndex = 864
        Me.CounterC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event12
        '
        Me.Event12.DropDownWidth = 200
        Me.Event12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event12.FormattingEnabled = True
        Me.Event12.Location = New System.Drawing.Point(15, 149)
        Me.Event12.Name = "Event12"
        Me.Event12.Size = New System.Drawing.Size(212, 21)
        Me.Event12.TabIndex = 858
        Me.Event12.Tag = "1"
        Me.Event12.Text = "Do Nothing"
        '
        'Event11
        '
        Me.Event11.DropDownWidth = 200
        Me.Event11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event11.FormattingEnabled = True
        Me.Event11.Location = New System.Drawing.Point(15, 122)
        Me.Event11.Name = "Event11"
        Me.Event11.Size = New System.Drawing.Size(212, 21)
        Me.Event11.TabIndex = 857
        Me.Event11.Tag = "1"
        Me.Event11.Text = "Do Nothing"
        '
        'Event10
        '
        Me.Event10.DropDownWidth = 200
        Me.Event10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event10.FormattingEnabled = True
        Me.Event10.Location = New System.Drawing.Point(14, 95)
        Me.Event10.Name = "Event10"
        Me.Event10.Size = New System.Drawing.Size(212, 21)
        Me.Event10.TabIndex = 856
        Me.Event10.Tag = "1"
        Me.Event10.Text = "Do Nothing"
        '
        'Event9
        '
        Me.Event9.DropDownWidth = 200
        Me.Event9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event9.FormattingEnabled = True
        Me.Event9.Location = New System.Drawing.Point(14, 68)
        Me.Event9.Name = "Event9"
        Me.Event9.Size = New System.Drawing.Size(212, 21)
        Me.Event9.TabIndex = 855
        Me.Event9.Tag = "1"
        Me.Event9.Text = "Do Nothing"
        '
        'CounterSelection
        '
        Me.CounterSelection.BackColor = System.Drawing.Color.Silver
        Me.CounterSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterSelection.Location = New System.Drawing.Point(12, 12)
        Me.CounterSelection.Name = "CounterSelection"
        Me.CounterSelection.Size = New System.Drawing.Size(741, 24)
        Me.CounterSelection.TabIndex = 861
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 450)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 862
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CounterF)
        Me.GroupBox4.Controls.Add(Me.Event24)
        Me.GroupBox4.Controls.Add(Me.Event23)
        Me.GroupBox4.Controls.Add(Me.Event22)
        Me.GroupBox4.Controls.Add(Me.Event21)
        Me.GroupBox4.Location = New System.Drawing.Point(510, 259)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox4.TabIndex = 865
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Trigger Events when Counter Equals:"
        '
        'CounterF
        '
        Me.CounterF.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterF.Location = New System.Drawing.Point(56, 24)
        Me.CounterF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterF.Name = "CounterF"
        Me.CounterF.Size = New System.Drawing.Size(120, 38)
        Me.CounterF.TabIndex = 864
        Me.CounterF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event24
        '
        Me.Event24.DropDownWidth = 200
        Me.Event24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event24.FormattingEnabled = True
        Me.Event24.Location = New System.Drawing.Point(15, 149)
        Me.Event24.Name = "Event24"
        Me.Event24.Size = New System.Drawing.Size(212, 21)
        Me.Event24.TabIndex = 858
        Me.Event24.Tag = "1"
        Me.Event24.Text = "Do Nothing"
        '
        'Event23
        '
        Me.Event23.DropDownWidth = 200
        Me.Event23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event23.FormattingEnabled = True
        Me.Event23.Location = New System.Drawing.Point(15, 122)
        Me.Event23.Name = "Event23"
        Me.Event23.Size = New System.Drawing.Size(212, 21)
        Me.Event23.TabIndex = 857
        Me.Event23.Tag = "1"
        Me.Event23.Text = "Do Nothing"
        '
        'Event22
        '
        Me.Event22.DropDownWidth = 200
        Me.Event22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event22.FormattingEnabled = True
        Me.Event22.Location = New System.Drawing.Point(14, 95)
        Me.Event22.Name = "Event22"
        Me.Event22.Size = New System.Drawing.Size(212, 21)
        Me.Event22.TabIndex = 856
        Me.Event22.Tag = "1"
        Me.Event22.Text = "Do Nothing"
        '
        'Event21
        '
        Me.Event21.DropDownWidth = 200
        Me.Event21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event21.FormattingEnabled = True
        Me.Event21.Location = New System.Drawing.Point(14, 68)
        Me.Event21.Name = "Event21"
        Me.Event21.Size = New System.Drawing.Size(212, 21)
        Me.Event21.TabIndex = 855
        Me.Event21.Tag = "1"
        Me.Event21.Text = "Do Nothing"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CounterE)
        Me.GroupBox5.Controls.Add(Me.Event20)
        Me.GroupBox5.Controls.Add(Me.Event19)
        Me.GroupBox5.Controls.Add(Me.Event18)
        Me.GroupBox5.Controls.Add(Me.Event17)
        Me.GroupBox5.Location = New System.Drawing.Point(261, 259)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox5.TabIndex = 864
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Trigger Events when Counter Equals:"
        '
        'CounterE
        '
        Me.CounterE.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterE.Location = New System.Drawing.Point(60, 24)
        Me.CounterE.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterE.Name = "CounterE"
        Me.CounterE.Size = New System.Drawing.Size(120, 38)
        Me.CounterE.TabIndex = 864
        Me.CounterE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event20
        '
        Me.Event20.DropDownWidth = 200
        Me.Event20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event20.FormattingEnabled = True
        Me.Event20.Location = New System.Drawing.Point(16, 149)
        Me.Event20.Name = "Event20"
        Me.Event20.Size = New System.Drawing.Size(212, 21)
        Me.Event20.TabIndex = 858
        Me.Event20.Tag = "1"
        Me.Event20.Text = "Do Nothing"
        '
        'Event19
        '
        Me.Event19.DropDownWidth = 200
        Me.Event19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event19.FormattingEnabled = True
        Me.Event19.Location = New System.Drawing.Point(16, 122)
        Me.Event19.Name = "Event19"
        Me.Event19.Size = New System.Drawing.Size(212, 21)
        Me.Event19.TabIndex = 857
        Me.Event19.Tag = "1"
        Me.Event19.Text = "Do Nothing"
        '
        'Event18
        '
        Me.Event18.DropDownWidth = 200
        Me.Event18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event18.FormattingEnabled = True
        Me.Event18.Location = New System.Drawing.Point(15, 95)
        Me.Event18.Name = "Event18"
        Me.Event18.Size = New System.Drawing.Size(212, 21)
        Me.Event18.TabIndex = 856
        Me.Event18.Tag = "1"
        Me.Event18.Text = "Do Nothing"
        '
        'Event17
        '
        Me.Event17.DropDownWidth = 200
        Me.Event17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event17.FormattingEnabled = True
        Me.Event17.Location = New System.Drawing.Point(15, 68)
        Me.Event17.Name = "Event17"
        Me.Event17.Size = New System.Drawing.Size(212, 21)
        Me.Event17.TabIndex = 855
        Me.Event17.Tag = "1"
        Me.Event17.Text = "Do Nothing"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CounterD)
        Me.GroupBox6.Controls.Add(Me.Event16)
        Me.GroupBox6.Controls.Add(Me.Event15)
        Me.GroupBox6.Controls.Add(Me.Event14)
        Me.GroupBox6.Controls.Add(Me.Event13)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 259)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(243, 188)
        Me.GroupBox6.TabIndex = 863
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Trigger Events when Counter Equals:"
        '
        'CounterD
        '
        Me.CounterD.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterD.Location = New System.Drawing.Point(62, 24)
        Me.CounterD.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CounterD.Name = "CounterD"
        Me.CounterD.Size = New System.Drawing.Size(120, 38)
        Me.CounterD.TabIndex = 863
        Me.CounterD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Event16
        '
        Me.Event16.DropDownWidth = 200
        Me.Event16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event16.FormattingEnabled = True
        Me.Event16.Location = New System.Drawing.Point(16, 149)
        Me.Event16.Name = "Event16"
        Me.Event16.Size = New System.Drawing.Size(212, 21)
        Me.Event16.TabIndex = 858
        Me.Event16.Tag = "1"
        Me.Event16.Text = "Do Nothing"
        '
        'Event15
        '
        Me.Event15.DropDownWidth = 200
        Me.Event15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event15.FormattingEnabled = True
        Me.Event15.Location = New System.Drawing.Point(16, 122)
        Me.Event15.Name = "Event15"
        Me.Event15.Size = New System.Drawing.Size(212, 21)
        Me.Event15.TabIndex = 857
        Me.Event15.Tag = "1"
        Me.Event15.Text = "Do Nothing"
        '
        'Event14
        '
        Me.Event14.DropDownWidth = 200
        Me.Event14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event14.FormattingEnabled = True
        Me.Event14.Location = New System.Drawing.Point(15, 95)
        Me.Event14.Name = "Event14"
        Me.Event14.Size = New System.Drawing.Size(212, 21)
        Me.Event14.TabIndex = 856
        Me.Event14.Tag = "1"
        Me.Event14.Text = "Do Nothing"
        '
        'Event13
        '
        Me.Event13.DropDownWidth = 200
        Me.Event13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event13.FormattingEnabled = True
        Me.Event13.Location = New System.Drawing.Point(15, 68)
        Me.Event13.Name = "Event13"
        Me.Event13.Size = New System.Drawing.Size(212, 21)
        Me.Event13.TabIndex = 855
        Me.Event13.Tag = "1"
        Me.Event13.Text = "Do Nothing"
        '
        'Page1
        '
        Me.Page1.AutoSize = True
        Me.Page1.Checked = True
        Me.Page1.Location = New System.Drawing.Point(12, 42)
        Me.Page1.Name = "Page1"
        Me.Page1.Size = New System.Drawing.Size(59, 17)
        Me.Page1.TabIndex = 866
        Me.Page1.TabStop = True
        Me.Page1.Text = "Page 1"
        Me.Page1.UseVisualStyleBackColor = True
        '
        'Page2
        '
        Me.Page2.AutoSize = True
        Me.Page2.Location = New System.Drawing.Point(108, 42)
        Me.Page2.Name = "Page2"
        Me.Page2.Size = New System.Drawing.Size(59, 17)
        Me.Page2.TabIndex = 867
        Me.Page2.Text = "Page 2"
        Me.Page2.UseVisualStyleBackColor = True
        '
        'Page3
        '
        Me.Page3.AutoSize = True
        Me.Page3.Location = New System.Drawing.Point(204, 42)
        Me.Page3.Name = "Page3"
        Me.Page3.Size = New System.Drawing.Size(59, 17)
        Me.Page3.TabIndex = 868
        Me.Page3.Text = "Page 3"
        Me.Page3.UseVisualStyleBackColor = True
        '
        'frmFusionCounterEvents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 472)
        Me.Controls.Add(Me.Page3)
        Me.Controls.Add(Me.Page2)
        Me.Controls.Add(Me.Page1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CounterSelection)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmFusionCounterEvents"
        Me.Text = "Fusion Reactor Counter Events with TLEE Expansion"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CounterA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.CounterB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.CounterC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.CounterF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.CounterE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.CounterD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Event1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Event4 As System.Windows.Forms.ComboBox
    Friend WithEvents Event3 As System.Windows.Forms.ComboBox
    Friend WithEvents Event2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Event8 As System.Windows.Forms.ComboBox
    Friend WithEvents Event7 As System.Windows.Forms.ComboBox
    Friend WithEvents Event6 As System.Windows.Forms.ComboBox
    Friend WithEvents Event5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Event12 As System.Windows.Forms.ComboBox
    Friend WithEvents Event11 As System.Windows.Forms.ComboBox
    Friend WithEvents Event10 As System.Windows.Forms.ComboBox
    Friend WithEvents Event9 As System.Windows.Forms.ComboBox
    Friend WithEvents CounterSelection As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CounterA As System.Windows.Forms.NumericUpDown
    Friend WithEvents CounterB As System.Windows.Forms.NumericUpDown
    Friend WithEvents CounterC As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CounterF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Event24 As System.Windows.Forms.ComboBox
    Friend WithEvents Event23 As System.Windows.Forms.ComboBox
    Friend WithEvents Event22 As System.Windows.Forms.ComboBox
    Friend WithEvents Event21 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CounterE As System.Windows.Forms.NumericUpDown
    Friend WithEvents Event20 As System.Windows.Forms.ComboBox
    Friend WithEvents Event19 As System.Windows.Forms.ComboBox
    Friend WithEvents Event18 As System.Windows.Forms.ComboBox
    Friend WithEvents Event17 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CounterD As System.Windows.Forms.NumericUpDown
    Friend WithEvents Event16 As System.Windows.Forms.ComboBox
    Friend WithEvents Event15 As System.Windows.Forms.ComboBox
    Friend WithEvents Event14 As System.Windows.Forms.ComboBox
    Friend WithEvents Event13 As System.Windows.Forms.ComboBox
    Friend WithEvents Page1 As System.Windows.Forms.RadioButton
    Friend WithEvents Page2 As System.Windows.Forms.RadioButton
    Friend WithEvents Page3 As System.Windows.Forms.RadioButton
End Class
