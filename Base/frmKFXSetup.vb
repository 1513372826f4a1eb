' Declares the fields of a designer-generated Windows Forms partial class: labels, NumericUpDown
' inputs, radio buttons, check boxes, progress bars, timers and buttons, plus one public
' NCDComponent reference. Every control field is Friend WithEvents, so any handler in the class
' that uses a Handles clause follows whichever instance the field currently holds. The
' NCDComponent field has no WithEvents, so its events can only be subscribed with AddHandler.
#Region " Imports "
Imports NCD
Imports System.Threading
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls visible to the whole assembly. Assigning a new control to a
    ''' WithEvents field detaches Handles-clause handlers from the old instance and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown stores Value as a Decimal kept between Minimum and Maximum, so LED1 through
    ''' LED8 need converting before use as integers. Setting Value from code outside that range
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents LED1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LED2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LED3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LED4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LED5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LED6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LED7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LED8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share one parent container form a mutually exclusive set, so checking RAW,
    ''' API or RA unchecks any sibling in that same container.
    ''' </summary>
    Friend WithEvents RAW As System.Windows.Forms.RadioButton
    Friend WithEvents API As System.Windows.Forms.RadioButton
    Friend WithEvents AllowMultipleCommands As System.Windows.Forms.NumericUpDown
    Friend WithEvents RA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Ref1 through Ref8 are independent check boxes, so changing one Checked value leaves the
    ''' others unchanged.
    ''' </summary>
    Friend WithEvents Ref8 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref7 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref6 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref5 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref4 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref3 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ref1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ADValues As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a ProgressBar Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so
    ''' readings shown in AD1 through AD8 or StoreProgress must be scaled or limited to that range
    ''' first.
    ''' </summary>
    Friend WithEvents AD1 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD2 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD3 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD4 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD5 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD6 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD7 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD8 As System.Windows.Forms.ProgressBar
    Friend WithEvents KL1 As System.Windows.Forms.Label
    Friend WithEvents KL2 As System.Windows.Forms.Label
    Friend WithEvents KL3 As System.Windows.Forms.Label
    Friend WithEvents KL4 As System.Windows.Forms.Label
    Friend WithEvents KL5 As System.Windows.Forms.Label
    Friend WithEvents KL6 As System.Windows.Forms.Label
    Friend WithEvents KL7 As System.Windows.Forms.Label
    Friend WithEvents KL8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can update these
    ''' controls directly. Any long work inside Tick freezes the form until it returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Changes_Not_Stored_Timer As System.Windows.Forms.Timer
    Friend WithEvents StoreProgress As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Buttons raise Click on the UI thread, and only while they are Enabled and visible.
    ''' </summary>
    Friend WithEvents Set3 As System.Windows.Forms.Button
    Friend WithEvents Set9 As System.Windows.Forms.Button
    Friend WithEvents Setup2 As System.Windows.Forms.Button
    Friend WithEvents Setup1 As System.Windows.Forms.Button
    Friend WithEvents Setup4 As System.Windows.Forms.Button
    Friend WithEvents Setup3 As System.Windows.Forms.Button
    Friend WithEvents Setup6 As System.Windows.Forms.Button
    Friend WithEvents Setup5 As System.Windows.Forms.Button
    Friend WithEvents Setup8 As System.Windows.Forms.Button
    Friend WithEvents Setup7 As System.Windows.Forms.Button
    Friend WithEvents Setup10 As System.Windows.Forms.Button
    Friend WithEvents Setup9 As System.Windows.Forms.Button
    Friend WithEvents Setup12 As System.Windows.Forms.Button
    Friend WithEvents Setup11 As System.Windows.Forms.Button
    Friend WithEvents Setup14 As System.Windows.Forms.Button
    Friend WithEvents Setup13 As System.Windows.Forms.Button
    Friend WithEvents Setup16 As System.Windows.Forms.Button
    Friend WithEvents Setup15 As System.Windows.Forms.Button

#Region " Members "

    ''' <summary>
    ''' This is a public field rather than a property, so code outside the form can read or replace
    ''' it at any moment. With no initializer here, it stays Nothing until something assigns it.
    ''' </summary>
    Public NCDComponent1 As NCDComponent

#End Region

End Class
