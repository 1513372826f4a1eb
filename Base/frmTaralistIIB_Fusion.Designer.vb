<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaralistIIB_Fusion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCounters = New System.Windows.Forms.Button()
        Me.btnTimers = New System.Windows.Forms.Button()
        Me.lblEvaluator = New System.Windows.Forms.Label()
        Me.EvaluatorNumber = New System.Windows.Forms.NumericUpDown()
        Me.btnEvaluator = New System.Windows.Forms.Button()
        CType(Me.EvaluatorNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCounters
        '
        Me.btnCounters.Location = New System.Drawing.Point(12, 12)
        Me.btnCounters.Name = "btnCounters"
        Me.btnCounters.Size = New System.Drawing.Size(300, 30)
        Me.btnCounters.Text = "Counters and Counter Events"
        '
        'btnTimers
        '
        Me.btnTimers.Location = New System.Drawing.Point(12, 48)
        Me.btnTimers.Name = "btnTimers"
        Me.btnTimers.Size = New System.Drawing.Size(300, 30)
        Me.btnTimers.Text = "Timers"
        '
        'lblEvaluator
        '
        Me.lblEvaluator.Location = New System.Drawing.Point(12, 91)
        Me.lblEvaluator.Name = "lblEvaluator"
        Me.lblEvaluator.Size = New System.Drawing.Size(60, 18)
        Me.lblEvaluator.Text = "Evaluator"
        '
        'EvaluatorNumber
        '
        Me.EvaluatorNumber.Location = New System.Drawing.Point(75, 89)
        Me.EvaluatorNumber.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.EvaluatorNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EvaluatorNumber.Name = "EvaluatorNumber"
        Me.EvaluatorNumber.Size = New System.Drawing.Size(50, 20)
        Me.EvaluatorNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnEvaluator
        '
        Me.btnEvaluator.Location = New System.Drawing.Point(132, 84)
        Me.btnEvaluator.Name = "btnEvaluator"
        Me.btnEvaluator.Size = New System.Drawing.Size(180, 30)
        Me.btnEvaluator.Text = "Set Up this Evaluator"
        '
        'frmTaralistIIB_Fusion
        '
        Me.ClientSize = New System.Drawing.Size(324, 126)
        Me.Controls.Add(Me.btnCounters)
        Me.Controls.Add(Me.btnTimers)
        Me.Controls.Add(Me.lblEvaluator)
        Me.Controls.Add(Me.EvaluatorNumber)
        Me.Controls.Add(Me.btnEvaluator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTaralistIIB_Fusion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Taralist Enhanced Event Controller"
        CType(Me.EvaluatorNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnCounters As System.Windows.Forms.Button
    Friend WithEvents btnTimers As System.Windows.Forms.Button
    Friend WithEvents lblEvaluator As System.Windows.Forms.Label
    Friend WithEvents EvaluatorNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnEvaluator As System.Windows.Forms.Button
End Class
