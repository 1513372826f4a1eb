Option Explicit On

Imports NCD
Imports System.IO.Ports

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection used for every request and reply on this form; it must be set before the form
    ''' loads, because the Load handler already reads from the device.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds the 16 counter value controls in order; entry i shows byte 16 + i of the device reply,
    ''' so the order here must match the reply order.
    ''' </summary>
    Dim TestCounterValueArray As ArrayList
    ''' <summary>
    ''' Needs 16 entries, each holding 8 controls, one per bit.
    ''' </summary>
    Dim BinaryArray As ArrayList
    ''' <summary>
    ''' AddEventsToAllDropMenus fills this list; its items are indexed in the same order as the
    ''' chosen event list.
    ''' </summary>
    Friend WithEvents TriggerEvent As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Order matters here: both control arrays must exist before the first read, which indexes
    ''' them. Polling starts only after that first read, and FormLoading is cleared only once the
    ''' drop menu and the first values are in place.
    ''' </summary>
    Private Sub frmoverview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TestCounterValueArray = New ArrayList(New Object() {Counter1Value, Counter2Value, Counter3Value, Counter4Value, Counter5Value, Counter6Value, Counter7Value, Counter8Value, Counter9Value, Counter10Value, Counter11Value, Counter12Value, Counter13Value, Counter14Value, Counter15Value, Counter16Value})
        BinaryArray = New ArrayList
        BinaryArray.Add(New Object() {Counter1Bit0, Counter1Bit1, Counter1Bit2, Counter1Bit3, Counter1Bit4, Counter1Bit5, Counter1Bit6, Counter1Bit7})
        BinaryArray.Add(New Object() {Counter2Bit0, Counter2Bit1, Counter2Bit2, Counter2Bit3, Counter2Bit4, Counter2Bit5, Counter2Bit6, Counter2Bit7})
        BinaryArray.Add(New Object() {Counter3Bit0, Counter3Bit1, Counter3Bit2, Counter3Bit3, Counter3Bit4, Counter3Bit5, Counter3Bit6, Counter3Bit7})
        BinaryArray.Add(New Object() {Counter4Bit0, Counter4Bit1, Counter4Bit2, Counter4Bit3, Counter4Bit4, Counter4Bit5, Counter4Bit6, Counter4Bit7})
        BinaryArray.Add(New Object() {Counter5Bit0, Counter5Bit1, Counter5Bit2, Counter5Bit3, Counter5Bit4, Counter5Bit5, Counter5Bit6, Counter5Bit7})
        BinaryArray.Add(New Object() {Counter6Bit0, Counter6Bit1, Counter6Bit2, Counter6Bit3, Counter6Bit4, Counter6Bit5, Counter6Bit6, Counter6Bit7})
        BinaryArray.Add(New Object() {Counter7Bit0, Counter7Bit1, Counter7Bit2, Counter7Bit3, Counter7Bit4, Counter7Bit5, Counter7Bit6, Counter7Bit7})
        BinaryArray.Add(New Object() {Counter8Bit0, Counter8Bit1, Counter8Bit2, Counter8Bit3, Counter8Bit4, Counter8Bit5, Counter8Bit6, Counter8Bit7})
        BinaryArray.Add(New Object() {Counter9Bit0, Counter9Bit1, Counter9Bit2, Counter9Bit3, Counter9Bit4, Counter9Bit5, Counter9Bit6, Counter9Bit7})
        BinaryArray.Add(New Object() {Counter10Bit0, Counter10Bit1, Counter10Bit2, Counter10Bit3, Counter10Bit4, Counter10Bit5, Counter10Bit6, Counter10Bit7})
        BinaryArray.Add(New Object() {Counter11Bit0, Counter11Bit1, Counter11Bit2, Counter11Bit3, Counter11Bit4, Counter11Bit5, Counter11Bit6, Counter11Bit7})
        BinaryArray.Add(New Object() {Counter12Bit0, Counter12Bit1, Counter12Bit2, Counter12Bit3, Counter12Bit4, Counter12Bit5, Counter12Bit6, Counter12Bit7})
        BinaryArray.Add(New Object() {Counter13Bit0, Counter13Bit1, Counter13Bit2, Counter13Bit3, Counter13Bit4, Counter13Bit5, Counter13Bit6, Counter13Bit7})
        BinaryArray.Add(New Object() {Counter14Bit0, Counter14Bit1, Counter14Bit2, Counter14Bit3, Counter14Bit4, Counter14Bit5, Counter14Bit6, Counter14Bit7})
        BinaryArray.Add(New Object() {Counter15Bit0, Counter15Bit1, Counter15Bit2, Counter15Bit3, Counter15Bit4, Counter15Bit5, Counter15Bit6, Counter15Bit7})
        BinaryArray.Add(New Object() {Counter16Bit0, Counter16Bit1, Counter16Bit2, Counter16Bit3, Counter16Bit4, Counter16Bit5, Counter16Bit6, Counter16Bit7})
        AddEventsToAllDropMenus()
        ReadBinaryCounterValues()
        FormLoading = False
        ' Timer ticks start only now, so no tick can run ReadBinaryCounterValues before the arrays
        ' are built.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick repeats the full request and 32-byte read, so the display follows the device at
    ''' the timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ReadBinaryCounterValues()
    End Sub

    Private Sub frmoverview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Polling stops as the form closes, so no further request is sent over the connection from
        ' this form.
        Timer1.Enabled = False
    End Sub

