' Declares the fields of a designer-generated Windows Forms setup window: eight numeric inputs
' LED1 to LED8 with labels, the RAW, API and RA radio buttons, a TimeSlotInterval numeric input,
' eight Ref check boxes, an ADValues numeric input and a public NCD.NCDComponent field. The
' controls are Friend WithEvents, so code in the same assembly can read them and handle their
' events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMirWSetup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' LED1 to LED8 are eight NumericUpDown inputs, each giving a Decimal Value kept within its
    ''' Minimum and Maximum.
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
    Friend WithEvents RAW As System.Windows.Forms.RadioButton
    Friend WithEvents API As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TimeSlotInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents RA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Ref8 down to Ref1 are eight check boxes, each with its own Checked state, unlike radio
    ''' buttons, whose selection depends on their container.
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

    ''' <summary>
    ''' Declared Public and without WithEvents, so other classes can set or read it directly, but no
    ''' Handles clause can bind to its events.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent                            'Needed to talk to the MirWL2 Relay Board.

End Class
