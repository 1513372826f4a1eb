' Lets the user view and edit one evaluator's settings on an NCD device and watch its live bits.
' Load fills every event box from the event list that matches the firmware version, then reads the
' on/off byte, the interpretation byte and the event and match settings from device memory, and
' only then clears FormLoading. After that, any change in an event box or match value writes the
' whole set back through WriteDrops and reads it again through ReloadLimits, so the boxes show
' what the device holds. The on/off and interpretation controls write their single byte directly.
' While the form is open, Timer1 polls the device and lights one row of labels for each set bit.
Imports System.IO.Ports
Imports NCD
Imports System.Runtime.InteropServices.Marshal
Imports ConfigurationUtility.NCDLib
Imports ConfigurationUtility.NCDLib.ReactorV2
Imports ConfigurationUtility.NCDLib.Math

Partial Public Class frmSetupEvaluationParametersDigitalTLEE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Device link used by every read, write and poll here; it and Evaluator must be set before the
    ''' form loads, because Load already reads through both.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Zero-based evaluator number (shown to the user plus one).
    ''' </summary>
    Public Evaluator As Int32
    ''' <summary>
    ''' Declared without a type, so it holds an Object. Starts True so that the SelectedIndexChanged
    ''' and ValueChanged handlers, which fire while Load and ReloadLimits set the boxes, do not
    ''' write those values back to the device.
    ''' </summary>
    Public FormLoading = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmSetupEvaluationParametersDigitalTLEE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = Text & ": Evaluator " & (Evaluator + 1).ToString
        ' Items must be in place before the reads below, because setting SelectedIndex beyond the
        ' item count throws.
        AddBitEventstoDropMenus()
        ' Same reason for the interpretation list: ReadInterpretationMethod selects by index into
        ' these items.
        InterpretationMethod.Items.AddRange(InterpreterList())
        ReadEvalOnOff(Evaluator)
        ReadInterpretationMethod(Evaluator)
        ReadDrops(Evaluator)
        ' Cleared only after all reads, so from here on user edits reach the device.
        FormLoading = False
        ' The live bits are read while the form is open.
        Timer1.Enabled = True

    End Sub

    Private Sub frmSetupEvaluationParametersDigitalTLEE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stops polling so that no tick queries the device once the form is closing.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The on/off byte of evaluator Index: 1 on, 0 off (ReadEvalOnOff reads any nonzero as on).
    ''' </summary>
    Public Sub TurnEvalOn(ByVal Index As Int32)
        ' Each evaluator owns a 32-byte stride of extended memory starting at 296, and the on/off
        ' byte is its first; evaluator 2 uses byte 296 + 64 = 360.
        StoreExtendedEEPROMonCPU(NCDComponent1, 296 + (32 * Index), New Byte() {1})
    End Sub

    Public Sub TurnEvalOff(ByVal Index As Int32)
        StoreExtendedEEPROMonCPU(NCDComponent1, 296 + (32 * Index), New Byte() {0})
    End Sub

    ''' <summary>
    ''' The inverse of ReadDrops: the events in extended memory at 315 + 32 * Index, the match
    ''' values with their events in block 2616 + Index and the second bit group in block 2632 +
    ''' Index. A box with no selection is stored as 0.
    ''' </summary>
    Public Sub WriteDrops(ByVal Index As Int32)

        ' Position n here becomes byte n of the stored buffer, so this order must match the order
        ' in which ReadDrops assigns Buffer(0) to Buffer(11).
        Dim Drops() As ComboBox = {GEA1, GEA2, GEA3, GEA4, EventBG1_ON_B0, EventBG1_ON_B1, EventBG1_ON_B2, EventBG1_ON_B3, EventBG1_ON_B4, EventBG1_ON_B5, EventBG1_ON_B6, EventBG1_ON_B7}
        Dim Buffer(11) As Byte

        For LoopCount As Int32 = 0 To 11
            Buffer(LoopCount) = Safe.Limit_8BIT(Drops(LoopCount).SelectedIndex)
        Next
        ' The 12 bytes land at offsets 19 to 30 of the evaluator's stride; for evaluator 2 that is
        ' bytes 379 to 390.
        StoreExtendedEEPROMonCPU(NCDComponent1, 315 + (32 * Index), Buffer)

        ' The 16 values alternate match value and event for the four GEB pairs, then hold the
        ' eight OFF events of bit group 1, the same order in which ReadDrops unpacks Arry(0) to
        ' Arry(15).
        Fusion.SaveTLEEBlock(NCDComponent1, 2616 + Index, New Integer() {MatchValue1.Value, GEB1.SelectedIndex, MatchValue2.Value, GEB2.SelectedIndex, MatchValue3.Value, GEB3.SelectedIndex, MatchValue4.Value, GEB4.SelectedIndex, _
            EventBG1_OFF_B0.SelectedIndex, EventBG1_OFF_B1.SelectedIndex, EventBG1_OFF_B2.SelectedIndex, EventBG1_OFF_B3.SelectedIndex, EventBG1_OFF_B4.SelectedIndex, EventBG1_OFF_B5.SelectedIndex, EventBG1_OFF_B6.SelectedIndex, EventBG1_OFF_B7.SelectedIndex})

        ' Eight ON events then eight OFF events of bit group 2, in the order ReadDrops reads them
        ' back from this block.
        Fusion.SaveTLEEBlock(NCDComponent1, 2632 + Index, New Integer() {EventBG2_ON_B0.SelectedIndex, EventBG2_ON_B1.SelectedIndex, EventBG2_ON_B2.SelectedIndex, EventBG2_ON_B3.SelectedIndex, EventBG2_ON_B4.SelectedIndex, EventBG2_ON_B5.SelectedIndex, EventBG2_ON_B6.SelectedIndex, EventBG2_ON_B7.SelectedIndex, _
            EventBG2_OFF_B0.SelectedIndex, EventBG2_OFF_B1.SelectedIndex, EventBG2_OFF_B2.SelectedIndex, EventBG2_OFF_B3.SelectedIndex, EventBG2_OFF_B4.SelectedIndex, EventBG2_OFF_B5.SelectedIndex, EventBG2_OFF_B6.SelectedIndex, EventBG2_OFF_B7.SelectedIndex})

    End Sub

    ''' <summary>
    ''' Reads the stored settings back into the boxes; FormLoading keeps DropChange from writing
    ''' them again.
    ''' </summary>
    Public Sub ReloadLimits()
        FormLoading = True
        ReadDrops(Evaluator)
        FormLoading = False
    End Sub


    ''' <summary>
    ''' Fills every event box and match value of evaluator Index from three device areas. When a
    ''' read returns Nothing, the boxes it would fill keep their current values; any event byte
    ''' above the list size is shown as entry 0.
    ''' </summary>
    Public Sub ReadDrops(ByVal Index As Int32)

        Dim Arry As Array

        Dim MasterEventListSize As Int32
        Dim Buffer() As Byte

        Dim Addy2 As Int32

        Addy2 = 315 + (32 * Index)

        ' Reads 16 bytes, but only the first 12 are used; they are the bytes WriteDrops stores at
        ' 315 + 32 * Index.
        Buffer = ReadExtendedEEPROMonCPU(NCDComponent1, Addy2, 16)

        If Not Buffer Is Nothing Then

            ' Same firmware split as AddBitEventstoDropMenus (below 3, below 5, otherwise), so the
            ' limit fits the number of items the boxes actually hold.
            If frmBASE.FirmwareVersionSmall < 3 Then
                MasterEventListSize = MasterEventList_4_0_0.EventListSize_All
            ElseIf frmBASE.FirmwareVersionSmall < 5 Then
                MasterEventListSize = MasterEventList_4_0_3.EventListSize_All
            Else
                MasterEventListSize = MasterEventList_4_0_5.EventListSize_All
            End If


            For LoopCount As Int32 = 0 To 11
                ' Boxes hold entries 0 to MasterEventListSize, so any byte above it would make
                ' SelectedIndex throw and falls back to entry 0. With a size of 100, a stored 101
                ' shows as entry 0 while 100 is kept.
                If Buffer(LoopCount) > MasterEventListSize Then Buffer(LoopCount) = 0
            Next

            GEA1.SelectedIndex = Buffer(0)
            GEA2.SelectedIndex = Buffer(1)
            GEA3.SelectedIndex = Buffer(2)
            GEA4.SelectedIndex = Buffer(3)

            EventBG1_ON_B0.SelectedIndex = Buffer(4)
            EventBG1_ON_B1.SelectedIndex = Buffer(5)
            EventBG1_ON_B2.SelectedIndex = Buffer(6)
            EventBG1_ON_B3.SelectedIndex = Buffer(7)
            EventBG1_ON_B4.SelectedIndex = Buffer(8)
            EventBG1_ON_B5.SelectedIndex = Buffer(9)
            EventBG1_ON_B6.SelectedIndex = Buffer(10)
            EventBG1_ON_B7.SelectedIndex = Buffer(11)

        End If

        Addy2 = 2616 + Index
        ' Requests block 2616 + Index by sending 0 and 3 followed by the block number split by
        ' GetLSB and GetMSB, then reads 17 bytes back; the first 16 map to the boxes.
        WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, GetLSB(Addy2), GetMSB(Addy2)})
        Arry = ReadBytesAPI(NCDComponent1, True, 17)

        If Not Arry Is Nothing Then

            ' When byte 15 is 255 and byte 16 is 240, no box is changed for this block.
            If Not (Arry(16) = 240 AndAlso Arry(15) = 255) Then

                If frmBASE.FirmwareVersionSmall < 3 Then
                    MasterEventListSize = MasterEventList_4_0_0.EventListSize_All
                ElseIf frmBASE.FirmwareVersionSmall < 5 Then
                    MasterEventListSize = MasterEventList_4_0_3.EventListSize_All
                Else
                    MasterEventListSize = MasterEventList_4_0_5.EventListSize_All
                End If

                ' The GEB bytes (1, 3, 5, 7) and the OFF event bytes (8-15) are range-checked here.
                ' Even bytes 0-6 go to the match-value boxes.
                For LoopCount As Int32 = 1 To 15
                    ' The loop starts at 1, and position 6 fails both tests, so match values keep
                    ' their raw byte; position 7 passes the odd test and is range-checked.
                    If (LoopCount >= 8 OrElse LoopCount Mod 2 = 1) AndAlso Arry(LoopCount) > MasterEventListSize Then Arry(LoopCount) = 0
                Next

                ' Match values take the byte as it is, from 0 to 255.
                MatchValue1.Value = Arry(0)
                GEB1.SelectedIndex = Arry(1)
                MatchValue2.Value = Arry(2)
                GEB2.SelectedIndex = Arry(3)
                MatchValue3.Value = Arry(4)
                GEB3.SelectedIndex = Arry(5)
                MatchValue4.Value = Arry(6)
                GEB4.SelectedIndex = Arry(7)

                EventBG1_OFF_B0.SelectedIndex = Arry(8)
                EventBG1_OFF_B1.SelectedIndex = Arry(9)
                EventBG1_OFF_B2.SelectedIndex = Arry(10)
                EventBG1_OFF_B3.SelectedIndex = Arry(11)

                EventBG1_OFF_B4.SelectedIndex = Arry(12)
                EventBG1_OFF_B5.SelectedIndex = Arry(13)
                EventBG1_OFF_B6.SelectedIndex = Arry(14)
                EventBG1_OFF_B7.SelectedIndex = Arry(15)

            End If

        End If

        Addy2 = 2632 + Index
        WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, GetLSB(Addy2), GetMSB(Addy2)})
        ' Same request and 17-byte reply as above, here for block 2632 + Index.
        Arry = ReadBytesAPI(NCDComponent1, True, 17)

        If Not Arry Is Nothing Then

            If Not (Arry(16) = 240 AndAlso Arry(15) = 255) Then

                If frmBASE.FirmwareVersionSmall < 3 Then
                    MasterEventListSize = MasterEventList_4_0_0.EventListSize_All
                ElseIf frmBASE.FirmwareVersionSmall < 5 Then
                    MasterEventListSize = MasterEventList_4_0_3.EventListSize_All
                Else
                    MasterEventListSize = MasterEventList_4_0_5.EventListSize_All
                End If

                ' Every one of the 16 positions in this block is an event, so all of them are
                ' range-checked.
                For LoopCount As Int32 = 0 To 15
                    If Arry(LoopCount) > MasterEventListSize Then Arry(LoopCount) = 0
                Next

                EventBG2_ON_B0.SelectedIndex = Arry(0)
                EventBG2_ON_B1.SelectedIndex = Arry(1)
                EventBG2_ON_B2.SelectedIndex = Arry(2)
                EventBG2_ON_B3.SelectedIndex = Arry(3)
                EventBG2_ON_B4.SelectedIndex = Arry(4)
                EventBG2_ON_B5.SelectedIndex = Arry(5)
                EventBG2_ON_B6.SelectedIndex = Arry(6)
                EventBG2_ON_B7.SelectedIndex = Arry(7)

                EventBG2_OFF_B0.SelectedIndex = Arry(8)
                EventBG2_OFF_B1.SelectedIndex = Arry(9)
                EventBG2_OFF_B2.SelectedIndex = Arry(10)
                EventBG2_OFF_B3.SelectedIndex = Arry(11)

                EventBG2_OFF_B4.SelectedIndex = Arry(12)
                EventBG2_OFF_B5.SelectedIndex = Arry(13)
                EventBG2_OFF_B6.SelectedIndex = Arry(14)
                EventBG2_OFF_B7.SelectedIndex = Arry(15)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Selects the stored interpretation byte, the second byte of the evaluator's stride at 297 +
    ''' 32 * Index, as the index into the InterpreterList items added during Load. A Nothing result
    ''' leaves the selection unchanged.
    ''' </summary>
    Public Sub ReadInterpretationMethod(ByVal Index As Int32)


        Dim Addy2 As Int32
        Dim Buffer() As Byte

        Addy2 = 297 + (32 * Index)

        Buffer = ReadExtendedEEPROMonCPU(NCDComponent1, Addy2, 1)

        If Not Buffer Is Nothing Then

            InterpretationMethod.SelectedIndex = Buffer(0)

        End If

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim Arry As Byte()
        Dim Msb As Int32
        Dim Lsb As Int32
        Dim Byte2 As Int32
        Dim L As Int32

        ' Sends 233, 100 and the one-based evaluator number, while memory addresses in this form
        ' use the zero-based value; evaluator 0 is sent as 1.
        WriteBytesAPI(NCDComponent1, True, New Byte() {233, 100, CByte(Evaluator + 1)})
        ' Only the second of the two reply bytes is displayed; a Nothing reply leaves every label
        ' as it was.
        Arry = ReadBytesAPI(NCDComponent1, True, 2)

        If Not Arry Is Nothing Then

            L = 0

            Lsb = Arry(0)
            Msb = Arry(1)
            Byte2 = Msb

            ' The byte is shown in decimal here and bit by bit below.
            TextBox1.Text = Byte2.ToString


            ' Each bit, from 128 down to 1, drives its own B?L box and two labels: a set bit gives
            ' "1" with all three yellow, and a clear bit gives "0" with a white box and
            ' transparent labels. A value of 5 lights B2L, B0L and their labels and clears the
            ' other six.
            If (Byte2 And 128) = 128 Then
                B7L.Text = "1"
                B7L.BackColor = Color.Yellow
                Label19.BackColor = Color.Yellow
                Label40.BackColor = Color.Yellow
            Else
                B7L.Text = "0"
                B7L.BackColor = Color.White
                Label19.BackColor = Color.Transparent
                Label40.BackColor = Color.Transparent
            End If

            If (Byte2 And 64) = 64 Then
                B6L.Text = "1"
                B6L.BackColor = Color.Yellow
                Label20.BackColor = Color.Yellow
                Label38.BackColor = Color.Yellow
            Else
                B6L.Text = "0"
                B6L.BackColor = Color.White
                Label20.BackColor = Color.Transparent
                Label38.BackColor = Color.Transparent
            End If


            If (Byte2 And 32) = 32 Then
                B5L.Text = "1"
                B5L.BackColor = Color.Yellow
                Label21.BackColor = Color.Yellow
                Label36.BackColor = Color.Yellow
            Else
                B5L.Text = "0"
                B5L.BackColor = Color.White
                Label21.BackColor = Color.Transparent
                Label36.BackColor = Color.Transparent
            End If


            If (Byte2 And 16) = 16 Then
                B4L.Text = "1"
                B4L.BackColor = Color.Yellow
                Label22.BackColor = Color.Yellow
                Label34.BackColor = Color.Yellow
            Else
                B4L.Text = "0"
                B4L.BackColor = Color.White
                Label22.BackColor = Color.Transparent
                Label34.BackColor = Color.Transparent
            End If

            If (Byte2 And 8) = 8 Then
                B3L.Text = "1"
                B3L.BackColor = Color.Yellow
                Label23.BackColor = Color.Yellow
                Label33.BackColor = Color.Yellow
            Else
                B3L.Text = "0"
                B3L.BackColor = Color.White
                Label23.BackColor = Color.Transparent
                Label33.BackColor = Color.Transparent
            End If

            If (Byte2 And 4) = 4 Then
                B2L.Text = "1"
                B2L.BackColor = Color.Yellow
                Label24.BackColor = Color.Yellow
                Label32.BackColor = Color.Yellow
            Else
                B2L.Text = "0"
                B2L.BackColor = Color.White
                Label24.BackColor = Color.Transparent
                Label32.BackColor = Color.Transparent
            End If

            If (Byte2 And 2) = 2 Then
                B1L.Text = "1"
                B1L.BackColor = Color.Yellow
                Label25.BackColor = Color.Yellow
                Label31.BackColor = Color.Yellow
            Else
                B1L.Text = "0"
                B1L.BackColor = Color.White
                Label25.BackColor = Color.Transparent
                Label31.BackColor = Color.Transparent
            End If

            If (Byte2 And 1) = 1 Then
                B0L.Text = "1"
                B0L.BackColor = Color.Yellow
                Label26.BackColor = Color.Yellow
                Label30.BackColor = Color.Yellow
            Else
                B0L.Text = "0"
                B0L.BackColor = Color.White
                Label26.BackColor = Color.Transparent
                Label30.BackColor = Color.Transparent
            End If

        End If


    End Sub

    Public Sub AddEventsToAllDropMenus()


    End Sub

    ''' <summary>
    ''' Fills all 40 event boxes with the same list, picked by firmware version exactly as ReadDrops
    ''' picks its limit. Items are appended, so it belongs before any selection is read.
    ''' </summary>
    Public Sub AddBitEventstoDropMenus()

        ' The 1001-element array is replaced by whichever list the firmware branch assigns.
        Dim List(1000) As String
        Dim ListSize As Int32
        Dim LoopCount As Int32

        If frmBASE.FirmwareVersionSmall < 3 Then
            List = MasterEventList_4_0_0.EventList
            ListSize = MasterEventList_4_0_0.EventListSize_All
        ElseIf frmBASE.FirmwareVersionSmall < 5 Then
            List = MasterEventList_4_0_3.EventList
            ListSize = MasterEventList_4_0_3.EventListSize_All
        Else
            List = MasterEventList_4_0_5.EventList
            ListSize = MasterEventList_4_0_5.EventListSize_All
        End If

        ' The bound is inclusive, so ListSize + 1 entries are added with indices 0 to ListSize,
        ' which is why ReadDrops keeps values equal to the size.
        For LoopCount = 0 To ListSize

            GEA1.Items.Add(List(LoopCount))
            GEA2.Items.Add(List(LoopCount))
            GEA3.Items.Add(List(LoopCount))
            GEA4.Items.Add(List(LoopCount))

            GEB1.Items.Add(List(LoopCount))
            GEB2.Items.Add(List(LoopCount))
            GEB3.Items.Add(List(LoopCount))
            GEB4.Items.Add(List(LoopCount))

            EventBG1_ON_B0.Items.Add(List(LoopCount))
            EventBG1_ON_B1.Items.Add(List(LoopCount))
            EventBG1_ON_B2.Items.Add(List(LoopCount))
            EventBG1_ON_B3.Items.Add(List(LoopCount))
            EventBG1_ON_B4.Items.Add(List(LoopCount))
            EventBG1_ON_B5.Items.Add(List(LoopCount))
            EventBG1_ON_B6.Items.Add(List(LoopCount))
            EventBG1_ON_B7.Items.Add(List(LoopCount))
            EventBG1_OFF_B0.Items.Add(List(LoopCount))
            EventBG1_OFF_B1.Items.Add(List(LoopCount))
            EventBG1_OFF_B2.Items.Add(List(LoopCount))
            EventBG1_OFF_B3.Items.Add(List(LoopCount))
            EventBG1_OFF_B4.Items.Add(List(LoopCount))
            EventBG1_OFF_B5.Items.Add(List(LoopCount))
            EventBG1_OFF_B6.Items.Add(List(LoopCount))
            EventBG1_OFF_B7.Items.Add(List(LoopCount))

            EventBG2_ON_B0.Items.Add(List(LoopCount))
            EventBG2_ON_B1.Items.Add(List(LoopCount))
            EventBG2_ON_B2.Items.Add(List(LoopCount))
            EventBG2_ON_B3.Items.Add(List(LoopCount))
            EventBG2_ON_B4.Items.Add(List(LoopCount))
            EventBG2_ON_B5.Items.Add(List(LoopCount))
            EventBG2_ON_B6.Items.Add(List(LoopCount))
            EventBG2_ON_B7.Items.Add(List(LoopCount))
            EventBG2_OFF_B0.Items.Add(List(LoopCount))
            EventBG2_OFF_B1.Items.Add(List(LoopCount))
            EventBG2_OFF_B2.Items.Add(List(LoopCount))
            EventBG2_OFF_B3.Items.Add(List(LoopCount))
            EventBG2_OFF_B4.Items.Add(List(LoopCount))
            EventBG2_OFF_B5.Items.Add(List(LoopCount))
            EventBG2_OFF_B6.Items.Add(List(LoopCount))
            EventBG2_OFF_B7.Items.Add(List(LoopCount))

        Next

    End Sub

    Private Sub InterpretationMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterpretationMethod.SelectedIndexChanged

        ' Writes only the interpretation byte, and only once loading is over, so the selection
        ' made by ReadInterpretationMethod during Load is not written back.
        If FormLoading = False Then StoreExtendedEEPROMonCPU(NCDComponent1, 297 + (Evaluator * 32), New Byte() {CByte(InterpretationMethod.SelectedIndex)})

    End Sub

    Private Sub EvalOFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvalOFF.CheckedChanged

        ' The three setting groups are hidden while the evaluator is off; ReadEvalOnOff applies
        ' the same visibility when the form loads.
        TurnEvalOff(Evaluator)
        Sets.Visible = False
        Sets2.Visible = False
        Sets3.Visible = False

    End Sub

    Private Sub EvalON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvalON.CheckedChanged

        ' Writes 1 to the on/off byte and shows the setting groups again.
        TurnEvalOn(Evaluator)
        Sets.Visible = True
        Sets2.Visible = True
        Sets3.Visible = True

    End Sub

    ''' <summary>
    ''' Any nonzero byte counts as on. Setting Checked here raises the matching CheckedChanged
    ''' handler, which does not look at FormLoading.
    ''' </summary>
    Public Sub ReadEvalOnOff(ByVal Index As Int32)

        Dim Buffer() As Byte
        Dim Addy2 As Int32

        Addy2 = 296 + (32 * Index)

        Buffer = ReadExtendedEEPROMonCPU(NCDComponent1, Addy2, 1)

        If Not Buffer Is Nothing Then

            If Buffer(0) = 0 Then
                EvalOFF.Checked = True
                Sets.Visible = False
                Sets2.Visible = False
                Sets3.Visible = False
            Else
                EvalON.Checked = True
                Sets.Visible = True
                Sets2.Visible = True
                Sets3.Visible = True
            End If

        End If

    End Sub

    Private Sub DropChange(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles GEA1.SelectedIndexChanged, GEA2.SelectedIndexChanged, GEA3.SelectedIndexChanged, _
            GEA4.SelectedIndexChanged, GEB1.SelectedIndexChanged, GEB2.SelectedIndexChanged, _
            GEB3.SelectedIndexChanged, GEB4.SelectedIndexChanged, EventBG1_ON_B0.SelectedIndexChanged, _
            EventBG1_ON_B1.SelectedIndexChanged, EventBG1_ON_B2.SelectedIndexChanged, _
            EventBG1_ON_B3.SelectedIndexChanged, EventBG1_ON_B4.SelectedIndexChanged, _
            EventBG1_ON_B5.SelectedIndexChanged, EventBG1_ON_B6.SelectedIndexChanged, _
            EventBG1_ON_B7.SelectedIndexChanged, EventBG1_OFF_B0.SelectedIndexChanged, _
            EventBG1_OFF_B1.SelectedIndexChanged, EventBG1_OFF_B2.SelectedIndexChanged, _
            EventBG1_OFF_B3.SelectedIndexChanged, EventBG1_OFF_B4.SelectedIndexChanged, _
            EventBG1_OFF_B5.SelectedIndexChanged, EventBG1_OFF_B6.SelectedIndexChanged, _
            EventBG1_OFF_B7.SelectedIndexChanged, EventBG2_ON_B0.SelectedIndexChanged, _
            EventBG2_ON_B1.SelectedIndexChanged, EventBG2_ON_B2.SelectedIndexChanged, _
            EventBG2_ON_B3.SelectedIndexChanged, EventBG2_ON_B4.SelectedIndexChanged, _
            EventBG2_ON_B5.SelectedIndexChanged, EventBG2_ON_B6.SelectedIndexChanged, _
            EventBG2_ON_B7.SelectedIndexChanged, EventBG2_OFF_B0.SelectedIndexChanged, _
            EventBG2_OFF_B1.SelectedIndexChanged, EventBG2_OFF_B2.SelectedIndexChanged, _
            EventBG2_OFF_B3.SelectedIndexChanged, EventBG2_OFF_B4.SelectedIndexChanged, _
            EventBG2_OFF_B5.SelectedIndexChanged, EventBG2_OFF_B6.SelectedIndexChanged, _
            EventBG2_OFF_B7.SelectedIndexChanged, MatchValue1.ValueChanged, MatchValue2.ValueChanged, _
            MatchValue3.ValueChanged, MatchValue4.ValueChanged

        ' A single change rewrites all three areas; ReloadLimits then reads them back under
        ' FormLoading, so the boxes show the stored values, such as an event reset to entry 0,
        ' without firing another write.
        If FormLoading = False Then
            WriteDrops(Evaluator)
            ReloadLimits()
        End If

    End Sub


End Class
