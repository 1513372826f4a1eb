<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupEvaluationParametersDigitalTLEE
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.EvalON = New System.Windows.Forms.RadioButton()
        Me.EvalOFF = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InterpretationMethod = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.B0L = New System.Windows.Forms.Label()
        Me.B1L = New System.Windows.Forms.Label()
        Me.B2L = New System.Windows.Forms.Label()
        Me.B3L = New System.Windows.Forms.Label()
        Me.B4L = New System.Windows.Forms.Label()
        Me.B5L = New System.Windows.Forms.Label()
        Me.B6L = New System.Windows.Forms.Label()
        Me.B7L = New System.Windows.Forms.Label()
        Me.Sets = New System.Windows.Forms.GroupBox()
        Me.Sets2 = New System.Windows.Forms.GroupBox()
        Me.Sets3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MatchValue1 = New System.Windows.Forms.NumericUpDown()
        Me.GEA1 = New System.Windows.Forms.ComboBox()
        Me.GEB1 = New System.Windows.Forms.ComboBox()
        Me.MatchValue2 = New System.Windows.Forms.NumericUpDown()
        Me.GEA2 = New System.Windows.Forms.ComboBox()
        Me.GEB2 = New System.Windows.Forms.ComboBox()
        Me.MatchValue3 = New System.Windows.Forms.NumericUpDown()
        Me.GEA3 = New System.Windows.Forms.ComboBox()
        Me.GEB3 = New System.Windows.Forms.ComboBox()
        Me.MatchValue4 = New System.Windows.Forms.NumericUpDown()
        Me.GEA4 = New System.Windows.Forms.ComboBox()
        Me.GEB4 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B7 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B7 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B6 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B6 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B5 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B5 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B4 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B4 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B3 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B3 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B2 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B2 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B1 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B1 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.EventBG1_ON_B0 = New System.Windows.Forms.ComboBox()
        Me.EventBG1_OFF_B0 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B7 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B7 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B6 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B6 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B5 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B5 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B4 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B4 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B3 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B3 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B2 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B2 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B1 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B1 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.EventBG2_ON_B0 = New System.Windows.Forms.ComboBox()
        Me.EventBG2_OFF_B0 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Sets.SuspendLayout()
        Me.Sets2.SuspendLayout()
        Me.Sets3.SuspendLayout()
        CType(Me.MatchValue1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchValue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchValue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchValue4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EvalON
        '
        Me.EvalON.Location = New System.Drawing.Point(12, 12)
        Me.EvalON.Size = New System.Drawing.Size(110, 20)
        Me.EvalON.Text = "Evaluator On"
        Me.EvalON.Name = "EvalON"
        '
        'EvalOFF
        '
        Me.EvalOFF.Location = New System.Drawing.Point(128, 12)
        Me.EvalOFF.Size = New System.Drawing.Size(110, 20)
        Me.EvalOFF.Text = "Evaluator Off"
        Me.EvalOFF.Name = "EvalOFF"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(250, 15)
        Me.Label1.Size = New System.Drawing.Size(120, 18)
        Me.Label1.Text = "Interpretation Method"
        Me.Label1.Name = "Label1"
        '
        'InterpretationMethod
        '
        Me.InterpretationMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InterpretationMethod.DropDownWidth = 250
        Me.InterpretationMethod.Location = New System.Drawing.Point(375, 12)
        Me.InterpretationMethod.Size = New System.Drawing.Size(220, 21)
        Me.InterpretationMethod.Name = "InterpretationMethod"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(605, 15)
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.Text = "Live Value"
        Me.Label2.Name = "Label2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(672, 12)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(36, 20)
        Me.TextBox1.Name = "TextBox1"
        '
        'B0L
        '
        Me.B0L.BackColor = System.Drawing.Color.White
        Me.B0L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0L.Location = New System.Drawing.Point(869, 12)
        Me.B0L.Size = New System.Drawing.Size(20, 20)
        Me.B0L.Text = "0"
        Me.B0L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0L.Name = "B0L"
        '
        'B1L
        '
        Me.B1L.BackColor = System.Drawing.Color.White
        Me.B1L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1L.Location = New System.Drawing.Point(847, 12)
        Me.B1L.Size = New System.Drawing.Size(20, 20)
        Me.B1L.Text = "0"
        Me.B1L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1L.Name = "B1L"
        '
        'B2L
        '
        Me.B2L.BackColor = System.Drawing.Color.White
        Me.B2L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2L.Location = New System.Drawing.Point(825, 12)
        Me.B2L.Size = New System.Drawing.Size(20, 20)
        Me.B2L.Text = "0"
        Me.B2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2L.Name = "B2L"
        '
        'B3L
        '
        Me.B3L.BackColor = System.Drawing.Color.White
        Me.B3L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3L.Location = New System.Drawing.Point(803, 12)
        Me.B3L.Size = New System.Drawing.Size(20, 20)
        Me.B3L.Text = "0"
        Me.B3L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3L.Name = "B3L"
        '
        'B4L
        '
        Me.B4L.BackColor = System.Drawing.Color.White
        Me.B4L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4L.Location = New System.Drawing.Point(781, 12)
        Me.B4L.Size = New System.Drawing.Size(20, 20)
        Me.B4L.Text = "0"
        Me.B4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4L.Name = "B4L"
        '
        'B5L
        '
        Me.B5L.BackColor = System.Drawing.Color.White
        Me.B5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5L.Location = New System.Drawing.Point(759, 12)
        Me.B5L.Size = New System.Drawing.Size(20, 20)
        Me.B5L.Text = "0"
        Me.B5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5L.Name = "B5L"
        '
        'B6L
        '
        Me.B6L.BackColor = System.Drawing.Color.White
        Me.B6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6L.Location = New System.Drawing.Point(737, 12)
        Me.B6L.Size = New System.Drawing.Size(20, 20)
        Me.B6L.Text = "0"
        Me.B6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6L.Name = "B6L"
        '
        'B7L
        '
        Me.B7L.BackColor = System.Drawing.Color.White
        Me.B7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7L.Location = New System.Drawing.Point(715, 12)
        Me.B7L.Size = New System.Drawing.Size(20, 20)
        Me.B7L.Text = "0"
        Me.B7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7L.Name = "B7L"
        '
        'Sets
        '
        Me.Sets.Location = New System.Drawing.Point(12, 42)
        Me.Sets.Size = New System.Drawing.Size(870, 145)
        Me.Sets.Text = "Match Value Events"
        Me.Sets.Name = "Sets"
        Me.Sets.Controls.Add(Me.Label3)
        Me.Sets.Controls.Add(Me.Label4)
        Me.Sets.Controls.Add(Me.Label5)
        Me.Sets.Controls.Add(Me.MatchValue1)
        Me.Sets.Controls.Add(Me.GEA1)
        Me.Sets.Controls.Add(Me.GEB1)
        Me.Sets.Controls.Add(Me.MatchValue2)
        Me.Sets.Controls.Add(Me.GEA2)
        Me.Sets.Controls.Add(Me.GEB2)
        Me.Sets.Controls.Add(Me.MatchValue3)
        Me.Sets.Controls.Add(Me.GEA3)
        Me.Sets.Controls.Add(Me.GEB3)
        Me.Sets.Controls.Add(Me.MatchValue4)
        Me.Sets.Controls.Add(Me.GEA4)
        Me.Sets.Controls.Add(Me.GEB4)
        '
        'Sets2
        '
        Me.Sets2.Location = New System.Drawing.Point(12, 192)
        Me.Sets2.Size = New System.Drawing.Size(430, 270)
        Me.Sets2.Text = "Bit Group 1"
        Me.Sets2.Name = "Sets2"
        Me.Sets2.Controls.Add(Me.Label6)
        Me.Sets2.Controls.Add(Me.Label7)
        Me.Sets2.Controls.Add(Me.Label19)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B7)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B7)
        Me.Sets2.Controls.Add(Me.Label20)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B6)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B6)
        Me.Sets2.Controls.Add(Me.Label21)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B5)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B5)
        Me.Sets2.Controls.Add(Me.Label22)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B4)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B4)
        Me.Sets2.Controls.Add(Me.Label23)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B3)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B3)
        Me.Sets2.Controls.Add(Me.Label24)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B2)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B2)
        Me.Sets2.Controls.Add(Me.Label25)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B1)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B1)
        Me.Sets2.Controls.Add(Me.Label26)
        Me.Sets2.Controls.Add(Me.EventBG1_ON_B0)
        Me.Sets2.Controls.Add(Me.EventBG1_OFF_B0)
        '
        'Sets3
        '
        Me.Sets3.Location = New System.Drawing.Point(452, 192)
        Me.Sets3.Size = New System.Drawing.Size(430, 270)
        Me.Sets3.Text = "Bit Group 2"
        Me.Sets3.Name = "Sets3"
        Me.Sets3.Controls.Add(Me.Label8)
        Me.Sets3.Controls.Add(Me.Label9)
        Me.Sets3.Controls.Add(Me.Label40)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B7)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B7)
        Me.Sets3.Controls.Add(Me.Label38)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B6)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B6)
        Me.Sets3.Controls.Add(Me.Label36)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B5)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B5)
        Me.Sets3.Controls.Add(Me.Label34)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B4)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B4)
        Me.Sets3.Controls.Add(Me.Label33)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B3)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B3)
        Me.Sets3.Controls.Add(Me.Label32)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B2)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B2)
        Me.Sets3.Controls.Add(Me.Label31)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B1)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B1)
        Me.Sets3.Controls.Add(Me.Label30)
        Me.Sets3.Controls.Add(Me.EventBG2_ON_B0)
        Me.Sets3.Controls.Add(Me.EventBG2_OFF_B0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 20)
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.Text = "Match Value"
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(100, 20)
        Me.Label4.Size = New System.Drawing.Size(200, 18)
        Me.Label4.Text = "Event A"
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(460, 20)
        Me.Label5.Size = New System.Drawing.Size(200, 18)
        Me.Label5.Text = "Event B"
        Me.Label5.Name = "Label5"
        '
        'MatchValue1
        '
        Me.MatchValue1.Location = New System.Drawing.Point(15, 40)
        Me.MatchValue1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.MatchValue1.Size = New System.Drawing.Size(70, 20)
        Me.MatchValue1.Name = "MatchValue1"
        '
        'GEA1
        '
        Me.GEA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEA1.DropDownWidth = 250
        Me.GEA1.Location = New System.Drawing.Point(100, 40)
        Me.GEA1.Size = New System.Drawing.Size(350, 21)
        Me.GEA1.Name = "GEA1"
        '
        'GEB1
        '
        Me.GEB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEB1.DropDownWidth = 250
        Me.GEB1.Location = New System.Drawing.Point(460, 40)
        Me.GEB1.Size = New System.Drawing.Size(350, 21)
        Me.GEB1.Name = "GEB1"
        '
        'MatchValue2
        '
        Me.MatchValue2.Location = New System.Drawing.Point(15, 65)
        Me.MatchValue2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.MatchValue2.Size = New System.Drawing.Size(70, 20)
        Me.MatchValue2.Name = "MatchValue2"
        '
        'GEA2
        '
        Me.GEA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEA2.DropDownWidth = 250
        Me.GEA2.Location = New System.Drawing.Point(100, 65)
        Me.GEA2.Size = New System.Drawing.Size(350, 21)
        Me.GEA2.Name = "GEA2"
        '
        'GEB2
        '
        Me.GEB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEB2.DropDownWidth = 250
        Me.GEB2.Location = New System.Drawing.Point(460, 65)
        Me.GEB2.Size = New System.Drawing.Size(350, 21)
        Me.GEB2.Name = "GEB2"
        '
        'MatchValue3
        '
        Me.MatchValue3.Location = New System.Drawing.Point(15, 90)
        Me.MatchValue3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.MatchValue3.Size = New System.Drawing.Size(70, 20)
        Me.MatchValue3.Name = "MatchValue3"
        '
        'GEA3
        '
        Me.GEA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEA3.DropDownWidth = 250
        Me.GEA3.Location = New System.Drawing.Point(100, 90)
        Me.GEA3.Size = New System.Drawing.Size(350, 21)
        Me.GEA3.Name = "GEA3"
        '
        'GEB3
        '
        Me.GEB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEB3.DropDownWidth = 250
        Me.GEB3.Location = New System.Drawing.Point(460, 90)
        Me.GEB3.Size = New System.Drawing.Size(350, 21)
        Me.GEB3.Name = "GEB3"
        '
        'MatchValue4
        '
        Me.MatchValue4.Location = New System.Drawing.Point(15, 115)
        Me.MatchValue4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.MatchValue4.Size = New System.Drawing.Size(70, 20)
        Me.MatchValue4.Name = "MatchValue4"
        '
        'GEA4
        '
        Me.GEA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEA4.DropDownWidth = 250
        Me.GEA4.Location = New System.Drawing.Point(100, 115)
        Me.GEA4.Size = New System.Drawing.Size(350, 21)
        Me.GEA4.Name = "GEA4"
        '
        'GEB4
        '
        Me.GEB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GEB4.DropDownWidth = 250
        Me.GEB4.Location = New System.Drawing.Point(460, 115)
        Me.GEB4.Size = New System.Drawing.Size(350, 21)
        Me.GEB4.Name = "GEB4"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(60, 20)
        Me.Label6.Size = New System.Drawing.Size(175, 18)
        Me.Label6.Text = "Event when the Bit turns On"
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(240, 20)
        Me.Label7.Size = New System.Drawing.Size(175, 18)
        Me.Label7.Text = "Event when the Bit turns Off"
        Me.Label7.Name = "Label7"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 43)
        Me.Label19.Size = New System.Drawing.Size(50, 18)
        Me.Label19.Text = "Bit 7"
        Me.Label19.Name = "Label19"
        '
        'EventBG1_ON_B7
        '
        Me.EventBG1_ON_B7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B7.DropDownWidth = 250
        Me.EventBG1_ON_B7.Location = New System.Drawing.Point(60, 40)
        Me.EventBG1_ON_B7.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B7.Name = "EventBG1_ON_B7"
        '
        'EventBG1_OFF_B7
        '
        Me.EventBG1_OFF_B7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B7.DropDownWidth = 250
        Me.EventBG1_OFF_B7.Location = New System.Drawing.Point(240, 40)
        Me.EventBG1_OFF_B7.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B7.Name = "EventBG1_OFF_B7"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 70)
        Me.Label20.Size = New System.Drawing.Size(50, 18)
        Me.Label20.Text = "Bit 6"
        Me.Label20.Name = "Label20"
        '
        'EventBG1_ON_B6
        '
        Me.EventBG1_ON_B6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B6.DropDownWidth = 250
        Me.EventBG1_ON_B6.Location = New System.Drawing.Point(60, 67)
        Me.EventBG1_ON_B6.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B6.Name = "EventBG1_ON_B6"
        '
        'EventBG1_OFF_B6
        '
        Me.EventBG1_OFF_B6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B6.DropDownWidth = 250
        Me.EventBG1_OFF_B6.Location = New System.Drawing.Point(240, 67)
        Me.EventBG1_OFF_B6.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B6.Name = "EventBG1_OFF_B6"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 97)
        Me.Label21.Size = New System.Drawing.Size(50, 18)
        Me.Label21.Text = "Bit 5"
        Me.Label21.Name = "Label21"
        '
        'EventBG1_ON_B5
        '
        Me.EventBG1_ON_B5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B5.DropDownWidth = 250
        Me.EventBG1_ON_B5.Location = New System.Drawing.Point(60, 94)
        Me.EventBG1_ON_B5.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B5.Name = "EventBG1_ON_B5"
        '
        'EventBG1_OFF_B5
        '
        Me.EventBG1_OFF_B5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B5.DropDownWidth = 250
        Me.EventBG1_OFF_B5.Location = New System.Drawing.Point(240, 94)
        Me.EventBG1_OFF_B5.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B5.Name = "EventBG1_OFF_B5"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 124)
        Me.Label22.Size = New System.Drawing.Size(50, 18)
        Me.Label22.Text = "Bit 4"
        Me.Label22.Name = "Label22"
        '
        'EventBG1_ON_B4
        '
        Me.EventBG1_ON_B4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B4.DropDownWidth = 250
        Me.EventBG1_ON_B4.Location = New System.Drawing.Point(60, 121)
        Me.EventBG1_ON_B4.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B4.Name = "EventBG1_ON_B4"
        '
        'EventBG1_OFF_B4
        '
        Me.EventBG1_OFF_B4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B4.DropDownWidth = 250
        Me.EventBG1_OFF_B4.Location = New System.Drawing.Point(240, 121)
        Me.EventBG1_OFF_B4.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B4.Name = "EventBG1_OFF_B4"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 151)
        Me.Label23.Size = New System.Drawing.Size(50, 18)
        Me.Label23.Text = "Bit 3"
        Me.Label23.Name = "Label23"
        '
        'EventBG1_ON_B3
        '
        Me.EventBG1_ON_B3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B3.DropDownWidth = 250
        Me.EventBG1_ON_B3.Location = New System.Drawing.Point(60, 148)
        Me.EventBG1_ON_B3.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B3.Name = "EventBG1_ON_B3"
        '
        'EventBG1_OFF_B3
        '
        Me.EventBG1_OFF_B3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B3.DropDownWidth = 250
        Me.EventBG1_OFF_B3.Location = New System.Drawing.Point(240, 148)
        Me.EventBG1_OFF_B3.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B3.Name = "EventBG1_OFF_B3"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 178)
        Me.Label24.Size = New System.Drawing.Size(50, 18)
        Me.Label24.Text = "Bit 2"
        Me.Label24.Name = "Label24"
        '
        'EventBG1_ON_B2
        '
        Me.EventBG1_ON_B2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B2.DropDownWidth = 250
        Me.EventBG1_ON_B2.Location = New System.Drawing.Point(60, 175)
        Me.EventBG1_ON_B2.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B2.Name = "EventBG1_ON_B2"
        '
        'EventBG1_OFF_B2
        '
        Me.EventBG1_OFF_B2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B2.DropDownWidth = 250
        Me.EventBG1_OFF_B2.Location = New System.Drawing.Point(240, 175)
        Me.EventBG1_OFF_B2.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B2.Name = "EventBG1_OFF_B2"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 205)
        Me.Label25.Size = New System.Drawing.Size(50, 18)
        Me.Label25.Text = "Bit 1"
        Me.Label25.Name = "Label25"
        '
        'EventBG1_ON_B1
        '
        Me.EventBG1_ON_B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B1.DropDownWidth = 250
        Me.EventBG1_ON_B1.Location = New System.Drawing.Point(60, 202)
        Me.EventBG1_ON_B1.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B1.Name = "EventBG1_ON_B1"
        '
        'EventBG1_OFF_B1
        '
        Me.EventBG1_OFF_B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B1.DropDownWidth = 250
        Me.EventBG1_OFF_B1.Location = New System.Drawing.Point(240, 202)
        Me.EventBG1_OFF_B1.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B1.Name = "EventBG1_OFF_B1"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 232)
        Me.Label26.Size = New System.Drawing.Size(50, 18)
        Me.Label26.Text = "Bit 0"
        Me.Label26.Name = "Label26"
        '
        'EventBG1_ON_B0
        '
        Me.EventBG1_ON_B0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_ON_B0.DropDownWidth = 250
        Me.EventBG1_ON_B0.Location = New System.Drawing.Point(60, 229)
        Me.EventBG1_ON_B0.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_ON_B0.Name = "EventBG1_ON_B0"
        '
        'EventBG1_OFF_B0
        '
        Me.EventBG1_OFF_B0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG1_OFF_B0.DropDownWidth = 250
        Me.EventBG1_OFF_B0.Location = New System.Drawing.Point(240, 229)
        Me.EventBG1_OFF_B0.Size = New System.Drawing.Size(175, 21)
        Me.EventBG1_OFF_B0.Name = "EventBG1_OFF_B0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(60, 20)
        Me.Label8.Size = New System.Drawing.Size(175, 18)
        Me.Label8.Text = "Event when the Bit turns On"
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(240, 20)
        Me.Label9.Size = New System.Drawing.Size(175, 18)
        Me.Label9.Text = "Event when the Bit turns Off"
        Me.Label9.Name = "Label9"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 43)
        Me.Label40.Size = New System.Drawing.Size(50, 18)
        Me.Label40.Text = "Bit 7"
        Me.Label40.Name = "Label40"
        '
        'EventBG2_ON_B7
        '
        Me.EventBG2_ON_B7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B7.DropDownWidth = 250
        Me.EventBG2_ON_B7.Location = New System.Drawing.Point(60, 40)
        Me.EventBG2_ON_B7.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B7.Name = "EventBG2_ON_B7"
        '
        'EventBG2_OFF_B7
        '
        Me.EventBG2_OFF_B7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B7.DropDownWidth = 250
        Me.EventBG2_OFF_B7.Location = New System.Drawing.Point(240, 40)
        Me.EventBG2_OFF_B7.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B7.Name = "EventBG2_OFF_B7"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 70)
        Me.Label38.Size = New System.Drawing.Size(50, 18)
        Me.Label38.Text = "Bit 6"
        Me.Label38.Name = "Label38"
        '
        'EventBG2_ON_B6
        '
        Me.EventBG2_ON_B6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B6.DropDownWidth = 250
        Me.EventBG2_ON_B6.Location = New System.Drawing.Point(60, 67)
        Me.EventBG2_ON_B6.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B6.Name = "EventBG2_ON_B6"
        '
        'EventBG2_OFF_B6
        '
        Me.EventBG2_OFF_B6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B6.DropDownWidth = 250
        Me.EventBG2_OFF_B6.Location = New System.Drawing.Point(240, 67)
        Me.EventBG2_OFF_B6.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B6.Name = "EventBG2_OFF_B6"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 97)
        Me.Label36.Size = New System.Drawing.Size(50, 18)
        Me.Label36.Text = "Bit 5"
        Me.Label36.Name = "Label36"
        '
        'EventBG2_ON_B5
        '
        Me.EventBG2_ON_B5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B5.DropDownWidth = 250
        Me.EventBG2_ON_B5.Location = New System.Drawing.Point(60, 94)
        Me.EventBG2_ON_B5.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B5.Name = "EventBG2_ON_B5"
        '
        'EventBG2_OFF_B5
        '
        Me.EventBG2_OFF_B5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B5.DropDownWidth = 250
        Me.EventBG2_OFF_B5.Location = New System.Drawing.Point(240, 94)
        Me.EventBG2_OFF_B5.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B5.Name = "EventBG2_OFF_B5"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 124)
        Me.Label34.Size = New System.Drawing.Size(50, 18)
        Me.Label34.Text = "Bit 4"
        Me.Label34.Name = "Label34"
        '
        'EventBG2_ON_B4
        '
        Me.EventBG2_ON_B4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B4.DropDownWidth = 250
        Me.EventBG2_ON_B4.Location = New System.Drawing.Point(60, 121)
        Me.EventBG2_ON_B4.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B4.Name = "EventBG2_ON_B4"
        '
        'EventBG2_OFF_B4
        '
        Me.EventBG2_OFF_B4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B4.DropDownWidth = 250
        Me.EventBG2_OFF_B4.Location = New System.Drawing.Point(240, 121)
        Me.EventBG2_OFF_B4.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B4.Name = "EventBG2_OFF_B4"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 151)
        Me.Label33.Size = New System.Drawing.Size(50, 18)
        Me.Label33.Text = "Bit 3"
        Me.Label33.Name = "Label33"
        '
        'EventBG2_ON_B3
        '
        Me.EventBG2_ON_B3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B3.DropDownWidth = 250
        Me.EventBG2_ON_B3.Location = New System.Drawing.Point(60, 148)
        Me.EventBG2_ON_B3.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B3.Name = "EventBG2_ON_B3"
        '
        'EventBG2_OFF_B3
        '
        Me.EventBG2_OFF_B3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B3.DropDownWidth = 250
        Me.EventBG2_OFF_B3.Location = New System.Drawing.Point(240, 148)
        Me.EventBG2_OFF_B3.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B3.Name = "EventBG2_OFF_B3"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 178)
        Me.Label32.Size = New System.Drawing.Size(50, 18)
        Me.Label32.Text = "Bit 2"
        Me.Label32.Name = "Label32"
        '
        'EventBG2_ON_B2
        '
        Me.EventBG2_ON_B2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B2.DropDownWidth = 250
        Me.EventBG2_ON_B2.Location = New System.Drawing.Point(60, 175)
        Me.EventBG2_ON_B2.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B2.Name = "EventBG2_ON_B2"
        '
        'EventBG2_OFF_B2
        '
        Me.EventBG2_OFF_B2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B2.DropDownWidth = 250
        Me.EventBG2_OFF_B2.Location = New System.Drawing.Point(240, 175)
        Me.EventBG2_OFF_B2.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B2.Name = "EventBG2_OFF_B2"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 205)
        Me.Label31.Size = New System.Drawing.Size(50, 18)
        Me.Label31.Text = "Bit 1"
        Me.Label31.Name = "Label31"
        '
        'EventBG2_ON_B1
        '
        Me.EventBG2_ON_B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B1.DropDownWidth = 250
        Me.EventBG2_ON_B1.Location = New System.Drawing.Point(60, 202)
        Me.EventBG2_ON_B1.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B1.Name = "EventBG2_ON_B1"
        '
        'EventBG2_OFF_B1
        '
        Me.EventBG2_OFF_B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B1.DropDownWidth = 250
        Me.EventBG2_OFF_B1.Location = New System.Drawing.Point(240, 202)
        Me.EventBG2_OFF_B1.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B1.Name = "EventBG2_OFF_B1"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 232)
        Me.Label30.Size = New System.Drawing.Size(50, 18)
        Me.Label30.Text = "Bit 0"
        Me.Label30.Name = "Label30"
        '
        'EventBG2_ON_B0
        '
        Me.EventBG2_ON_B0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_ON_B0.DropDownWidth = 250
        Me.EventBG2_ON_B0.Location = New System.Drawing.Point(60, 229)
        Me.EventBG2_ON_B0.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_ON_B0.Name = "EventBG2_ON_B0"
        '
        'EventBG2_OFF_B0
        '
        Me.EventBG2_OFF_B0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EventBG2_OFF_B0.DropDownWidth = 250
        Me.EventBG2_OFF_B0.Location = New System.Drawing.Point(240, 229)
        Me.EventBG2_OFF_B0.Size = New System.Drawing.Size(175, 21)
        Me.EventBG2_OFF_B0.Name = "EventBG2_OFF_B0"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'frmSetupEvaluationParametersDigitalTLEE
        '
        Me.ClientSize = New System.Drawing.Size(894, 474)
        Me.Controls.Add(Me.EvalON)
        Me.Controls.Add(Me.EvalOFF)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InterpretationMethod)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.B0L)
        Me.Controls.Add(Me.B1L)
        Me.Controls.Add(Me.B2L)
        Me.Controls.Add(Me.B3L)
        Me.Controls.Add(Me.B4L)
        Me.Controls.Add(Me.B5L)
        Me.Controls.Add(Me.B6L)
        Me.Controls.Add(Me.B7L)
        Me.Controls.Add(Me.Sets)
        Me.Controls.Add(Me.Sets2)
        Me.Controls.Add(Me.Sets3)
        Me.Name = "frmSetupEvaluationParametersDigitalTLEE"
        Me.Text = "Fusion Reactor: Digital Evaluator Setup"
        CType(Me.MatchValue1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchValue2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchValue3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchValue4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sets.ResumeLayout(False)
        Me.Sets2.ResumeLayout(False)
        Me.Sets3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents EvalON As System.Windows.Forms.RadioButton
    Friend WithEvents EvalOFF As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InterpretationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents B0L As System.Windows.Forms.Label
    Friend WithEvents B1L As System.Windows.Forms.Label
    Friend WithEvents B2L As System.Windows.Forms.Label
    Friend WithEvents B3L As System.Windows.Forms.Label
    Friend WithEvents B4L As System.Windows.Forms.Label
    Friend WithEvents B5L As System.Windows.Forms.Label
    Friend WithEvents B6L As System.Windows.Forms.Label
    Friend WithEvents B7L As System.Windows.Forms.Label
    Friend WithEvents Sets As System.Windows.Forms.GroupBox
    Friend WithEvents Sets2 As System.Windows.Forms.GroupBox
    Friend WithEvents Sets3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MatchValue1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GEA1 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB1 As System.Windows.Forms.ComboBox
    Friend WithEvents MatchValue2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GEA2 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB2 As System.Windows.Forms.ComboBox
    Friend WithEvents MatchValue3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GEA3 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB3 As System.Windows.Forms.ComboBox
    Friend WithEvents MatchValue4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GEA4 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