#Region "Formatting Routines: Add trigger events to combobox, Convert value pairs, Display event counters, Diplay binary values"

    ''' <summary>
    ''' Chooses the list from frmBASE.FirmwareVersionSmall as it stands at the time of the call, so
    ''' that value must be known before the form loads.
    ''' </summary>
    Public Sub AddEventsToAllDropMenus()
        ' Every branch below replaces this array, so its starting size of 1001 entries is never
        ' used.
        Dim EventArray As String() = New String(1000) {}
        Dim EventLimit As Integer

        ' Firmware below 3 uses the 4_0_0 list, 3 and 4 use 4_0_3, and 5 and up use 4_0_5.
        Select Case frmBASE.FirmwareVersionSmall
            Case Is < 3
                EventArray = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_0.EventList()
                EventLimit = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_0.EventListSize_All
            Case Is < 5
                EventArray = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_3.EventList()
                EventLimit = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_3.EventListSize_All

            Case Else
                EventArray = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_5.EventList()
                EventLimit = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_5.EventListSize_All
        End Select
        ' Add events to drop menu
        For x As Integer = 0 To EventLimit
            ' The loop runs to EventLimit inclusive, so EventLimit must be the last valid index of
            ' EventArray. Items are appended without clearing, so each call adds the whole list
            ' again.
            TriggerEvent.Items.Add(EventArray(x))
        Next
    End Sub

    ''' <summary>
    ''' Example: MSB 2 and LSB 10 give 2 * 256 + 10 = 522.
    ''' </summary>
    Function ConvertWord(ByVal MSB, ByVal LSB)
        ' With no declared types, the parameters and result are Object, so the multiply and add
        ' are worked out at run time from the types the caller passes; for example, MSB 255 and
        ' LSB 255 give 65535.
        Dim wordval
        wordval = MSB * 256 + LSB
        Return wordval
    End Function

    Sub ReadBinaryCounterValues()
        ' The three request bytes must be written before ReadBytesAPI, which then waits for a
        ' reply of exactly 32 bytes on the same connection.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H65, 6})
        ' The 32-byte reply is split: bytes 0 to 15 are shown bit by bit, and bytes 16 to 31 are
        ' shown as counter values.
        Dim rraybytes As Byte() = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        ' If no reply is read, the displayed values stay as they were.
        If Not rraybytes Is Nothing Then
            ' Reply byte i drives the row of eight bit controls for counter i + 1, so byte 0 goes
            ' to Counter1Bit0 through Counter1Bit7.
            For i As Integer = 0 To 15
                ShowBinary(i, rraybytes(i))
            Next
            ' Worked case: reply byte 20 goes to TestCounterValueArray(4), which is Counter5Value.
            ' Assigning a Byte to a late-bound Text shows it as decimal text, so 200 shows as
            ' "200".
            For i As Integer = 16 To 31
                ' The ArrayList entry is typed Object, so Text is resolved at run time; every
                ' entry must be a control with a Text property.
                TestCounterValueArray(i - 16).text = rraybytes(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Control n shows bit n, starting from the lowest bit. Only the low 8 bits are checked.
    ''' Example: Dat 5 marks controls 0 and 2 red.
    ''' </summary>
    Sub ShowBinary(ByVal Index As Integer, ByVal Dat As Integer)

        ' Each test masks one power of two. For Dat 5, 5 And 1 is 1, so control 0 turns red, while
        ' 5 And 2 is 0, so control 1 shows "0" on white.
        If (Dat And 1) = 1 Then
            ' BinaryArray entries are Object arrays, so Text and BackColor are set through late
            ' binding; each listed control must expose both.
            BinaryArray(Index)(0).text = "1"
            BinaryArray(Index)(0).backcolor = Color.Red
        Else
            BinaryArray(Index)(0).text = "0"
            BinaryArray(Index)(0).backcolor = Color.White
        End If
        If (Dat And 2) = 2 Then
            BinaryArray(Index)(1).text = "1"
            BinaryArray(Index)(1).backcolor = Color.Red
        Else
            BinaryArray(Index)(1).text = "0"
            BinaryArray(Index)(1).backcolor = Color.White
        End If
        If (Dat And 4) = 4 Then
            BinaryArray(Index)(2).text = "1"
            BinaryArray(Index)(2).backcolor = Color.Red
        Else
            BinaryArray(Index)(2).text = "0"
            BinaryArray(Index)(2).backcolor = Color.White
        End If
        If (Dat And 8) = 8 Then
            BinaryArray(Index)(3).text = "1"
            BinaryArray(Index)(3).backcolor = Color.Red
        Else
            BinaryArray(Index)(3).text = "0"
            BinaryArray(Index)(3).backcolor = Color.White
        End If
        If (Dat And 16) = 16 Then
            BinaryArray(Index)(4).text = "1"
            BinaryArray(Index)(4).backcolor = Color.Red
        Else
            BinaryArray(Index)(4).text = "0"
            BinaryArray(Index)(4).backcolor = Color.White
        End If
        If (Dat And 32) = 32 Then
            BinaryArray(Index)(5).text = "1"
            BinaryArray(Index)(5).backcolor = Color.Red
        Else
            BinaryArray(Index)(5).text = "0"
            BinaryArray(Index)(5).backcolor = Color.White
        End If
        If (Dat And 64) = 64 Then
            BinaryArray(Index)(6).text = "1"
            BinaryArray(Index)(6).backcolor = Color.Red
        Else
            BinaryArray(Index)(6).text = "0"
            BinaryArray(Index)(6).backcolor = Color.White
        End If
        ' The mask 128 is the highest bit checked, so higher bits have no effect: Dat 257 shows
        ' the same as Dat 1.
        If (Dat And 128) = 128 Then
            BinaryArray(Index)(7).text = "1"
            BinaryArray(Index)(7).backcolor = Color.Red
        Else
            BinaryArray(Index)(7).text = "0"
            BinaryArray(Index)(7).backcolor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Index must be 0 to 15 to stay inside the array built in the Load handler; Dat is shown as
    ''' decimal text, so 1000 shows as "1000".
    ''' </summary>
    Sub ShowTestCounter(ByVal Index As Integer, ByVal Dat As Integer)
        TestCounterValueArray(Index).text = Dat.ToString

    End Sub
#End Region

End Class
