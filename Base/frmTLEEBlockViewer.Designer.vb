<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTLEEBlockViewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblBlock = New System.Windows.Forms.Label()
        Me.Block = New System.Windows.Forms.NumericUpDown()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnWrite = New System.Windows.Forms.Button()
        Me.Value0 = New System.Windows.Forms.TextBox()
        Me.Value1 = New System.Windows.Forms.TextBox()
        Me.Value2 = New System.Windows.Forms.TextBox()
        Me.Value3 = New System.Windows.Forms.TextBox()
        Me.Value4 = New System.Windows.Forms.TextBox()
        Me.Value5 = New System.Windows.Forms.TextBox()
        Me.Value6 = New System.Windows.Forms.TextBox()
        Me.Value7 = New System.Windows.Forms.TextBox()
        Me.Value8 = New System.Windows.Forms.TextBox()
        Me.Value9 = New System.Windows.Forms.TextBox()
        Me.Value10 = New System.Windows.Forms.TextBox()
        Me.Value11 = New System.Windows.Forms.TextBox()
        Me.Value12 = New System.Windows.Forms.TextBox()
        Me.Value13 = New System.Windows.Forms.TextBox()
        Me.Value14 = New System.Windows.Forms.TextBox()
        Me.Value15 = New System.Windows.Forms.TextBox()
        CType(Me.Block, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBlock
        '
        Me.lblBlock.Location = New System.Drawing.Point(12, 15)
        Me.lblBlock.Size = New System.Drawing.Size(40, 20)
        Me.lblBlock.Text = "Block"
        '
        'Block
        '
        Me.Block.Location = New System.Drawing.Point(56, 12)
        Me.Block.Size = New System.Drawing.Size(80, 20)
        Me.Block.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(150, 10)
        Me.btnRead.Size = New System.Drawing.Size(90, 25)
        Me.btnRead.Text = "Read"
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(250, 10)
        Me.btnWrite.Size = New System.Drawing.Size(90, 25)
        Me.btnWrite.Text = "Write"
        '
        'Value0
        '
        Me.Value0.Location = New System.Drawing.Point(12, 48)
        Me.Value0.Size = New System.Drawing.Size(36, 20)
        '
        'Value1
        '
        Me.Value1.Location = New System.Drawing.Point(54, 48)
        Me.Value1.Size = New System.Drawing.Size(36, 20)
        '
        'Value2
        '
        Me.Value2.Location = New System.Drawing.Point(96, 48)
        Me.Value2.Size = New System.Drawing.Size(36, 20)
        '
        'Value3
        '
        Me.Value3.Location = New System.Drawing.Point(138, 48)
        Me.Value3.Size = New System.Drawing.Size(36, 20)
        '
        'Value4
        '
        Me.Value4.Location = New System.Drawing.Point(180, 48)
        Me.Value4.Size = New System.Drawing.Size(36, 20)
        '
        'Value5
        '
        Me.Value5.Location = New System.Drawing.Point(222, 48)
        Me.Value5.Size = New System.Drawing.Size(36, 20)
        '
        'Value6
        '
        Me.Value6.Location = New System.Drawing.Point(264, 48)
        Me.Value6.Size = New System.Drawing.Size(36, 20)
        '
        'Value7
        '
        Me.Value7.Location = New System.Drawing.Point(306, 48)
        Me.Value7.Size = New System.Drawing.Size(36, 20)
        '
        'Value8
        '
        Me.Value8.Location = New System.Drawing.Point(12, 76)
        Me.Value8.Size = New System.Drawing.Size(36, 20)
        '
        'Value9
        '
        Me.Value9.Location = New System.Drawing.Point(54, 76)
        Me.Value9.Size = New System.Drawing.Size(36, 20)
        '
        'Value10
        '
        Me.Value10.Location = New System.Drawing.Point(96, 76)
        Me.Value10.Size = New System.Drawing.Size(36, 20)
        '
        'Value11
        '
        Me.Value11.Location = New System.Drawing.Point(138, 76)
        Me.Value11.Size = New System.Drawing.Size(36, 20)
        '
        'Value12
        '
        Me.Value12.Location = New System.Drawing.Point(180, 76)
        Me.Value12.Size = New System.Drawing.Size(36, 20)
        '
        'Value13
        '
        Me.Value13.Location = New System.Drawing.Point(222, 76)
        Me.Value13.Size = New System.Drawing.Size(36, 20)
        '
        'Value14
        '
        Me.Value14.Location = New System.Drawing.Point(264, 76)
        Me.Value14.Size = New System.Drawing.Size(36, 20)
        '
        'Value15
        '
        Me.Value15.Location = New System.Drawing.Point(306, 76)
        Me.Value15.Size = New System.Drawing.Size(36, 20)
        '
        'frmTLEEBlockViewer
        '
        Me.ClientSize = New System.Drawing.Size(354, 112)
        Me.Controls.Add(Me.lblBlock)
        Me.Controls.Add(Me.Block)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.Value0)
        Me.Controls.Add(Me.Value1)
        Me.Controls.Add(Me.Value2)
        Me.Controls.Add(Me.Value3)
        Me.Controls.Add(Me.Value4)
        Me.Controls.Add(Me.Value5)
        Me.Controls.Add(Me.Value6)
        Me.Controls.Add(Me.Value7)
        Me.Controls.Add(Me.Value8)
        Me.Controls.Add(Me.Value9)
        Me.Controls.Add(Me.Value10)
        Me.Controls.Add(Me.Value11)
        Me.Controls.Add(Me.Value12)
        Me.Controls.Add(Me.Value13)
        Me.Controls.Add(Me.Value14)
        Me.Controls.Add(Me.Value15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TLEE Block Viewer"
        CType(Me.Block, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblBlock As System.Windows.Forms.Label
    Friend WithEvents Block As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents Value0 As System.Windows.Forms.TextBox
    Friend WithEvents Value1 As System.Windows.Forms.TextBox
    Friend WithEvents Value2 As System.Windows.Forms.TextBox
    Friend WithEvents Value3 As System.Windows.Forms.TextBox
    Friend WithEvents Value4 As System.Windows.Forms.TextBox
    Friend WithEvents Value5 As System.Windows.Forms.TextBox
    Friend WithEvents Value6 As System.Windows.Forms.TextBox
    Friend WithEvents Value7 As System.Windows.Forms.TextBox
    Friend WithEvents Value8 As System.Windows.Forms.TextBox
    Friend WithEvents Value9 As System.Windows.Forms.TextBox
    Friend WithEvents Value10 As System.Windows.Forms.TextBox
    Friend WithEvents Value11 As System.Windows.Forms.TextBox
    Friend WithEvents Value12 As System.Windows.Forms.TextBox
    Friend WithEvents Value13 As System.Windows.Forms.TextBox
    Friend WithEvents Value14 As System.Windows.Forms.TextBox
    Friend WithEvents Value15 As System.Windows.Forms.TextBox
End Class
