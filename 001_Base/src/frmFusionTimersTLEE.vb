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
            ' In Finally so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Read once when the form is built, before the constructor body runs, so a later change to
    ''' frmBASE.APISupport does not reach this copy.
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

End Class
