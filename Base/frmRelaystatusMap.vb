Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' System
    '
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' With no As clause this field is typed Object, holding a boxed Boolean.
    ''' </summary>
    Public FormLoading = True
    Private RelayArray As New ArrayList
    Private ProXRArray As New ArrayList
    Private ReactorArray As New ArrayList
    Private TaralistArray As New ArrayList
    Private OverrideArray As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' No command of the code reads the relays' use, so Load only marks the mode and ends loading.
    ''' </summary>
    Private Sub frmRelayStatusMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        FormLoading = False
    End Sub

    Private Sub frmRelayStatusMap_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        FormLoading = True
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its handle even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
