' Edits, for the one counter picked by DataSource, which events fire when that counter reaches set
' values, spread over three pages. Each page maps to two 17-byte records in device memory.
' LoadBlock reads both records into three counter fields and twelve event lists each. StoreBlock
' writes the controls back with a checksum. Opening the form fills the event lists and loads page
' 1, each page change stores the page last shown before loading the new one, and closing stores
' the current page.
Imports NCD
Imports ConfigurationUtility.NCDLib
Public Class frmFusionCounterEvents

    ''' <summary>
    ''' Device connection passed to every read and write; Load already reads page 1 through it, so
    ''' it has to be assigned before the form loads.
    ''' </summary>
    Public ALDAVOComponent1 As NCD.NCDComponent

    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Declared without a type, so it is an Object holding a Boolean; it stays True until Load has
    ''' filled the lists and read page 1.
    ''' </summary>
    Public FormLoading = True
    ''' <summary>
    ''' Zero-based counter index: it is added to every record address and shown plus one in the
    ''' title, so 0 appears as Counter 1.
    ''' </summary>
    Public DataSource As Integer
    Private EventArray As New ArrayList
    ''' <summary>
    ''' Page whose values the controls currently hold; page handlers store under this number before
    ''' changing it.
    ''' </summary>
    Public LastPageSelected As Integer = 1
    ' Whether both records of the page shown were read. A page that was not read is not stored,
    ' so the values the controls still hold from another page are never written over it.
    Private PageRead As Boolean


    ''' <summary>
    ''' Saves the page on screen when the form closes; StoreBlock skips it if that page's read
    ''' failed.
    ''' </summary>
    Private Sub frmFusionTimersConfiguration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        StoreBlock(LastPageSelected, DataSource)

    End Sub

    Private Sub frmFusionTimersConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps the 24 event lists in the order of their numbers.
        EventArray.Add(Event1)
        EventArray.Add(Event2)
        EventArray.Add(Event3)
        EventArray.Add(Event4)
        EventArray.Add(Event5)
        EventArray.Add(Event6)
        EventArray.Add(Event7)
        EventArray.Add(Event8)
        EventArray.Add(Event9)
        EventArray.Add(Event10)
        EventArray.Add(Event11)
        EventArray.Add(Event12)
        EventArray.Add(Event13)
        EventArray.Add(Event14)
        EventArray.Add(Event15)
        EventArray.Add(Event16)
        EventArray.Add(Event17)
        EventArray.Add(Event18)
        EventArray.Add(Event19)
        EventArray.Add(Event20)
        EventArray.Add(Event21)
        EventArray.Add(Event22)
        EventArray.Add(Event23)
        EventArray.Add(Event24)

        CounterSelection.Text = "Counter " & (DataSource + 1).ToString & " Events: Trigger Events when Counter Equals Values Shown Below"

        ' The lists must be filled before LoadBlock, because setting SelectedIndex past a
        ' ComboBox's item count throws.
        PopulateDropMenus()
        LoadBlock(1, DataSource)
        FormLoading = False

    End Sub

    Public Sub PopulateDropMenus()

        Dim EventList1(1000) As String
        Dim EventListSize_Window As Integer

        ' Firmware below 3 gets one event list, 3 and 4 another, and 5 or later a third.
        If frmBASE.FirmwareVersionSmall < 3 Then
            EventList1 = ReactorV2.MasterEventList_4_0_0.EventList()
            EventListSize_Window = ReactorV2.MasterEventList_4_0_0.EventListSize_All
        ElseIf frmBASE.FirmwareVersionSmall < 5 Then
            EventList1 = ReactorV2.MasterEventList_4_0_3.EventList()
            EventListSize_Window = ReactorV2.MasterEventList_4_0_3.EventListSize_All
        Else
            EventList1 = ReactorV2.MasterEventList_4_0_5.EventList()
            EventListSize_Window = ReactorV2.MasterEventList_4_0_5.EventListSize_All
        End If

        ' The bound is inclusive, so EventListSize_All + 1 entries are added, and an entry's index
        ' is the byte value read and stored for it.
        For x = 0 To EventListSize_Window

            Event1.Items.Add(EventList1(x))
            Event2.Items.Add(EventList1(x))
            Event3.Items.Add(EventList1(x))
            Event4.Items.Add(EventList1(x))
            Event5.Items.Add(EventList1(x))
            Event6.Items.Add(EventList1(x))
            Event7.Items.Add(EventList1(x))
            Event8.Items.Add(EventList1(x))
            Event9.Items.Add(EventList1(x))
            Event10.Items.Add(EventList1(x))
            Event11.Items.Add(EventList1(x))
            Event12.Items.Add(EventList1(x))
            Event13.Items.Add(EventList1(x))
            Event14.Items.Add(EventList1(x))
            Event15.Items.Add(EventList1(x))
            Event16.Items.Add(EventList1(x))
            Event17.Items.Add(EventList1(x))
            Event18.Items.Add(EventList1(x))
            Event19.Items.Add(EventList1(x))
            Event20.Items.Add(EventList1(x))
            Event21.Items.Add(EventList1(x))
            Event22.Items.Add(EventList1(x))
            Event23.Items.Add(EventList1(x))
            Event24.Items.Add(EventList1(x))

        Next

    End Sub
    Public Sub LoadBlock(ByVal Page As Integer, ByVal Block As Integer)

        Dim address As Integer
        Dim Temp(16) As Byte

        ' Pages start 32 apart and the counter index is added. For example, page 2 of DataSource 1
        ' starts at 2733. A page outside 1 to 3 leaves address at 0.
        If Page = 1 Then
            address = 2700 + Block
        End If

        If Page = 2 Then
            address = 2732 + Block
        End If

        If Page = 3 Then
            address = 2764 + Block
        End If

        WriteBytesAPI(ALDAVOComponent1, True, 0, 3, ConfigurationUtility.NCDLib.Math.GetLSB(address), ConfigurationUtility.NCDLib.Math.GetMSB(address))
        ' The address is sent as two bytes, low then high, and 17 bytes are read back; only the
        ' first 15 are used.
        Temp = ReadBytesAPI(ALDAVOComponent1, True, 17)
        ' A failed read leaves Temp as Nothing; the controls then keep their previous values and
        ' the page is marked as not read.
        PageRead = Temp IsNot Nothing

        If Temp IsNot Nothing Then

            ' 255 in any of the 15 used bytes becomes 0, so every value fits the controls; for
            ' example a byte of 255 shows as a count of 0 and the first event entry.
            For x = 0 To 14
                If Temp(x) = 255 Then
                    Temp(x) = 0
                End If
            Next

            CounterA.Value = Temp(0)
            CounterB.Value = Temp(1)
            CounterC.Value = Temp(2)

            ' Bytes 3 to 14 hold the event indexes: byte 3 selects Event1 and byte 14 selects
            ' Event12.
            Event1.SelectedIndex = Temp(3)
            Event2.SelectedIndex = Temp(4)
            Event3.SelectedIndex = Temp(5)
            Event4.SelectedIndex = Temp(6)
            Event5.SelectedIndex = Temp(7)
            Event6.SelectedIndex = Temp(8)
            Event7.SelectedIndex = Temp(9)
            Event8.SelectedIndex = Temp(10)
            Event9.SelectedIndex = Temp(11)
            Event10.SelectedIndex = Temp(12)
            Event11.SelectedIndex = Temp(13)
            Event12.SelectedIndex = Temp(14)

        End If

        ' The second record of a page lies 16 above the first, so it holds counters D to F and
        ' events 13 to 24.
        If Page = 1 Then
            address = 2716 + Block
        End If

        If Page = 2 Then
            address = 2748 + Block
        End If

        If Page = 3 Then
            address = 2780 + Block
        End If

        WriteBytesAPI(ALDAVOComponent1, True, 0, 3, ConfigurationUtility.NCDLib.Math.GetLSB(address), ConfigurationUtility.NCDLib.Math.GetMSB(address))
        Temp = ReadBytesAPI(ALDAVOComponent1, True, 17)
        ' The page counts as read only if both records arrived.
        PageRead = PageRead And Temp IsNot Nothing

        If Temp IsNot Nothing Then

            For x = 0 To 14
                If Temp(x) = 255 Then
                    Temp(x) = 0
                End If
            Next

            CounterD.Value = Temp(0)
            CounterE.Value = Temp(1)
            CounterF.Value = Temp(2)

            Event13.SelectedIndex = Temp(3)
            Event14.SelectedIndex = Temp(4)
            Event15.SelectedIndex = Temp(5)
            Event16.SelectedIndex = Temp(6)
            Event17.SelectedIndex = Temp(7)
            Event18.SelectedIndex = Temp(8)
            Event19.SelectedIndex = Temp(9)
            Event20.SelectedIndex = Temp(10)
            Event21.SelectedIndex = Temp(11)
            Event22.SelectedIndex = Temp(12)
            Event23.SelectedIndex = Temp(13)
            Event24.SelectedIndex = Temp(14)

        End If


    End Sub

    Public Sub StoreBlock(ByVal Page As Integer, ByVal Block As Integer)

        Dim address As Integer
        Dim WriteData(16) As Integer
        Dim Checksum As Integer

        ' Storing after a failed read would write the previous page's control values over this
        ' one.
        If Not PageRead Then Exit Sub
        ' Bytes 0 to 2 hold the counters and bytes 3 to 14 the event indexes, matching the layout
        ' LoadBlock reads; byte 15 is never set and goes out as 0.
        WriteData(0) = CounterA.Value
        WriteData(1) = CounterB.Value
        WriteData(2) = CounterC.Value
        WriteData(3) = Event1.SelectedIndex
        WriteData(4) = Event2.SelectedIndex
        WriteData(5) = Event3.SelectedIndex
        WriteData(6) = Event4.SelectedIndex
        WriteData(7) = Event5.SelectedIndex
        WriteData(8) = Event6.SelectedIndex
        WriteData(9) = Event7.SelectedIndex
        WriteData(10) = Event8.SelectedIndex
        WriteData(11) = Event9.SelectedIndex
        WriteData(12) = Event10.SelectedIndex
        WriteData(13) = Event11.SelectedIndex
        WriteData(14) = Event12.SelectedIndex

        Checksum = 0
        ' An empty list gives SelectedIndex -1, which is sent as 0. The checksum adds all 16 data
        ' values.
        For x = 0 To 15
            If WriteData(x) < 0 Then
                WriteData(x) = 0
            End If
            Checksum = Checksum + WriteData(x)
        Next
        ' Only the low byte is kept. For example, counters 200 and 100 with every other value 0
        ' sum to 300, which sends 44.
        Checksum = Checksum And 255

        If Page = 1 Then
            address = 2700 + Block
        End If

        If Page = 2 Then
            address = 2732 + Block
        End If

        If Page = 3 Then
            address = 2764 + Block
        End If

        ' The store sends 4 where the read sends 3, then the address bytes, the 16 data values and
        ' the checksum.
        WriteBytesAPI(ALDAVOComponent1, True, 0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(address), ConfigurationUtility.NCDLib.Math.GetMSB(address), WriteData(0), WriteData(1), WriteData(2), WriteData(3), WriteData(4), WriteData(5), WriteData(6), WriteData(7), WriteData(8), WriteData(9), WriteData(10), WriteData(11), WriteData(12), WriteData(13), WriteData(14), WriteData(15), Checksum)

        ' Same layout for the second record, reusing the array, so byte 15 is still 0.
        WriteData(0) = CounterD.Value
        WriteData(1) = CounterE.Value
        WriteData(2) = CounterF.Value
        WriteData(3) = Event13.SelectedIndex
        WriteData(4) = Event14.SelectedIndex
        WriteData(5) = Event15.SelectedIndex
        WriteData(6) = Event16.SelectedIndex
        WriteData(7) = Event17.SelectedIndex
        WriteData(8) = Event18.SelectedIndex
        WriteData(9) = Event19.SelectedIndex
        WriteData(10) = Event20.SelectedIndex
        WriteData(11) = Event21.SelectedIndex
        WriteData(12) = Event22.SelectedIndex
        WriteData(13) = Event23.SelectedIndex
        WriteData(14) = Event24.SelectedIndex

        Checksum = 0
        For x = 0 To 15
            If WriteData(x) < 0 Then
                WriteData(x) = 0
            End If
            Checksum = Checksum + WriteData(x)
        Next
        Checksum = Checksum And 255

        ' Same address rule as the second read in LoadBlock.
        If Page = 1 Then
            address = 2716 + Block
        End If

        If Page = 2 Then
            address = 2748 + Block
        End If

        If Page = 3 Then
            address = 2780 + Block
        End If

        WriteBytesAPI(ALDAVOComponent1, True, 0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(address), ConfigurationUtility.NCDLib.Math.GetMSB(address), WriteData(0), WriteData(1), WriteData(2), WriteData(3), WriteData(4), WriteData(5), WriteData(6), WriteData(7), WriteData(8), WriteData(9), WriteData(10), WriteData(11), WriteData(12), WriteData(13), WriteData(14), WriteData(15), Checksum)


    End Sub

    Private Sub Event9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Event9.SelectedIndexChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Any failure to open the address is swallowed, so a missing viewer leaves the form unchanged.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Page1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page1.CheckedChanged
        ' Page1.Checked is set while the form is built, before the connection and the page's
        ' values are there: nothing is stored then.
        If FormLoading Then Exit Sub
        ' The handler runs on every change of Checked, whether set or cleared, and always stores
        ' the page last shown before loading page 1 into the controls.
        StoreBlock(LastPageSelected, DataSource)
        LastPageSelected = 1
        LoadBlock(LastPageSelected, DataSource)
    End Sub

    Private Sub Page2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page2.CheckedChanged
        ' Stores the page last shown under its own number, then reads page 2 into the controls.
        StoreBlock(LastPageSelected, DataSource)
        LastPageSelected = 2
        LoadBlock(LastPageSelected, DataSource)
    End Sub

    Private Sub Page3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page3.CheckedChanged
        ' Stores the page last shown under its own number, then reads page 3 into the controls.
        StoreBlock(LastPageSelected, DataSource)
        LastPageSelected = 3
        LoadBlock(LastPageSelected, DataSource)
    End Sub
End Class
