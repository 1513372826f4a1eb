Imports NCD.NCDComponent
Partial Public Class frmMirWSetup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    ''' <summary>
    ''' Copied once from frmBASE.APISupport when this form is constructed; later changes there do
    ''' not reach a window already open.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Dim BytesToTransmit As New ArrayList
    Dim OutputChannel_1_Closed As New ArrayList
    Dim OutputChannel_1_Open As New ArrayList
    Dim OutputChannel_2_Closed As New ArrayList
    Dim OutputChannel_2_Open As New ArrayList
    Dim OutputChannel_3_Closed As New ArrayList
    Dim OutputChannel_3_Open As New ArrayList
    Dim OutputChannel_4_Closed As New ArrayList
    Dim OutputChannel_4_Open As New ArrayList
    Dim OutputChannel_5_Closed As New ArrayList
    Dim OutputChannel_5_Open As New ArrayList
    Dim OutputChannel_6_Closed As New ArrayList
    Dim OutputChannel_6_Open As New ArrayList
    Dim OutputChannel_7_Closed As New ArrayList
    Dim OutputChannel_7_Open As New ArrayList
    Dim OutputChannel_8_Closed As New ArrayList
    Dim OutputChannel_8_Open As New ArrayList
    Dim OutputChannelGrid As New ArrayList
    Dim LEDs As New ArrayList
    Dim FormLoading As Boolean = True

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub 'New

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' Components are released only on explicit disposal, not from the finalizer, and only
            ' if a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
