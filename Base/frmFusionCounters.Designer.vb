Partial Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CounterType1 = New System.Windows.Forms.ComboBox()
        Me.PowerUp1 = New System.Windows.Forms.NumericUpDown()
        Me.Max1 = New System.Windows.Forms.NumericUpDown()
        Me.Min1 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp1 = New System.Windows.Forms.Button()
        Me.TestDown1 = New System.Windows.Forms.Button()
        Me.CounterRaw1 = New System.Windows.Forms.Label()
        Me.B0_1 = New System.Windows.Forms.Label()
        Me.B1_1 = New System.Windows.Forms.Label()
        Me.B2_1 = New System.Windows.Forms.Label()
        Me.B3_1 = New System.Windows.Forms.Label()
        Me.B4_1 = New System.Windows.Forms.Label()
        Me.B5_1 = New System.Windows.Forms.Label()
        Me.B6_1 = New System.Windows.Forms.Label()
        Me.B7_1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CounterType2 = New System.Windows.Forms.ComboBox()
        Me.PowerUp2 = New System.Windows.Forms.NumericUpDown()
        Me.Max2 = New System.Windows.Forms.NumericUpDown()
        Me.Min2 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp2 = New System.Windows.Forms.Button()
        Me.TestDown2 = New System.Windows.Forms.Button()
        Me.CounterRaw2 = New System.Windows.Forms.Label()
        Me.B0_2 = New System.Windows.Forms.Label()
        Me.B1_2 = New System.Windows.Forms.Label()
        Me.B2_2 = New System.Windows.Forms.Label()
        Me.B3_2 = New System.Windows.Forms.Label()
        Me.B4_2 = New System.Windows.Forms.Label()
        Me.B5_2 = New System.Windows.Forms.Label()
        Me.B6_2 = New System.Windows.Forms.Label()
        Me.B7_2 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CounterType3 = New System.Windows.Forms.ComboBox()
        Me.PowerUp3 = New System.Windows.Forms.NumericUpDown()
        Me.Max3 = New System.Windows.Forms.NumericUpDown()
        Me.Min3 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp3 = New System.Windows.Forms.Button()
        Me.TestDown3 = New System.Windows.Forms.Button()
        Me.CounterRaw3 = New System.Windows.Forms.Label()
        Me.B0_3 = New System.Windows.Forms.Label()
        Me.B1_3 = New System.Windows.Forms.Label()
        Me.B2_3 = New System.Windows.Forms.Label()
        Me.B3_3 = New System.Windows.Forms.Label()
        Me.B4_3 = New System.Windows.Forms.Label()
        Me.B5_3 = New System.Windows.Forms.Label()
        Me.B6_3 = New System.Windows.Forms.Label()
        Me.B7_3 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CounterType4 = New System.Windows.Forms.ComboBox()
        Me.PowerUp4 = New System.Windows.Forms.NumericUpDown()
        Me.Max4 = New System.Windows.Forms.NumericUpDown()
        Me.Min4 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp4 = New System.Windows.Forms.Button()
        Me.TestDown4 = New System.Windows.Forms.Button()
        Me.CounterRaw4 = New System.Windows.Forms.Label()
        Me.B0_4 = New System.Windows.Forms.Label()
        Me.B1_4 = New System.Windows.Forms.Label()
        Me.B2_4 = New System.Windows.Forms.Label()
        Me.B3_4 = New System.Windows.Forms.Label()
        Me.B4_4 = New System.Windows.Forms.Label()
        Me.B5_4 = New System.Windows.Forms.Label()
        Me.B6_4 = New System.Windows.Forms.Label()
        Me.B7_4 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CounterType5 = New System.Windows.Forms.ComboBox()
        Me.PowerUp5 = New System.Windows.Forms.NumericUpDown()
        Me.Max5 = New System.Windows.Forms.NumericUpDown()
        Me.Min5 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp5 = New System.Windows.Forms.Button()
        Me.TestDown5 = New System.Windows.Forms.Button()
        Me.CounterRaw5 = New System.Windows.Forms.Label()
        Me.B0_5 = New System.Windows.Forms.Label()
        Me.B1_5 = New System.Windows.Forms.Label()
        Me.B2_5 = New System.Windows.Forms.Label()
        Me.B3_5 = New System.Windows.Forms.Label()
        Me.B4_5 = New System.Windows.Forms.Label()
        Me.B5_5 = New System.Windows.Forms.Label()
        Me.B6_5 = New System.Windows.Forms.Label()
        Me.B7_5 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CounterType6 = New System.Windows.Forms.ComboBox()
        Me.PowerUp6 = New System.Windows.Forms.NumericUpDown()
        Me.Max6 = New System.Windows.Forms.NumericUpDown()
        Me.Min6 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp6 = New System.Windows.Forms.Button()
        Me.TestDown6 = New System.Windows.Forms.Button()
        Me.CounterRaw6 = New System.Windows.Forms.Label()
        Me.B0_6 = New System.Windows.Forms.Label()
        Me.B1_6 = New System.Windows.Forms.Label()
        Me.B2_6 = New System.Windows.Forms.Label()
        Me.B3_6 = New System.Windows.Forms.Label()
        Me.B4_6 = New System.Windows.Forms.Label()
        Me.B5_6 = New System.Windows.Forms.Label()
        Me.B6_6 = New System.Windows.Forms.Label()
        Me.B7_6 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.CounterType7 = New System.Windows.Forms.ComboBox()
        Me.PowerUp7 = New System.Windows.Forms.NumericUpDown()
        Me.Max7 = New System.Windows.Forms.NumericUpDown()
        Me.Min7 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp7 = New System.Windows.Forms.Button()
        Me.TestDown7 = New System.Windows.Forms.Button()
        Me.CounterRaw7 = New System.Windows.Forms.Label()
        Me.B0_7 = New System.Windows.Forms.Label()
        Me.B1_7 = New System.Windows.Forms.Label()
        Me.B2_7 = New System.Windows.Forms.Label()
        Me.B3_7 = New System.Windows.Forms.Label()
        Me.B4_7 = New System.Windows.Forms.Label()
        Me.B5_7 = New System.Windows.Forms.Label()
        Me.B6_7 = New System.Windows.Forms.Label()
        Me.B7_7 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.CounterType8 = New System.Windows.Forms.ComboBox()
        Me.PowerUp8 = New System.Windows.Forms.NumericUpDown()
        Me.Max8 = New System.Windows.Forms.NumericUpDown()
        Me.Min8 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp8 = New System.Windows.Forms.Button()
        Me.TestDown8 = New System.Windows.Forms.Button()
        Me.CounterRaw8 = New System.Windows.Forms.Label()
        Me.B0_8 = New System.Windows.Forms.Label()
        Me.B1_8 = New System.Windows.Forms.Label()
        Me.B2_8 = New System.Windows.Forms.Label()
        Me.B3_8 = New System.Windows.Forms.Label()
        Me.B4_8 = New System.Windows.Forms.Label()
        Me.B5_8 = New System.Windows.Forms.Label()
        Me.B6_8 = New System.Windows.Forms.Label()
        Me.B7_8 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CounterType9 = New System.Windows.Forms.ComboBox()
        Me.PowerUp9 = New System.Windows.Forms.NumericUpDown()
        Me.Max9 = New System.Windows.Forms.NumericUpDown()
        Me.Min9 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp9 = New System.Windows.Forms.Button()
        Me.TestDown9 = New System.Windows.Forms.Button()
        Me.CounterRaw9 = New System.Windows.Forms.Label()
        Me.B0_9 = New System.Windows.Forms.Label()
        Me.B1_9 = New System.Windows.Forms.Label()
        Me.B2_9 = New System.Windows.Forms.Label()
        Me.B3_9 = New System.Windows.Forms.Label()
        Me.B4_9 = New System.Windows.Forms.Label()
        Me.B5_9 = New System.Windows.Forms.Label()
        Me.B6_9 = New System.Windows.Forms.Label()
        Me.B7_9 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CounterType10 = New System.Windows.Forms.ComboBox()
        Me.PowerUp10 = New System.Windows.Forms.NumericUpDown()
        Me.Max10 = New System.Windows.Forms.NumericUpDown()
        Me.Min10 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp10 = New System.Windows.Forms.Button()
        Me.TestDown10 = New System.Windows.Forms.Button()
        Me.CounterRaw10 = New System.Windows.Forms.Label()
        Me.B0_10 = New System.Windows.Forms.Label()
        Me.B1_10 = New System.Windows.Forms.Label()
        Me.B2_10 = New System.Windows.Forms.Label()
        Me.B3_10 = New System.Windows.Forms.Label()
        Me.B4_10 = New System.Windows.Forms.Label()
        Me.B5_10 = New System.Windows.Forms.Label()
        Me.B6_10 = New System.Windows.Forms.Label()
        Me.B7_10 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.CounterType11 = New System.Windows.Forms.ComboBox()
        Me.PowerUp11 = New System.Windows.Forms.NumericUpDown()
        Me.Max11 = New System.Windows.Forms.NumericUpDown()
        Me.Min11 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp11 = New System.Windows.Forms.Button()
        Me.TestDown11 = New System.Windows.Forms.Button()
        Me.CounterRaw11 = New System.Windows.Forms.Label()
        Me.B0_11 = New System.Windows.Forms.Label()
        Me.B1_11 = New System.Windows.Forms.Label()
        Me.B2_11 = New System.Windows.Forms.Label()
        Me.B3_11 = New System.Windows.Forms.Label()
        Me.B4_11 = New System.Windows.Forms.Label()
        Me.B5_11 = New System.Windows.Forms.Label()
        Me.B6_11 = New System.Windows.Forms.Label()
        Me.B7_11 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.CounterType12 = New System.Windows.Forms.ComboBox()
        Me.PowerUp12 = New System.Windows.Forms.NumericUpDown()
        Me.Max12 = New System.Windows.Forms.NumericUpDown()
        Me.Min12 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp12 = New System.Windows.Forms.Button()
        Me.TestDown12 = New System.Windows.Forms.Button()
        Me.CounterRaw12 = New System.Windows.Forms.Label()
        Me.B0_12 = New System.Windows.Forms.Label()
        Me.B1_12 = New System.Windows.Forms.Label()
        Me.B2_12 = New System.Windows.Forms.Label()
        Me.B3_12 = New System.Windows.Forms.Label()
        Me.B4_12 = New System.Windows.Forms.Label()
        Me.B5_12 = New System.Windows.Forms.Label()
        Me.B6_12 = New System.Windows.Forms.Label()
        Me.B7_12 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.CounterType13 = New System.Windows.Forms.ComboBox()
        Me.PowerUp13 = New System.Windows.Forms.NumericUpDown()
        Me.Max13 = New System.Windows.Forms.NumericUpDown()
        Me.Min13 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp13 = New System.Windows.Forms.Button()
        Me.TestDown13 = New System.Windows.Forms.Button()
        Me.CounterRaw13 = New System.Windows.Forms.Label()
        Me.B0_13 = New System.Windows.Forms.Label()
        Me.B1_13 = New System.Windows.Forms.Label()
        Me.B2_13 = New System.Windows.Forms.Label()
        Me.B3_13 = New System.Windows.Forms.Label()
        Me.B4_13 = New System.Windows.Forms.Label()
        Me.B5_13 = New System.Windows.Forms.Label()
        Me.B6_13 = New System.Windows.Forms.Label()
        Me.B7_13 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.CounterType14 = New System.Windows.Forms.ComboBox()
        Me.PowerUp14 = New System.Windows.Forms.NumericUpDown()
        Me.Max14 = New System.Windows.Forms.NumericUpDown()
        Me.Min14 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp14 = New System.Windows.Forms.Button()
        Me.TestDown14 = New System.Windows.Forms.Button()
        Me.CounterRaw14 = New System.Windows.Forms.Label()
        Me.B0_14 = New System.Windows.Forms.Label()
        Me.B1_14 = New System.Windows.Forms.Label()
        Me.B2_14 = New System.Windows.Forms.Label()
        Me.B3_14 = New System.Windows.Forms.Label()
        Me.B4_14 = New System.Windows.Forms.Label()
        Me.B5_14 = New System.Windows.Forms.Label()
        Me.B6_14 = New System.Windows.Forms.Label()
        Me.B7_14 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.CounterType15 = New System.Windows.Forms.ComboBox()
        Me.PowerUp15 = New System.Windows.Forms.NumericUpDown()
        Me.Max15 = New System.Windows.Forms.NumericUpDown()
        Me.Min15 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp15 = New System.Windows.Forms.Button()
        Me.TestDown15 = New System.Windows.Forms.Button()
        Me.CounterRaw15 = New System.Windows.Forms.Label()
        Me.B0_15 = New System.Windows.Forms.Label()
        Me.B1_15 = New System.Windows.Forms.Label()
        Me.B2_15 = New System.Windows.Forms.Label()
        Me.B3_15 = New System.Windows.Forms.Label()
        Me.B4_15 = New System.Windows.Forms.Label()
        Me.B5_15 = New System.Windows.Forms.Label()
        Me.B6_15 = New System.Windows.Forms.Label()
        Me.B7_15 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.CounterType16 = New System.Windows.Forms.ComboBox()
        Me.PowerUp16 = New System.Windows.Forms.NumericUpDown()
        Me.Max16 = New System.Windows.Forms.NumericUpDown()
        Me.Min16 = New System.Windows.Forms.NumericUpDown()
        Me.TestUp16 = New System.Windows.Forms.Button()
        Me.TestDown16 = New System.Windows.Forms.Button()
        Me.CounterRaw16 = New System.Windows.Forms.Label()
        Me.B0_16 = New System.Windows.Forms.Label()
        Me.B1_16 = New System.Windows.Forms.Label()
        Me.B2_16 = New System.Windows.Forms.Label()
        Me.B3_16 = New System.Windows.Forms.Label()
        Me.B4_16 = New System.Windows.Forms.Label()
        Me.B5_16 = New System.Windows.Forms.Label()
        Me.B6_16 = New System.Windows.Forms.Label()
        Me.B7_16 = New System.Windows.Forms.Label()
        Me.Events = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.B7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Relay1 = New System.Windows.Forms.Label()
        Me.Relay2 = New System.Windows.Forms.Label()
        Me.Relay3 = New System.Windows.Forms.Label()
        Me.Relay4 = New System.Windows.Forms.Label()
        Me.Relay5 = New System.Windows.Forms.Label()
        Me.Relay6 = New System.Windows.Forms.Label()
        Me.Relay7 = New System.Windows.Forms.Label()
        Me.Relay8 = New System.Windows.Forms.Label()
        Me.Relay9 = New System.Windows.Forms.Label()
        Me.Relay10 = New System.Windows.Forms.Label()
        Me.Relay11 = New System.Windows.Forms.Label()
        Me.Relay12 = New System.Windows.Forms.Label()
        Me.Relay13 = New System.Windows.Forms.Label()
        Me.Relay14 = New System.Windows.Forms.Label()
        Me.Relay15 = New System.Windows.Forms.Label()
        Me.Relay16 = New System.Windows.Forms.Label()
        Me.Relay17 = New System.Windows.Forms.Label()
        Me.Relay18 = New System.Windows.Forms.Label()
        Me.Relay19 = New System.Windows.Forms.Label()
        Me.Relay20 = New System.Windows.Forms.Label()
        Me.Relay21 = New System.Windows.Forms.Label()
        Me.Relay22 = New System.Windows.Forms.Label()
        Me.Relay23 = New System.Windows.Forms.Label()
        Me.Relay24 = New System.Windows.Forms.Label()
        Me.Relay25 = New System.Windows.Forms.Label()
        Me.Relay26 = New System.Windows.Forms.Label()
        Me.Relay27 = New System.Windows.Forms.Label()
        Me.Relay28 = New System.Windows.Forms.Label()
        Me.Relay29 = New System.Windows.Forms.Label()
        Me.Relay30 = New System.Windows.Forms.Label()
        Me.Relay31 = New System.Windows.Forms.Label()
        Me.Relay32 = New System.Windows.Forms.Label()
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToTaralistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToTaralistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfTaralistRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToTaralistANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfTaralistORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToTaralistORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaralistOn = New System.Windows.Forms.Label()
        Me.ReactorOn = New System.Windows.Forms.Label()
        Me.ProXROn = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TaralistControlled = New System.Windows.Forms.Label()
        Me.ProXRControlled = New System.Windows.Forms.Label()
        Me.ReactorControlled = New System.Windows.Forms.Label()
        Me.MaskOR_Off = New System.Windows.Forms.Label()
        Me.MaskAND_On = New System.Windows.Forms.Label()
        Me.MaskOR_On = New System.Windows.Forms.Label()
        Me.MaskAND_Off = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1.SuspendLayout()
        Me.GiveControl.SuspendLayout()
        CType(Me.Min1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 21)
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.TabIndex = 0
        '
        'CounterType1
        '
        Me.CounterType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType1.Location = New System.Drawing.Point(40, 62)
        Me.CounterType1.Name = "CounterType1"
        Me.CounterType1.Size = New System.Drawing.Size(140, 21)
        Me.CounterType1.TabIndex = 1
        '
        'PowerUp1
        '
        Me.PowerUp1.Location = New System.Drawing.Point(188, 62)
        Me.PowerUp1.Name = "PowerUp1"
        Me.PowerUp1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp1.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp1.TabIndex = 2
        '
        'Max1
        '
        Me.Max1.Location = New System.Drawing.Point(256, 62)
        Me.Max1.Name = "Max1"
        Me.Max1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max1.Size = New System.Drawing.Size(60, 20)
        Me.Max1.TabIndex = 3
        '
        'Min1
        '
        Me.Min1.Location = New System.Drawing.Point(324, 62)
        Me.Min1.Name = "Min1"
        Me.Min1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min1.Size = New System.Drawing.Size(60, 20)
        Me.Min1.TabIndex = 4
        '
        'TestUp1
        '
        Me.TestUp1.Location = New System.Drawing.Point(392, 61)
        Me.TestUp1.Name = "TestUp1"
        Me.TestUp1.Size = New System.Drawing.Size(40, 23)
        Me.TestUp1.Text = "Up"
        Me.TestUp1.TabIndex = 5
        '
        'TestDown1
        '
        Me.TestDown1.Location = New System.Drawing.Point(436, 61)
        Me.TestDown1.Name = "TestDown1"
        Me.TestDown1.Size = New System.Drawing.Size(48, 23)
        Me.TestDown1.Text = "Down"
        Me.TestDown1.TabIndex = 6
        '
        'CounterRaw1
        '
        Me.CounterRaw1.BackColor = System.Drawing.Color.White
        Me.CounterRaw1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw1.Location = New System.Drawing.Point(490, 62)
        Me.CounterRaw1.Name = "CounterRaw1"
        Me.CounterRaw1.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw1.Text = "0"
        Me.CounterRaw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw1.TabIndex = 7
        '
        'B7_1
        '
        Me.B7_1.BackColor = System.Drawing.Color.White
        Me.B7_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_1.Location = New System.Drawing.Point(542, 62)
        Me.B7_1.Name = "B7_1"
        Me.B7_1.Size = New System.Drawing.Size(22, 21)
        Me.B7_1.Text = "0"
        Me.B7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_1.TabIndex = 8
        '
        'B6_1
        '
        Me.B6_1.BackColor = System.Drawing.Color.White
        Me.B6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_1.Location = New System.Drawing.Point(566, 62)
        Me.B6_1.Name = "B6_1"
        Me.B6_1.Size = New System.Drawing.Size(22, 21)
        Me.B6_1.Text = "0"
        Me.B6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_1.TabIndex = 9
        '
        'B5_1
        '
        Me.B5_1.BackColor = System.Drawing.Color.White
        Me.B5_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_1.Location = New System.Drawing.Point(590, 62)
        Me.B5_1.Name = "B5_1"
        Me.B5_1.Size = New System.Drawing.Size(22, 21)
        Me.B5_1.Text = "0"
        Me.B5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_1.TabIndex = 10
        '
        'B4_1
        '
        Me.B4_1.BackColor = System.Drawing.Color.White
        Me.B4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_1.Location = New System.Drawing.Point(614, 62)
        Me.B4_1.Name = "B4_1"
        Me.B4_1.Size = New System.Drawing.Size(22, 21)
        Me.B4_1.Text = "0"
        Me.B4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_1.TabIndex = 11
        '
        'B3_1
        '
        Me.B3_1.BackColor = System.Drawing.Color.White
        Me.B3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_1.Location = New System.Drawing.Point(638, 62)
        Me.B3_1.Name = "B3_1"
        Me.B3_1.Size = New System.Drawing.Size(22, 21)
        Me.B3_1.Text = "0"
        Me.B3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_1.TabIndex = 12
        '
        'B2_1
        '
        Me.B2_1.BackColor = System.Drawing.Color.White
        Me.B2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_1.Location = New System.Drawing.Point(662, 62)
        Me.B2_1.Name = "B2_1"
        Me.B2_1.Size = New System.Drawing.Size(22, 21)
        Me.B2_1.Text = "0"
        Me.B2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_1.TabIndex = 13
        '
        'B1_1
        '
        Me.B1_1.BackColor = System.Drawing.Color.White
        Me.B1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_1.Location = New System.Drawing.Point(686, 62)
        Me.B1_1.Name = "B1_1"
        Me.B1_1.Size = New System.Drawing.Size(22, 21)
        Me.B1_1.Text = "0"
        Me.B1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_1.TabIndex = 14
        '
        'B0_1
        '
        Me.B0_1.BackColor = System.Drawing.Color.White
        Me.B0_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_1.Location = New System.Drawing.Point(710, 62)
        Me.B0_1.Name = "B0_1"
        Me.B0_1.Size = New System.Drawing.Size(22, 21)
        Me.B0_1.Text = "0"
        Me.B0_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_1.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 21)
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.TabIndex = 16
        '
        'CounterType2
        '
        Me.CounterType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType2.Location = New System.Drawing.Point(40, 96)
        Me.CounterType2.Name = "CounterType2"
        Me.CounterType2.Size = New System.Drawing.Size(140, 21)
        Me.CounterType2.TabIndex = 17
        '
        'PowerUp2
        '
        Me.PowerUp2.Location = New System.Drawing.Point(188, 96)
        Me.PowerUp2.Name = "PowerUp2"
        Me.PowerUp2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp2.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp2.TabIndex = 18
        '
        'Max2
        '
        Me.Max2.Location = New System.Drawing.Point(256, 96)
        Me.Max2.Name = "Max2"
        Me.Max2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max2.Size = New System.Drawing.Size(60, 20)
        Me.Max2.TabIndex = 19
        '
        'Min2
        '
        Me.Min2.Location = New System.Drawing.Point(324, 96)
        Me.Min2.Name = "Min2"
        Me.Min2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min2.Size = New System.Drawing.Size(60, 20)
        Me.Min2.TabIndex = 20
        '
        'TestUp2
        '
        Me.TestUp2.Location = New System.Drawing.Point(392, 95)
        Me.TestUp2.Name = "TestUp2"
        Me.TestUp2.Size = New System.Drawing.Size(40, 23)
        Me.TestUp2.Text = "Up"
        Me.TestUp2.TabIndex = 21
        '
        'TestDown2
        '
        Me.TestDown2.Location = New System.Drawing.Point(436, 95)
        Me.TestDown2.Name = "TestDown2"
        Me.TestDown2.Size = New System.Drawing.Size(48, 23)
        Me.TestDown2.Text = "Down"
        Me.TestDown2.TabIndex = 22
        '
        'CounterRaw2
        '
        Me.CounterRaw2.BackColor = System.Drawing.Color.White
        Me.CounterRaw2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw2.Location = New System.Drawing.Point(490, 96)
        Me.CounterRaw2.Name = "CounterRaw2"
        Me.CounterRaw2.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw2.Text = "0"
        Me.CounterRaw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw2.TabIndex = 23
        '
        'B7_2
        '
        Me.B7_2.BackColor = System.Drawing.Color.White
        Me.B7_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_2.Location = New System.Drawing.Point(542, 96)
        Me.B7_2.Name = "B7_2"
        Me.B7_2.Size = New System.Drawing.Size(22, 21)
        Me.B7_2.Text = "0"
        Me.B7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_2.TabIndex = 24
        '
        'B6_2
        '
        Me.B6_2.BackColor = System.Drawing.Color.White
        Me.B6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_2.Location = New System.Drawing.Point(566, 96)
        Me.B6_2.Name = "B6_2"
        Me.B6_2.Size = New System.Drawing.Size(22, 21)
        Me.B6_2.Text = "0"
        Me.B6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_2.TabIndex = 25
        '
        'B5_2
        '
        Me.B5_2.BackColor = System.Drawing.Color.White
        Me.B5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_2.Location = New System.Drawing.Point(590, 96)
        Me.B5_2.Name = "B5_2"
        Me.B5_2.Size = New System.Drawing.Size(22, 21)
        Me.B5_2.Text = "0"
        Me.B5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_2.TabIndex = 26
        '
        'B4_2
        '
        Me.B4_2.BackColor = System.Drawing.Color.White
        Me.B4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_2.Location = New System.Drawing.Point(614, 96)
        Me.B4_2.Name = "B4_2"
        Me.B4_2.Size = New System.Drawing.Size(22, 21)
        Me.B4_2.Text = "0"
        Me.B4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_2.TabIndex = 27
        '
        'B3_2
        '
        Me.B3_2.BackColor = System.Drawing.Color.White
        Me.B3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_2.Location = New System.Drawing.Point(638, 96)
        Me.B3_2.Name = "B3_2"
        Me.B3_2.Size = New System.Drawing.Size(22, 21)
        Me.B3_2.Text = "0"
        Me.B3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_2.TabIndex = 28
        '
        'B2_2
        '
        Me.B2_2.BackColor = System.Drawing.Color.White
        Me.B2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_2.Location = New System.Drawing.Point(662, 96)
        Me.B2_2.Name = "B2_2"
        Me.B2_2.Size = New System.Drawing.Size(22, 21)
        Me.B2_2.Text = "0"
        Me.B2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_2.TabIndex = 29
        '
        'B1_2
        '
        Me.B1_2.BackColor = System.Drawing.Color.White
        Me.B1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_2.Location = New System.Drawing.Point(686, 96)
        Me.B1_2.Name = "B1_2"
        Me.B1_2.Size = New System.Drawing.Size(22, 21)
        Me.B1_2.Text = "0"
        Me.B1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_2.TabIndex = 30
        '
        'B0_2
        '
        Me.B0_2.BackColor = System.Drawing.Color.White
        Me.B0_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_2.Location = New System.Drawing.Point(710, 96)
        Me.B0_2.Name = "B0_2"
        Me.B0_2.Size = New System.Drawing.Size(22, 21)
        Me.B0_2.Text = "0"
        Me.B0_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_2.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 21)
        Me.Label25.Text = "3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.TabIndex = 32
        '
        'CounterType3
        '
        Me.CounterType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType3.Location = New System.Drawing.Point(40, 130)
        Me.CounterType3.Name = "CounterType3"
        Me.CounterType3.Size = New System.Drawing.Size(140, 21)
        Me.CounterType3.TabIndex = 33
        '
        'PowerUp3
        '
        Me.PowerUp3.Location = New System.Drawing.Point(188, 130)
        Me.PowerUp3.Name = "PowerUp3"
        Me.PowerUp3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp3.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp3.TabIndex = 34
        '
        'Max3
        '
        Me.Max3.Location = New System.Drawing.Point(256, 130)
        Me.Max3.Name = "Max3"
        Me.Max3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max3.Size = New System.Drawing.Size(60, 20)
        Me.Max3.TabIndex = 35
        '
        'Min3
        '
        Me.Min3.Location = New System.Drawing.Point(324, 130)
        Me.Min3.Name = "Min3"
        Me.Min3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min3.Size = New System.Drawing.Size(60, 20)
        Me.Min3.TabIndex = 36
        '
        'TestUp3
        '
        Me.TestUp3.Location = New System.Drawing.Point(392, 129)
        Me.TestUp3.Name = "TestUp3"
        Me.TestUp3.Size = New System.Drawing.Size(40, 23)
        Me.TestUp3.Text = "Up"
        Me.TestUp3.TabIndex = 37
        '
        'TestDown3
        '
        Me.TestDown3.Location = New System.Drawing.Point(436, 129)
        Me.TestDown3.Name = "TestDown3"
        Me.TestDown3.Size = New System.Drawing.Size(48, 23)
        Me.TestDown3.Text = "Down"
        Me.TestDown3.TabIndex = 38
        '
        'CounterRaw3
        '
        Me.CounterRaw3.BackColor = System.Drawing.Color.White
        Me.CounterRaw3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw3.Location = New System.Drawing.Point(490, 130)
        Me.CounterRaw3.Name = "CounterRaw3"
        Me.CounterRaw3.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw3.Text = "0"
        Me.CounterRaw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw3.TabIndex = 39
        '
        'B7_3
        '
        Me.B7_3.BackColor = System.Drawing.Color.White
        Me.B7_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_3.Location = New System.Drawing.Point(542, 130)
        Me.B7_3.Name = "B7_3"
        Me.B7_3.Size = New System.Drawing.Size(22, 21)
        Me.B7_3.Text = "0"
        Me.B7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_3.TabIndex = 40
        '
        'B6_3
        '
        Me.B6_3.BackColor = System.Drawing.Color.White
        Me.B6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_3.Location = New System.Drawing.Point(566, 130)
        Me.B6_3.Name = "B6_3"
        Me.B6_3.Size = New System.Drawing.Size(22, 21)
        Me.B6_3.Text = "0"
        Me.B6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_3.TabIndex = 41
        '
        'B5_3
        '
        Me.B5_3.BackColor = System.Drawing.Color.White
        Me.B5_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_3.Location = New System.Drawing.Point(590, 130)
        Me.B5_3.Name = "B5_3"
        Me.B5_3.Size = New System.Drawing.Size(22, 21)
        Me.B5_3.Text = "0"
        Me.B5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_3.TabIndex = 42
        '
        'B4_3
        '
        Me.B4_3.BackColor = System.Drawing.Color.White
        Me.B4_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_3.Location = New System.Drawing.Point(614, 130)
        Me.B4_3.Name = "B4_3"
        Me.B4_3.Size = New System.Drawing.Size(22, 21)
        Me.B4_3.Text = "0"
        Me.B4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_3.TabIndex = 43
        '
        'B3_3
        '
        Me.B3_3.BackColor = System.Drawing.Color.White
        Me.B3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_3.Location = New System.Drawing.Point(638, 130)
        Me.B3_3.Name = "B3_3"
        Me.B3_3.Size = New System.Drawing.Size(22, 21)
        Me.B3_3.Text = "0"
        Me.B3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_3.TabIndex = 44
        '
        'B2_3
        '
        Me.B2_3.BackColor = System.Drawing.Color.White
        Me.B2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_3.Location = New System.Drawing.Point(662, 130)
        Me.B2_3.Name = "B2_3"
        Me.B2_3.Size = New System.Drawing.Size(22, 21)
        Me.B2_3.Text = "0"
        Me.B2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_3.TabIndex = 45
        '
        'B1_3
        '
        Me.B1_3.BackColor = System.Drawing.Color.White
        Me.B1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_3.Location = New System.Drawing.Point(686, 130)
        Me.B1_3.Name = "B1_3"
        Me.B1_3.Size = New System.Drawing.Size(22, 21)
        Me.B1_3.Text = "0"
        Me.B1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_3.TabIndex = 46
        '
        'B0_3
        '
        Me.B0_3.BackColor = System.Drawing.Color.White
        Me.B0_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_3.Location = New System.Drawing.Point(710, 130)
        Me.B0_3.Name = "B0_3"
        Me.B0_3.Size = New System.Drawing.Size(22, 21)
        Me.B0_3.Text = "0"
        Me.B0_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_3.TabIndex = 47
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 164)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 21)
        Me.Label35.Text = "4"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.TabIndex = 48
        '
        'CounterType4
        '
        Me.CounterType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType4.Location = New System.Drawing.Point(40, 164)
        Me.CounterType4.Name = "CounterType4"
        Me.CounterType4.Size = New System.Drawing.Size(140, 21)
        Me.CounterType4.TabIndex = 49
        '
        'PowerUp4
        '
        Me.PowerUp4.Location = New System.Drawing.Point(188, 164)
        Me.PowerUp4.Name = "PowerUp4"
        Me.PowerUp4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp4.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp4.TabIndex = 50
        '
        'Max4
        '
        Me.Max4.Location = New System.Drawing.Point(256, 164)
        Me.Max4.Name = "Max4"
        Me.Max4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max4.Size = New System.Drawing.Size(60, 20)
        Me.Max4.TabIndex = 51
        '
        'Min4
        '
        Me.Min4.Location = New System.Drawing.Point(324, 164)
        Me.Min4.Name = "Min4"
        Me.Min4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min4.Size = New System.Drawing.Size(60, 20)
        Me.Min4.TabIndex = 52
        '
        'TestUp4
        '
        Me.TestUp4.Location = New System.Drawing.Point(392, 163)
        Me.TestUp4.Name = "TestUp4"
        Me.TestUp4.Size = New System.Drawing.Size(40, 23)
        Me.TestUp4.Text = "Up"
        Me.TestUp4.TabIndex = 53
        '
        'TestDown4
        '
        Me.TestDown4.Location = New System.Drawing.Point(436, 163)
        Me.TestDown4.Name = "TestDown4"
        Me.TestDown4.Size = New System.Drawing.Size(48, 23)
        Me.TestDown4.Text = "Down"
        Me.TestDown4.TabIndex = 54
        '
        'CounterRaw4
        '
        Me.CounterRaw4.BackColor = System.Drawing.Color.White
        Me.CounterRaw4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw4.Location = New System.Drawing.Point(490, 164)
        Me.CounterRaw4.Name = "CounterRaw4"
        Me.CounterRaw4.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw4.Text = "0"
        Me.CounterRaw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw4.TabIndex = 55
        '
        'B7_4
        '
        Me.B7_4.BackColor = System.Drawing.Color.White
        Me.B7_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_4.Location = New System.Drawing.Point(542, 164)
        Me.B7_4.Name = "B7_4"
        Me.B7_4.Size = New System.Drawing.Size(22, 21)
        Me.B7_4.Text = "0"
        Me.B7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_4.TabIndex = 56
        '
        'B6_4
        '
        Me.B6_4.BackColor = System.Drawing.Color.White
        Me.B6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_4.Location = New System.Drawing.Point(566, 164)
        Me.B6_4.Name = "B6_4"
        Me.B6_4.Size = New System.Drawing.Size(22, 21)
        Me.B6_4.Text = "0"
        Me.B6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_4.TabIndex = 57
        '
        'B5_4
        '
        Me.B5_4.BackColor = System.Drawing.Color.White
        Me.B5_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_4.Location = New System.Drawing.Point(590, 164)
        Me.B5_4.Name = "B5_4"
        Me.B5_4.Size = New System.Drawing.Size(22, 21)
        Me.B5_4.Text = "0"
        Me.B5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_4.TabIndex = 58
        '
        'B4_4
        '
        Me.B4_4.BackColor = System.Drawing.Color.White
        Me.B4_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_4.Location = New System.Drawing.Point(614, 164)
        Me.B4_4.Name = "B4_4"
        Me.B4_4.Size = New System.Drawing.Size(22, 21)
        Me.B4_4.Text = "0"
        Me.B4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_4.TabIndex = 59
        '
        'B3_4
        '
        Me.B3_4.BackColor = System.Drawing.Color.White
        Me.B3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_4.Location = New System.Drawing.Point(638, 164)
        Me.B3_4.Name = "B3_4"
        Me.B3_4.Size = New System.Drawing.Size(22, 21)
        Me.B3_4.Text = "0"
        Me.B3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_4.TabIndex = 60
        '
        'B2_4
        '
        Me.B2_4.BackColor = System.Drawing.Color.White
        Me.B2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_4.Location = New System.Drawing.Point(662, 164)
        Me.B2_4.Name = "B2_4"
        Me.B2_4.Size = New System.Drawing.Size(22, 21)
        Me.B2_4.Text = "0"
        Me.B2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_4.TabIndex = 61
        '
        'B1_4
        '
        Me.B1_4.BackColor = System.Drawing.Color.White
        Me.B1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_4.Location = New System.Drawing.Point(686, 164)
        Me.B1_4.Name = "B1_4"
        Me.B1_4.Size = New System.Drawing.Size(22, 21)
        Me.B1_4.Text = "0"
        Me.B1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_4.TabIndex = 62
        '
        'B0_4
        '
        Me.B0_4.BackColor = System.Drawing.Color.White
        Me.B0_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_4.Location = New System.Drawing.Point(710, 164)
        Me.B0_4.Name = "B0_4"
        Me.B0_4.Size = New System.Drawing.Size(22, 21)
        Me.B0_4.Text = "0"
        Me.B0_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_4.TabIndex = 63
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 198)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 21)
        Me.Label45.Text = "5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.TabIndex = 64
        '
        'CounterType5
        '
        Me.CounterType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType5.Location = New System.Drawing.Point(40, 198)
        Me.CounterType5.Name = "CounterType5"
        Me.CounterType5.Size = New System.Drawing.Size(140, 21)
        Me.CounterType5.TabIndex = 65
        '
        'PowerUp5
        '
        Me.PowerUp5.Location = New System.Drawing.Point(188, 198)
        Me.PowerUp5.Name = "PowerUp5"
        Me.PowerUp5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp5.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp5.TabIndex = 66
        '
        'Max5
        '
        Me.Max5.Location = New System.Drawing.Point(256, 198)
        Me.Max5.Name = "Max5"
        Me.Max5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max5.Size = New System.Drawing.Size(60, 20)
        Me.Max5.TabIndex = 67
        '
        'Min5
        '
        Me.Min5.Location = New System.Drawing.Point(324, 198)
        Me.Min5.Name = "Min5"
        Me.Min5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min5.Size = New System.Drawing.Size(60, 20)
        Me.Min5.TabIndex = 68
        '
        'TestUp5
        '
        Me.TestUp5.Location = New System.Drawing.Point(392, 197)
        Me.TestUp5.Name = "TestUp5"
        Me.TestUp5.Size = New System.Drawing.Size(40, 23)
        Me.TestUp5.Text = "Up"
        Me.TestUp5.TabIndex = 69
        '
        'TestDown5
        '
        Me.TestDown5.Location = New System.Drawing.Point(436, 197)
        Me.TestDown5.Name = "TestDown5"
        Me.TestDown5.Size = New System.Drawing.Size(48, 23)
        Me.TestDown5.Text = "Down"
        Me.TestDown5.TabIndex = 70
        '
        'CounterRaw5
        '
        Me.CounterRaw5.BackColor = System.Drawing.Color.White
        Me.CounterRaw5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw5.Location = New System.Drawing.Point(490, 198)
        Me.CounterRaw5.Name = "CounterRaw5"
        Me.CounterRaw5.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw5.Text = "0"
        Me.CounterRaw5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw5.TabIndex = 71
        '
        'B7_5
        '
        Me.B7_5.BackColor = System.Drawing.Color.White
        Me.B7_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_5.Location = New System.Drawing.Point(542, 198)
        Me.B7_5.Name = "B7_5"
        Me.B7_5.Size = New System.Drawing.Size(22, 21)
        Me.B7_5.Text = "0"
        Me.B7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_5.TabIndex = 72
        '
        'B6_5
        '
        Me.B6_5.BackColor = System.Drawing.Color.White
        Me.B6_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_5.Location = New System.Drawing.Point(566, 198)
        Me.B6_5.Name = "B6_5"
        Me.B6_5.Size = New System.Drawing.Size(22, 21)
        Me.B6_5.Text = "0"
        Me.B6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_5.TabIndex = 73
        '
        'B5_5
        '
        Me.B5_5.BackColor = System.Drawing.Color.White
        Me.B5_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_5.Location = New System.Drawing.Point(590, 198)
        Me.B5_5.Name = "B5_5"
        Me.B5_5.Size = New System.Drawing.Size(22, 21)
        Me.B5_5.Text = "0"
        Me.B5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_5.TabIndex = 74
        '
        'B4_5
        '
        Me.B4_5.BackColor = System.Drawing.Color.White
        Me.B4_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_5.Location = New System.Drawing.Point(614, 198)
        Me.B4_5.Name = "B4_5"
        Me.B4_5.Size = New System.Drawing.Size(22, 21)
        Me.B4_5.Text = "0"
        Me.B4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_5.TabIndex = 75
        '
        'B3_5
        '
        Me.B3_5.BackColor = System.Drawing.Color.White
        Me.B3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_5.Location = New System.Drawing.Point(638, 198)
        Me.B3_5.Name = "B3_5"
        Me.B3_5.Size = New System.Drawing.Size(22, 21)
        Me.B3_5.Text = "0"
        Me.B3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_5.TabIndex = 76
        '
        'B2_5
        '
        Me.B2_5.BackColor = System.Drawing.Color.White
        Me.B2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_5.Location = New System.Drawing.Point(662, 198)
        Me.B2_5.Name = "B2_5"
        Me.B2_5.Size = New System.Drawing.Size(22, 21)
        Me.B2_5.Text = "0"
        Me.B2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_5.TabIndex = 77
        '
        'B1_5
        '
        Me.B1_5.BackColor = System.Drawing.Color.White
        Me.B1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_5.Location = New System.Drawing.Point(686, 198)
        Me.B1_5.Name = "B1_5"
        Me.B1_5.Size = New System.Drawing.Size(22, 21)
        Me.B1_5.Text = "0"
        Me.B1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_5.TabIndex = 78
        '
        'B0_5
        '
        Me.B0_5.BackColor = System.Drawing.Color.White
        Me.B0_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_5.Location = New System.Drawing.Point(710, 198)
        Me.B0_5.Name = "B0_5"
        Me.B0_5.Size = New System.Drawing.Size(22, 21)
        Me.B0_5.Text = "0"
        Me.B0_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_5.TabIndex = 79
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 232)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 21)
        Me.Label55.Text = "6"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.TabIndex = 80
        '
        'CounterType6
        '
        Me.CounterType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType6.Location = New System.Drawing.Point(40, 232)
        Me.CounterType6.Name = "CounterType6"
        Me.CounterType6.Size = New System.Drawing.Size(140, 21)
        Me.CounterType6.TabIndex = 81
        '
        'PowerUp6
        '
        Me.PowerUp6.Location = New System.Drawing.Point(188, 232)
        Me.PowerUp6.Name = "PowerUp6"
        Me.PowerUp6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp6.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp6.TabIndex = 82
        '
        'Max6
        '
        Me.Max6.Location = New System.Drawing.Point(256, 232)
        Me.Max6.Name = "Max6"
        Me.Max6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max6.Size = New System.Drawing.Size(60, 20)
        Me.Max6.TabIndex = 83
        '
        'Min6
        '
        Me.Min6.Location = New System.Drawing.Point(324, 232)
        Me.Min6.Name = "Min6"
        Me.Min6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min6.Size = New System.Drawing.Size(60, 20)
        Me.Min6.TabIndex = 84
        '
        'TestUp6
        '
        Me.TestUp6.Location = New System.Drawing.Point(392, 231)
        Me.TestUp6.Name = "TestUp6"
        Me.TestUp6.Size = New System.Drawing.Size(40, 23)
        Me.TestUp6.Text = "Up"
        Me.TestUp6.TabIndex = 85
        '
        'TestDown6
        '
        Me.TestDown6.Location = New System.Drawing.Point(436, 231)
        Me.TestDown6.Name = "TestDown6"
        Me.TestDown6.Size = New System.Drawing.Size(48, 23)
        Me.TestDown6.Text = "Down"
        Me.TestDown6.TabIndex = 86
        '
        'CounterRaw6
        '
        Me.CounterRaw6.BackColor = System.Drawing.Color.White
        Me.CounterRaw6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw6.Location = New System.Drawing.Point(490, 232)
        Me.CounterRaw6.Name = "CounterRaw6"
        Me.CounterRaw6.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw6.Text = "0"
        Me.CounterRaw6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw6.TabIndex = 87
        '
        'B7_6
        '
        Me.B7_6.BackColor = System.Drawing.Color.White
        Me.B7_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_6.Location = New System.Drawing.Point(542, 232)
        Me.B7_6.Name = "B7_6"
        Me.B7_6.Size = New System.Drawing.Size(22, 21)
        Me.B7_6.Text = "0"
        Me.B7_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_6.TabIndex = 88
        '
        'B6_6
        '
        Me.B6_6.BackColor = System.Drawing.Color.White
        Me.B6_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_6.Location = New System.Drawing.Point(566, 232)
        Me.B6_6.Name = "B6_6"
        Me.B6_6.Size = New System.Drawing.Size(22, 21)
        Me.B6_6.Text = "0"
        Me.B6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_6.TabIndex = 89
        '
        'B5_6
        '
        Me.B5_6.BackColor = System.Drawing.Color.White
        Me.B5_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_6.Location = New System.Drawing.Point(590, 232)
        Me.B5_6.Name = "B5_6"
        Me.B5_6.Size = New System.Drawing.Size(22, 21)
        Me.B5_6.Text = "0"
        Me.B5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_6.TabIndex = 90
        '
        'B4_6
        '
        Me.B4_6.BackColor = System.Drawing.Color.White
        Me.B4_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_6.Location = New System.Drawing.Point(614, 232)
        Me.B4_6.Name = "B4_6"
        Me.B4_6.Size = New System.Drawing.Size(22, 21)
        Me.B4_6.Text = "0"
        Me.B4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_6.TabIndex = 91
        '
        'B3_6
        '
        Me.B3_6.BackColor = System.Drawing.Color.White
        Me.B3_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_6.Location = New System.Drawing.Point(638, 232)
        Me.B3_6.Name = "B3_6"
        Me.B3_6.Size = New System.Drawing.Size(22, 21)
        Me.B3_6.Text = "0"
        Me.B3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_6.TabIndex = 92
        '
        'B2_6
        '
        Me.B2_6.BackColor = System.Drawing.Color.White
        Me.B2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_6.Location = New System.Drawing.Point(662, 232)
        Me.B2_6.Name = "B2_6"
        Me.B2_6.Size = New System.Drawing.Size(22, 21)
        Me.B2_6.Text = "0"
        Me.B2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_6.TabIndex = 93
        '
        'B1_6
        '
        Me.B1_6.BackColor = System.Drawing.Color.White
        Me.B1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_6.Location = New System.Drawing.Point(686, 232)
        Me.B1_6.Name = "B1_6"
        Me.B1_6.Size = New System.Drawing.Size(22, 21)
        Me.B1_6.Text = "0"
        Me.B1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_6.TabIndex = 94
        '
        'B0_6
        '
        Me.B0_6.BackColor = System.Drawing.Color.White
        Me.B0_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_6.Location = New System.Drawing.Point(710, 232)
        Me.B0_6.Name = "B0_6"
        Me.B0_6.Size = New System.Drawing.Size(22, 21)
        Me.B0_6.Text = "0"
        Me.B0_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_6.TabIndex = 95
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 266)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 21)
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label65.TabIndex = 96
        '
        'CounterType7
        '
        Me.CounterType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType7.Location = New System.Drawing.Point(40, 266)
        Me.CounterType7.Name = "CounterType7"
        Me.CounterType7.Size = New System.Drawing.Size(140, 21)
        Me.CounterType7.TabIndex = 97
        '
        'PowerUp7
        '
        Me.PowerUp7.Location = New System.Drawing.Point(188, 266)
        Me.PowerUp7.Name = "PowerUp7"
        Me.PowerUp7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp7.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp7.TabIndex = 98
        '
        'Max7
        '
        Me.Max7.Location = New System.Drawing.Point(256, 266)
        Me.Max7.Name = "Max7"
        Me.Max7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max7.Size = New System.Drawing.Size(60, 20)
        Me.Max7.TabIndex = 99
        '
        'Min7
        '
        Me.Min7.Location = New System.Drawing.Point(324, 266)
        Me.Min7.Name = "Min7"
        Me.Min7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min7.Size = New System.Drawing.Size(60, 20)
        Me.Min7.TabIndex = 100
        '
        'TestUp7
        '
        Me.TestUp7.Location = New System.Drawing.Point(392, 265)
        Me.TestUp7.Name = "TestUp7"
        Me.TestUp7.Size = New System.Drawing.Size(40, 23)
        Me.TestUp7.Text = "Up"
        Me.TestUp7.TabIndex = 101
        '
        'TestDown7
        '
        Me.TestDown7.Location = New System.Drawing.Point(436, 265)
        Me.TestDown7.Name = "TestDown7"
        Me.TestDown7.Size = New System.Drawing.Size(48, 23)
        Me.TestDown7.Text = "Down"
        Me.TestDown7.TabIndex = 102
        '
        'CounterRaw7
        '
        Me.CounterRaw7.BackColor = System.Drawing.Color.White
        Me.CounterRaw7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw7.Location = New System.Drawing.Point(490, 266)
        Me.CounterRaw7.Name = "CounterRaw7"
        Me.CounterRaw7.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw7.Text = "0"
        Me.CounterRaw7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw7.TabIndex = 103
        '
        'B7_7
        '
        Me.B7_7.BackColor = System.Drawing.Color.White
        Me.B7_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_7.Location = New System.Drawing.Point(542, 266)
        Me.B7_7.Name = "B7_7"
        Me.B7_7.Size = New System.Drawing.Size(22, 21)
        Me.B7_7.Text = "0"
        Me.B7_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_7.TabIndex = 104
        '
        'B6_7
        '
        Me.B6_7.BackColor = System.Drawing.Color.White
        Me.B6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_7.Location = New System.Drawing.Point(566, 266)
        Me.B6_7.Name = "B6_7"
        Me.B6_7.Size = New System.Drawing.Size(22, 21)
        Me.B6_7.Text = "0"
        Me.B6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_7.TabIndex = 105
        '
        'B5_7
        '
        Me.B5_7.BackColor = System.Drawing.Color.White
        Me.B5_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_7.Location = New System.Drawing.Point(590, 266)
        Me.B5_7.Name = "B5_7"
        Me.B5_7.Size = New System.Drawing.Size(22, 21)
        Me.B5_7.Text = "0"
        Me.B5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_7.TabIndex = 106
        '
        'B4_7
        '
        Me.B4_7.BackColor = System.Drawing.Color.White
        Me.B4_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_7.Location = New System.Drawing.Point(614, 266)
        Me.B4_7.Name = "B4_7"
        Me.B4_7.Size = New System.Drawing.Size(22, 21)
        Me.B4_7.Text = "0"
        Me.B4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_7.TabIndex = 107
        '
        'B3_7
        '
        Me.B3_7.BackColor = System.Drawing.Color.White
        Me.B3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_7.Location = New System.Drawing.Point(638, 266)
        Me.B3_7.Name = "B3_7"
        Me.B3_7.Size = New System.Drawing.Size(22, 21)
        Me.B3_7.Text = "0"
        Me.B3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_7.TabIndex = 108
        '
        'B2_7
        '
        Me.B2_7.BackColor = System.Drawing.Color.White
        Me.B2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_7.Location = New System.Drawing.Point(662, 266)
        Me.B2_7.Name = "B2_7"
        Me.B2_7.Size = New System.Drawing.Size(22, 21)
        Me.B2_7.Text = "0"
        Me.B2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_7.TabIndex = 109
        '
        'B1_7
        '
        Me.B1_7.BackColor = System.Drawing.Color.White
        Me.B1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_7.Location = New System.Drawing.Point(686, 266)
        Me.B1_7.Name = "B1_7"
        Me.B1_7.Size = New System.Drawing.Size(22, 21)
        Me.B1_7.Text = "0"
        Me.B1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_7.TabIndex = 110
        '
        'B0_7
        '
        Me.B0_7.BackColor = System.Drawing.Color.White
        Me.B0_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_7.Location = New System.Drawing.Point(710, 266)
        Me.B0_7.Name = "B0_7"
        Me.B0_7.Size = New System.Drawing.Size(22, 21)
        Me.B0_7.Text = "0"
        Me.B0_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_7.TabIndex = 111
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(8, 300)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(22, 21)
        Me.Label75.Text = "8"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.TabIndex = 112
        '
        'CounterType8
        '
        Me.CounterType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType8.Location = New System.Drawing.Point(40, 300)
        Me.CounterType8.Name = "CounterType8"
        Me.CounterType8.Size = New System.Drawing.Size(140, 21)
        Me.CounterType8.TabIndex = 113
        '
        'PowerUp8
        '
        Me.PowerUp8.Location = New System.Drawing.Point(188, 300)
        Me.PowerUp8.Name = "PowerUp8"
        Me.PowerUp8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp8.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp8.TabIndex = 114
        '
        'Max8
        '
        Me.Max8.Location = New System.Drawing.Point(256, 300)
        Me.Max8.Name = "Max8"
        Me.Max8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max8.Size = New System.Drawing.Size(60, 20)
        Me.Max8.TabIndex = 115
        '
        'Min8
        '
        Me.Min8.Location = New System.Drawing.Point(324, 300)
        Me.Min8.Name = "Min8"
        Me.Min8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min8.Size = New System.Drawing.Size(60, 20)
        Me.Min8.TabIndex = 116
        '
        'TestUp8
        '
        Me.TestUp8.Location = New System.Drawing.Point(392, 299)
        Me.TestUp8.Name = "TestUp8"
        Me.TestUp8.Size = New System.Drawing.Size(40, 23)
        Me.TestUp8.Text = "Up"
        Me.TestUp8.TabIndex = 117
        '
        'TestDown8
        '
        Me.TestDown8.Location = New System.Drawing.Point(436, 299)
        Me.TestDown8.Name = "TestDown8"
        Me.TestDown8.Size = New System.Drawing.Size(48, 23)
        Me.TestDown8.Text = "Down"
        Me.TestDown8.TabIndex = 118
        '
        'CounterRaw8
        '
        Me.CounterRaw8.BackColor = System.Drawing.Color.White
        Me.CounterRaw8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw8.Location = New System.Drawing.Point(490, 300)
        Me.CounterRaw8.Name = "CounterRaw8"
        Me.CounterRaw8.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw8.Text = "0"
        Me.CounterRaw8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw8.TabIndex = 119
        '
        'B7_8
        '
        Me.B7_8.BackColor = System.Drawing.Color.White
        Me.B7_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_8.Location = New System.Drawing.Point(542, 300)
        Me.B7_8.Name = "B7_8"
        Me.B7_8.Size = New System.Drawing.Size(22, 21)
        Me.B7_8.Text = "0"
        Me.B7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_8.TabIndex = 120
        '
        'B6_8
        '
        Me.B6_8.BackColor = System.Drawing.Color.White
        Me.B6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_8.Location = New System.Drawing.Point(566, 300)
        Me.B6_8.Name = "B6_8"
        Me.B6_8.Size = New System.Drawing.Size(22, 21)
        Me.B6_8.Text = "0"
        Me.B6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_8.TabIndex = 121
        '
        'B5_8
        '
        Me.B5_8.BackColor = System.Drawing.Color.White
        Me.B5_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_8.Location = New System.Drawing.Point(590, 300)
        Me.B5_8.Name = "B5_8"
        Me.B5_8.Size = New System.Drawing.Size(22, 21)
        Me.B5_8.Text = "0"
        Me.B5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_8.TabIndex = 122
        '
        'B4_8
        '
        Me.B4_8.BackColor = System.Drawing.Color.White
        Me.B4_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_8.Location = New System.Drawing.Point(614, 300)
        Me.B4_8.Name = "B4_8"
        Me.B4_8.Size = New System.Drawing.Size(22, 21)
        Me.B4_8.Text = "0"
        Me.B4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_8.TabIndex = 123
        '
        'B3_8
        '
        Me.B3_8.BackColor = System.Drawing.Color.White
        Me.B3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_8.Location = New System.Drawing.Point(638, 300)
        Me.B3_8.Name = "B3_8"
        Me.B3_8.Size = New System.Drawing.Size(22, 21)
        Me.B3_8.Text = "0"
        Me.B3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_8.TabIndex = 124
        '
        'B2_8
        '
        Me.B2_8.BackColor = System.Drawing.Color.White
        Me.B2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_8.Location = New System.Drawing.Point(662, 300)
        Me.B2_8.Name = "B2_8"
        Me.B2_8.Size = New System.Drawing.Size(22, 21)
        Me.B2_8.Text = "0"
        Me.B2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_8.TabIndex = 125
        '
        'B1_8
        '
        Me.B1_8.BackColor = System.Drawing.Color.White
        Me.B1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_8.Location = New System.Drawing.Point(686, 300)
        Me.B1_8.Name = "B1_8"
        Me.B1_8.Size = New System.Drawing.Size(22, 21)
        Me.B1_8.Text = "0"
        Me.B1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_8.TabIndex = 126
        '
        'B0_8
        '
        Me.B0_8.BackColor = System.Drawing.Color.White
        Me.B0_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_8.Location = New System.Drawing.Point(710, 300)
        Me.B0_8.Name = "B0_8"
        Me.B0_8.Size = New System.Drawing.Size(22, 21)
        Me.B0_8.Text = "0"
        Me.B0_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_8.TabIndex = 127
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(8, 334)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(22, 21)
        Me.Label85.Text = "9"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label85.TabIndex = 128
        '
        'CounterType9
        '
        Me.CounterType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType9.Location = New System.Drawing.Point(40, 334)
        Me.CounterType9.Name = "CounterType9"
        Me.CounterType9.Size = New System.Drawing.Size(140, 21)
        Me.CounterType9.TabIndex = 129
        '
        'PowerUp9
        '
        Me.PowerUp9.Location = New System.Drawing.Point(188, 334)
        Me.PowerUp9.Name = "PowerUp9"
        Me.PowerUp9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp9.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp9.TabIndex = 130
        '
        'Max9
        '
        Me.Max9.Location = New System.Drawing.Point(256, 334)
        Me.Max9.Name = "Max9"
        Me.Max9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max9.Size = New System.Drawing.Size(60, 20)
        Me.Max9.TabIndex = 131
        '
        'Min9
        '
        Me.Min9.Location = New System.Drawing.Point(324, 334)
        Me.Min9.Name = "Min9"
        Me.Min9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min9.Size = New System.Drawing.Size(60, 20)
        Me.Min9.TabIndex = 132
        '
        'TestUp9
        '
        Me.TestUp9.Location = New System.Drawing.Point(392, 333)
        Me.TestUp9.Name = "TestUp9"
        Me.TestUp9.Size = New System.Drawing.Size(40, 23)
        Me.TestUp9.Text = "Up"
        Me.TestUp9.TabIndex = 133
        '
        'TestDown9
        '
        Me.TestDown9.Location = New System.Drawing.Point(436, 333)
        Me.TestDown9.Name = "TestDown9"
        Me.TestDown9.Size = New System.Drawing.Size(48, 23)
        Me.TestDown9.Text = "Down"
        Me.TestDown9.TabIndex = 134
        '
        'CounterRaw9
        '
        Me.CounterRaw9.BackColor = System.Drawing.Color.White
        Me.CounterRaw9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw9.Location = New System.Drawing.Point(490, 334)
        Me.CounterRaw9.Name = "CounterRaw9"
        Me.CounterRaw9.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw9.Text = "0"
        Me.CounterRaw9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw9.TabIndex = 135
        '
        'B7_9
        '
        Me.B7_9.BackColor = System.Drawing.Color.White
        Me.B7_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_9.Location = New System.Drawing.Point(542, 334)
        Me.B7_9.Name = "B7_9"
        Me.B7_9.Size = New System.Drawing.Size(22, 21)
        Me.B7_9.Text = "0"
        Me.B7_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_9.TabIndex = 136
        '
        'B6_9
        '
        Me.B6_9.BackColor = System.Drawing.Color.White
        Me.B6_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_9.Location = New System.Drawing.Point(566, 334)
        Me.B6_9.Name = "B6_9"
        Me.B6_9.Size = New System.Drawing.Size(22, 21)
        Me.B6_9.Text = "0"
        Me.B6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_9.TabIndex = 137
        '
        'B5_9
        '
        Me.B5_9.BackColor = System.Drawing.Color.White
        Me.B5_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_9.Location = New System.Drawing.Point(590, 334)
        Me.B5_9.Name = "B5_9"
        Me.B5_9.Size = New System.Drawing.Size(22, 21)
        Me.B5_9.Text = "0"
        Me.B5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_9.TabIndex = 138
        '
        'B4_9
        '
        Me.B4_9.BackColor = System.Drawing.Color.White
        Me.B4_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_9.Location = New System.Drawing.Point(614, 334)
        Me.B4_9.Name = "B4_9"
        Me.B4_9.Size = New System.Drawing.Size(22, 21)
        Me.B4_9.Text = "0"
        Me.B4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_9.TabIndex = 139
        '
        'B3_9
        '
        Me.B3_9.BackColor = System.Drawing.Color.White
        Me.B3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_9.Location = New System.Drawing.Point(638, 334)
        Me.B3_9.Name = "B3_9"
        Me.B3_9.Size = New System.Drawing.Size(22, 21)
        Me.B3_9.Text = "0"
        Me.B3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_9.TabIndex = 140
        '
        'B2_9
        '
        Me.B2_9.BackColor = System.Drawing.Color.White
        Me.B2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_9.Location = New System.Drawing.Point(662, 334)
        Me.B2_9.Name = "B2_9"
        Me.B2_9.Size = New System.Drawing.Size(22, 21)
        Me.B2_9.Text = "0"
        Me.B2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_9.TabIndex = 141
        '
        'B1_9
        '
        Me.B1_9.BackColor = System.Drawing.Color.White
        Me.B1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_9.Location = New System.Drawing.Point(686, 334)
        Me.B1_9.Name = "B1_9"
        Me.B1_9.Size = New System.Drawing.Size(22, 21)
        Me.B1_9.Text = "0"
        Me.B1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_9.TabIndex = 142
        '
        'B0_9
        '
        Me.B0_9.BackColor = System.Drawing.Color.White
        Me.B0_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_9.Location = New System.Drawing.Point(710, 334)
        Me.B0_9.Name = "B0_9"
        Me.B0_9.Size = New System.Drawing.Size(22, 21)
        Me.B0_9.Text = "0"
        Me.B0_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_9.TabIndex = 143
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(8, 368)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 21)
        Me.Label95.Text = "10"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label95.TabIndex = 144
        '
        'CounterType10
        '
        Me.CounterType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType10.Location = New System.Drawing.Point(40, 368)
        Me.CounterType10.Name = "CounterType10"
        Me.CounterType10.Size = New System.Drawing.Size(140, 21)
        Me.CounterType10.TabIndex = 145
        '
        'PowerUp10
        '
        Me.PowerUp10.Location = New System.Drawing.Point(188, 368)
        Me.PowerUp10.Name = "PowerUp10"
        Me.PowerUp10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp10.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp10.TabIndex = 146
        '
        'Max10
        '
        Me.Max10.Location = New System.Drawing.Point(256, 368)
        Me.Max10.Name = "Max10"
        Me.Max10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max10.Size = New System.Drawing.Size(60, 20)
        Me.Max10.TabIndex = 147
        '
        'Min10
        '
        Me.Min10.Location = New System.Drawing.Point(324, 368)
        Me.Min10.Name = "Min10"
        Me.Min10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min10.Size = New System.Drawing.Size(60, 20)
        Me.Min10.TabIndex = 148
        '
        'TestUp10
        '
        Me.TestUp10.Location = New System.Drawing.Point(392, 367)
        Me.TestUp10.Name = "TestUp10"
        Me.TestUp10.Size = New System.Drawing.Size(40, 23)
        Me.TestUp10.Text = "Up"
        Me.TestUp10.TabIndex = 149
        '
        'TestDown10
        '
        Me.TestDown10.Location = New System.Drawing.Point(436, 367)
        Me.TestDown10.Name = "TestDown10"
        Me.TestDown10.Size = New System.Drawing.Size(48, 23)
        Me.TestDown10.Text = "Down"
        Me.TestDown10.TabIndex = 150
        '
        'CounterRaw10
        '
        Me.CounterRaw10.BackColor = System.Drawing.Color.White
        Me.CounterRaw10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw10.Location = New System.Drawing.Point(490, 368)
        Me.CounterRaw10.Name = "CounterRaw10"
        Me.CounterRaw10.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw10.Text = "0"
        Me.CounterRaw10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw10.TabIndex = 151
        '
        'B7_10
        '
        Me.B7_10.BackColor = System.Drawing.Color.White
        Me.B7_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_10.Location = New System.Drawing.Point(542, 368)
        Me.B7_10.Name = "B7_10"
        Me.B7_10.Size = New System.Drawing.Size(22, 21)
        Me.B7_10.Text = "0"
        Me.B7_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_10.TabIndex = 152
        '
        'B6_10
        '
        Me.B6_10.BackColor = System.Drawing.Color.White
        Me.B6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_10.Location = New System.Drawing.Point(566, 368)
        Me.B6_10.Name = "B6_10"
        Me.B6_10.Size = New System.Drawing.Size(22, 21)
        Me.B6_10.Text = "0"
        Me.B6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_10.TabIndex = 153
        '
        'B5_10
        '
        Me.B5_10.BackColor = System.Drawing.Color.White
        Me.B5_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_10.Location = New System.Drawing.Point(590, 368)
        Me.B5_10.Name = "B5_10"
        Me.B5_10.Size = New System.Drawing.Size(22, 21)
        Me.B5_10.Text = "0"
        Me.B5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_10.TabIndex = 154
        '
        'B4_10
        '
        Me.B4_10.BackColor = System.Drawing.Color.White
        Me.B4_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_10.Location = New System.Drawing.Point(614, 368)
        Me.B4_10.Name = "B4_10"
        Me.B4_10.Size = New System.Drawing.Size(22, 21)
        Me.B4_10.Text = "0"
        Me.B4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_10.TabIndex = 155
        '
        'B3_10
        '
        Me.B3_10.BackColor = System.Drawing.Color.White
        Me.B3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_10.Location = New System.Drawing.Point(638, 368)
        Me.B3_10.Name = "B3_10"
        Me.B3_10.Size = New System.Drawing.Size(22, 21)
        Me.B3_10.Text = "0"
        Me.B3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_10.TabIndex = 156
        '
        'B2_10
        '
        Me.B2_10.BackColor = System.Drawing.Color.White
        Me.B2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_10.Location = New System.Drawing.Point(662, 368)
        Me.B2_10.Name = "B2_10"
        Me.B2_10.Size = New System.Drawing.Size(22, 21)
        Me.B2_10.Text = "0"
        Me.B2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_10.TabIndex = 157
        '
        'B1_10
        '
        Me.B1_10.BackColor = System.Drawing.Color.White
        Me.B1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_10.Location = New System.Drawing.Point(686, 368)
        Me.B1_10.Name = "B1_10"
        Me.B1_10.Size = New System.Drawing.Size(22, 21)
        Me.B1_10.Text = "0"
        Me.B1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_10.TabIndex = 158
        '
        'B0_10
        '
        Me.B0_10.BackColor = System.Drawing.Color.White
        Me.B0_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_10.Location = New System.Drawing.Point(710, 368)
        Me.B0_10.Name = "B0_10"
        Me.B0_10.Size = New System.Drawing.Size(22, 21)
        Me.B0_10.Text = "0"
        Me.B0_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_10.TabIndex = 159
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(8, 402)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(22, 21)
        Me.Label105.Text = "11"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label105.TabIndex = 160
        '
        'CounterType11
        '
        Me.CounterType11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType11.Location = New System.Drawing.Point(40, 402)
        Me.CounterType11.Name = "CounterType11"
        Me.CounterType11.Size = New System.Drawing.Size(140, 21)
        Me.CounterType11.TabIndex = 161
        '
        'PowerUp11
        '
        Me.PowerUp11.Location = New System.Drawing.Point(188, 402)
        Me.PowerUp11.Name = "PowerUp11"
        Me.PowerUp11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp11.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp11.TabIndex = 162
        '
        'Max11
        '
        Me.Max11.Location = New System.Drawing.Point(256, 402)
        Me.Max11.Name = "Max11"
        Me.Max11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max11.Size = New System.Drawing.Size(60, 20)
        Me.Max11.TabIndex = 163
        '
        'Min11
        '
        Me.Min11.Location = New System.Drawing.Point(324, 402)
        Me.Min11.Name = "Min11"
        Me.Min11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min11.Size = New System.Drawing.Size(60, 20)
        Me.Min11.TabIndex = 164
        '
        'TestUp11
        '
        Me.TestUp11.Location = New System.Drawing.Point(392, 401)
        Me.TestUp11.Name = "TestUp11"
        Me.TestUp11.Size = New System.Drawing.Size(40, 23)
        Me.TestUp11.Text = "Up"
        Me.TestUp11.TabIndex = 165
        '
        'TestDown11
        '
        Me.TestDown11.Location = New System.Drawing.Point(436, 401)
        Me.TestDown11.Name = "TestDown11"
        Me.TestDown11.Size = New System.Drawing.Size(48, 23)
        Me.TestDown11.Text = "Down"
        Me.TestDown11.TabIndex = 166
        '
        'CounterRaw11
        '
        Me.CounterRaw11.BackColor = System.Drawing.Color.White
        Me.CounterRaw11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw11.Location = New System.Drawing.Point(490, 402)
        Me.CounterRaw11.Name = "CounterRaw11"
        Me.CounterRaw11.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw11.Text = "0"
        Me.CounterRaw11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw11.TabIndex = 167
        '
        'B7_11
        '
        Me.B7_11.BackColor = System.Drawing.Color.White
        Me.B7_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_11.Location = New System.Drawing.Point(542, 402)
        Me.B7_11.Name = "B7_11"
        Me.B7_11.Size = New System.Drawing.Size(22, 21)
        Me.B7_11.Text = "0"
        Me.B7_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_11.TabIndex = 168
        '
        'B6_11
        '
        Me.B6_11.BackColor = System.Drawing.Color.White
        Me.B6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_11.Location = New System.Drawing.Point(566, 402)
        Me.B6_11.Name = "B6_11"
        Me.B6_11.Size = New System.Drawing.Size(22, 21)
        Me.B6_11.Text = "0"
        Me.B6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_11.TabIndex = 169
        '
        'B5_11
        '
        Me.B5_11.BackColor = System.Drawing.Color.White
        Me.B5_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_11.Location = New System.Drawing.Point(590, 402)
        Me.B5_11.Name = "B5_11"
        Me.B5_11.Size = New System.Drawing.Size(22, 21)
        Me.B5_11.Text = "0"
        Me.B5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_11.TabIndex = 170
        '
        'B4_11
        '
        Me.B4_11.BackColor = System.Drawing.Color.White
        Me.B4_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_11.Location = New System.Drawing.Point(614, 402)
        Me.B4_11.Name = "B4_11"
        Me.B4_11.Size = New System.Drawing.Size(22, 21)
        Me.B4_11.Text = "0"
        Me.B4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_11.TabIndex = 171
        '
        'B3_11
        '
        Me.B3_11.BackColor = System.Drawing.Color.White
        Me.B3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_11.Location = New System.Drawing.Point(638, 402)
        Me.B3_11.Name = "B3_11"
        Me.B3_11.Size = New System.Drawing.Size(22, 21)
        Me.B3_11.Text = "0"
        Me.B3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_11.TabIndex = 172
        '
        'B2_11
        '
        Me.B2_11.BackColor = System.Drawing.Color.White
        Me.B2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_11.Location = New System.Drawing.Point(662, 402)
        Me.B2_11.Name = "B2_11"
        Me.B2_11.Size = New System.Drawing.Size(22, 21)
        Me.B2_11.Text = "0"
        Me.B2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_11.TabIndex = 173
        '
        'B1_11
        '
        Me.B1_11.BackColor = System.Drawing.Color.White
        Me.B1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_11.Location = New System.Drawing.Point(686, 402)
        Me.B1_11.Name = "B1_11"
        Me.B1_11.Size = New System.Drawing.Size(22, 21)
        Me.B1_11.Text = "0"
        Me.B1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_11.TabIndex = 174
        '
        'B0_11
        '
        Me.B0_11.BackColor = System.Drawing.Color.White
        Me.B0_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_11.Location = New System.Drawing.Point(710, 402)
        Me.B0_11.Name = "B0_11"
        Me.B0_11.Size = New System.Drawing.Size(22, 21)
        Me.B0_11.Text = "0"
        Me.B0_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_11.TabIndex = 175
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 436)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(22, 21)
        Me.Label115.Text = "12"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label115.TabIndex = 176
        '
        'CounterType12
        '
        Me.CounterType12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType12.Location = New System.Drawing.Point(40, 436)
        Me.CounterType12.Name = "CounterType12"
        Me.CounterType12.Size = New System.Drawing.Size(140, 21)
        Me.CounterType12.TabIndex = 177
        '
        'PowerUp12
        '
        Me.PowerUp12.Location = New System.Drawing.Point(188, 436)
        Me.PowerUp12.Name = "PowerUp12"
        Me.PowerUp12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp12.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp12.TabIndex = 178
        '
        'Max12
        '
        Me.Max12.Location = New System.Drawing.Point(256, 436)
        Me.Max12.Name = "Max12"
        Me.Max12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max12.Size = New System.Drawing.Size(60, 20)
        Me.Max12.TabIndex = 179
        '
        'Min12
        '
        Me.Min12.Location = New System.Drawing.Point(324, 436)
        Me.Min12.Name = "Min12"
        Me.Min12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min12.Size = New System.Drawing.Size(60, 20)
        Me.Min12.TabIndex = 180
        '
        'TestUp12
        '
        Me.TestUp12.Location = New System.Drawing.Point(392, 435)
        Me.TestUp12.Name = "TestUp12"
        Me.TestUp12.Size = New System.Drawing.Size(40, 23)
        Me.TestUp12.Text = "Up"
        Me.TestUp12.TabIndex = 181
        '
        'TestDown12
        '
        Me.TestDown12.Location = New System.Drawing.Point(436, 435)
        Me.TestDown12.Name = "TestDown12"
        Me.TestDown12.Size = New System.Drawing.Size(48, 23)
        Me.TestDown12.Text = "Down"
        Me.TestDown12.TabIndex = 182
        '
        'CounterRaw12
        '
        Me.CounterRaw12.BackColor = System.Drawing.Color.White
        Me.CounterRaw12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw12.Location = New System.Drawing.Point(490, 436)
        Me.CounterRaw12.Name = "CounterRaw12"
        Me.CounterRaw12.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw12.Text = "0"
        Me.CounterRaw12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw12.TabIndex = 183
        '
        'B7_12
        '
        Me.B7_12.BackColor = System.Drawing.Color.White
        Me.B7_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_12.Location = New System.Drawing.Point(542, 436)
        Me.B7_12.Name = "B7_12"
        Me.B7_12.Size = New System.Drawing.Size(22, 21)
        Me.B7_12.Text = "0"
        Me.B7_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_12.TabIndex = 184
        '
        'B6_12
        '
        Me.B6_12.BackColor = System.Drawing.Color.White
        Me.B6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_12.Location = New System.Drawing.Point(566, 436)
        Me.B6_12.Name = "B6_12"
        Me.B6_12.Size = New System.Drawing.Size(22, 21)
        Me.B6_12.Text = "0"
        Me.B6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_12.TabIndex = 185
        '
        'B5_12
        '
        Me.B5_12.BackColor = System.Drawing.Color.White
        Me.B5_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_12.Location = New System.Drawing.Point(590, 436)
        Me.B5_12.Name = "B5_12"
        Me.B5_12.Size = New System.Drawing.Size(22, 21)
        Me.B5_12.Text = "0"
        Me.B5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_12.TabIndex = 186
        '
        'B4_12
        '
        Me.B4_12.BackColor = System.Drawing.Color.White
        Me.B4_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_12.Location = New System.Drawing.Point(614, 436)
        Me.B4_12.Name = "B4_12"
        Me.B4_12.Size = New System.Drawing.Size(22, 21)
        Me.B4_12.Text = "0"
        Me.B4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_12.TabIndex = 187
        '
        'B3_12
        '
        Me.B3_12.BackColor = System.Drawing.Color.White
        Me.B3_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_12.Location = New System.Drawing.Point(638, 436)
        Me.B3_12.Name = "B3_12"
        Me.B3_12.Size = New System.Drawing.Size(22, 21)
        Me.B3_12.Text = "0"
        Me.B3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_12.TabIndex = 188
        '
        'B2_12
        '
        Me.B2_12.BackColor = System.Drawing.Color.White
        Me.B2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_12.Location = New System.Drawing.Point(662, 436)
        Me.B2_12.Name = "B2_12"
        Me.B2_12.Size = New System.Drawing.Size(22, 21)
        Me.B2_12.Text = "0"
        Me.B2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_12.TabIndex = 189
        '
        'B1_12
        '
        Me.B1_12.BackColor = System.Drawing.Color.White
        Me.B1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_12.Location = New System.Drawing.Point(686, 436)
        Me.B1_12.Name = "B1_12"
        Me.B1_12.Size = New System.Drawing.Size(22, 21)
        Me.B1_12.Text = "0"
        Me.B1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_12.TabIndex = 190
        '
        'B0_12
        '
        Me.B0_12.BackColor = System.Drawing.Color.White
        Me.B0_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_12.Location = New System.Drawing.Point(710, 436)
        Me.B0_12.Name = "B0_12"
        Me.B0_12.Size = New System.Drawing.Size(22, 21)
        Me.B0_12.Text = "0"
        Me.B0_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_12.TabIndex = 191
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(8, 470)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(22, 21)
        Me.Label125.Text = "13"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label125.TabIndex = 192
        '
        'CounterType13
        '
        Me.CounterType13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType13.Location = New System.Drawing.Point(40, 470)
        Me.CounterType13.Name = "CounterType13"
        Me.CounterType13.Size = New System.Drawing.Size(140, 21)
        Me.CounterType13.TabIndex = 193
        '
        'PowerUp13
        '
        Me.PowerUp13.Location = New System.Drawing.Point(188, 470)
        Me.PowerUp13.Name = "PowerUp13"
        Me.PowerUp13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp13.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp13.TabIndex = 194
        '
        'Max13
        '
        Me.Max13.Location = New System.Drawing.Point(256, 470)
        Me.Max13.Name = "Max13"
        Me.Max13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max13.Size = New System.Drawing.Size(60, 20)
        Me.Max13.TabIndex = 195
        '
        'Min13
        '
        Me.Min13.Location = New System.Drawing.Point(324, 470)
        Me.Min13.Name = "Min13"
        Me.Min13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min13.Size = New System.Drawing.Size(60, 20)
        Me.Min13.TabIndex = 196
        '
        'TestUp13
        '
        Me.TestUp13.Location = New System.Drawing.Point(392, 469)
        Me.TestUp13.Name = "TestUp13"
        Me.TestUp13.Size = New System.Drawing.Size(40, 23)
        Me.TestUp13.Text = "Up"
        Me.TestUp13.TabIndex = 197
        '
        'TestDown13
        '
        Me.TestDown13.Location = New System.Drawing.Point(436, 469)
        Me.TestDown13.Name = "TestDown13"
        Me.TestDown13.Size = New System.Drawing.Size(48, 23)
        Me.TestDown13.Text = "Down"
        Me.TestDown13.TabIndex = 198
        '
        'CounterRaw13
        '
        Me.CounterRaw13.BackColor = System.Drawing.Color.White
        Me.CounterRaw13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw13.Location = New System.Drawing.Point(490, 470)
        Me.CounterRaw13.Name = "CounterRaw13"
        Me.CounterRaw13.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw13.Text = "0"
        Me.CounterRaw13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw13.TabIndex = 199
        '
        'B7_13
        '
        Me.B7_13.BackColor = System.Drawing.Color.White
        Me.B7_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_13.Location = New System.Drawing.Point(542, 470)
        Me.B7_13.Name = "B7_13"
        Me.B7_13.Size = New System.Drawing.Size(22, 21)
        Me.B7_13.Text = "0"
        Me.B7_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_13.TabIndex = 200
        '
        'B6_13
        '
        Me.B6_13.BackColor = System.Drawing.Color.White
        Me.B6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_13.Location = New System.Drawing.Point(566, 470)
        Me.B6_13.Name = "B6_13"
        Me.B6_13.Size = New System.Drawing.Size(22, 21)
        Me.B6_13.Text = "0"
        Me.B6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_13.TabIndex = 201
        '
        'B5_13
        '
        Me.B5_13.BackColor = System.Drawing.Color.White
        Me.B5_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_13.Location = New System.Drawing.Point(590, 470)
        Me.B5_13.Name = "B5_13"
        Me.B5_13.Size = New System.Drawing.Size(22, 21)
        Me.B5_13.Text = "0"
        Me.B5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_13.TabIndex = 202
        '
        'B4_13
        '
        Me.B4_13.BackColor = System.Drawing.Color.White
        Me.B4_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_13.Location = New System.Drawing.Point(614, 470)
        Me.B4_13.Name = "B4_13"
        Me.B4_13.Size = New System.Drawing.Size(22, 21)
        Me.B4_13.Text = "0"
        Me.B4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_13.TabIndex = 203
        '
        'B3_13
        '
        Me.B3_13.BackColor = System.Drawing.Color.White
        Me.B3_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_13.Location = New System.Drawing.Point(638, 470)
        Me.B3_13.Name = "B3_13"
        Me.B3_13.Size = New System.Drawing.Size(22, 21)
        Me.B3_13.Text = "0"
        Me.B3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_13.TabIndex = 204
        '
        'B2_13
        '
        Me.B2_13.BackColor = System.Drawing.Color.White
        Me.B2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_13.Location = New System.Drawing.Point(662, 470)
        Me.B2_13.Name = "B2_13"
        Me.B2_13.Size = New System.Drawing.Size(22, 21)
        Me.B2_13.Text = "0"
        Me.B2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_13.TabIndex = 205
        '
        'B1_13
        '
        Me.B1_13.BackColor = System.Drawing.Color.White
        Me.B1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_13.Location = New System.Drawing.Point(686, 470)
        Me.B1_13.Name = "B1_13"
        Me.B1_13.Size = New System.Drawing.Size(22, 21)
        Me.B1_13.Text = "0"
        Me.B1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_13.TabIndex = 206
        '
        'B0_13
        '
        Me.B0_13.BackColor = System.Drawing.Color.White
        Me.B0_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_13.Location = New System.Drawing.Point(710, 470)
        Me.B0_13.Name = "B0_13"
        Me.B0_13.Size = New System.Drawing.Size(22, 21)
        Me.B0_13.Text = "0"
        Me.B0_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_13.TabIndex = 207
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(8, 504)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(22, 21)
        Me.Label135.Text = "14"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label135.TabIndex = 208
        '
        'CounterType14
        '
        Me.CounterType14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType14.Location = New System.Drawing.Point(40, 504)
        Me.CounterType14.Name = "CounterType14"
        Me.CounterType14.Size = New System.Drawing.Size(140, 21)
        Me.CounterType14.TabIndex = 209
        '
        'PowerUp14
        '
        Me.PowerUp14.Location = New System.Drawing.Point(188, 504)
        Me.PowerUp14.Name = "PowerUp14"
        Me.PowerUp14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp14.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp14.TabIndex = 210
        '
        'Max14
        '
        Me.Max14.Location = New System.Drawing.Point(256, 504)
        Me.Max14.Name = "Max14"
        Me.Max14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max14.Size = New System.Drawing.Size(60, 20)
        Me.Max14.TabIndex = 211
        '
        'Min14
        '
        Me.Min14.Location = New System.Drawing.Point(324, 504)
        Me.Min14.Name = "Min14"
        Me.Min14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min14.Size = New System.Drawing.Size(60, 20)
        Me.Min14.TabIndex = 212
        '
        'TestUp14
        '
        Me.TestUp14.Location = New System.Drawing.Point(392, 503)
        Me.TestUp14.Name = "TestUp14"
        Me.TestUp14.Size = New System.Drawing.Size(40, 23)
        Me.TestUp14.Text = "Up"
        Me.TestUp14.TabIndex = 213
        '
        'TestDown14
        '
        Me.TestDown14.Location = New System.Drawing.Point(436, 503)
        Me.TestDown14.Name = "TestDown14"
        Me.TestDown14.Size = New System.Drawing.Size(48, 23)
        Me.TestDown14.Text = "Down"
        Me.TestDown14.TabIndex = 214
        '
        'CounterRaw14
        '
        Me.CounterRaw14.BackColor = System.Drawing.Color.White
        Me.CounterRaw14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw14.Location = New System.Drawing.Point(490, 504)
        Me.CounterRaw14.Name = "CounterRaw14"
        Me.CounterRaw14.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw14.Text = "0"
        Me.CounterRaw14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw14.TabIndex = 215
        '
        'B7_14
        '
        Me.B7_14.BackColor = System.Drawing.Color.White
        Me.B7_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_14.Location = New System.Drawing.Point(542, 504)
        Me.B7_14.Name = "B7_14"
        Me.B7_14.Size = New System.Drawing.Size(22, 21)
        Me.B7_14.Text = "0"
        Me.B7_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_14.TabIndex = 216
        '
        'B6_14
        '
        Me.B6_14.BackColor = System.Drawing.Color.White
        Me.B6_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_14.Location = New System.Drawing.Point(566, 504)
        Me.B6_14.Name = "B6_14"
        Me.B6_14.Size = New System.Drawing.Size(22, 21)
        Me.B6_14.Text = "0"
        Me.B6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_14.TabIndex = 217
        '
        'B5_14
        '
        Me.B5_14.BackColor = System.Drawing.Color.White
        Me.B5_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_14.Location = New System.Drawing.Point(590, 504)
        Me.B5_14.Name = "B5_14"
        Me.B5_14.Size = New System.Drawing.Size(22, 21)
        Me.B5_14.Text = "0"
        Me.B5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_14.TabIndex = 218
        '
        'B4_14
        '
        Me.B4_14.BackColor = System.Drawing.Color.White
        Me.B4_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_14.Location = New System.Drawing.Point(614, 504)
        Me.B4_14.Name = "B4_14"
        Me.B4_14.Size = New System.Drawing.Size(22, 21)
        Me.B4_14.Text = "0"
        Me.B4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_14.TabIndex = 219
        '
        'B3_14
        '
        Me.B3_14.BackColor = System.Drawing.Color.White
        Me.B3_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_14.Location = New System.Drawing.Point(638, 504)
        Me.B3_14.Name = "B3_14"
        Me.B3_14.Size = New System.Drawing.Size(22, 21)
        Me.B3_14.Text = "0"
        Me.B3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_14.TabIndex = 220
        '
        'B2_14
        '
        Me.B2_14.BackColor = System.Drawing.Color.White
        Me.B2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_14.Location = New System.Drawing.Point(662, 504)
        Me.B2_14.Name = "B2_14"
        Me.B2_14.Size = New System.Drawing.Size(22, 21)
        Me.B2_14.Text = "0"
        Me.B2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_14.TabIndex = 221
        '
        'B1_14
        '
        Me.B1_14.BackColor = System.Drawing.Color.White
        Me.B1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_14.Location = New System.Drawing.Point(686, 504)
        Me.B1_14.Name = "B1_14"
        Me.B1_14.Size = New System.Drawing.Size(22, 21)
        Me.B1_14.Text = "0"
        Me.B1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_14.TabIndex = 222
        '
        'B0_14
        '
        Me.B0_14.BackColor = System.Drawing.Color.White
        Me.B0_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_14.Location = New System.Drawing.Point(710, 504)
        Me.B0_14.Name = "B0_14"
        Me.B0_14.Size = New System.Drawing.Size(22, 21)
        Me.B0_14.Text = "0"
        Me.B0_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_14.TabIndex = 223
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(8, 538)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(22, 21)
        Me.Label145.Text = "15"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label145.TabIndex = 224
        '
        'CounterType15
        '
        Me.CounterType15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType15.Location = New System.Drawing.Point(40, 538)
        Me.CounterType15.Name = "CounterType15"
        Me.CounterType15.Size = New System.Drawing.Size(140, 21)
        Me.CounterType15.TabIndex = 225
        '
        'PowerUp15
        '
        Me.PowerUp15.Location = New System.Drawing.Point(188, 538)
        Me.PowerUp15.Name = "PowerUp15"
        Me.PowerUp15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp15.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp15.TabIndex = 226
        '
        'Max15
        '
        Me.Max15.Location = New System.Drawing.Point(256, 538)
        Me.Max15.Name = "Max15"
        Me.Max15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max15.Size = New System.Drawing.Size(60, 20)
        Me.Max15.TabIndex = 227
        '
        'Min15
        '
        Me.Min15.Location = New System.Drawing.Point(324, 538)
        Me.Min15.Name = "Min15"
        Me.Min15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min15.Size = New System.Drawing.Size(60, 20)
        Me.Min15.TabIndex = 228
        '
        'TestUp15
        '
        Me.TestUp15.Location = New System.Drawing.Point(392, 537)
        Me.TestUp15.Name = "TestUp15"
        Me.TestUp15.Size = New System.Drawing.Size(40, 23)
        Me.TestUp15.Text = "Up"
        Me.TestUp15.TabIndex = 229
        '
        'TestDown15
        '
        Me.TestDown15.Location = New System.Drawing.Point(436, 537)
        Me.TestDown15.Name = "TestDown15"
        Me.TestDown15.Size = New System.Drawing.Size(48, 23)
        Me.TestDown15.Text = "Down"
        Me.TestDown15.TabIndex = 230
        '
        'CounterRaw15
        '
        Me.CounterRaw15.BackColor = System.Drawing.Color.White
        Me.CounterRaw15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw15.Location = New System.Drawing.Point(490, 538)
        Me.CounterRaw15.Name = "CounterRaw15"
        Me.CounterRaw15.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw15.Text = "0"
        Me.CounterRaw15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw15.TabIndex = 231
        '
        'B7_15
        '
        Me.B7_15.BackColor = System.Drawing.Color.White
        Me.B7_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_15.Location = New System.Drawing.Point(542, 538)
        Me.B7_15.Name = "B7_15"
        Me.B7_15.Size = New System.Drawing.Size(22, 21)
        Me.B7_15.Text = "0"
        Me.B7_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_15.TabIndex = 232
        '
        'B6_15
        '
        Me.B6_15.BackColor = System.Drawing.Color.White
        Me.B6_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_15.Location = New System.Drawing.Point(566, 538)
        Me.B6_15.Name = "B6_15"
        Me.B6_15.Size = New System.Drawing.Size(22, 21)
        Me.B6_15.Text = "0"
        Me.B6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_15.TabIndex = 233
        '
        'B5_15
        '
        Me.B5_15.BackColor = System.Drawing.Color.White
        Me.B5_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_15.Location = New System.Drawing.Point(590, 538)
        Me.B5_15.Name = "B5_15"
        Me.B5_15.Size = New System.Drawing.Size(22, 21)
        Me.B5_15.Text = "0"
        Me.B5_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_15.TabIndex = 234
        '
        'B4_15
        '
        Me.B4_15.BackColor = System.Drawing.Color.White
        Me.B4_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_15.Location = New System.Drawing.Point(614, 538)
        Me.B4_15.Name = "B4_15"
        Me.B4_15.Size = New System.Drawing.Size(22, 21)
        Me.B4_15.Text = "0"
        Me.B4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_15.TabIndex = 235
        '
        'B3_15
        '
        Me.B3_15.BackColor = System.Drawing.Color.White
        Me.B3_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_15.Location = New System.Drawing.Point(638, 538)
        Me.B3_15.Name = "B3_15"
        Me.B3_15.Size = New System.Drawing.Size(22, 21)
        Me.B3_15.Text = "0"
        Me.B3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_15.TabIndex = 236
        '
        'B2_15
        '
        Me.B2_15.BackColor = System.Drawing.Color.White
        Me.B2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_15.Location = New System.Drawing.Point(662, 538)
        Me.B2_15.Name = "B2_15"
        Me.B2_15.Size = New System.Drawing.Size(22, 21)
        Me.B2_15.Text = "0"
        Me.B2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_15.TabIndex = 237
        '
        'B1_15
        '
        Me.B1_15.BackColor = System.Drawing.Color.White
        Me.B1_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_15.Location = New System.Drawing.Point(686, 538)
        Me.B1_15.Name = "B1_15"
        Me.B1_15.Size = New System.Drawing.Size(22, 21)
        Me.B1_15.Text = "0"
        Me.B1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_15.TabIndex = 238
        '
        'B0_15
        '
        Me.B0_15.BackColor = System.Drawing.Color.White
        Me.B0_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_15.Location = New System.Drawing.Point(710, 538)
        Me.B0_15.Name = "B0_15"
        Me.B0_15.Size = New System.Drawing.Size(22, 21)
        Me.B0_15.Text = "0"
        Me.B0_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_15.TabIndex = 239
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(8, 572)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(22, 21)
        Me.Label155.Text = "16"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label155.TabIndex = 240
        '
        'CounterType16
        '
        Me.CounterType16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType16.Location = New System.Drawing.Point(40, 572)
        Me.CounterType16.Name = "CounterType16"
        Me.CounterType16.Size = New System.Drawing.Size(140, 21)
        Me.CounterType16.TabIndex = 241
        '
        'PowerUp16
        '
        Me.PowerUp16.Location = New System.Drawing.Point(188, 572)
        Me.PowerUp16.Name = "PowerUp16"
        Me.PowerUp16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp16.Size = New System.Drawing.Size(60, 20)
        Me.PowerUp16.TabIndex = 242
        '
        'Max16
        '
        Me.Max16.Location = New System.Drawing.Point(256, 572)
        Me.Max16.Name = "Max16"
        Me.Max16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max16.Size = New System.Drawing.Size(60, 20)
        Me.Max16.TabIndex = 243
        '
        'Min16
        '
        Me.Min16.Location = New System.Drawing.Point(324, 572)
        Me.Min16.Name = "Min16"
        Me.Min16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min16.Size = New System.Drawing.Size(60, 20)
        Me.Min16.TabIndex = 244
        '
        'TestUp16
        '
        Me.TestUp16.Location = New System.Drawing.Point(392, 571)
        Me.TestUp16.Name = "TestUp16"
        Me.TestUp16.Size = New System.Drawing.Size(40, 23)
        Me.TestUp16.Text = "Up"
        Me.TestUp16.TabIndex = 245
        '
        'TestDown16
        '
        Me.TestDown16.Location = New System.Drawing.Point(436, 571)
        Me.TestDown16.Name = "TestDown16"
        Me.TestDown16.Size = New System.Drawing.Size(48, 23)
        Me.TestDown16.Text = "Down"
        Me.TestDown16.TabIndex = 246
        '
        'CounterRaw16
        '
        Me.CounterRaw16.BackColor = System.Drawing.Color.White
        Me.CounterRaw16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw16.Location = New System.Drawing.Point(490, 572)
        Me.CounterRaw16.Name = "CounterRaw16"
        Me.CounterRaw16.Size = New System.Drawing.Size(44, 21)
        Me.CounterRaw16.Text = "0"
        Me.CounterRaw16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CounterRaw16.TabIndex = 247
        '
        'B7_16
        '
        Me.B7_16.BackColor = System.Drawing.Color.White
        Me.B7_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B7_16.Location = New System.Drawing.Point(542, 572)
        Me.B7_16.Name = "B7_16"
        Me.B7_16.Size = New System.Drawing.Size(22, 21)
        Me.B7_16.Text = "0"
        Me.B7_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7_16.TabIndex = 248
        '
        'B6_16
        '
        Me.B6_16.BackColor = System.Drawing.Color.White
        Me.B6_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B6_16.Location = New System.Drawing.Point(566, 572)
        Me.B6_16.Name = "B6_16"
        Me.B6_16.Size = New System.Drawing.Size(22, 21)
        Me.B6_16.Text = "0"
        Me.B6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B6_16.TabIndex = 249
        '
        'B5_16
        '
        Me.B5_16.BackColor = System.Drawing.Color.White
        Me.B5_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B5_16.Location = New System.Drawing.Point(590, 572)
        Me.B5_16.Name = "B5_16"
        Me.B5_16.Size = New System.Drawing.Size(22, 21)
        Me.B5_16.Text = "0"
        Me.B5_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B5_16.TabIndex = 250
        '
        'B4_16
        '
        Me.B4_16.BackColor = System.Drawing.Color.White
        Me.B4_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B4_16.Location = New System.Drawing.Point(614, 572)
        Me.B4_16.Name = "B4_16"
        Me.B4_16.Size = New System.Drawing.Size(22, 21)
        Me.B4_16.Text = "0"
        Me.B4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B4_16.TabIndex = 251
        '
        'B3_16
        '
        Me.B3_16.BackColor = System.Drawing.Color.White
        Me.B3_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B3_16.Location = New System.Drawing.Point(638, 572)
        Me.B3_16.Name = "B3_16"
        Me.B3_16.Size = New System.Drawing.Size(22, 21)
        Me.B3_16.Text = "0"
        Me.B3_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3_16.TabIndex = 252
        '
        'B2_16
        '
        Me.B2_16.BackColor = System.Drawing.Color.White
        Me.B2_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B2_16.Location = New System.Drawing.Point(662, 572)
        Me.B2_16.Name = "B2_16"
        Me.B2_16.Size = New System.Drawing.Size(22, 21)
        Me.B2_16.Text = "0"
        Me.B2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B2_16.TabIndex = 253
        '
        'B1_16
        '
        Me.B1_16.BackColor = System.Drawing.Color.White
        Me.B1_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B1_16.Location = New System.Drawing.Point(686, 572)
        Me.B1_16.Name = "B1_16"
        Me.B1_16.Size = New System.Drawing.Size(22, 21)
        Me.B1_16.Text = "0"
        Me.B1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1_16.TabIndex = 254
        '
        'B0_16
        '
        Me.B0_16.BackColor = System.Drawing.Color.White
        Me.B0_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B0_16.Location = New System.Drawing.Point(710, 572)
        Me.B0_16.Name = "B0_16"
        Me.B0_16.Size = New System.Drawing.Size(22, 21)
        Me.B0_16.Text = "0"
        Me.B0_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B0_16.TabIndex = 255
        '
        'Events
        '
        Me.Events.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Events.Location = New System.Drawing.Point(0, 42)
        Me.Events.Name = "Events"
        Me.Events.Size = New System.Drawing.Size(44, 17)
        Me.Events.Text = "Events"
        Me.Events.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Events.TabIndex = 256
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(40, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 17)
        Me.Label14.Text = "Counter Type"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.TabIndex = 257
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(188, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 17)
        Me.Label13.Text = "Power Up"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.TabIndex = 258
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(256, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 17)
        Me.Label11.Text = "Maximum"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.TabIndex = 259
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(324, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 17)
        Me.Label12.Text = "Minimum"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.TabIndex = 260
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(392, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 17)
        Me.Label10.Text = "Test"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.TabIndex = 261
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(490, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.Text = "Value"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.TabIndex = 262
        '
        'B7
        '
        Me.B7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B7.Location = New System.Drawing.Point(542, 42)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(22, 17)
        Me.B7.Text = "B7"
        Me.B7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B7.TabIndex = 263
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(566, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 17)
        Me.Label8.Text = "B6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.TabIndex = 264
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(590, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 17)
        Me.Label7.Text = "B5"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.TabIndex = 265
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(614, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 17)
        Me.Label6.Text = "B4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.TabIndex = 266
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(638, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 17)
        Me.Label5.Text = "B3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.TabIndex = 267
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(662, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 17)
        Me.Label4.Text = "B2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.TabIndex = 268
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(686, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.Text = "B1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.TabIndex = 269
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(710, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 17)
        Me.Label2.Text = "B0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.TabIndex = 270
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 606)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(170, 13)
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        Me.LinkLabel1.TabIndex = 271
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Relay32)
        Me.GroupBox1.Controls.Add(Me.Relay31)
        Me.GroupBox1.Controls.Add(Me.Relay30)
        Me.GroupBox1.Controls.Add(Me.Relay29)
        Me.GroupBox1.Controls.Add(Me.Relay28)
        Me.GroupBox1.Controls.Add(Me.Relay27)
        Me.GroupBox1.Controls.Add(Me.Relay26)
        Me.GroupBox1.Controls.Add(Me.Relay25)
        Me.GroupBox1.Controls.Add(Me.Relay24)
        Me.GroupBox1.Controls.Add(Me.Relay23)
        Me.GroupBox1.Controls.Add(Me.Relay22)
        Me.GroupBox1.Controls.Add(Me.Relay21)
        Me.GroupBox1.Controls.Add(Me.Relay20)
        Me.GroupBox1.Controls.Add(Me.Relay19)
        Me.GroupBox1.Controls.Add(Me.Relay18)
        Me.GroupBox1.Controls.Add(Me.Relay17)
        Me.GroupBox1.Controls.Add(Me.Relay16)
        Me.GroupBox1.Controls.Add(Me.Relay15)
        Me.GroupBox1.Controls.Add(Me.Relay14)
        Me.GroupBox1.Controls.Add(Me.Relay13)
        Me.GroupBox1.Controls.Add(Me.Relay12)
        Me.GroupBox1.Controls.Add(Me.Relay11)
        Me.GroupBox1.Controls.Add(Me.Relay10)
        Me.GroupBox1.Controls.Add(Me.Relay9)
        Me.GroupBox1.Controls.Add(Me.Relay8)
        Me.GroupBox1.Controls.Add(Me.Relay7)
        Me.GroupBox1.Controls.Add(Me.Relay6)
        Me.GroupBox1.Controls.Add(Me.Relay5)
        Me.GroupBox1.Controls.Add(Me.Relay4)
        Me.GroupBox1.Controls.Add(Me.Relay3)
        Me.GroupBox1.Controls.Add(Me.Relay2)
        Me.GroupBox1.Controls.Add(Me.Relay1)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Location = New System.Drawing.Point(838, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 598)
        Me.GroupBox1.TabIndex = 272
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relays"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(91, 559)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 21)
        Me.Label69.Text = "32"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.TabIndex = 273
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(91, 524)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 21)
        Me.Label70.Text = "31"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.TabIndex = 274
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(91, 489)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 21)
        Me.Label71.Text = "30"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.TabIndex = 275
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(91, 454)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 21)
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.TabIndex = 276
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(91, 419)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 21)
        Me.Label73.Text = "28"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.TabIndex = 277
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(91, 384)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 21)
        Me.Label74.Text = "27"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.TabIndex = 278
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(91, 349)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 21)
        Me.Label76.Text = "26"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.TabIndex = 279
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(91, 314)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 21)
        Me.Label77.Text = "25"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.TabIndex = 280
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(91, 279)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 21)
        Me.Label78.Text = "24"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.TabIndex = 281
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(91, 244)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 21)
        Me.Label79.Text = "23"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label79.TabIndex = 282
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(91, 209)
        Me.Label80.Name = "Label80"
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CounterType1 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp1 As System.Windows.Forms.Button
    Friend WithEvents TestDown1 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw1 As System.Windows.Forms.Label
    Friend WithEvents B0_1 As System.Windows.Forms.Label
    Friend WithEvents B1_1 As System.Windows.Forms.Label
    Friend WithEvents B2_1 As System.Windows.Forms.Label
    Friend WithEvents B3_1 As System.Windows.Forms.Label
    Friend WithEvents B4_1 As System.Windows.Forms.Label
    Friend WithEvents B5_1 As System.Windows.Forms.Label
    Friend WithEvents B6_1 As System.Windows.Forms.Label
    Friend WithEvents B7_1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CounterType2 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp2 As System.Windows.Forms.Button
    Friend WithEvents TestDown2 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw2 As System.Windows.Forms.Label
    Friend WithEvents B0_2 As System.Windows.Forms.Label
    Friend WithEvents B1_2 As System.Windows.Forms.Label
    Friend WithEvents B2_2 As System.Windows.Forms.Label
    Friend WithEvents B3_2 As System.Windows.Forms.Label
    Friend WithEvents B4_2 As System.Windows.Forms.Label
    Friend WithEvents B5_2 As System.Windows.Forms.Label
    Friend WithEvents B6_2 As System.Windows.Forms.Label
    Friend WithEvents B7_2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CounterType3 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp3 As System.Windows.Forms.Button
    Friend WithEvents TestDown3 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw3 As System.Windows.Forms.Label
    Friend WithEvents B0_3 As System.Windows.Forms.Label
    Friend WithEvents B1_3 As System.Windows.Forms.Label
    Friend WithEvents B2_3 As System.Windows.Forms.Label
    Friend WithEvents B3_3 As System.Windows.Forms.Label
    Friend WithEvents B4_3 As System.Windows.Forms.Label
    Friend WithEvents B5_3 As System.Windows.Forms.Label
    Friend WithEvents B6_3 As System.Windows.Forms.Label
    Friend WithEvents B7_3 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CounterType4 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp4 As System.Windows.Forms.Button
    Friend WithEvents TestDown4 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw4 As System.Windows.Forms.Label
    Friend WithEvents B0_4 As System.Windows.Forms.Label
    Friend WithEvents B1_4 As System.Windows.Forms.Label
    Friend WithEvents B2_4 As System.Windows.Forms.Label
    Friend WithEvents B3_4 As System.Windows.Forms.Label
    Friend WithEvents B4_4 As System.Windows.Forms.Label
    Friend WithEvents B5_4 As System.Windows.Forms.Label
    Friend WithEvents B6_4 As System.Windows.Forms.Label
    Friend WithEvents B7_4 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents CounterType5 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp5 As System.Windows.Forms.Button
    Friend WithEvents TestDown5 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw5 As System.Windows.Forms.Label
    Friend WithEvents B0_5 As System.Windows.Forms.Label
    Friend WithEvents B1_5 As System.Windows.Forms.Label
    Friend WithEvents B2_5 As System.Windows.Forms.Label
    Friend WithEvents B3_5 As System.Windows.Forms.Label
    Friend WithEvents B4_5 As System.Windows.Forms.Label
    Friend WithEvents B5_5 As System.Windows.Forms.Label
    Friend WithEvents B6_5 As System.Windows.Forms.Label
    Friend WithEvents B7_5 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents CounterType6 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp6 As System.Windows.Forms.Button
    Friend WithEvents TestDown6 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw6 As System.Windows.Forms.Label
    Friend WithEvents B0_6 As System.Windows.Forms.Label
    Friend WithEvents B1_6 As System.Windows.Forms.Label
    Friend WithEvents B2_6 As System.Windows.Forms.Label
    Friend WithEvents B3_6 As System.Windows.Forms.Label
    Friend WithEvents B4_6 As System.Windows.Forms.Label
    Friend WithEvents B5_6 As System.Windows.Forms.Label
    Friend WithEvents B6_6 As System.Windows.Forms.Label
    Friend WithEvents B7_6 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CounterType7 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp7 As System.Windows.Forms.Button
    Friend WithEvents TestDown7 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw7 As System.Windows.Forms.Label
    Friend WithEvents B0_7 As System.Windows.Forms.Label
    Friend WithEvents B1_7 As System.Windows.Forms.Label
    Friend WithEvents B2_7 As System.Windows.Forms.Label
    Friend WithEvents B3_7 As System.Windows.Forms.Label
    Friend WithEvents B4_7 As System.Windows.Forms.Label
    Friend WithEvents B5_7 As System.Windows.Forms.Label
    Friend WithEvents B6_7 As System.Windows.Forms.Label
    Friend WithEvents B7_7 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents CounterType8 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp8 As System.Windows.Forms.Button
    Friend WithEvents TestDown8 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw8 As System.Windows.Forms.Label
    Friend WithEvents B0_8 As System.Windows.Forms.Label
    Friend WithEvents B1_8 As System.Windows.Forms.Label
    Friend WithEvents B2_8 As System.Windows.Forms.Label
    Friend WithEvents B3_8 As System.Windows.Forms.Label
    Friend WithEvents B4_8 As System.Windows.Forms.Label
    Friend WithEvents B5_8 As System.Windows.Forms.Label
    Friend WithEvents B6_8 As System.Windows.Forms.Label
    Friend WithEvents B7_8 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents CounterType9 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp9 As System.Windows.Forms.Button
    Friend WithEvents TestDown9 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw9 As System.Windows.Forms.Label
    Friend WithEvents B0_9 As System.Windows.Forms.Label
    Friend WithEvents B1_9 As System.Windows.Forms.Label
    Friend WithEvents B2_9 As System.Windows.Forms.Label
    Friend WithEvents B3_9 As System.Windows.Forms.Label
    Friend WithEvents B4_9 As System.Windows.Forms.Label
    Friend WithEvents B5_9 As System.Windows.Forms.Label
    Friend WithEvents B6_9 As System.Windows.Forms.Label
    Friend WithEvents B7_9 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents CounterType10 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp10 As System.Windows.Forms.Button
    Friend WithEvents TestDown10 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw10 As System.Windows.Forms.Label
    Friend WithEvents B0_10 As System.Windows.Forms.Label
    Friend WithEvents B1_10 As System.Windows.Forms.Label
    Friend WithEvents B2_10 As System.Windows.Forms.Label
    Friend WithEvents B3_10 As System.Windows.Forms.Label
    Friend WithEvents B4_10 As System.Windows.Forms.Label
    Friend WithEvents B5_10 As System.Windows.Forms.Label
    Friend WithEvents B6_10 As System.Windows.Forms.Label
    Friend WithEvents B7_10 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents CounterType11 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp11 As System.Windows.Forms.Button
    Friend WithEvents TestDown11 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw11 As System.Windows.Forms.Label
    Friend WithEvents B0_11 As System.Windows.Forms.Label
    Friend WithEvents B1_11 As System.Windows.Forms.Label
    Friend WithEvents B2_11 As System.Windows.Forms.Label
    Friend WithEvents B3_11 As System.Windows.Forms.Label
    Friend WithEvents B4_11 As System.Windows.Forms.Label
    Friend WithEvents B5_11 As System.Windows.Forms.Label
    Friend WithEvents B6_11 As System.Windows.Forms.Label
    Friend WithEvents B7_11 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents CounterType12 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp12 As System.Windows.Forms.Button
    Friend WithEvents TestDown12 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw12 As System.Windows.Forms.Label
    Friend WithEvents B0_12 As System.Windows.Forms.Label
    Friend WithEvents B1_12 As System.Windows.Forms.Label
    Friend WithEvents B2_12 As System.Windows.Forms.Label
    Friend WithEvents B3_12 As System.Windows.Forms.Label
    Friend WithEvents B4_12 As System.Windows.Forms.Label
    Friend WithEvents B5_12 As System.Windows.Forms.Label
    Friend WithEvents B6_12 As System.Windows.Forms.Label
    Friend WithEvents B7_12 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents CounterType13 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp13 As System.Windows.Forms.Button
    Friend WithEvents TestDown13 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw13 As System.Windows.Forms.Label
    Friend WithEvents B0_13 As System.Windows.Forms.Label
    Friend WithEvents B1_13 As System.Windows.Forms.Label
    Friend WithEvents B2_13 As System.Windows.Forms.Label
    Friend WithEvents B3_13 As System.Windows.Forms.Label
    Friend WithEvents B4_13 As System.Windows.Forms.Label
    Friend WithEvents B5_13 As System.Windows.Forms.Label
    Friend WithEvents B6_13 As System.Windows.Forms.Label
    Friend WithEvents B7_13 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents CounterType14 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp14 As System.Windows.Forms.Button
    Friend WithEvents TestDown14 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw14 As System.Windows.Forms.Label
    Friend WithEvents B0_14 As System.Windows.Forms.Label
    Friend WithEvents B1_14 As System.Windows.Forms.Label
    Friend WithEvents B2_14 As System.Windows.Forms.Label
    Friend WithEvents B3_14 As System.Windows.Forms.Label
    Friend WithEvents B4_14 As System.Windows.Forms.Label
    Friend WithEvents B5_14 As System.Windows.Forms.Label
    Friend WithEvents B6_14 As System.Windows.Forms.Label
    Friend WithEvents B7_14 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents CounterType15 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp15 As System.Windows.Forms.Button
    Friend WithEvents TestDown15 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw15 As System.Windows.Forms.Label
    Friend WithEvents B0_15 As System.Windows.Forms.Label
    Friend WithEvents B1_15 As System.Windows.Forms.Label
    Friend WithEvents B2_15 As System.Windows.Forms.Label
    Friend WithEvents B3_15 As System.Windows.Forms.Label
    Friend WithEvents B4_15 As System.Windows.Forms.Label
    Friend WithEvents B5_15 As System.Windows.Forms.Label
    Friend WithEvents B6_15 As System.Windows.Forms.Label
    Friend WithEvents B7_15 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents CounterType16 As System.Windows.Forms.ComboBox
    Friend WithEvents PowerUp16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Min16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TestUp16 As System.Windows.Forms.Button
    Friend WithEvents TestDown16 As System.Windows.Forms.Button
    Friend WithEvents CounterRaw16 As System.Windows.Forms.Label
    Friend WithEvents B0_16 As System.Windows.Forms.Label
    Friend WithEvents B1_16 As System.Windows.Forms.Label
    Friend WithEvents B2_16 As System.Windows.Forms.Label
    Friend WithEvents B3_16 As System.Windows.Forms.Label
    Friend WithEvents B4_16 As System.Windows.Forms.Label
    Friend WithEvents B5_16 As System.Windows.Forms.Label
    Friend WithEvents B6_16 As System.Windows.Forms.Label
    Friend WithEvents B7_16 As System.Windows.Forms.Label
    Friend Shadows WithEvents Events As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents B7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Relay1 As System.Windows.Forms.Label
    Friend WithEvents Relay2 As System.Windows.Forms.Label
    Friend WithEvents Relay3 As System.Windows.Forms.Label
    Friend WithEvents Relay4 As System.Windows.Forms.Label
    Friend WithEvents Relay5 As System.Windows.Forms.Label
    Friend WithEvents Relay6 As System.Windows.Forms.Label
    Friend WithEvents Relay7 As System.Windows.Forms.Label
    Friend WithEvents Relay8 As System.Windows.Forms.Label
    Friend WithEvents Relay9 As System.Windows.Forms.Label
    Friend WithEvents Relay10 As System.Windows.Forms.Label
    Friend WithEvents Relay11 As System.Windows.Forms.Label
    Friend WithEvents Relay12 As System.Windows.Forms.Label
    Friend WithEvents Relay13 As System.Windows.Forms.Label
    Friend WithEvents Relay14 As System.Windows.Forms.Label
    Friend WithEvents Relay15 As System.Windows.Forms.Label
    Friend WithEvents Relay16 As System.Windows.Forms.Label
    Friend WithEvents Relay17 As System.Windows.Forms.Label
    Friend WithEvents Relay18 As System.Windows.Forms.Label
    Friend WithEvents Relay19 As System.Windows.Forms.Label
    Friend WithEvents Relay20 As System.Windows.Forms.Label
    Friend WithEvents Relay21 As System.Windows.Forms.Label
    Friend WithEvents Relay22 As System.Windows.Forms.Label
    Friend WithEvents Relay23 As System.Windows.Forms.Label
    Friend WithEvents Relay24 As System.Windows.Forms.Label
    Friend WithEvents Relay25 As System.Windows.Forms.Label
    Friend WithEvents Relay26 As System.Windows.Forms.Label
    Friend WithEvents Relay27 As System.Windows.Forms.Label
    Friend WithEvents Relay28 As System.Windows.Forms.Label
    Friend WithEvents Relay29 As System.Windows.Forms.Label
    Friend WithEvents Relay30 As System.Windows.Forms.Label
    Friend WithEvents Relay31 As System.Windows.Forms.Label
    Friend WithEvents Relay32 As System.Windows.Forms.Label
    Friend WithEvents GiveControl As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GiveControlOfThisRelayToProXRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToProXRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToTaralistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToTaralistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfTaralistRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToTaralistANReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfTaralistORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToTaralistORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaralistOn As System.Windows.Forms.Label
    Friend WithEvents ReactorOn As System.Windows.Forms.Label
    Friend WithEvents ProXROn As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TaralistControlled As System.Windows.Forms.Label
    Friend WithEvents ProXRControlled As System.Windows.Forms.Label
    Friend WithEvents ReactorControlled As System.Windows.Forms.Label
    Friend WithEvents MaskOR_Off As System.Windows.Forms.Label
    Friend WithEvents MaskAND_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_On As System.Windows.Forms.Label
    Friend WithEvents MaskAND_Off As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
