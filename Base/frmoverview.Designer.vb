Partial Public Class frmoverview

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TriggerEvent = New System.Windows.Forms.ComboBox()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.lblBits = New System.Windows.Forms.Label()
        Me.Counter1Label = New System.Windows.Forms.Label()
        Me.Counter1Value = New System.Windows.Forms.Label()
        Me.Counter1Bit7 = New System.Windows.Forms.Label()
        Me.Counter1Bit6 = New System.Windows.Forms.Label()
        Me.Counter1Bit5 = New System.Windows.Forms.Label()
        Me.Counter1Bit4 = New System.Windows.Forms.Label()
        Me.Counter1Bit3 = New System.Windows.Forms.Label()
        Me.Counter1Bit2 = New System.Windows.Forms.Label()
        Me.Counter1Bit1 = New System.Windows.Forms.Label()
        Me.Counter1Bit0 = New System.Windows.Forms.Label()
        Me.Counter2Label = New System.Windows.Forms.Label()
        Me.Counter2Value = New System.Windows.Forms.Label()
        Me.Counter2Bit7 = New System.Windows.Forms.Label()
        Me.Counter2Bit6 = New System.Windows.Forms.Label()
        Me.Counter2Bit5 = New System.Windows.Forms.Label()
        Me.Counter2Bit4 = New System.Windows.Forms.Label()
        Me.Counter2Bit3 = New System.Windows.Forms.Label()
        Me.Counter2Bit2 = New System.Windows.Forms.Label()
        Me.Counter2Bit1 = New System.Windows.Forms.Label()
        Me.Counter2Bit0 = New System.Windows.Forms.Label()
        Me.Counter3Label = New System.Windows.Forms.Label()
        Me.Counter3Value = New System.Windows.Forms.Label()
        Me.Counter3Bit7 = New System.Windows.Forms.Label()
        Me.Counter3Bit6 = New System.Windows.Forms.Label()
        Me.Counter3Bit5 = New System.Windows.Forms.Label()
        Me.Counter3Bit4 = New System.Windows.Forms.Label()
        Me.Counter3Bit3 = New System.Windows.Forms.Label()
        Me.Counter3Bit2 = New System.Windows.Forms.Label()
        Me.Counter3Bit1 = New System.Windows.Forms.Label()
        Me.Counter3Bit0 = New System.Windows.Forms.Label()
        Me.Counter4Label = New System.Windows.Forms.Label()
        Me.Counter4Value = New System.Windows.Forms.Label()
        Me.Counter4Bit7 = New System.Windows.Forms.Label()
        Me.Counter4Bit6 = New System.Windows.Forms.Label()
        Me.Counter4Bit5 = New System.Windows.Forms.Label()
        Me.Counter4Bit4 = New System.Windows.Forms.Label()
        Me.Counter4Bit3 = New System.Windows.Forms.Label()
        Me.Counter4Bit2 = New System.Windows.Forms.Label()
        Me.Counter4Bit1 = New System.Windows.Forms.Label()
        Me.Counter4Bit0 = New System.Windows.Forms.Label()
        Me.Counter5Label = New System.Windows.Forms.Label()
        Me.Counter5Value = New System.Windows.Forms.Label()
        Me.Counter5Bit7 = New System.Windows.Forms.Label()
        Me.Counter5Bit6 = New System.Windows.Forms.Label()
        Me.Counter5Bit5 = New System.Windows.Forms.Label()
        Me.Counter5Bit4 = New System.Windows.Forms.Label()
        Me.Counter5Bit3 = New System.Windows.Forms.Label()
        Me.Counter5Bit2 = New System.Windows.Forms.Label()
        Me.Counter5Bit1 = New System.Windows.Forms.Label()
        Me.Counter5Bit0 = New System.Windows.Forms.Label()
        Me.Counter6Label = New System.Windows.Forms.Label()
        Me.Counter6Value = New System.Windows.Forms.Label()
        Me.Counter6Bit7 = New System.Windows.Forms.Label()
        Me.Counter6Bit6 = New System.Windows.Forms.Label()
        Me.Counter6Bit5 = New System.Windows.Forms.Label()
        Me.Counter6Bit4 = New System.Windows.Forms.Label()
        Me.Counter6Bit3 = New System.Windows.Forms.Label()
        Me.Counter6Bit2 = New System.Windows.Forms.Label()
        Me.Counter6Bit1 = New System.Windows.Forms.Label()
        Me.Counter6Bit0 = New System.Windows.Forms.Label()
        Me.Counter7Label = New System.Windows.Forms.Label()
        Me.Counter7Value = New System.Windows.Forms.Label()
        Me.Counter7Bit7 = New System.Windows.Forms.Label()
        Me.Counter7Bit6 = New System.Windows.Forms.Label()
        Me.Counter7Bit5 = New System.Windows.Forms.Label()
        Me.Counter7Bit4 = New System.Windows.Forms.Label()
        Me.Counter7Bit3 = New System.Windows.Forms.Label()
        Me.Counter7Bit2 = New System.Windows.Forms.Label()
        Me.Counter7Bit1 = New System.Windows.Forms.Label()
        Me.Counter7Bit0 = New System.Windows.Forms.Label()
        Me.Counter8Label = New System.Windows.Forms.Label()
        Me.Counter8Value = New System.Windows.Forms.Label()
        Me.Counter8Bit7 = New System.Windows.Forms.Label()
        Me.Counter8Bit6 = New System.Windows.Forms.Label()
        Me.Counter8Bit5 = New System.Windows.Forms.Label()
        Me.Counter8Bit4 = New System.Windows.Forms.Label()
        Me.Counter8Bit3 = New System.Windows.Forms.Label()
        Me.Counter8Bit2 = New System.Windows.Forms.Label()
        Me.Counter8Bit1 = New System.Windows.Forms.Label()
        Me.Counter8Bit0 = New System.Windows.Forms.Label()
        Me.Counter9Label = New System.Windows.Forms.Label()
        Me.Counter9Value = New System.Windows.Forms.Label()
        Me.Counter9Bit7 = New System.Windows.Forms.Label()
        Me.Counter9Bit6 = New System.Windows.Forms.Label()
        Me.Counter9Bit5 = New System.Windows.Forms.Label()
        Me.Counter9Bit4 = New System.Windows.Forms.Label()
        Me.Counter9Bit3 = New System.Windows.Forms.Label()
        Me.Counter9Bit2 = New System.Windows.Forms.Label()
        Me.Counter9Bit1 = New System.Windows.Forms.Label()
        Me.Counter9Bit0 = New System.Windows.Forms.Label()
        Me.Counter10Label = New System.Windows.Forms.Label()
        Me.Counter10Value = New System.Windows.Forms.Label()
        Me.Counter10Bit7 = New System.Windows.Forms.Label()
        Me.Counter10Bit6 = New System.Windows.Forms.Label()
        Me.Counter10Bit5 = New System.Windows.Forms.Label()
        Me.Counter10Bit4 = New System.Windows.Forms.Label()
        Me.Counter10Bit3 = New System.Windows.Forms.Label()
        Me.Counter10Bit2 = New System.Windows.Forms.Label()
        Me.Counter10Bit1 = New System.Windows.Forms.Label()
        Me.Counter10Bit0 = New System.Windows.Forms.Label()
        Me.Counter11Label = New System.Windows.Forms.Label()
        Me.Counter11Value = New System.Windows.Forms.Label()
        Me.Counter11Bit7 = New System.Windows.Forms.Label()
        Me.Counter11Bit6 = New System.Windows.Forms.Label()
        Me.Counter11Bit5 = New System.Windows.Forms.Label()
        Me.Counter11Bit4 = New System.Windows.Forms.Label()
        Me.Counter11Bit3 = New System.Windows.Forms.Label()
        Me.Counter11Bit2 = New System.Windows.Forms.Label()
        Me.Counter11Bit1 = New System.Windows.Forms.Label()
        Me.Counter11Bit0 = New System.Windows.Forms.Label()
        Me.Counter12Label = New System.Windows.Forms.Label()
        Me.Counter12Value = New System.Windows.Forms.Label()
        Me.Counter12Bit7 = New System.Windows.Forms.Label()
        Me.Counter12Bit6 = New System.Windows.Forms.Label()
        Me.Counter12Bit5 = New System.Windows.Forms.Label()
        Me.Counter12Bit4 = New System.Windows.Forms.Label()
        Me.Counter12Bit3 = New System.Windows.Forms.Label()
        Me.Counter12Bit2 = New System.Windows.Forms.Label()
        Me.Counter12Bit1 = New System.Windows.Forms.Label()
        Me.Counter12Bit0 = New System.Windows.Forms.Label()
        Me.Counter13Label = New System.Windows.Forms.Label()
        Me.Counter13Value = New System.Windows.Forms.Label()
        Me.Counter13Bit7 = New System.Windows.Forms.Label()
        Me.Counter13Bit6 = New System.Windows.Forms.Label()
        Me.Counter13Bit5 = New System.Windows.Forms.Label()
        Me.Counter13Bit4 = New System.Windows.Forms.Label()
        Me.Counter13Bit3 = New System.Windows.Forms.Label()
        Me.Counter13Bit2 = New System.Windows.Forms.Label()
        Me.Counter13Bit1 = New System.Windows.Forms.Label()
        Me.Counter13Bit0 = New System.Windows.Forms.Label()
        Me.Counter14Label = New System.Windows.Forms.Label()
        Me.Counter14Value = New System.Windows.Forms.Label()
        Me.Counter14Bit7 = New System.Windows.Forms.Label()
        Me.Counter14Bit6 = New System.Windows.Forms.Label()
        Me.Counter14Bit5 = New System.Windows.Forms.Label()
        Me.Counter14Bit4 = New System.Windows.Forms.Label()
        Me.Counter14Bit3 = New System.Windows.Forms.Label()
        Me.Counter14Bit2 = New System.Windows.Forms.Label()
        Me.Counter14Bit1 = New System.Windows.Forms.Label()
        Me.Counter14Bit0 = New System.Windows.Forms.Label()
        Me.Counter15Label = New System.Windows.Forms.Label()
        Me.Counter15Value = New System.Windows.Forms.Label()
        Me.Counter15Bit7 = New System.Windows.Forms.Label()
        Me.Counter15Bit6 = New System.Windows.Forms.Label()
        Me.Counter15Bit5 = New System.Windows.Forms.Label()
        Me.Counter15Bit4 = New System.Windows.Forms.Label()
        Me.Counter15Bit3 = New System.Windows.Forms.Label()
        Me.Counter15Bit2 = New System.Windows.Forms.Label()
        Me.Counter15Bit1 = New System.Windows.Forms.Label()
        Me.Counter15Bit0 = New System.Windows.Forms.Label()
        Me.Counter16Label = New System.Windows.Forms.Label()
        Me.Counter16Value = New System.Windows.Forms.Label()
        Me.Counter16Bit7 = New System.Windows.Forms.Label()
        Me.Counter16Bit6 = New System.Windows.Forms.Label()
        Me.Counter16Bit5 = New System.Windows.Forms.Label()
        Me.Counter16Bit4 = New System.Windows.Forms.Label()
        Me.Counter16Bit3 = New System.Windows.Forms.Label()
        Me.Counter16Bit2 = New System.Windows.Forms.Label()
        Me.Counter16Bit1 = New System.Windows.Forms.Label()
        Me.Counter16Bit0 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TriggerEvent
        '
        Me.TriggerEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TriggerEvent.Location = New System.Drawing.Point(12, 12)
        Me.TriggerEvent.Name = "TriggerEvent"
        Me.TriggerEvent.Size = New System.Drawing.Size(326, 21)
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(90, 44)
        Me.lblValue.Size = New System.Drawing.Size(50, 20)
        Me.lblValue.Text = "Value"
        Me.lblValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBits
        '
        Me.lblBits.Location = New System.Drawing.Point(150, 44)
        Me.lblBits.Size = New System.Drawing.Size(188, 20)
        Me.lblBits.Text = "Bits 7 to 0"
        Me.lblBits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Label
        '
        Me.Counter1Label.Location = New System.Drawing.Point(12, 64)
        Me.Counter1Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter1Label.Text = "Counter 1"
        Me.Counter1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter1Value
        '
        Me.Counter1Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Value.Location = New System.Drawing.Point(90, 64)
        Me.Counter1Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit7
        '
        Me.Counter1Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit7.Location = New System.Drawing.Point(150, 64)
        Me.Counter1Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit6
        '
        Me.Counter1Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit6.Location = New System.Drawing.Point(174, 64)
        Me.Counter1Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit5
        '
        Me.Counter1Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit5.Location = New System.Drawing.Point(198, 64)
        Me.Counter1Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit4
        '
        Me.Counter1Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit4.Location = New System.Drawing.Point(222, 64)
        Me.Counter1Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit3
        '
        Me.Counter1Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit3.Location = New System.Drawing.Point(246, 64)
        Me.Counter1Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit2
        '
        Me.Counter1Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit2.Location = New System.Drawing.Point(270, 64)
        Me.Counter1Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit1
        '
        Me.Counter1Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit1.Location = New System.Drawing.Point(294, 64)
        Me.Counter1Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter1Bit0
        '
        Me.Counter1Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter1Bit0.Location = New System.Drawing.Point(318, 64)
        Me.Counter1Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter1Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Label
        '
        Me.Counter2Label.Location = New System.Drawing.Point(12, 88)
        Me.Counter2Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter2Label.Text = "Counter 2"
        Me.Counter2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter2Value
        '
        Me.Counter2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Value.Location = New System.Drawing.Point(90, 88)
        Me.Counter2Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit7
        '
        Me.Counter2Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit7.Location = New System.Drawing.Point(150, 88)
        Me.Counter2Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit6
        '
        Me.Counter2Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit6.Location = New System.Drawing.Point(174, 88)
        Me.Counter2Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit5
        '
        Me.Counter2Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit5.Location = New System.Drawing.Point(198, 88)
        Me.Counter2Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit4
        '
        Me.Counter2Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit4.Location = New System.Drawing.Point(222, 88)
        Me.Counter2Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit3
        '
        Me.Counter2Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit3.Location = New System.Drawing.Point(246, 88)
        Me.Counter2Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit2
        '
        Me.Counter2Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit2.Location = New System.Drawing.Point(270, 88)
        Me.Counter2Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit1
        '
        Me.Counter2Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit1.Location = New System.Drawing.Point(294, 88)
        Me.Counter2Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter2Bit0
        '
        Me.Counter2Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter2Bit0.Location = New System.Drawing.Point(318, 88)
        Me.Counter2Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter2Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Label
        '
        Me.Counter3Label.Location = New System.Drawing.Point(12, 112)
        Me.Counter3Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter3Label.Text = "Counter 3"
        Me.Counter3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter3Value
        '
        Me.Counter3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Value.Location = New System.Drawing.Point(90, 112)
        Me.Counter3Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit7
        '
        Me.Counter3Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit7.Location = New System.Drawing.Point(150, 112)
        Me.Counter3Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit6
        '
        Me.Counter3Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit6.Location = New System.Drawing.Point(174, 112)
        Me.Counter3Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit5
        '
        Me.Counter3Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit5.Location = New System.Drawing.Point(198, 112)
        Me.Counter3Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit4
        '
        Me.Counter3Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit4.Location = New System.Drawing.Point(222, 112)
        Me.Counter3Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit3
        '
        Me.Counter3Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit3.Location = New System.Drawing.Point(246, 112)
        Me.Counter3Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit2
        '
        Me.Counter3Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit2.Location = New System.Drawing.Point(270, 112)
        Me.Counter3Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit1
        '
        Me.Counter3Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit1.Location = New System.Drawing.Point(294, 112)
        Me.Counter3Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter3Bit0
        '
        Me.Counter3Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter3Bit0.Location = New System.Drawing.Point(318, 112)
        Me.Counter3Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter3Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Label
        '
        Me.Counter4Label.Location = New System.Drawing.Point(12, 136)
        Me.Counter4Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter4Label.Text = "Counter 4"
        Me.Counter4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter4Value
        '
        Me.Counter4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Value.Location = New System.Drawing.Point(90, 136)
        Me.Counter4Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter4Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit7
        '
        Me.Counter4Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit7.Location = New System.Drawing.Point(150, 136)
        Me.Counter4Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit6
        '
        Me.Counter4Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit6.Location = New System.Drawing.Point(174, 136)
        Me.Counter4Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit5
        '
        Me.Counter4Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit5.Location = New System.Drawing.Point(198, 136)
        Me.Counter4Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit4
        '
        Me.Counter4Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit4.Location = New System.Drawing.Point(222, 136)
        Me.Counter4Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit3
        '
        Me.Counter4Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit3.Location = New System.Drawing.Point(246, 136)
        Me.Counter4Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit2
        '
        Me.Counter4Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit2.Location = New System.Drawing.Point(270, 136)
        Me.Counter4Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit1
        '
        Me.Counter4Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit1.Location = New System.Drawing.Point(294, 136)
        Me.Counter4Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter4Bit0
        '
        Me.Counter4Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter4Bit0.Location = New System.Drawing.Point(318, 136)
        Me.Counter4Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter4Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Label
        '
        Me.Counter5Label.Location = New System.Drawing.Point(12, 160)
        Me.Counter5Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter5Label.Text = "Counter 5"
        Me.Counter5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter5Value
        '
        Me.Counter5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Value.Location = New System.Drawing.Point(90, 160)
        Me.Counter5Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter5Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit7
        '
        Me.Counter5Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit7.Location = New System.Drawing.Point(150, 160)
        Me.Counter5Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit6
        '
        Me.Counter5Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit6.Location = New System.Drawing.Point(174, 160)
        Me.Counter5Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit5
        '
        Me.Counter5Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit5.Location = New System.Drawing.Point(198, 160)
        Me.Counter5Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit4
        '
        Me.Counter5Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit4.Location = New System.Drawing.Point(222, 160)
        Me.Counter5Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit3
        '
        Me.Counter5Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit3.Location = New System.Drawing.Point(246, 160)
        Me.Counter5Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit2
        '
        Me.Counter5Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit2.Location = New System.Drawing.Point(270, 160)
        Me.Counter5Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit1
        '
        Me.Counter5Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit1.Location = New System.Drawing.Point(294, 160)
        Me.Counter5Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter5Bit0
        '
        Me.Counter5Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter5Bit0.Location = New System.Drawing.Point(318, 160)
        Me.Counter5Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter5Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Label
        '
        Me.Counter6Label.Location = New System.Drawing.Point(12, 184)
        Me.Counter6Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter6Label.Text = "Counter 6"
        Me.Counter6Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter6Value
        '
        Me.Counter6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Value.Location = New System.Drawing.Point(90, 184)
        Me.Counter6Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter6Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit7
        '
        Me.Counter6Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit7.Location = New System.Drawing.Point(150, 184)
        Me.Counter6Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit6
        '
        Me.Counter6Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit6.Location = New System.Drawing.Point(174, 184)
        Me.Counter6Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit5
        '
        Me.Counter6Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit5.Location = New System.Drawing.Point(198, 184)
        Me.Counter6Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit4
        '
        Me.Counter6Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit4.Location = New System.Drawing.Point(222, 184)
        Me.Counter6Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit3
        '
        Me.Counter6Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit3.Location = New System.Drawing.Point(246, 184)
        Me.Counter6Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit2
        '
        Me.Counter6Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit2.Location = New System.Drawing.Point(270, 184)
        Me.Counter6Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit1
        '
        Me.Counter6Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit1.Location = New System.Drawing.Point(294, 184)
        Me.Counter6Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter6Bit0
        '
        Me.Counter6Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter6Bit0.Location = New System.Drawing.Point(318, 184)
        Me.Counter6Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter6Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Label
        '
        Me.Counter7Label.Location = New System.Drawing.Point(12, 208)
        Me.Counter7Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter7Label.Text = "Counter 7"
        Me.Counter7Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter7Value
        '
        Me.Counter7Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Value.Location = New System.Drawing.Point(90, 208)
        Me.Counter7Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter7Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit7
        '
        Me.Counter7Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit7.Location = New System.Drawing.Point(150, 208)
        Me.Counter7Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit6
        '
        Me.Counter7Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit6.Location = New System.Drawing.Point(174, 208)
        Me.Counter7Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit5
        '
        Me.Counter7Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit5.Location = New System.Drawing.Point(198, 208)
        Me.Counter7Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit4
        '
        Me.Counter7Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit4.Location = New System.Drawing.Point(222, 208)
        Me.Counter7Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit3
        '
        Me.Counter7Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit3.Location = New System.Drawing.Point(246, 208)
        Me.Counter7Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit2
        '
        Me.Counter7Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit2.Location = New System.Drawing.Point(270, 208)
        Me.Counter7Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit1
        '
        Me.Counter7Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit1.Location = New System.Drawing.Point(294, 208)
        Me.Counter7Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter7Bit0
        '
        Me.Counter7Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter7Bit0.Location = New System.Drawing.Point(318, 208)
        Me.Counter7Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter7Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Label
        '
        Me.Counter8Label.Location = New System.Drawing.Point(12, 232)
        Me.Counter8Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter8Label.Text = "Counter 8"
        Me.Counter8Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter8Value
        '
        Me.Counter8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Value.Location = New System.Drawing.Point(90, 232)
        Me.Counter8Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter8Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit7
        '
        Me.Counter8Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit7.Location = New System.Drawing.Point(150, 232)
        Me.Counter8Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit6
        '
        Me.Counter8Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit6.Location = New System.Drawing.Point(174, 232)
        Me.Counter8Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit5
        '
        Me.Counter8Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit5.Location = New System.Drawing.Point(198, 232)
        Me.Counter8Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit4
        '
        Me.Counter8Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit4.Location = New System.Drawing.Point(222, 232)
        Me.Counter8Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit3
        '
        Me.Counter8Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit3.Location = New System.Drawing.Point(246, 232)
        Me.Counter8Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit2
        '
        Me.Counter8Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit2.Location = New System.Drawing.Point(270, 232)
        Me.Counter8Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit1
        '
        Me.Counter8Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit1.Location = New System.Drawing.Point(294, 232)
        Me.Counter8Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter8Bit0
        '
        Me.Counter8Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter8Bit0.Location = New System.Drawing.Point(318, 232)
        Me.Counter8Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter8Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Label
        '
        Me.Counter9Label.Location = New System.Drawing.Point(12, 256)
        Me.Counter9Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter9Label.Text = "Counter 9"
        Me.Counter9Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter9Value
        '
        Me.Counter9Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Value.Location = New System.Drawing.Point(90, 256)
        Me.Counter9Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter9Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit7
        '
        Me.Counter9Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit7.Location = New System.Drawing.Point(150, 256)
        Me.Counter9Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit6
        '
        Me.Counter9Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit6.Location = New System.Drawing.Point(174, 256)
        Me.Counter9Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit5
        '
        Me.Counter9Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit5.Location = New System.Drawing.Point(198, 256)
        Me.Counter9Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit4
        '
        Me.Counter9Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit4.Location = New System.Drawing.Point(222, 256)
        Me.Counter9Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit3
        '
        Me.Counter9Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit3.Location = New System.Drawing.Point(246, 256)
        Me.Counter9Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit2
        '
        Me.Counter9Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit2.Location = New System.Drawing.Point(270, 256)
        Me.Counter9Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit1
        '
        Me.Counter9Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit1.Location = New System.Drawing.Point(294, 256)
        Me.Counter9Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter9Bit0
        '
        Me.Counter9Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter9Bit0.Location = New System.Drawing.Point(318, 256)
        Me.Counter9Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter9Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Label
        '
        Me.Counter10Label.Location = New System.Drawing.Point(12, 280)
        Me.Counter10Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter10Label.Text = "Counter 10"
        Me.Counter10Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter10Value
        '
        Me.Counter10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Value.Location = New System.Drawing.Point(90, 280)
        Me.Counter10Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter10Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit7
        '
        Me.Counter10Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit7.Location = New System.Drawing.Point(150, 280)
        Me.Counter10Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit6
        '
        Me.Counter10Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit6.Location = New System.Drawing.Point(174, 280)
        Me.Counter10Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit5
        '
        Me.Counter10Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit5.Location = New System.Drawing.Point(198, 280)
        Me.Counter10Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit4
        '
        Me.Counter10Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit4.Location = New System.Drawing.Point(222, 280)
        Me.Counter10Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit3
        '
        Me.Counter10Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit3.Location = New System.Drawing.Point(246, 280)
        Me.Counter10Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit2
        '
        Me.Counter10Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit2.Location = New System.Drawing.Point(270, 280)
        Me.Counter10Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit1
        '
        Me.Counter10Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit1.Location = New System.Drawing.Point(294, 280)
        Me.Counter10Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter10Bit0
        '
        Me.Counter10Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter10Bit0.Location = New System.Drawing.Point(318, 280)
        Me.Counter10Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter10Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Label
        '
        Me.Counter11Label.Location = New System.Drawing.Point(12, 304)
        Me.Counter11Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter11Label.Text = "Counter 11"
        Me.Counter11Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter11Value
        '
        Me.Counter11Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Value.Location = New System.Drawing.Point(90, 304)
        Me.Counter11Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter11Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit7
        '
        Me.Counter11Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit7.Location = New System.Drawing.Point(150, 304)
        Me.Counter11Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit6
        '
        Me.Counter11Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit6.Location = New System.Drawing.Point(174, 304)
        Me.Counter11Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit5
        '
        Me.Counter11Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit5.Location = New System.Drawing.Point(198, 304)
        Me.Counter11Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit4
        '
        Me.Counter11Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit4.Location = New System.Drawing.Point(222, 304)
        Me.Counter11Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit3
        '
        Me.Counter11Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit3.Location = New System.Drawing.Point(246, 304)
        Me.Counter11Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit2
        '
        Me.Counter11Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit2.Location = New System.Drawing.Point(270, 304)
        Me.Counter11Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit1
        '
        Me.Counter11Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit1.Location = New System.Drawing.Point(294, 304)
        Me.Counter11Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter11Bit0
        '
        Me.Counter11Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter11Bit0.Location = New System.Drawing.Point(318, 304)
        Me.Counter11Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter11Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Label
        '
        Me.Counter12Label.Location = New System.Drawing.Point(12, 328)
        Me.Counter12Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter12Label.Text = "Counter 12"
        Me.Counter12Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter12Value
        '
        Me.Counter12Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Value.Location = New System.Drawing.Point(90, 328)
        Me.Counter12Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter12Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit7
        '
        Me.Counter12Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit7.Location = New System.Drawing.Point(150, 328)
        Me.Counter12Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit6
        '
        Me.Counter12Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit6.Location = New System.Drawing.Point(174, 328)
        Me.Counter12Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit5
        '
        Me.Counter12Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit5.Location = New System.Drawing.Point(198, 328)
        Me.Counter12Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit4
        '
        Me.Counter12Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit4.Location = New System.Drawing.Point(222, 328)
        Me.Counter12Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit3
        '
        Me.Counter12Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit3.Location = New System.Drawing.Point(246, 328)
        Me.Counter12Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit2
        '
        Me.Counter12Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit2.Location = New System.Drawing.Point(270, 328)
        Me.Counter12Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit1
        '
        Me.Counter12Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit1.Location = New System.Drawing.Point(294, 328)
        Me.Counter12Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter12Bit0
        '
        Me.Counter12Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter12Bit0.Location = New System.Drawing.Point(318, 328)
        Me.Counter12Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter12Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Label
        '
        Me.Counter13Label.Location = New System.Drawing.Point(12, 352)
        Me.Counter13Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter13Label.Text = "Counter 13"
        Me.Counter13Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter13Value
        '
        Me.Counter13Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Value.Location = New System.Drawing.Point(90, 352)
        Me.Counter13Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter13Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit7
        '
        Me.Counter13Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit7.Location = New System.Drawing.Point(150, 352)
        Me.Counter13Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit6
        '
        Me.Counter13Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit6.Location = New System.Drawing.Point(174, 352)
        Me.Counter13Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit5
        '
        Me.Counter13Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit5.Location = New System.Drawing.Point(198, 352)
        Me.Counter13Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit4
        '
        Me.Counter13Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit4.Location = New System.Drawing.Point(222, 352)
        Me.Counter13Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit3
        '
        Me.Counter13Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit3.Location = New System.Drawing.Point(246, 352)
        Me.Counter13Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit2
        '
        Me.Counter13Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit2.Location = New System.Drawing.Point(270, 352)
        Me.Counter13Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit1
        '
        Me.Counter13Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit1.Location = New System.Drawing.Point(294, 352)
        Me.Counter13Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter13Bit0
        '
        Me.Counter13Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter13Bit0.Location = New System.Drawing.Point(318, 352)
        Me.Counter13Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter13Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Label
        '
        Me.Counter14Label.Location = New System.Drawing.Point(12, 376)
        Me.Counter14Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter14Label.Text = "Counter 14"
        Me.Counter14Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter14Value
        '
        Me.Counter14Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Value.Location = New System.Drawing.Point(90, 376)
        Me.Counter14Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter14Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit7
        '
        Me.Counter14Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit7.Location = New System.Drawing.Point(150, 376)
        Me.Counter14Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit6
        '
        Me.Counter14Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit6.Location = New System.Drawing.Point(174, 376)
        Me.Counter14Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit5
        '
        Me.Counter14Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit5.Location = New System.Drawing.Point(198, 376)
        Me.Counter14Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit4
        '
        Me.Counter14Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit4.Location = New System.Drawing.Point(222, 376)
        Me.Counter14Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit3
        '
        Me.Counter14Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit3.Location = New System.Drawing.Point(246, 376)
        Me.Counter14Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit2
        '
        Me.Counter14Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit2.Location = New System.Drawing.Point(270, 376)
        Me.Counter14Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit1
        '
        Me.Counter14Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit1.Location = New System.Drawing.Point(294, 376)
        Me.Counter14Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter14Bit0
        '
        Me.Counter14Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter14Bit0.Location = New System.Drawing.Point(318, 376)
        Me.Counter14Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter14Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Label
        '
        Me.Counter15Label.Location = New System.Drawing.Point(12, 400)
        Me.Counter15Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter15Label.Text = "Counter 15"
        Me.Counter15Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter15Value
        '
        Me.Counter15Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Value.Location = New System.Drawing.Point(90, 400)
        Me.Counter15Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter15Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit7
        '
        Me.Counter15Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit7.Location = New System.Drawing.Point(150, 400)
        Me.Counter15Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit6
        '
        Me.Counter15Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit6.Location = New System.Drawing.Point(174, 400)
        Me.Counter15Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit5
        '
        Me.Counter15Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit5.Location = New System.Drawing.Point(198, 400)
        Me.Counter15Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit4
        '
        Me.Counter15Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit4.Location = New System.Drawing.Point(222, 400)
        Me.Counter15Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit3
        '
        Me.Counter15Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit3.Location = New System.Drawing.Point(246, 400)
        Me.Counter15Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit2
        '
        Me.Counter15Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit2.Location = New System.Drawing.Point(270, 400)
        Me.Counter15Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit1
        '
        Me.Counter15Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit1.Location = New System.Drawing.Point(294, 400)
        Me.Counter15Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter15Bit0
        '
        Me.Counter15Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter15Bit0.Location = New System.Drawing.Point(318, 400)
        Me.Counter15Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter15Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Label
        '
        Me.Counter16Label.Location = New System.Drawing.Point(12, 424)
        Me.Counter16Label.Size = New System.Drawing.Size(72, 20)
        Me.Counter16Label.Text = "Counter 16"
        Me.Counter16Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Counter16Value
        '
        Me.Counter16Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Value.Location = New System.Drawing.Point(90, 424)
        Me.Counter16Value.Size = New System.Drawing.Size(50, 20)
        Me.Counter16Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit7
        '
        Me.Counter16Bit7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit7.Location = New System.Drawing.Point(150, 424)
        Me.Counter16Bit7.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit6
        '
        Me.Counter16Bit6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit6.Location = New System.Drawing.Point(174, 424)
        Me.Counter16Bit6.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit5
        '
        Me.Counter16Bit5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit5.Location = New System.Drawing.Point(198, 424)
        Me.Counter16Bit5.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit4
        '
        Me.Counter16Bit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit4.Location = New System.Drawing.Point(222, 424)
        Me.Counter16Bit4.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit3
        '
        Me.Counter16Bit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit3.Location = New System.Drawing.Point(246, 424)
        Me.Counter16Bit3.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit2
        '
        Me.Counter16Bit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit2.Location = New System.Drawing.Point(270, 424)
        Me.Counter16Bit2.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit1
        '
        Me.Counter16Bit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit1.Location = New System.Drawing.Point(294, 424)
        Me.Counter16Bit1.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter16Bit0
        '
        Me.Counter16Bit0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter16Bit0.Location = New System.Drawing.Point(318, 424)
        Me.Counter16Bit0.Size = New System.Drawing.Size(20, 20)
        Me.Counter16Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmoverview
        '
        Me.ClientSize = New System.Drawing.Size(350, 456)
        Me.Controls.Add(Me.TriggerEvent)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.lblBits)
        Me.Controls.Add(Me.Counter1Label)
        Me.Controls.Add(Me.Counter1Value)
        Me.Controls.Add(Me.Counter1Bit7)
        Me.Controls.Add(Me.Counter1Bit6)
        Me.Controls.Add(Me.Counter1Bit5)
        Me.Controls.Add(Me.Counter1Bit4)
        Me.Controls.Add(Me.Counter1Bit3)
        Me.Controls.Add(Me.Counter1Bit2)
        Me.Controls.Add(Me.Counter1Bit1)
        Me.Controls.Add(Me.Counter1Bit0)
        Me.Controls.Add(Me.Counter2Label)
        Me.Controls.Add(Me.Counter2Value)
        Me.Controls.Add(Me.Counter2Bit7)
        Me.Controls.Add(Me.Counter2Bit6)
        Me.Controls.Add(Me.Counter2Bit5)
        Me.Controls.Add(Me.Counter2Bit4)
        Me.Controls.Add(Me.Counter2Bit3)
        Me.Controls.Add(Me.Counter2Bit2)
        Me.Controls.Add(Me.Counter2Bit1)
        Me.Controls.Add(Me.Counter2Bit0)
        Me.Controls.Add(Me.Counter3Label)
        Me.Controls.Add(Me.Counter3Value)
        Me.Controls.Add(Me.Counter3Bit7)
        Me.Controls.Add(Me.Counter3Bit6)
        Me.Controls.Add(Me.Counter3Bit5)
        Me.Controls.Add(Me.Counter3Bit4)
        Me.Controls.Add(Me.Counter3Bit3)
        Me.Controls.Add(Me.Counter3Bit2)
        Me.Controls.Add(Me.Counter3Bit1)
        Me.Controls.Add(Me.Counter3Bit0)
        Me.Controls.Add(Me.Counter4Label)
        Me.Controls.Add(Me.Counter4Value)
        Me.Controls.Add(Me.Counter4Bit7)
        Me.Controls.Add(Me.Counter4Bit6)
        Me.Controls.Add(Me.Counter4Bit5)
        Me.Controls.Add(Me.Counter4Bit4)
        Me.Controls.Add(Me.Counter4Bit3)
        Me.Controls.Add(Me.Counter4Bit2)
        Me.Controls.Add(Me.Counter4Bit1)
        Me.Controls.Add(Me.Counter4Bit0)
        Me.Controls.Add(Me.Counter5Label)
        Me.Controls.Add(Me.Counter5Value)
        Me.Controls.Add(Me.Counter5Bit7)
        Me.Controls.Add(Me.Counter5Bit6)
        Me.Controls.Add(Me.Counter5Bit5)
        Me.Controls.Add(Me.Counter5Bit4)
        Me.Controls.Add(Me.Counter5Bit3)
        Me.Controls.Add(Me.Counter5Bit2)
        Me.Controls.Add(Me.Counter5Bit1)
        Me.Controls.Add(Me.Counter5Bit0)
        Me.Controls.Add(Me.Counter6Label)
        Me.Controls.Add(Me.Counter6Value)
        Me.Controls.Add(Me.Counter6Bit7)
        Me.Controls.Add(Me.Counter6Bit6)
        Me.Controls.Add(Me.Counter6Bit5)
        Me.Controls.Add(Me.Counter6Bit4)
        Me.Controls.Add(Me.Counter6Bit3)
        Me.Controls.Add(Me.Counter6Bit2)
        Me.Controls.Add(Me.Counter6Bit1)
        Me.Controls.Add(Me.Counter6Bit0)
        Me.Controls.Add(Me.Counter7Label)
        Me.Controls.Add(Me.Counter7Value)
        Me.Controls.Add(Me.Counter7Bit7)
        Me.Controls.Add(Me.Counter7Bit6)
        Me.Controls.Add(Me.Counter7Bit5)
        Me.Controls.Add(Me.Counter7Bit4)
        Me.Controls.Add(Me.Counter7Bit3)
        Me.Controls.Add(Me.Counter7Bit2)
        Me.Controls.Add(Me.Counter7Bit1)
        Me.Controls.Add(Me.Counter7Bit0)
        Me.Controls.Add(Me.Counter8Label)
        Me.Controls.Add(Me.Counter8Value)
        Me.Controls.Add(Me.Counter8Bit7)
        Me.Controls.Add(Me.Counter8Bit6)
        Me.Controls.Add(Me.Counter8Bit5)
        Me.Controls.Add(Me.Counter8Bit4)
        Me.Controls.Add(Me.Counter8Bit3)
        Me.Controls.Add(Me.Counter8Bit2)
        Me.Controls.Add(Me.Counter8Bit1)
        Me.Controls.Add(Me.Counter8Bit0)
        Me.Controls.Add(Me.Counter9Label)
        Me.Controls.Add(Me.Counter9Value)
        Me.Controls.Add(Me.Counter9Bit7)
        Me.Controls.Add(Me.Counter9Bit6)
        Me.Controls.Add(Me.Counter9Bit5)
        Me.Controls.Add(Me.Counter9Bit4)
        Me.Controls.Add(Me.Counter9Bit3)
        Me.Controls.Add(Me.Counter9Bit2)
        Me.Controls.Add(Me.Counter9Bit1)
        Me.Controls.Add(Me.Counter9Bit0)
        Me.Controls.Add(Me.Counter10Label)
        Me.Controls.Add(Me.Counter10Value)
        Me.Controls.Add(Me.Counter10Bit7)
        Me.Controls.Add(Me.Counter10Bit6)
        Me.Controls.Add(Me.Counter10Bit5)
        Me.Controls.Add(Me.Counter10Bit4)
        Me.Controls.Add(Me.Counter10Bit3)
        Me.Controls.Add(Me.Counter10Bit2)
        Me.Controls.Add(Me.Counter10Bit1)
        Me.Controls.Add(Me.Counter10Bit0)
        Me.Controls.Add(Me.Counter11Label)
        Me.Controls.Add(Me.Counter11Value)
        Me.Controls.Add(Me.Counter11Bit7)
        Me.Controls.Add(Me.Counter11Bit6)
        Me.Controls.Add(Me.Counter11Bit5)
        Me.Controls.Add(Me.Counter11Bit4)
        Me.Controls.Add(Me.Counter11Bit3)
        Me.Controls.Add(Me.Counter11Bit2)
        Me.Controls.Add(Me.Counter11Bit1)
        Me.Controls.Add(Me.Counter11Bit0)
        Me.Controls.Add(Me.Counter12Label)
        Me.Controls.Add(Me.Counter12Value)
        Me.Controls.Add(Me.Counter12Bit7)
        Me.Controls.Add(Me.Counter12Bit6)
        Me.Controls.Add(Me.Counter12Bit5)
        Me.Controls.Add(Me.Counter12Bit4)
        Me.Controls.Add(Me.Counter12Bit3)
        Me.Controls.Add(Me.Counter12Bit2)
        Me.Controls.Add(Me.Counter12Bit1)
        Me.Controls.Add(Me.Counter12Bit0)
        Me.Controls.Add(Me.Counter13Label)
        Me.Controls.Add(Me.Counter13Value)
        Me.Controls.Add(Me.Counter13Bit7)
        Me.Controls.Add(Me.Counter13Bit6)
        Me.Controls.Add(Me.Counter13Bit5)
        Me.Controls.Add(Me.Counter13Bit4)
        Me.Controls.Add(Me.Counter13Bit3)
        Me.Controls.Add(Me.Counter13Bit2)
        Me.Controls.Add(Me.Counter13Bit1)
        Me.Controls.Add(Me.Counter13Bit0)
        Me.Controls.Add(Me.Counter14Label)
        Me.Controls.Add(Me.Counter14Value)
        Me.Controls.Add(Me.Counter14Bit7)
        Me.Controls.Add(Me.Counter14Bit6)
        Me.Controls.Add(Me.Counter14Bit5)
        Me.Controls.Add(Me.Counter14Bit4)
        Me.Controls.Add(Me.Counter14Bit3)
        Me.Controls.Add(Me.Counter14Bit2)
        Me.Controls.Add(Me.Counter14Bit1)
        Me.Controls.Add(Me.Counter14Bit0)
        Me.Controls.Add(Me.Counter15Label)
        Me.Controls.Add(Me.Counter15Value)
        Me.Controls.Add(Me.Counter15Bit7)
        Me.Controls.Add(Me.Counter15Bit6)
        Me.Controls.Add(Me.Counter15Bit5)
        Me.Controls.Add(Me.Counter15Bit4)
        Me.Controls.Add(Me.Counter15Bit3)
        Me.Controls.Add(Me.Counter15Bit2)
        Me.Controls.Add(Me.Counter15Bit1)
        Me.Controls.Add(Me.Counter15Bit0)
        Me.Controls.Add(Me.Counter16Label)
        Me.Controls.Add(Me.Counter16Value)
        Me.Controls.Add(Me.Counter16Bit7)
        Me.Controls.Add(Me.Counter16Bit6)
        Me.Controls.Add(Me.Counter16Bit5)
        Me.Controls.Add(Me.Counter16Bit4)
        Me.Controls.Add(Me.Counter16Bit3)
        Me.Controls.Add(Me.Counter16Bit2)
        Me.Controls.Add(Me.Counter16Bit1)
        Me.Controls.Add(Me.Counter16Bit0)
        Me.Name = "frmoverview"
        Me.Text = "Fusion Master Control Panel"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblBits As System.Windows.Forms.Label
    Friend WithEvents Counter1Label As System.Windows.Forms.Label
    Friend WithEvents Counter1Value As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter1Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter2Label As System.Windows.Forms.Label
    Friend WithEvents Counter2Value As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter2Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter3Label As System.Windows.Forms.Label
    Friend WithEvents Counter3Value As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter3Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter4Label As System.Windows.Forms.Label
    Friend WithEvents Counter4Value As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter4Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter5Label As System.Windows.Forms.Label
    Friend WithEvents Counter5Value As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter5Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter6Label As System.Windows.Forms.Label
    Friend WithEvents Counter6Value As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter6Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter7Label As System.Windows.Forms.Label
    Friend WithEvents Counter7Value As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter7Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter8Label As System.Windows.Forms.Label
    Friend WithEvents Counter8Value As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter8Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter9Label As System.Windows.Forms.Label
    Friend WithEvents Counter9Value As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter9Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter10Label As System.Windows.Forms.Label
    Friend WithEvents Counter10Value As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter10Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter11Label As System.Windows.Forms.Label
    Friend WithEvents Counter11Value As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter11Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter12Label As System.Windows.Forms.Label
    Friend WithEvents Counter12Value As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter12Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter13Label As System.Windows.Forms.Label
    Friend WithEvents Counter13Value As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter13Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter14Label As System.Windows.Forms.Label
    Friend WithEvents Counter14Value As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter14Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter15Label As System.Windows.Forms.Label
    Friend WithEvents Counter15Value As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter15Bit0 As System.Windows.Forms.Label
    Friend WithEvents Counter16Label As System.Windows.Forms.Label
    Friend WithEvents Counter16Value As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit7 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit6 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit5 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit4 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit3 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit2 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit1 As System.Windows.Forms.Label
    Friend WithEvents Counter16Bit0 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
