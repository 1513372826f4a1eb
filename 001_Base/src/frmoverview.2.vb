Option Explicit On

Imports NCD
Imports System.IO.Ports

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Dim TestCounterValueArray As ArrayList
    ''' <summary>
    ''' Needs 16 entries, each holding 8 controls, one per bit.
    ''' </summary>
    Dim BinaryArray As ArrayList
    Friend WithEvents TriggerEvent As System.Windows.Forms.ComboBox

#Region "Formatting Routines: Add trigger events to combobox, Convert value pairs, Display event counters, Diplay binary values"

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
        Dim wordval
        wordval = MSB * 256 + LSB
        Return wordval
    End Function

    Sub ReadBinaryCounterValues()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H65, 6})
        ' The 32-byte reply is split: bytes 0 to 15 are shown bit by bit, and bytes 16 to 31 are
        ' shown as counter values.
        Dim rraybytes As Byte() = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        ' If no reply is read, the displayed values stay as they were.
        If Not rraybytes Is Nothing Then
            For i As Integer = 0 To 15
                ShowBinary(i, rraybytes(i))
            Next
            For i As Integer = 16 To 31
                TestCounterValueArray(i - 16).text = rraybytes(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Control n shows bit n, starting from the lowest bit. Only the low 8 bits are checked.
    ''' Example: Dat 5 marks controls 0 and 2 red.
    ''' </summary>
    Sub ShowBinary(ByVal Index As Integer, ByVal Dat As Integer)

        If (Dat And 1) = 1 Then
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
        If (Dat And 128) = 128 Then
            BinaryArray(Index)(7).text = "1"
            BinaryArray(Index)(7).backcolor = Color.Red
        Else
            BinaryArray(Index)(7).text = "0"
            BinaryArray(Index)(7).backcolor = Color.White
        End If

    End Sub

    Sub ShowTestCounter(ByVal Index As Integer, ByVal Dat As Integer)
        TestCounterValueArray(Index).text = Dat.ToString

    End Sub
#End Region

End Class
