<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADS7828_I2CAD8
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
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me._ERROR = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Setup_PCA9685 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbCh1 = New System.Windows.Forms.Label()
        Me.lbCh0 = New System.Windows.Forms.Label()
        Me.btnReadCh1 = New System.Windows.Forms.Button()
        Me.btnReadCh0 = New System.Windows.Forms.Button()
        Me.lbCh3 = New System.Windows.Forms.Label()
        Me.lbCh2 = New System.Windows.Forms.Label()
        Me.btnReadCh3 = New System.Windows.Forms.Button()
        Me.btnReadCh2 = New System.Windows.Forms.Button()
        Me.lbCh7 = New System.Windows.Forms.Label()
        Me.lbCh6 = New System.Windows.Forms.Label()
        Me.btnReadCh7 = New System.Windows.Forms.Button()
        Me.btnReadCh6 = New System.Windows.Forms.Button()
        Me.lbCh5 = New System.Windows.Forms.Label()
        Me.lbCh4 = New System.Windows.Forms.Label()
        Me.btnReadCh5 = New System.Windows.Forms.Button()
        Me.btnReadCh4 = New System.Windows.Forms.Button()
        CType(Me.Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Controls.Add(Me.Port)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 32)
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
        '_ERROR
        '
        Me._ERROR.BackColor = System.Drawing.Color.Red
        Me._ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ERROR.Location = New System.Drawing.Point(387, 311)
        Me._ERROR.Name = "_ERROR"
        Me._ERROR.Size = New System.Drawing.Size(337, 46)
        Me._ERROR.TabIndex = 20
        Me._ERROR.Text = "ubuntu"
        Me._ERROR.Visible = False
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Location = New System.Drawing.Point(11, 21)
        Me.Address.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(82, 35)
        Me.Address.TabIndex = 490
        Me.Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Address.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Address)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 68)
        Me.GroupBox1.TabIndex = 491
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ADS7828 Hardware Address"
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
        'Setup_PCA9685
        '
        Me.Setup_PCA9685.Location = New System.Drawing.Point(12, 190)
        Me.Setup_PCA9685.Name = "Setup_PCA9685"
        Me.Setup_PCA9685.Size = New System.Drawing.Size(287, 23)
        Me.Setup_PCA9685.TabIndex = 493
        Me.Setup_PCA9685.Text = "Setup I2CAD8"
        Me.Setup_PCA9685.UseVisualStyleBackColor = True
        Me.Setup_PCA9685.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.Setup_PCA9685)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(305, 287)
        Me.GroupBox6.TabIndex = 494
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Setup I2CAD8 Controller"
        '
        'lbCh1
        '
        Me.lbCh1.AutoSize = True
        Me.lbCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh1.Location = New System.Drawing.Point(405, 120)
        Me.lbCh1.Name = "lbCh1"
        Me.lbCh1.Size = New System.Drawing.Size(23, 16)
        Me.lbCh1.TabIndex = 500
        Me.lbCh1.Text = "---"
        '
        'lbCh0
        '
        Me.lbCh0.AutoSize = True
        Me.lbCh0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh0.Location = New System.Drawing.Point(405, 56)
        Me.lbCh0.Name = "lbCh0"
        Me.lbCh0.Size = New System.Drawing.Size(23, 16)
        Me.lbCh0.TabIndex = 501
        Me.lbCh0.Text = "---"
        '
        'btnReadCh1
        '
        Me.btnReadCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh1.Location = New System.Drawing.Point(335, 80)
        Me.btnReadCh1.Name = "btnReadCh1"
        Me.btnReadCh1.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh1.TabIndex = 498
        Me.btnReadCh1.Text = "Read Channel 1"
        Me.btnReadCh1.UseVisualStyleBackColor = True
        '
        'btnReadCh0
        '
        Me.btnReadCh0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh0.Location = New System.Drawing.Point(335, 12)
        Me.btnReadCh0.Name = "btnReadCh0"
        Me.btnReadCh0.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh0.TabIndex = 499
        Me.btnReadCh0.Text = "Read Channel 0"
        Me.btnReadCh0.UseVisualStyleBackColor = True
        '
        'lbCh3
        '
        Me.lbCh3.AutoSize = True
        Me.lbCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh3.Location = New System.Drawing.Point(405, 281)
        Me.lbCh3.Name = "lbCh3"
        Me.lbCh3.Size = New System.Drawing.Size(23, 16)
        Me.lbCh3.TabIndex = 504
        Me.lbCh3.Text = "---"
        '
        'lbCh2
        '
        Me.lbCh2.AutoSize = True
        Me.lbCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh2.Location = New System.Drawing.Point(405, 207)
        Me.lbCh2.Name = "lbCh2"
        Me.lbCh2.Size = New System.Drawing.Size(23, 16)
        Me.lbCh2.TabIndex = 505
        Me.lbCh2.Text = "---"
        '
        'btnReadCh3
        '
        Me.btnReadCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh3.Location = New System.Drawing.Point(335, 231)
        Me.btnReadCh3.Name = "btnReadCh3"
        Me.btnReadCh3.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh3.TabIndex = 502
        Me.btnReadCh3.Text = "Read Channel 3"
        Me.btnReadCh3.UseVisualStyleBackColor = True
        '
        'btnReadCh2
        '
        Me.btnReadCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh2.Location = New System.Drawing.Point(335, 163)
        Me.btnReadCh2.Name = "btnReadCh2"
        Me.btnReadCh2.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh2.TabIndex = 503
        Me.btnReadCh2.Text = "Read Channel 2"
        Me.btnReadCh2.UseVisualStyleBackColor = True
        '
        'lbCh7
        '
        Me.lbCh7.AutoSize = True
        Me.lbCh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh7.Location = New System.Drawing.Point(624, 281)
        Me.lbCh7.Name = "lbCh7"
        Me.lbCh7.Size = New System.Drawing.Size(23, 16)
        Me.lbCh7.TabIndex = 512
        Me.lbCh7.Text = "---"
        '
        'lbCh6
        '
        Me.lbCh6.AutoSize = True
        Me.lbCh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh6.Location = New System.Drawing.Point(624, 207)
        Me.lbCh6.Name = "lbCh6"
        Me.lbCh6.Size = New System.Drawing.Size(23, 16)
        Me.lbCh6.TabIndex = 513
        Me.lbCh6.Text = "---"
        '
        'btnReadCh7
        '
        Me.btnReadCh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh7.Location = New System.Drawing.Point(554, 231)
        Me.btnReadCh7.Name = "btnReadCh7"
        Me.btnReadCh7.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh7.TabIndex = 510
        Me.btnReadCh7.Text = "Read Channel 7"
        Me.btnReadCh7.UseVisualStyleBackColor = True
        '
        'btnReadCh6
        '
        Me.btnReadCh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh6.Location = New System.Drawing.Point(554, 163)
        Me.btnReadCh6.Name = "btnReadCh6"
        Me.btnReadCh6.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh6.TabIndex = 511
        Me.btnReadCh6.Text = "Read Channel 6"
        Me.btnReadCh6.UseVisualStyleBackColor = True
        '
        'lbCh5
        '
        Me.lbCh5.AutoSize = True
        Me.lbCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh5.Location = New System.Drawing.Point(624, 120)
        Me.lbCh5.Name = "lbCh5"
        Me.lbCh5.Size = New System.Drawing.Size(23, 16)
        Me.lbCh5.TabIndex = 508
        Me.lbCh5.Text = "---"
        '
        'lbCh4
        '
        Me.lbCh4.AutoSize = True
        Me.lbCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCh4.Location = New System.Drawing.Point(624, 56)
        Me.lbCh4.Name = "lbCh4"
        Me.lbCh4.Size = New System.Drawing.Size(23, 16)
        Me.lbCh4.TabIndex = 509
        Me.lbCh4.Text = "---"
        '
        'btnReadCh5
        '
        Me.btnReadCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh5.Location = New System.Drawing.Point(554, 80)
        Me.btnReadCh5.Name = "btnReadCh5"
        Me.btnReadCh5.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh5.TabIndex = 506
        Me.btnReadCh5.Text = "Read Channel 5"
        Me.btnReadCh5.UseVisualStyleBackColor = True
        '
        'btnReadCh4
        '
        Me.btnReadCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnReadCh4.Location = New System.Drawing.Point(554, 12)
        Me.btnReadCh4.Name = "btnReadCh4"
        Me.btnReadCh4.Size = New System.Drawing.Size(169, 23)
        Me.btnReadCh4.TabIndex = 507
        Me.btnReadCh4.Text = "Read Channel 4"
        Me.btnReadCh4.UseVisualStyleBackColor = True
        '
        'frmADS7828_I2CAD8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(731, 362)
        Me.Controls.Add(Me.lbCh7)
        Me.Controls.Add(Me.lbCh6)
        Me.Controls.Add(Me.btnReadCh7)
        Me.Controls.Add(Me.btnReadCh6)
        Me.Controls.Add(Me.lbCh5)
        Me.Controls.Add(Me.lbCh4)
        Me.Controls.Add(Me.btnReadCh5)
        Me.Controls.Add(Me.btnReadCh4)
        Me.Controls.Add(Me.lbCh3)
        Me.Controls.Add(Me.lbCh2)
        Me.Controls.Add(Me.btnReadCh3)
        Me.Controls.Add(Me.btnReadCh2)
        Me.Controls.Add(Me.lbCh1)
        Me.Controls.Add(Me.lbCh0)
        Me.Controls.Add(Me.btnReadCh1)
        Me.Controls.Add(Me.btnReadCh0)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me._ERROR)
        Me.Name = "frmADS7828_I2CAD8"
        Me.Text = "ADS7828 I2CAD8 Control Panel"
        CType(Me.Port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Port As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _ERROR As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Setup_PCA9685 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbCh1 As System.Windows.Forms.Label
    Friend WithEvents lbCh0 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh1 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh0 As System.Windows.Forms.Button
    Friend WithEvents lbCh3 As System.Windows.Forms.Label
    Friend WithEvents lbCh2 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh3 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh2 As System.Windows.Forms.Button
    Friend WithEvents lbCh7 As System.Windows.Forms.Label
    Friend WithEvents lbCh6 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh7 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh6 As System.Windows.Forms.Button
    Friend WithEvents lbCh5 As System.Windows.Forms.Label
    Friend WithEvents lbCh4 As System.Windows.Forms.Label
    Friend WithEvents btnReadCh5 As System.Windows.Forms.Button
    Friend WithEvents btnReadCh4 As System.Windows.Forms.Button
End Class
