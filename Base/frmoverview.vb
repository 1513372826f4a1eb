' Windows Forms window that calls InitializeComponent in its constructor and frees its components
' container when disposed.
Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Read once when the instance is created; later changes to frmBASE.APISupport do not update
    ''' it.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading = True


    Private SensorSummary As New ArrayList
    Private CurrentTimeArray As New ArrayList
    Private TriggerTimerArray As New ArrayList
    Private CancelTimerArray As New ArrayList
    Private RelayArray As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
