<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKFX_Commands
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKFX_Commands))
        Me.NOTICE = New System.Windows.Forms.Label()
        Me.TriggerEvent = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetBank = New System.Windows.Forms.NumericUpDown()
        Me.RelayBankFrame = New System.Windows.Forms.GroupBox()
        Me.RelayFrame = New System.Windows.Forms.GroupBox()
        Me.SetRelay = New System.Windows.Forms.NumericUpDown()
        Me.TimeFrame = New System.Windows.Forms.GroupBox()
        Me.SetSeconds = New System.Windows.Forms.NumericUpDown()
        Me.SetMinutes = New System.Windows.Forms.NumericUpDown()
        Me.SetHours = New System.Windows.Forms.NumericUpDown()
        Me.ByteFrame = New System.Windows.Forms.GroupBox()
        Me.SetByte = New System.Windows.Forms.NumericUpDown()
        Me.GroupingFrame = New System.Windows.Forms.GroupBox()
        Me.SetGroup = New System.Windows.Forms.NumericUpDown()
        Me.OK = New System.Windows.Forms.Button()
        Me.Byte1 = New System.Windows.Forms.TextBox()
        Me.Byte9 = New System.Windows.Forms.TextBox()
        Me.Byte2 = New System.Windows.Forms.TextBox()
        Me.Byte3 = New System.Windows.Forms.TextBox()
        Me.Byte8 = New System.Windows.Forms.TextBox()
        Me.Byte4 = New System.Windows.Forms.TextBox()
        Me.Byte5 = New System.Windows.Forms.TextBox()
        Me.Byte7 = New System.Windows.Forms.TextBox()
        Me.Byte6 = New System.Windows.Forms.TextBox()
        Me.Byte10 = New System.Windows.Forms.TextBox()
        Me.CommandFrame = New System.Windows.Forms.GroupBox()
        Me.TimerFrame = New System.Windows.Forms.GroupBox()
        Me.SetTimer = New System.Windows.Forms.NumericUpDown()
        CType(Me.SetBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RelayBankFrame.SuspendLayout()
        Me.RelayFrame.SuspendLayout()
        CType(Me.SetRelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TimeFrame.SuspendLayout()
        CType(Me.SetSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetHours, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByteFrame.SuspendLayout()
        CType(Me.SetByte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupingFrame.SuspendLayout()
        CType(Me.SetGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommandFrame.SuspendLayout()
        Me.TimerFrame.SuspendLayout()
        CType(Me.SetTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NOTICE
        '
        Me.NOTICE.Location = New System.Drawing.Point(12, 9)
        Me.NOTICE.Name = "NOTICE"
        Me.NOTICE.Size = New System.Drawing.Size(604, 32)
        Me.NOTICE.TabIndex = 0
        Me.NOTICE.Text = resources.GetString("NOTICE.Text")
        '
        'TriggerEvent
        '
        Me.TriggerEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerEvent.FormattingEnabled = True
        Me.TriggerEvent.ItemHeight = 24
        Me.TriggerEvent.Items.AddRange(New Object() {"Do Nothing", "Turn a Relay On", "Turn a Relay Off", "Toggle a Relay", "Relay Flasher On", "Relay Flasher Off", "Turn On a Group of Relays", "Turn Off a Group of Relays", "Activate a Relay for a Period of Time", "Pulse a Relay after a Period of Time", "Send a Byte of Data to a Relay Bank"})
        Me.TriggerEvent.Location = New System.Drawing.Point(12, 86)
        Me.TriggerEvent.Name = "TriggerEvent"
        Me.TriggerEvent.Size = New System.Drawing.Size(356, 292)
        Me.TriggerEvent.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(469, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "When a Key Fob Button is Pressed or Released, Choose a Action:"
        '
        'SetBank
        '
        Me.SetBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetBank.Location = New System.Drawing.Point(6, 19)
        Me.SetBank.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.SetBank.Name = "SetBank"
        Me.SetBank.Size = New System.Drawing.Size(225, 29)
        Me.SetBank.TabIndex = 3
        Me.SetBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SetBank.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RelayBankFrame
        '
        Me.RelayBankFrame.Controls.Add(Me.SetBank)
        Me.RelayBankFrame.Location = New System.Drawing.Point(374, 63)
        Me.RelayBankFrame.Name = "RelayBankFrame"
        Me.RelayBankFrame.Size = New System.Drawing.Size(242, 59)
        Me.RelayBankFrame.TabIndex = 5
        Me.RelayBankFrame.TabStop = False
        Me.RelayBankFrame.Text = "Select a Relay Bank:"
        Me.RelayBankFrame.Visible = False
        '
        'RelayFrame
        '
        Me.RelayFrame.Controls.Add(Me.SetRelay)
        Me.RelayFrame.Location = New System.Drawing.Point(374, 128)
        Me.RelayFrame.Name = "RelayFrame"
        Me.RelayFrame.Size = New System.Drawing.Size(94, 59)
        Me.RelayFrame.TabIndex = 6
        Me.RelayFrame.TabStop = False
        Me.RelayFrame.Text = "Select a Relay:"
        Me.RelayFrame.Visible = False
        '
        'SetRelay
        '
        Me.SetRelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetRelay.Location = New System.Drawing.Point(6, 19)
        Me.SetRelay.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SetRelay.Name = "SetRelay"
        Me.SetRelay.Size = New System.Drawing.Size(80, 29)
        Me.SetRelay.TabIndex = 3
        Me.SetRelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TimeFrame
        '
        Me.TimeFrame.Controls.Add(Me.SetSeconds)
        Me.TimeFrame.Controls.Add(Me.SetMinutes)
        Me.TimeFrame.Controls.Add(Me.SetHours)
        Me.TimeFrame.Location = New System.Drawing.Point(374, 200)
        Me.TimeFrame.Name = "TimeFrame"
        Me.TimeFrame.Size = New System.Drawing.Size(242, 59)
        Me.TimeFrame.TabIndex = 7
        Me.TimeFrame.TabStop = False
        Me.TimeFrame.Text = "Set Timer Hours, Minutes, and Seconds:"
        Me.TimeFrame.Visible = False
        '
        'SetSeconds
        '
        Me.SetSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetSeconds.Location = New System.Drawing.Point(160, 19)
        Me.SetSeconds.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetSeconds.Name = "SetSeconds"
        Me.SetSeconds.Size = New System.Drawing.Size(71, 29)
        Me.SetSeconds.TabIndex = 4
        Me.SetSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetMinutes
        '
        Me.SetMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetMinutes.Location = New System.Drawing.Point(83, 19)
        Me.SetMinutes.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetMinutes.Name = "SetMinutes"
        Me.SetMinutes.Size = New System.Drawing.Size(71, 29)
        Me.SetMinutes.TabIndex = 3
        Me.SetMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetHours
        '
        Me.SetHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHours.Location = New System.Drawing.Point(6, 19)
        Me.SetHours.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetHours.Name = "SetHours"
        Me.SetHours.Size = New System.Drawing.Size(71, 29)
        Me.SetHours.TabIndex = 3
        Me.SetHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ByteFrame
        '
        Me.ByteFrame.Controls.Add(Me.SetByte)
        Me.ByteFrame.Location = New System.Drawing.Point(498, 265)
        Me.ByteFrame.Name = "ByteFrame"
        Me.ByteFrame.Size = New System.Drawing.Size(118, 59)
        Me.ByteFrame.TabIndex = 8
        Me.ByteFrame.TabStop = False
        Me.ByteFrame.Text = "Select a Byte Value:"
        Me.ByteFrame.Visible = False
        '
        'SetByte
        '
        Me.SetByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetByte.Location = New System.Drawing.Point(6, 19)
        Me.SetByte.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SetByte.Name = "SetByte"
        Me.SetByte.Size = New System.Drawing.Size(101, 29)
        Me.SetByte.TabIndex = 3
        Me.SetByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupingFrame
        '
        Me.GroupingFrame.Controls.Add(Me.SetGroup)
        Me.GroupingFrame.Location = New System.Drawing.Point(474, 128)
        Me.GroupingFrame.Name = "GroupingFrame"
        Me.GroupingFrame.Size = New System.Drawing.Size(142, 59)
        Me.GroupingFrame.TabIndex = 9
        Me.GroupingFrame.TabStop = False
        Me.GroupingFrame.Text = "How Many More Relays?"
        Me.GroupingFrame.Visible = False
        '
        'SetGroup
        '
        Me.SetGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetGroup.Location = New System.Drawing.Point(6, 19)
        Me.SetGroup.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SetGroup.Name = "SetGroup"
        Me.SetGroup.Size = New System.Drawing.Size(125, 29)
        Me.SetGroup.TabIndex = 3
        Me.SetGroup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK
        '
        Me.OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK.Location = New System.Drawing.Point(374, 395)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(242, 59)
        Me.OK.TabIndex = 10
        Me.OK.Text = "OK!"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Byte1
        '
        Me.Byte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte1.Location = New System.Drawing.Point(16, 24)
        Me.Byte1.MaxLength = 3
        Me.Byte1.Name = "Byte1"
        Me.Byte1.Size = New System.Drawing.Size(27, 21)
        Me.Byte1.TabIndex = 12
        Me.Byte1.Text = "255"
        Me.Byte1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte1.Visible = False
        '
        'Byte9
        '
        Me.Byte9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte9.Location = New System.Drawing.Point(280, 24)
        Me.Byte9.MaxLength = 3
        Me.Byte9.Name = "Byte9"
        Me.Byte9.Size = New System.Drawing.Size(27, 21)
        Me.Byte9.TabIndex = 20
        Me.Byte9.Text = "255"
        Me.Byte9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte9.Visible = False
        '
        'Byte2
        '
        Me.Byte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte2.Location = New System.Drawing.Point(49, 24)
        Me.Byte2.MaxLength = 3
        Me.Byte2.Name = "Byte2"
        Me.Byte2.Size = New System.Drawing.Size(27, 21)
        Me.Byte2.TabIndex = 13
        Me.Byte2.Text = "255"
        Me.Byte2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte2.Visible = False
        '
        'Byte3
        '
        Me.Byte3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte3.Location = New System.Drawing.Point(82, 24)
        Me.Byte3.MaxLength = 3
        Me.Byte3.Name = "Byte3"
        Me.Byte3.Size = New System.Drawing.Size(27, 21)
        Me.Byte3.TabIndex = 14
        Me.Byte3.Text = "255"
        Me.Byte3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte3.Visible = False
        '
        'Byte8
        '
        Me.Byte8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte8.Location = New System.Drawing.Point(247, 24)
        Me.Byte8.MaxLength = 3
        Me.Byte8.Name = "Byte8"
        Me.Byte8.Size = New System.Drawing.Size(27, 21)
        Me.Byte8.TabIndex = 19
        Me.Byte8.Text = "255"
        Me.Byte8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte8.Visible = False
        '
        'Byte4
        '
        Me.Byte4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte4.Location = New System.Drawing.Point(115, 24)
        Me.Byte4.MaxLength = 3
        Me.Byte4.Name = "Byte4"
        Me.Byte4.Size = New System.Drawing.Size(27, 21)
        Me.Byte4.TabIndex = 15
        Me.Byte4.Text = "255"
        Me.Byte4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte4.Visible = False
        '
        'Byte5
        '
        Me.Byte5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte5.Location = New System.Drawing.Point(148, 24)
        Me.Byte5.MaxLength = 3
        Me.Byte5.Name = "Byte5"
        Me.Byte5.Size = New System.Drawing.Size(27, 21)
        Me.Byte5.TabIndex = 16
        Me.Byte5.Text = "255"
        Me.Byte5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte5.Visible = False
        '
        'Byte7
        '
        Me.Byte7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte7.Location = New System.Drawing.Point(214, 24)
        Me.Byte7.MaxLength = 3
        Me.Byte7.Name = "Byte7"
        Me.Byte7.Size = New System.Drawing.Size(27, 21)
        Me.Byte7.TabIndex = 18
        Me.Byte7.Text = "255"
        Me.Byte7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte7.Visible = False
        '
        'Byte6
        '
        Me.Byte6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte6.Location = New System.Drawing.Point(181, 24)
        Me.Byte6.MaxLength = 3
        Me.Byte6.Name = "Byte6"
        Me.Byte6.Size = New System.Drawing.Size(27, 21)
        Me.Byte6.TabIndex = 17
        Me.Byte6.Text = "255"
        Me.Byte6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte6.Visible = False
        '
        'Byte10
        '
        Me.Byte10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte10.Location = New System.Drawing.Point(313, 24)
        Me.Byte10.MaxLength = 3
        Me.Byte10.Name = "Byte10"
        Me.Byte10.Size = New System.Drawing.Size(27, 21)
        Me.Byte10.TabIndex = 21
        Me.Byte10.Text = "255"
        Me.Byte10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Byte10.Visible = False
        '
        'CommandFrame
        '
        Me.CommandFrame.Controls.Add(Me.Byte1)
        Me.CommandFrame.Controls.Add(Me.Byte10)
        Me.CommandFrame.Controls.Add(Me.Byte6)
        Me.CommandFrame.Controls.Add(Me.Byte7)
        Me.CommandFrame.Controls.Add(Me.Byte9)
        Me.CommandFrame.Controls.Add(Me.Byte5)
        Me.CommandFrame.Controls.Add(Me.Byte2)
        Me.CommandFrame.Controls.Add(Me.Byte4)
        Me.CommandFrame.Controls.Add(Me.Byte3)
        Me.CommandFrame.Controls.Add(Me.Byte8)
        Me.CommandFrame.Location = New System.Drawing.Point(12, 395)
        Me.CommandFrame.Name = "CommandFrame"
        Me.CommandFrame.Size = New System.Drawing.Size(356, 59)
        Me.CommandFrame.TabIndex = 10
        Me.CommandFrame.TabStop = False
        Me.CommandFrame.Text = "Command:"
        '
        'TimerFrame
        '
        Me.TimerFrame.Controls.Add(Me.SetTimer)
        Me.TimerFrame.Location = New System.Drawing.Point(374, 265)
        Me.TimerFrame.Name = "TimerFrame"
        Me.TimerFrame.Size = New System.Drawing.Size(107, 59)
        Me.TimerFrame.TabIndex = 11
        Me.TimerFrame.TabStop = False
        Me.TimerFrame.Text = "Select a Timer:"
        Me.TimerFrame.Visible = False
        '
        'SetTimer
        '
        Me.SetTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTimer.Location = New System.Drawing.Point(6, 19)
        Me.SetTimer.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.SetTimer.Name = "SetTimer"
        Me.SetTimer.Size = New System.Drawing.Size(88, 29)
        Me.SetTimer.TabIndex = 3
        Me.SetTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmKFX_Commands
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 461)
        Me.Controls.Add(Me.TimerFrame)
        Me.Controls.Add(Me.CommandFrame)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.GroupingFrame)
        Me.Controls.Add(Me.ByteFrame)
        Me.Controls.Add(Me.TimeFrame)
        Me.Controls.Add(Me.RelayFrame)
        Me.Controls.Add(Me.RelayBankFrame)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TriggerEvent)
        Me.Controls.Add(Me.NOTICE)
        Me.Name = "frmKFX_Commands"
        Me.Text = "Key Fob Command Generator"
        CType(Me.SetBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RelayBankFrame.ResumeLayout(False)
        Me.RelayFrame.ResumeLayout(False)
        CType(Me.SetRelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TimeFrame.ResumeLayout(False)
        CType(Me.SetSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetHours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByteFrame.ResumeLayout(False)
        CType(Me.SetByte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupingFrame.ResumeLayout(False)
        CType(Me.SetGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CommandFrame.ResumeLayout(False)
        Me.CommandFrame.PerformLayout()
        Me.TimerFrame.ResumeLayout(False)
        CType(Me.SetTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NOTICE As System.Windows.Forms.Label
    Friend WithEvents TriggerEvent As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SetBank As System.Windows.Forms.NumericUpDown
    Friend WithEvents RelayBankFrame As System.Windows.Forms.GroupBox
    Friend WithEvents RelayFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SetRelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TimeFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SetSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetHours As System.Windows.Forms.NumericUpDown
    Friend WithEvents ByteFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SetByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupingFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SetGroup As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Byte1 As System.Windows.Forms.TextBox
    Friend WithEvents Byte9 As System.Windows.Forms.TextBox
    Friend WithEvents Byte2 As System.Windows.Forms.TextBox
    Friend WithEvents Byte3 As System.Windows.Forms.TextBox
    Friend WithEvents Byte8 As System.Windows.Forms.TextBox
    Friend WithEvents Byte4 As System.Windows.Forms.TextBox
    Friend WithEvents Byte5 As System.Windows.Forms.TextBox
    Friend WithEvents Byte7 As System.Windows.Forms.TextBox
    Friend WithEvents Byte6 As System.Windows.Forms.TextBox
    Friend WithEvents Byte10 As System.Windows.Forms.TextBox
    Friend WithEvents CommandFrame As System.Windows.Forms.GroupBox
    Friend WithEvents TimerFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SetTimer As System.Windows.Forms.NumericUpDown
End Class
