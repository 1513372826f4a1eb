''' <summary>
''' The Fusion controller's 16 counters and relay map. Clicking a counter's number opens that
''' counter's events.
''' </summary>
Partial Public Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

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
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each number label shows its counter's number (1 to 16); DataSource is zero-based.
    ''' </summary>
    Private Sub CounterNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label15.Click, Label25.Click, _
        Label35.Click, Label45.Click, Label55.Click, Label65.Click, Label75.Click, Label85.Click, Label95.Click, Label105.Click, Label115.Click, _
        Label125.Click, Label135.Click, Label145.Click, Label155.Click
        Dim frm As New frmFusionCounterEvents
        frm.ALDAVOComponent1 = NCDComponent1
        frm.DataSource = CInt(sender.Text) - 1
        frm.ShowDialog()
    End Sub
End Class
