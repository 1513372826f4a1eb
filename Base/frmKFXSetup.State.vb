Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read once when the form is constructed, so later changes to frmBASE.APISupport do not reach
    ''' this instance.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Dim BytesToTransmit As New ArrayList

    ''' <summary>
    ''' Each output channel from 1 to 8 gets a separate Closed list and Open list.
    ''' </summary>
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

    ''' <summary>
    ''' Starts True for every new instance of the form.
    ''' </summary>
    Dim FormLoading As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not when the finalizer
            ' passes disposing as False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
