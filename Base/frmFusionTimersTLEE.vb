' Builds a form of 16 timer rows and readies its event choices on load. The event list is picked
' by firmware version. Each row's controls are looked up by numbered name and kept in parallel
' lists, where index x-1 holds row x. Both event boxes in every row get the full list, with the
' first entry selected. FormLoading stays True until all 16 rows are set and becomes True again on
' closing.
Partial Public Class frmFusionTimersTLEE
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base dispose runs even if disposing the component list
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Read once when the form is constructed, so later changes to frmBASE.APISupport do not reach
    ''' this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading = True

    Private HoursArray As New ArrayList
    Private MinutesArray As New ArrayList
    Private SecondsArray As New ArrayList

    Private ConstantEventArray As New ArrayList
    Private EndEventArray As New ArrayList
    Private CurrentTimeArray As New ArrayList
    Private TriggerTimerArray As New ArrayList
    Private CancelTimerArray As New ArrayList
    Private RelayArray As New ArrayList
    Private SetupTimerEventsArray As New ArrayList

    ''' <summary>
    ''' Fills the arrays with the 16 timers' controls, index 0 for timer 1, and the event lists
    ''' chosen by the firmware version, as the other event forms do.
    ''' </summary>
    Private Sub frmFusionTimersTLEE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim EventList() As String

        ' For example, FirmwareVersionSmall 4 fails "< 3" and passes "< 5", so the 4_0_3 list is
        ' used; 5 or above gets the 4_0_5 list.
        If frmBASE.FirmwareVersionSmall < 3 Then
            EventList = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_0.EventList()
        ElseIf frmBASE.FirmwareVersionSmall < 5 Then
            EventList = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_3.EventList()
        Else
            EventList = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList_4_0_5.EventList()
        End If

        For x = 1 To 16
            ' Controls(key) returns Nothing for a name it does not find, and that Nothing is added
            ' to the list.
            HoursArray.Add(Controls("Hours" & x))
            MinutesArray.Add(Controls("Minutes" & x))
            SecondsArray.Add(Controls("Seconds" & x))
            ConstantEventArray.Add(Controls("ConstantEvent" & x))
            EndEventArray.Add(Controls("EndEvent" & x))
            CurrentTimeArray.Add(Controls("CurrentTime" & x))
            TriggerTimerArray.Add(Controls("TriggerTimer" & x))
            CancelTimerArray.Add(Controls("CancelTimer" & x))
            RelayArray.Add(Controls("Relay" & x))
            SetupTimerEventsArray.Add(Controls("SetupTimerEvents" & x))

            ' The list items are Object, so these calls are late-bound. SelectedIndex 0 is set
            ' after AddRange because an empty box rejects index 0.
            ConstantEventArray(x - 1).Items.AddRange(EventList)
            EndEventArray(x - 1).Items.AddRange(EventList)
            ConstantEventArray(x - 1).SelectedIndex = 0
            EndEventArray(x - 1).SelectedIndex = 0
        Next

        ' Cleared only after every row has its items and selection.
        FormLoading = False

    End Sub

    ''' <summary>
    ''' Nothing is stored: the code names no command for the timers.
    ''' </summary>
    Private Sub frmFusionTimersTLEE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        FormLoading = True
    End Sub

End Class
