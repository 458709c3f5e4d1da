Partial Class Form_sdmon
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tab_categories = New System.Windows.Forms.TabControl()
        Me.Tab_settings = New System.Windows.Forms.TabPage()
        Me.Tab_gauges = New System.Windows.Forms.TabPage()
        Me.Tab_dtcs = New System.Windows.Forms.TabPage()
        Me.Tab_livedata = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox_comports = New System.Windows.Forms.ComboBox()
        Me.ComboBox_speed = New System.Windows.Forms.ComboBox()
        Me.Tab_tables = New System.Windows.Forms.TabPage()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ComboBox_bits = New System.Windows.Forms.ComboBox()
        Me.ComboBox_parity = New System.Windows.Forms.ComboBox()
        Me.ComboBox_stopbits = New System.Windows.Forms.ComboBox()
        Me.ComboBox_flowcontrol = New System.Windows.Forms.ComboBox()
        Me.GroupBox_comsettings = New System.Windows.Forms.GroupBox()
        Me.Label_comport = New System.Windows.Forms.Label()
        Me.Label_speed = New System.Windows.Forms.Label()
        Me.Label_flowcontrol = New System.Windows.Forms.Label()
        Me.Label_bits = New System.Windows.Forms.Label()
        Me.Label_parity = New System.Windows.Forms.Label()
        Me.Label_stopbits = New System.Windows.Forms.Label()
        Me.Button_closeport = New System.Windows.Forms.Button()
        Me.Button_loaddefaults = New System.Windows.Forms.Button()
        Me.Button_openport = New System.Windows.Forms.Button()
        Me.Button_detectecu = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_refreshrate = New System.Windows.Forms.Label()
        Me.ComboBox_refreshrate = New System.Windows.Forms.ComboBox()
        Me.ComboBox_ecuids = New System.Windows.Forms.ComboBox()
        Me.Label_ecuidmanual = New System.Windows.Forms.Label()
        Me.Sdmon_databaseDataSet = New SDmon.sdmon_databaseDataSet()
        Me.GroupBox_ecupick = New System.Windows.Forms.GroupBox()
        Me.RadioButton_manualset = New System.Windows.Forms.RadioButton()
        Me.RadioButton_autodetect = New System.Windows.Forms.RadioButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatus_comstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_errors = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_ecu = New System.Windows.Forms.ToolStripStatusLabel()
        Me.COMPort = New System.IO.Ports.SerialPort(Me.components)
        Me.FunctionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EcusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EcusTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.ecusTableAdapter()
        Me.V_ecus1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_ecus1TableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_ecus1TableAdapter()
        Me.EcusDataGridView = New System.Windows.Forms.DataGridView()
        Me.TableAdapterManager = New SDmon.sdmon_databaseDataSetTableAdapters.TableAdapterManager()
        Me.FuncsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.funcsTableAdapter()
        Me.FuncsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FuncsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Func_mapsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.func_mapsTableAdapter()
        Me.Func_mapsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Func_mapsDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox_ecutable = New System.Windows.Forms.GroupBox()
        Me.GroupBox_functable = New System.Windows.Forms.GroupBox()
        Me.GroupBox_funcmaps = New System.Windows.Forms.GroupBox()
        Me.Button_commitfunc_maps = New System.Windows.Forms.Button()
        Me.Button_refreshfunc_maps = New System.Windows.Forms.Button()
        Me.GroupBox_ecu_dtcstable = New System.Windows.Forms.GroupBox()
        Me.Ecu_dtcsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ecu_dtcsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.ecu_dtcsTableAdapter()
        Me.Button_commitecu_dtcs = New System.Windows.Forms.Button()
        Me.Button_refreshecu_dtcs = New System.Windows.Forms.Button()
        Me.TextBox_debug = New System.Windows.Forms.TextBox()
        Me.NeedleGauge_speed = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_rpm = New Prinelix.NeedleGauge.NeedleGauge()
        Me.Button_detecthardware = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_detecthardware = New System.Windows.Forms.Label()
        Me.ToolStripStatus_interface = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NeedleGauge_afr = New Prinelix.NeedleGauge.NeedleGauge()
        Me.LinearGauge_stft = New Prinelix.LinearGauge.LinearGauge()
        Me.LinearGauge_ltft = New Prinelix.LinearGauge.LinearGauge()
        Me.NeedleGauge_water = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_air = New Prinelix.NeedleGauge.NeedleGauge()
        Me.LinearGauge_ignition = New Prinelix.LinearGauge.LinearGauge()
        Me.LinearGauge_pulse = New Prinelix.LinearGauge.LinearGauge()
        Me.NeedleGauge_volt = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_map = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_tps = New Prinelix.NeedleGauge.NeedleGauge()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button_saveconfig = New System.Windows.Forms.Button()
        Me.GroupBox_dtctable = New System.Windows.Forms.GroupBox()
        Me.DtcsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtcsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.dtcsTableAdapter()
        Me.DtcsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ecu_dtcsDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox_funcfactors = New System.Windows.Forms.GroupBox()
        Me.Func_factorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Func_factorsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.func_factorsTableAdapter()
        Me.Func_factorsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button_commitfactors = New System.Windows.Forms.Button()
        Me.Button_refreshfactors = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.NeedleGauge_egr = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_iac = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_VE = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_vaf = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_maf = New Prinelix.NeedleGauge.NeedleGauge()
        Me.NeedleGauge_targetidle = New Prinelix.NeedleGauge.NeedleGauge()
        Me.Button_resetecu = New System.Windows.Forms.Button()
        Me.GroupBox_storeddtcs = New System.Windows.Forms.GroupBox()
        Me.ListBox_storeddtcs = New System.Windows.Forms.ListBox()
        Me.GroupBox_currentdtcs = New System.Windows.Forms.GroupBox()
        Me.ListBox_currentdtcs = New System.Windows.Forms.ListBox()
        Me.GroupBox_statusbits = New System.Windows.Forms.GroupBox()
        Me.GroupBox_rawvalues = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel_livedata = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_a2 = New System.Windows.Forms.Label()
        Me.Label_a1 = New System.Windows.Forms.Label()
        Me.Label_a0 = New System.Windows.Forms.Label()
        Me.Label_v0 = New System.Windows.Forms.Label()
        Me.Label_v1 = New System.Windows.Forms.Label()
        Me.Label_v5row = New System.Windows.Forms.Label()
        Me.Label_row_a5 = New System.Windows.Forms.Label()
        Me.Label_v4row = New System.Windows.Forms.Label()
        Me.Label_row_a4 = New System.Windows.Forms.Label()
        Me.Label_v3row = New System.Windows.Forms.Label()
        Me.Label_row_a3 = New System.Windows.Forms.Label()
        Me.Label_v2row = New System.Windows.Forms.Label()
        Me.Label_row_a2 = New System.Windows.Forms.Label()
        Me.Label_v1row = New System.Windows.Forms.Label()
        Me.Label_row_a1 = New System.Windows.Forms.Label()
        Me.Label_v2 = New System.Windows.Forms.Label()
        Me.Label_a3 = New System.Windows.Forms.Label()
        Me.Label_v3 = New System.Windows.Forms.Label()
        Me.Label_a4 = New System.Windows.Forms.Label()
        Me.Label_a5 = New System.Windows.Forms.Label()
        Me.Label_a6 = New System.Windows.Forms.Label()
        Me.Label_a10 = New System.Windows.Forms.Label()
        Me.Label_v10 = New System.Windows.Forms.Label()
        Me.Label_a11 = New System.Windows.Forms.Label()
        Me.Label_v19 = New System.Windows.Forms.Label()
        Me.Label_v18 = New System.Windows.Forms.Label()
        Me.Label_v17 = New System.Windows.Forms.Label()
        Me.Label_v16 = New System.Windows.Forms.Label()
        Me.Label_v15 = New System.Windows.Forms.Label()
        Me.Label_v14 = New System.Windows.Forms.Label()
        Me.Label_v13 = New System.Windows.Forms.Label()
        Me.Label_v12 = New System.Windows.Forms.Label()
        Me.Label_v11 = New System.Windows.Forms.Label()
        Me.Label_a19 = New System.Windows.Forms.Label()
        Me.Label_a18 = New System.Windows.Forms.Label()
        Me.Label_a17 = New System.Windows.Forms.Label()
        Me.Label_a16 = New System.Windows.Forms.Label()
        Me.Label_a15 = New System.Windows.Forms.Label()
        Me.Label_a14 = New System.Windows.Forms.Label()
        Me.Label_a13 = New System.Windows.Forms.Label()
        Me.Label_a12 = New System.Windows.Forms.Label()
        Me.Label_v9 = New System.Windows.Forms.Label()
        Me.Label_v8 = New System.Windows.Forms.Label()
        Me.Label_v7 = New System.Windows.Forms.Label()
        Me.Label_v6 = New System.Windows.Forms.Label()
        Me.Label_v5 = New System.Windows.Forms.Label()
        Me.Label_v4 = New System.Windows.Forms.Label()
        Me.Label_a9 = New System.Windows.Forms.Label()
        Me.Label_a7 = New System.Windows.Forms.Label()
        Me.Label_a8 = New System.Windows.Forms.Label()
        Me.Label_v49 = New System.Windows.Forms.Label()
        Me.Label_v48 = New System.Windows.Forms.Label()
        Me.Label_v47 = New System.Windows.Forms.Label()
        Me.Label_v46 = New System.Windows.Forms.Label()
        Me.Label_v45 = New System.Windows.Forms.Label()
        Me.Label_v44 = New System.Windows.Forms.Label()
        Me.Label_v43 = New System.Windows.Forms.Label()
        Me.Label_v42 = New System.Windows.Forms.Label()
        Me.Label_v41 = New System.Windows.Forms.Label()
        Me.Label_v40 = New System.Windows.Forms.Label()
        Me.Label_a49 = New System.Windows.Forms.Label()
        Me.Label_a48 = New System.Windows.Forms.Label()
        Me.Label_a47 = New System.Windows.Forms.Label()
        Me.Label_a46 = New System.Windows.Forms.Label()
        Me.Label_a45 = New System.Windows.Forms.Label()
        Me.Label_a44 = New System.Windows.Forms.Label()
        Me.Label_a43 = New System.Windows.Forms.Label()
        Me.Label_a42 = New System.Windows.Forms.Label()
        Me.Label_a41 = New System.Windows.Forms.Label()
        Me.Label_a40 = New System.Windows.Forms.Label()
        Me.Label_v39 = New System.Windows.Forms.Label()
        Me.Label_v38 = New System.Windows.Forms.Label()
        Me.Label_v37 = New System.Windows.Forms.Label()
        Me.Label_v36 = New System.Windows.Forms.Label()
        Me.Label_v35 = New System.Windows.Forms.Label()
        Me.Label_v34 = New System.Windows.Forms.Label()
        Me.Label_v33 = New System.Windows.Forms.Label()
        Me.Label_v32 = New System.Windows.Forms.Label()
        Me.Label_v31 = New System.Windows.Forms.Label()
        Me.Label_v30 = New System.Windows.Forms.Label()
        Me.Label_a39 = New System.Windows.Forms.Label()
        Me.Label_a38 = New System.Windows.Forms.Label()
        Me.Label_a37 = New System.Windows.Forms.Label()
        Me.Label_a36 = New System.Windows.Forms.Label()
        Me.Label_a35 = New System.Windows.Forms.Label()
        Me.Label_a34 = New System.Windows.Forms.Label()
        Me.Label_a33 = New System.Windows.Forms.Label()
        Me.Label_a32 = New System.Windows.Forms.Label()
        Me.Label_a31 = New System.Windows.Forms.Label()
        Me.Label_a30 = New System.Windows.Forms.Label()
        Me.Label_v29 = New System.Windows.Forms.Label()
        Me.Label_v28 = New System.Windows.Forms.Label()
        Me.Label_v27 = New System.Windows.Forms.Label()
        Me.Label_v26 = New System.Windows.Forms.Label()
        Me.Label_v25 = New System.Windows.Forms.Label()
        Me.Label_v24 = New System.Windows.Forms.Label()
        Me.Label_v23 = New System.Windows.Forms.Label()
        Me.Label_v22 = New System.Windows.Forms.Label()
        Me.Label_v21 = New System.Windows.Forms.Label()
        Me.Label_v20 = New System.Windows.Forms.Label()
        Me.Label_a29 = New System.Windows.Forms.Label()
        Me.Label_a28 = New System.Windows.Forms.Label()
        Me.Label_a27 = New System.Windows.Forms.Label()
        Me.Label_a26 = New System.Windows.Forms.Label()
        Me.Label_a25 = New System.Windows.Forms.Label()
        Me.Label_a24 = New System.Windows.Forms.Label()
        Me.Label_a23 = New System.Windows.Forms.Label()
        Me.Label_a22 = New System.Windows.Forms.Label()
        Me.Label_a21 = New System.Windows.Forms.Label()
        Me.Label_a20 = New System.Windows.Forms.Label()
        Me.Func_runtimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Func_runtimeTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.func_runtimeTableAdapter()
        Me.GroupBox_funcruntime = New System.Windows.Forms.GroupBox()
        Me.Func_runtimeDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button_commitruntime = New System.Windows.Forms.Button()
        Me.Button_refreshruntime = New System.Windows.Forms.Button()
        Me.Label_refresh = New System.Windows.Forms.Label()
        Me.Label_logcount = New System.Windows.Forms.Label()
        Me.Button_yonly = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_startstoplog = New System.Windows.Forms.Button()
        Me.Button_startstoprefresh = New System.Windows.Forms.Button()
        Me.ToolStripStatus_refresh = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_log = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CheckBox_fullrange = New System.Windows.Forms.CheckBox()
        Me.V_dtcsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_dtcsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_dtcsTableAdapter()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.byte_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pattern_pos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxflagstable = New System.Windows.Forms.GroupBox()
        Me.FlagsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FlagsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.flagsTableAdapter()
        Me.FlagsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox_flagmaptable = New System.Windows.Forms.GroupBox()
        Me.Flag_mapsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Flag_mapsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.flag_mapsTableAdapter()
        Me.Flag_mapsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_commitflag_maps = New System.Windows.Forms.Button()
        Me.Button_refreshflags_maps = New System.Windows.Forms.Button()
        Me.GroupBox_logsettings = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_logmaxsize = New System.Windows.Forms.TextBox()
        Me.Label_logmaxsize = New System.Windows.Forms.Label()
        Me.TextBox_logsdir = New System.Windows.Forms.TextBox()
        Me.Label_logsdir = New System.Windows.Forms.Label()
        Me.Button_logsdir = New System.Windows.Forms.Button()
        Me.Label_logoption = New System.Windows.Forms.Label()
        Me.RadioButton_realvalues = New System.Windows.Forms.RadioButton()
        Me.RadioButton_lograw = New System.Windows.Forms.RadioButton()
        Me.Label_rv49 = New System.Windows.Forms.Label()
        Me.Label_rv48 = New System.Windows.Forms.Label()
        Me.Label_rv47 = New System.Windows.Forms.Label()
        Me.Label_rv46 = New System.Windows.Forms.Label()
        Me.Label_rv45 = New System.Windows.Forms.Label()
        Me.Label_rv44 = New System.Windows.Forms.Label()
        Me.Label_rv43 = New System.Windows.Forms.Label()
        Me.Label_rv42 = New System.Windows.Forms.Label()
        Me.Label_rv41 = New System.Windows.Forms.Label()
        Me.Label_rv40 = New System.Windows.Forms.Label()
        Me.Label_f49 = New System.Windows.Forms.Label()
        Me.Label_f48 = New System.Windows.Forms.Label()
        Me.Label_f47 = New System.Windows.Forms.Label()
        Me.Label_f46 = New System.Windows.Forms.Label()
        Me.Label_f45 = New System.Windows.Forms.Label()
        Me.Label_f44 = New System.Windows.Forms.Label()
        Me.Label_f43 = New System.Windows.Forms.Label()
        Me.Label_f42 = New System.Windows.Forms.Label()
        Me.Label_f41 = New System.Windows.Forms.Label()
        Me.Label_f40 = New System.Windows.Forms.Label()
        Me.Label_rv39 = New System.Windows.Forms.Label()
        Me.Label_rv38 = New System.Windows.Forms.Label()
        Me.Label_rv37 = New System.Windows.Forms.Label()
        Me.Label_rv36 = New System.Windows.Forms.Label()
        Me.Label_rv35 = New System.Windows.Forms.Label()
        Me.Label_rv34 = New System.Windows.Forms.Label()
        Me.Label_rv33 = New System.Windows.Forms.Label()
        Me.Label_rv32 = New System.Windows.Forms.Label()
        Me.Label_rv31 = New System.Windows.Forms.Label()
        Me.Label_rv30 = New System.Windows.Forms.Label()
        Me.Label_f39 = New System.Windows.Forms.Label()
        Me.Label_f38 = New System.Windows.Forms.Label()
        Me.Label_f37 = New System.Windows.Forms.Label()
        Me.Label_f36 = New System.Windows.Forms.Label()
        Me.Label_f35 = New System.Windows.Forms.Label()
        Me.Label_f34 = New System.Windows.Forms.Label()
        Me.Label_f33 = New System.Windows.Forms.Label()
        Me.Label_f32 = New System.Windows.Forms.Label()
        Me.Label_f31 = New System.Windows.Forms.Label()
        Me.Label_f30 = New System.Windows.Forms.Label()
        Me.Label_rv29 = New System.Windows.Forms.Label()
        Me.Label_rv28 = New System.Windows.Forms.Label()
        Me.Label_rv27 = New System.Windows.Forms.Label()
        Me.Label_rv26 = New System.Windows.Forms.Label()
        Me.Label_rv25 = New System.Windows.Forms.Label()
        Me.Label_rv24 = New System.Windows.Forms.Label()
        Me.Label_rv23 = New System.Windows.Forms.Label()
        Me.Label_rv22 = New System.Windows.Forms.Label()
        Me.Label_rv21 = New System.Windows.Forms.Label()
        Me.Label_rv20 = New System.Windows.Forms.Label()
        Me.Label_f29 = New System.Windows.Forms.Label()
        Me.Label_f28 = New System.Windows.Forms.Label()
        Me.Label_f27 = New System.Windows.Forms.Label()
        Me.Label_f26 = New System.Windows.Forms.Label()
        Me.Label_f25 = New System.Windows.Forms.Label()
        Me.Label_f24 = New System.Windows.Forms.Label()
        Me.Label_f23 = New System.Windows.Forms.Label()
        Me.Label_f22 = New System.Windows.Forms.Label()
        Me.Label_f21 = New System.Windows.Forms.Label()
        Me.Label_f20 = New System.Windows.Forms.Label()
        Me.Label_rv19 = New System.Windows.Forms.Label()
        Me.Label_rv18 = New System.Windows.Forms.Label()
        Me.Label_rv17 = New System.Windows.Forms.Label()
        Me.Label_rv16 = New System.Windows.Forms.Label()
        Me.Label_rv15 = New System.Windows.Forms.Label()
        Me.Label_rv14 = New System.Windows.Forms.Label()
        Me.Label_rv13 = New System.Windows.Forms.Label()
        Me.Label_rv12 = New System.Windows.Forms.Label()
        Me.Label_rv11 = New System.Windows.Forms.Label()
        Me.Label_f19 = New System.Windows.Forms.Label()
        Me.Label_f18 = New System.Windows.Forms.Label()
        Me.Label_f17 = New System.Windows.Forms.Label()
        Me.Label_f16 = New System.Windows.Forms.Label()
        Me.Label_f15 = New System.Windows.Forms.Label()
        Me.Label_f14 = New System.Windows.Forms.Label()
        Me.Label_f13 = New System.Windows.Forms.Label()
        Me.Label_f12 = New System.Windows.Forms.Label()
        Me.Label_rv9 = New System.Windows.Forms.Label()
        Me.Label_rv8 = New System.Windows.Forms.Label()
        Me.Label_rv7 = New System.Windows.Forms.Label()
        Me.Label_rv6 = New System.Windows.Forms.Label()
        Me.Label_rv5 = New System.Windows.Forms.Label()
        Me.Label_rv4 = New System.Windows.Forms.Label()
        Me.Label_f9 = New System.Windows.Forms.Label()
        Me.Label_rv5row = New System.Windows.Forms.Label()
        Me.Label_f2 = New System.Windows.Forms.Label()
        Me.Label_f1 = New System.Windows.Forms.Label()
        Me.Label_f0 = New System.Windows.Forms.Label()
        Me.Label_f5row = New System.Windows.Forms.Label()
        Me.Label_rv4row = New System.Windows.Forms.Label()
        Me.Label_f4row = New System.Windows.Forms.Label()
        Me.Label_rv3row = New System.Windows.Forms.Label()
        Me.Label_f3row = New System.Windows.Forms.Label()
        Me.Label_rv2row = New System.Windows.Forms.Label()
        Me.Label_f2row = New System.Windows.Forms.Label()
        Me.Label_rv1row = New System.Windows.Forms.Label()
        Me.Label_f1row = New System.Windows.Forms.Label()
        Me.Label_rv3 = New System.Windows.Forms.Label()
        Me.Label_rv2 = New System.Windows.Forms.Label()
        Me.Label_rv1 = New System.Windows.Forms.Label()
        Me.Label_f3 = New System.Windows.Forms.Label()
        Me.Label_rv0 = New System.Windows.Forms.Label()
        Me.Label_f4 = New System.Windows.Forms.Label()
        Me.Label_f5 = New System.Windows.Forms.Label()
        Me.Label_f6 = New System.Windows.Forms.Label()
        Me.Label_f10 = New System.Windows.Forms.Label()
        Me.Label_rv10 = New System.Windows.Forms.Label()
        Me.Label_f11 = New System.Windows.Forms.Label()
        Me.Label_f7 = New System.Windows.Forms.Label()
        Me.Label_f8 = New System.Windows.Forms.Label()
        Me.Button_refreshondemand = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_rpm = New System.Windows.Forms.Label()
        Me.Label_maf = New System.Windows.Forms.Label()
        Me.Label_inj2 = New System.Windows.Forms.Label()
        Me.Label_inj1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_inj2val = New System.Windows.Forms.Label()
        Me.Label_rpmval = New System.Windows.Forms.Label()
        Me.Label_mafval = New System.Windows.Forms.Label()
        Me.Label_inj1val = New System.Windows.Forms.Label()
        Me.ToolStripStatus_mil = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Button_checkdtcs = New System.Windows.Forms.Button()
        Me.v_flagsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox_flags = New System.Windows.Forms.ListBox()
        Me.Button_checkflags = New System.Windows.Forms.Button()
        Me.ListBox_flagsval = New System.Windows.Forms.ListBox()
        Me.TrackBar_speed = New System.Windows.Forms.TrackBar()
        Me.Button_defaultspeed = New System.Windows.Forms.Button()
        Me.Label_wheelscalibration = New System.Windows.Forms.Label()
        Me.Label_wheelval = New System.Windows.Forms.Label()
        Me.Tab_charts = New System.Windows.Forms.TabPage()
        Me.Chart_dyno = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Tab_dyno = New System.Windows.Forms.TabPage()
        Me.Button_readfromcsv = New System.Windows.Forms.Button()
        Me.Button_browsecsv = New System.Windows.Forms.Button()
        Me.TextBox_browsecsv = New System.Windows.Forms.TextBox()
        Me.Label_opencsv = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox_csvlabels = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel_csvlabels = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_updatechart = New System.Windows.Forms.Button()
        Me.Label_csvfunctions = New System.Windows.Forms.Label()
        Me.Chart_csvstatic = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CheckBox_showvalues = New System.Windows.Forms.CheckBox()
        Me.Tab_livechart = New System.Windows.Forms.TabPage()
        Me.GroupBox_livelabels = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel_livelabels = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_livefunctions = New System.Windows.Forms.Label()
        Me.Button_updatelivechart = New System.Windows.Forms.Button()
        Me.Chart_live = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CheckBox_drawlivechart = New System.Windows.Forms.CheckBox()
        Me.CheckBox_showlivevalues = New System.Windows.Forms.CheckBox()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.func_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.func_number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V_funcs_refBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_funcs_refTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_funcs_refTableAdapter()
        Me.V_funcs_logBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_funcs_logTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_funcs_logTableAdapter()
        Me.V_funcs_allBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_funcs_allTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_funcs_allTableAdapter()
        Me.GroupBox_basicadvanced = New System.Windows.Forms.GroupBox()
        Me.RadioButton_basic = New System.Windows.Forms.RadioButton()
        Me.RadioButton_advanced = New System.Windows.Forms.RadioButton()
        Me.GroupBox_dynoparameters = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_dynovalue = New System.Windows.Forms.Label()
        Me.Label_vehicleweight = New System.Windows.Forms.Label()
        Me.Label_parametername = New System.Windows.Forms.Label()
        Me.Label_tireradius = New System.Windows.Forms.Label()
        Me.Label_rpratio = New System.Windows.Forms.Label()
        Me.Label_transferratio = New System.Windows.Forms.Label()
        Me.Label_gearratio = New System.Windows.Forms.Label()
        Me.LinkLabel_airresistance = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_airdensity = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_rollingresistance = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_dragarea = New System.Windows.Forms.LinkLabel()
        Me.TextBox_gearratio = New System.Windows.Forms.TextBox()
        Me.TextBox_transferratio = New System.Windows.Forms.TextBox()
        Me.TextBox_rpratio = New System.Windows.Forms.TextBox()
        Me.TextBox_tireradius = New System.Windows.Forms.TextBox()
        Me.TextBox_rollingresistance = New System.Windows.Forms.TextBox()
        Me.TextBox_airdensity = New System.Windows.Forms.TextBox()
        Me.TextBox_dragarea = New System.Windows.Forms.TextBox()
        Me.TextBox_airresistance = New System.Windows.Forms.TextBox()
        Me.TextBox_vehicleweight = New System.Windows.Forms.TextBox()
        Me.Label_dynodefault = New System.Windows.Forms.Label()
        Me.Label_defweight = New System.Windows.Forms.Label()
        Me.Label_defairres = New System.Windows.Forms.Label()
        Me.Label_defdragarea = New System.Windows.Forms.Label()
        Me.Label_defairdensity = New System.Windows.Forms.Label()
        Me.Label_defgearbox = New System.Windows.Forms.Label()
        Me.Label_deftransfer = New System.Windows.Forms.Label()
        Me.Label_defrp = New System.Windows.Forms.Label()
        Me.Label_deftire = New System.Windows.Forms.Label()
        Me.Label_defrollingres = New System.Windows.Forms.Label()
        Me.V_flagsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_flagsTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.v_flagsTableAdapter()
        Me.GroupBox_freequery = New System.Windows.Forms.GroupBox()
        Me.Button_clrfreequery = New System.Windows.Forms.Button()
        Me.Button_freequery = New System.Windows.Forms.Button()
        Me.TextBox_freequery = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_freechksum = New System.Windows.Forms.Label()
        Me.Label_free8 = New System.Windows.Forms.Label()
        Me.Label_free7 = New System.Windows.Forms.Label()
        Me.Label_free6 = New System.Windows.Forms.Label()
        Me.Label_free5 = New System.Windows.Forms.Label()
        Me.Label_free4 = New System.Windows.Forms.Label()
        Me.Label_free3 = New System.Windows.Forms.Label()
        Me.Label_free2 = New System.Windows.Forms.Label()
        Me.Label_free1 = New System.Windows.Forms.Label()
        Me.Label_freelength = New System.Windows.Forms.Label()
        Me.TextBox_freeheader = New System.Windows.Forms.TextBox()
        Me.Label_freeheader = New System.Windows.Forms.Label()
        Me.TextBox_freelength = New System.Windows.Forms.TextBox()
        Me.TextBox_freechksum = New System.Windows.Forms.TextBox()
        Me.TextBox_free1 = New System.Windows.Forms.TextBox()
        Me.TextBox_free8 = New System.Windows.Forms.TextBox()
        Me.TextBox_free2 = New System.Windows.Forms.TextBox()
        Me.TextBox_free7 = New System.Windows.Forms.TextBox()
        Me.TextBox_free3 = New System.Windows.Forms.TextBox()
        Me.TextBox_free6 = New System.Windows.Forms.TextBox()
        Me.TextBox_free4 = New System.Windows.Forms.TextBox()
        Me.TextBox_free5 = New System.Windows.Forms.TextBox()
        Me.Tab_help = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel_smallgauges = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_autostartlog = New System.Windows.Forms.CheckBox()
        Me.CheckBox_autostartref = New System.Windows.Forms.CheckBox()
        Me.ParametersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParametersTableAdapter = New SDmon.sdmon_databaseDataSetTableAdapters.parametersTableAdapter()
        Me.Label_failedautostart = New System.Windows.Forms.Label()
        Me.GroupBox_hardware = New System.Windows.Forms.GroupBox()
        Me.Button_closeprogram = New System.Windows.Forms.Button()
        Me.Button_about = New System.Windows.Forms.Button()
        Me.GroupBox_configuration = New System.Windows.Forms.GroupBox()
        Me.GroupBox_charttype = New System.Windows.Forms.GroupBox()
        Me.RadioButton_cline = New System.Windows.Forms.RadioButton()
        Me.RadioButton_cpoint = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_ccolumn = New System.Windows.Forms.RadioButton()
        Me.RadioButton_cspline = New System.Windows.Forms.RadioButton()
        Me.RadioButton_carea = New System.Windows.Forms.RadioButton()
        Me.RadioButton_cstepline = New System.Windows.Forms.RadioButton()
        Me.Tab_categories.SuspendLayout()
        Me.Tab_settings.SuspendLayout()
        Me.Tab_gauges.SuspendLayout()
        Me.Tab_dtcs.SuspendLayout()
        Me.Tab_livedata.SuspendLayout()
        Me.Tab_tables.SuspendLayout()
        Me.Tab_charts.SuspendLayout()
        Me.Tab_livechart.SuspendLayout()
        Me.Tab_dyno.SuspendLayout()
        Me.Tab_help.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_comsettings.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox_ecupick.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.GroupBox_ecutable.SuspendLayout()
        Me.GroupBox_functable.SuspendLayout()
        Me.GroupBox_funcmaps.SuspendLayout()
        Me.GroupBox_ecu_dtcstable.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox_dtctable.SuspendLayout()
        Me.GroupBox_funcfactors.SuspendLayout()
        Me.GroupBox_storeddtcs.SuspendLayout()
        Me.GroupBox_currentdtcs.SuspendLayout()
        Me.GroupBox_statusbits.SuspendLayout()
        Me.GroupBox_rawvalues.SuspendLayout()
        Me.TableLayoutPanel_livedata.SuspendLayout()
        Me.GroupBox_funcruntime.SuspendLayout()
        Me.GroupBoxflagstable.SuspendLayout()
        Me.GroupBox_flagmaptable.SuspendLayout()
        Me.GroupBox_logsettings.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox_csvlabels.SuspendLayout()
        Me.TableLayoutPanel_csvlabels.SuspendLayout()
        Me.GroupBox_livelabels.SuspendLayout()
        Me.TableLayoutPanel_livelabels.SuspendLayout()
        Me.GroupBox_basicadvanced.SuspendLayout()
        Me.GroupBox_dynoparameters.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox_freequery.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel_smallgauges.SuspendLayout()
        Me.GroupBox_hardware.SuspendLayout()
        Me.GroupBox_configuration.SuspendLayout()
        Me.GroupBox_charttype.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.Sdmon_databaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_ecus1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcusDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_mapsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_mapsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ecu_dtcsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtcsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtcsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ecu_dtcsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_factorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_factorsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_runtimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Func_runtimeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_dtcsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlagsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlagsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Flag_mapsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Flag_mapsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_flagsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_funcs_refBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_funcs_logBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_funcs_allBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_flagsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_categories
        '
        Me.Tab_categories.Controls.Add(Me.Tab_settings)
        Me.Tab_categories.Controls.Add(Me.Tab_gauges)
        Me.Tab_categories.Controls.Add(Me.Tab_dtcs)
        Me.Tab_categories.Controls.Add(Me.Tab_livedata)
        Me.Tab_categories.Controls.Add(Me.Tab_tables)
        Me.Tab_categories.Controls.Add(Me.Tab_charts)
        Me.Tab_categories.Controls.Add(Me.Tab_livechart)
        Me.Tab_categories.Controls.Add(Me.Tab_dyno)
        Me.Tab_categories.Controls.Add(Me.Tab_help)
        Me.Tab_categories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_categories.Location = New System.Drawing.Point(0, 0)
        Me.Tab_categories.Name = "Tab_categories"
        Me.Tab_categories.SelectedIndex = 0
        Me.Tab_categories.Size = New System.Drawing.Size(1000, 678)
        Me.Tab_categories.TabIndex = 0
        '
        'Tab_settings
        '
        Me.Tab_settings.Controls.Add(Me.GroupBox_comsettings)
        Me.Tab_settings.Controls.Add(Me.GroupBox_hardware)
        Me.Tab_settings.Controls.Add(Me.GroupBox_ecupick)
        Me.Tab_settings.Controls.Add(Me.GroupBox_logsettings)
        Me.Tab_settings.Controls.Add(Me.GroupBox_configuration)
        Me.Tab_settings.Controls.Add(Me.GroupBox_freequery)
        Me.Tab_settings.Controls.Add(Me.TextBox_debug)
        Me.Tab_settings.Controls.Add(Me.ShapeContainer1)
        Me.Tab_settings.AutoScroll = True
        Me.Tab_settings.Location = New System.Drawing.Point(4, 22)
        Me.Tab_settings.Name = "Tab_settings"
        Me.Tab_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_settings.Size = New System.Drawing.Size(992, 648)
        Me.Tab_settings.TabIndex = 0
        Me.Tab_settings.Text = "Settings"
        Me.Tab_settings.UseVisualStyleBackColor = True
        '
        'Tab_gauges
        '
        Me.Tab_gauges.Controls.Add(Me.NeedleGauge_speed)
        Me.Tab_gauges.Controls.Add(Me.NeedleGauge_rpm)
        Me.Tab_gauges.Controls.Add(Me.TableLayoutPanel_smallgauges)
        Me.Tab_gauges.Controls.Add(Me.Label_wheelscalibration)
        Me.Tab_gauges.Controls.Add(Me.TrackBar_speed)
        Me.Tab_gauges.Controls.Add(Me.Label_wheelval)
        Me.Tab_gauges.Controls.Add(Me.Button_defaultspeed)
        Me.Tab_gauges.Controls.Add(Me.LinearGauge_stft)
        Me.Tab_gauges.Controls.Add(Me.LinearGauge_ltft)
        Me.Tab_gauges.Controls.Add(Me.LinearGauge_ignition)
        Me.Tab_gauges.Controls.Add(Me.LinearGauge_pulse)
        Me.Tab_gauges.AutoScroll = True
        Me.Tab_gauges.Location = New System.Drawing.Point(4, 22)
        Me.Tab_gauges.Name = "Tab_gauges"
        Me.Tab_gauges.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_gauges.Size = New System.Drawing.Size(992, 648)
        Me.Tab_gauges.TabIndex = 1
        Me.Tab_gauges.Text = "Gauges"
        Me.Tab_gauges.UseVisualStyleBackColor = True
        '
        'Tab_dtcs
        '
        Me.Tab_dtcs.Controls.Add(Me.GroupBox_currentdtcs)
        Me.Tab_dtcs.Controls.Add(Me.GroupBox_storeddtcs)
        Me.Tab_dtcs.Controls.Add(Me.GroupBox_statusbits)
        Me.Tab_dtcs.Controls.Add(Me.Button_checkdtcs)
        Me.Tab_dtcs.Controls.Add(Me.Button_resetecu)
        Me.Tab_dtcs.AutoScroll = True
        Me.Tab_dtcs.Location = New System.Drawing.Point(4, 22)
        Me.Tab_dtcs.Name = "Tab_dtcs"
        Me.Tab_dtcs.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_dtcs.Size = New System.Drawing.Size(992, 648)
        Me.Tab_dtcs.TabIndex = 2
        Me.Tab_dtcs.Text = "DTCs"
        Me.Tab_dtcs.UseVisualStyleBackColor = True
        '
        'Tab_livedata
        '
        Me.Tab_livedata.Controls.Add(Me.GroupBox_rawvalues)
        Me.Tab_livedata.Controls.Add(Me.TableLayoutPanel7)
        Me.Tab_livedata.Controls.Add(Me.Button_startstoprefresh)
        Me.Tab_livedata.Controls.Add(Me.Button_refreshondemand)
        Me.Tab_livedata.Controls.Add(Me.Label_refresh)
        Me.Tab_livedata.Controls.Add(Me.Button_startstoplog)
        Me.Tab_livedata.Controls.Add(Me.Label_logcount)
        Me.Tab_livedata.Controls.Add(Me.Label_rpm)
        Me.Tab_livedata.Controls.Add(Me.Label_rpmval)
        Me.Tab_livedata.Controls.Add(Me.Label_maf)
        Me.Tab_livedata.Controls.Add(Me.Label_mafval)
        Me.Tab_livedata.Controls.Add(Me.Label_inj1)
        Me.Tab_livedata.Controls.Add(Me.Label_inj1val)
        Me.Tab_livedata.Controls.Add(Me.Label_inj2)
        Me.Tab_livedata.Controls.Add(Me.Label_inj2val)
        Me.Tab_livedata.Controls.Add(Me.Label20)
        Me.Tab_livedata.Controls.Add(Me.Label21)
        Me.Tab_livedata.AutoScroll = True
        Me.Tab_livedata.Location = New System.Drawing.Point(4, 22)
        Me.Tab_livedata.Name = "Tab_livedata"
        Me.Tab_livedata.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_livedata.Size = New System.Drawing.Size(992, 648)
        Me.Tab_livedata.TabIndex = 3
        Me.Tab_livedata.Text = "Live data"
        Me.Tab_livedata.UseVisualStyleBackColor = True
        '
        'Tab_tables
        '
        Me.Tab_tables.Controls.Add(Me.GroupBox_ecutable)
        Me.Tab_tables.Controls.Add(Me.GroupBox_functable)
        Me.Tab_tables.Controls.Add(Me.GroupBox_funcmaps)
        Me.Tab_tables.Controls.Add(Me.GroupBox_dtctable)
        Me.Tab_tables.Controls.Add(Me.GroupBox_ecu_dtcstable)
        Me.Tab_tables.Controls.Add(Me.GroupBox_funcfactors)
        Me.Tab_tables.Controls.Add(Me.GroupBox_funcruntime)
        Me.Tab_tables.Controls.Add(Me.GroupBoxflagstable)
        Me.Tab_tables.Controls.Add(Me.GroupBox_flagmaptable)
        Me.Tab_tables.AutoScroll = True
        Me.Tab_tables.Location = New System.Drawing.Point(4, 22)
        Me.Tab_tables.Name = "Tab_tables"
        Me.Tab_tables.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_tables.Size = New System.Drawing.Size(992, 648)
        Me.Tab_tables.TabIndex = 4
        Me.Tab_tables.Text = "Tables"
        Me.Tab_tables.UseVisualStyleBackColor = True
        '
        'Tab_charts
        '
        Me.Tab_charts.Controls.Add(Me.Label_opencsv)
        Me.Tab_charts.Controls.Add(Me.TextBox_browsecsv)
        Me.Tab_charts.Controls.Add(Me.Button_browsecsv)
        Me.Tab_charts.Controls.Add(Me.Button_updatechart)
        Me.Tab_charts.Controls.Add(Me.CheckBox_showvalues)
        Me.Tab_charts.Controls.Add(Me.GroupBox_charttype)
        Me.Tab_charts.Controls.Add(Me.GroupBox_csvlabels)
        Me.Tab_charts.Controls.Add(Me.Chart_csvstatic)
        Me.Tab_charts.AutoScroll = True
        Me.Tab_charts.Location = New System.Drawing.Point(4, 22)
        Me.Tab_charts.Name = "Tab_charts"
        Me.Tab_charts.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_charts.Size = New System.Drawing.Size(992, 648)
        Me.Tab_charts.TabIndex = 5
        Me.Tab_charts.Text = "Charts"
        Me.Tab_charts.UseVisualStyleBackColor = True
        '
        'Tab_livechart
        '
        Me.Tab_livechart.Controls.Add(Me.CheckBox_drawlivechart)
        Me.Tab_livechart.Controls.Add(Me.CheckBox_showlivevalues)
        Me.Tab_livechart.Controls.Add(Me.CheckBox_fullrange)
        Me.Tab_livechart.Controls.Add(Me.Button_updatelivechart)
        Me.Tab_livechart.Controls.Add(Me.Button_yonly)
        Me.Tab_livechart.Controls.Add(Me.GroupBox_livelabels)
        Me.Tab_livechart.Controls.Add(Me.Chart_live)
        Me.Tab_livechart.AutoScroll = True
        Me.Tab_livechart.Location = New System.Drawing.Point(4, 22)
        Me.Tab_livechart.Name = "Tab_livechart"
        Me.Tab_livechart.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_livechart.Size = New System.Drawing.Size(992, 648)
        Me.Tab_livechart.TabIndex = 6
        Me.Tab_livechart.Text = "Live chart"
        Me.Tab_livechart.UseVisualStyleBackColor = True
        '
        'Tab_dyno
        '
        Me.Tab_dyno.Controls.Add(Me.GroupBox_basicadvanced)
        Me.Tab_dyno.Controls.Add(Me.GroupBox_dynoparameters)
        Me.Tab_dyno.Controls.Add(Me.Button_readfromcsv)
        Me.Tab_dyno.Controls.Add(Me.Chart_dyno)
        Me.Tab_dyno.AutoScroll = True
        Me.Tab_dyno.Location = New System.Drawing.Point(4, 22)
        Me.Tab_dyno.Name = "Tab_dyno"
        Me.Tab_dyno.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_dyno.Size = New System.Drawing.Size(992, 648)
        Me.Tab_dyno.TabIndex = 7
        Me.Tab_dyno.Text = "Dyno"
        Me.Tab_dyno.UseVisualStyleBackColor = True
        '
        'Tab_help
        '
        Me.Tab_help.Controls.Add(Me.TextBox1)
        Me.Tab_help.AutoScroll = True
        Me.Tab_help.Location = New System.Drawing.Point(4, 22)
        Me.Tab_help.Name = "Tab_help"
        Me.Tab_help.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_help.Size = New System.Drawing.Size(992, 648)
        Me.Tab_help.TabIndex = 8
        Me.Tab_help.Text = "Help"
        Me.Tab_help.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label_comport, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_comports, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_speed, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_speed, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_bits, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_bits, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_parity, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_parity, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_stopbits, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_stopbits, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_flowcontrol, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox_flowcontrol, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_openport, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_closeport, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_loaddefaults, 0, 7)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(231, 220)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ComboBox_comports
        '
        Me.ComboBox_comports.Name = "ComboBox_comports"
        Me.ComboBox_comports.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_comports.TabIndex = 1
        '
        'ComboBox_speed
        '
        Me.ComboBox_speed.Name = "ComboBox_speed"
        Me.ComboBox_speed.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_speed.TabIndex = 3
        '
        'ComboBox_bits
        '
        Me.ComboBox_bits.Name = "ComboBox_bits"
        Me.ComboBox_bits.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_bits.TabIndex = 5
        '
        'ComboBox_parity
        '
        Me.ComboBox_parity.Name = "ComboBox_parity"
        Me.ComboBox_parity.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_parity.TabIndex = 7
        '
        'ComboBox_stopbits
        '
        Me.ComboBox_stopbits.Name = "ComboBox_stopbits"
        Me.ComboBox_stopbits.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_stopbits.TabIndex = 9
        '
        'ComboBox_flowcontrol
        '
        Me.ComboBox_flowcontrol.Name = "ComboBox_flowcontrol"
        Me.ComboBox_flowcontrol.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_flowcontrol.TabIndex = 11
        '
        'GroupBox_comsettings
        '
        Me.GroupBox_comsettings.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox_comsettings.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_comsettings.Name = "GroupBox_comsettings"
        Me.GroupBox_comsettings.Size = New System.Drawing.Size(250, 290)
        Me.GroupBox_comsettings.TabIndex = 0
        Me.GroupBox_comsettings.Text = "Serial port"
        '
        'Label_comport
        '
        Me.Label_comport.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_comport.AutoSize = True
        Me.Label_comport.Name = "Label_comport"
        Me.Label_comport.TabIndex = 0
        Me.Label_comport.Text = "COM port:"
        '
        'Label_speed
        '
        Me.Label_speed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_speed.AutoSize = True
        Me.Label_speed.Name = "Label_speed"
        Me.Label_speed.TabIndex = 2
        Me.Label_speed.Text = "Speed:"
        '
        'Label_flowcontrol
        '
        Me.Label_flowcontrol.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_flowcontrol.AutoSize = True
        Me.Label_flowcontrol.Name = "Label_flowcontrol"
        Me.Label_flowcontrol.TabIndex = 10
        Me.Label_flowcontrol.Text = "Flow control:"
        '
        'Label_bits
        '
        Me.Label_bits.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_bits.AutoSize = True
        Me.Label_bits.Name = "Label_bits"
        Me.Label_bits.TabIndex = 4
        Me.Label_bits.Text = "Data bits:"
        '
        'Label_parity
        '
        Me.Label_parity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_parity.AutoSize = True
        Me.Label_parity.Name = "Label_parity"
        Me.Label_parity.TabIndex = 6
        Me.Label_parity.Text = "Parity:"
        '
        'Label_stopbits
        '
        Me.Label_stopbits.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_stopbits.AutoSize = True
        Me.Label_stopbits.Name = "Label_stopbits"
        Me.Label_stopbits.TabIndex = 8
        Me.Label_stopbits.Text = "Stop bits:"
        '
        'Button_closeport
        '
        Me.Button_closeport.AutoSize = True
        Me.Button_closeport.Name = "Button_closeport"
        Me.Button_closeport.TabIndex = 13
        Me.Button_closeport.Text = "Close port"
        Me.Button_closeport.UseVisualStyleBackColor = True
        '
        'Button_loaddefaults
        '
        Me.Button_loaddefaults.AutoSize = True
        Me.Button_loaddefaults.Name = "Button_loaddefaults"
        Me.Button_loaddefaults.TabIndex = 14
        Me.Button_loaddefaults.Text = "Load defaults"
        Me.Button_loaddefaults.UseVisualStyleBackColor = True
        '
        'Button_openport
        '
        Me.Button_openport.AutoSize = True
        Me.Button_openport.Name = "Button_openport"
        Me.Button_openport.TabIndex = 12
        Me.Button_openport.Text = "Open port"
        Me.Button_openport.UseVisualStyleBackColor = True
        '
        'Button_detectecu
        '
        Me.Button_detectecu.AutoSize = True
        Me.Button_detectecu.Name = "Button_detectecu"
        Me.Button_detectecu.TabIndex = 4
        Me.Button_detectecu.Text = "Detect ECU"
        Me.Button_detectecu.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Controls.Add(Me.Label_ecuidmanual, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ComboBox_ecuids, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label_refreshrate, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ComboBox_refreshrate, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_detectecu, 0, 2)
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 42)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(220, 83)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label_refreshrate
        '
        Me.Label_refreshrate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_refreshrate.AutoSize = True
        Me.Label_refreshrate.Name = "Label_refreshrate"
        Me.Label_refreshrate.TabIndex = 2
        Me.Label_refreshrate.Text = "Refresh rate:"
        '
        'ComboBox_refreshrate
        '
        Me.ComboBox_refreshrate.Name = "ComboBox_refreshrate"
        Me.ComboBox_refreshrate.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_refreshrate.TabIndex = 3
        '
        'ComboBox_ecuids
        '
        Me.ComboBox_ecuids.DataSource = Me.V_ecus1BindingSource
        Me.ComboBox_ecuids.DisplayMember = "Expr1"
        Me.ComboBox_ecuids.Name = "ComboBox_ecuids"
        Me.ComboBox_ecuids.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_ecuids.TabIndex = 1
        Me.ComboBox_ecuids.ValueMember = "ecu_id"
        '
        'Label_ecuidmanual
        '
        Me.Label_ecuidmanual.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_ecuidmanual.AutoSize = True
        Me.Label_ecuidmanual.Name = "Label_ecuidmanual"
        Me.Label_ecuidmanual.TabIndex = 0
        Me.Label_ecuidmanual.Text = "ECU id:"
        '
        'Sdmon_databaseDataSet
        '
        Me.Sdmon_databaseDataSet.DataSetName = "sdmon_databaseDataSet"
        '
        'GroupBox_ecupick
        '
        Me.GroupBox_ecupick.Controls.Add(Me.RadioButton_autodetect)
        Me.GroupBox_ecupick.Controls.Add(Me.RadioButton_manualset)
        Me.GroupBox_ecupick.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox_ecupick.Location = New System.Drawing.Point(598, 6)
        Me.GroupBox_ecupick.Name = "GroupBox_ecupick"
        Me.GroupBox_ecupick.Size = New System.Drawing.Size(330, 160)
        Me.GroupBox_ecupick.TabIndex = 2
        Me.GroupBox_ecupick.Text = "ECU"
        '
        'RadioButton_manualset
        '
        Me.RadioButton_manualset.AutoSize = True
        Me.RadioButton_manualset.Location = New System.Drawing.Point(174, 19)
        Me.RadioButton_manualset.Name = "RadioButton_manualset"
        Me.RadioButton_manualset.TabIndex = 1
        Me.RadioButton_manualset.Text = "Set manually"
        Me.RadioButton_manualset.UseVisualStyleBackColor = True
        '
        'RadioButton_autodetect
        '
        Me.RadioButton_autodetect.AutoSize = True
        Me.RadioButton_autodetect.Checked = True
        Me.RadioButton_autodetect.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton_autodetect.Name = "RadioButton_autodetect"
        Me.RadioButton_autodetect.TabIndex = 0
        Me.RadioButton_autodetect.TabStop = True
        Me.RadioButton_autodetect.Text = "Detect automatically"
        Me.RadioButton_autodetect.UseVisualStyleBackColor = True
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatus_comstatus, Me.ToolStripStatus_interface, Me.ToolStripStatus_ecu, Me.ToolStripStatus_errors, Me.ToolStripStatus_refresh, Me.ToolStripStatus_log, Me.ToolStripStatus_mil})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 678)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip.TabIndex = 1
        '
        'ToolStripStatus_comstatus
        '
        Me.ToolStripStatus_comstatus.Name = "ToolStripStatus_comstatus"
        Me.ToolStripStatus_comstatus.Size = New System.Drawing.Size(81, 17)
        Me.ToolStripStatus_comstatus.Text = "Port closed"
        '
        'ToolStripStatus_errors
        '
        Me.ToolStripStatus_errors.Name = "ToolStripStatus_errors"
        Me.ToolStripStatus_errors.Size = New System.Drawing.Size(68, 17)
        Me.ToolStripStatus_errors.Text = "Errors: 0"
        '
        'ToolStripStatus_ecu
        '
        Me.ToolStripStatus_ecu.Name = "ToolStripStatus_ecu"
        Me.ToolStripStatus_ecu.Size = New System.Drawing.Size(68, 17)
        Me.ToolStripStatus_ecu.Text = "ECU: none"
        '
        'COMPort
        '
        Me.COMPort.PortName = "COM1"
        '
        'EcusBindingSource
        '
        Me.EcusBindingSource.DataMember = "ecus"
        Me.EcusBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'EcusTableAdapter
        '
        Me.EcusTableAdapter.ClearBeforeFill = True
        '
        'V_ecus1BindingSource
        '
        Me.V_ecus1BindingSource.DataMember = "v_ecus1"
        Me.V_ecus1BindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_ecus1TableAdapter
        '
        Me.V_ecus1TableAdapter.ClearBeforeFill = True
        '
        'EcusDataGridView
        '
        Me.EcusDataGridView.AutoGenerateColumns = False
        Me.EcusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EcusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8})
        Me.EcusDataGridView.DataSource = Me.EcusBindingSource
        Me.EcusDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.EcusDataGridView.Name = "EcusDataGridView"
        Me.EcusDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.EcusDataGridView.TabIndex = 0
        '
        'FuncsTableAdapter
        '
        Me.FuncsTableAdapter.ClearBeforeFill = True
        '
        'FuncsBindingSource
        '
        Me.FuncsBindingSource.DataMember = "funcs"
        Me.FuncsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'FuncsDataGridView
        '
        Me.FuncsDataGridView.AutoGenerateColumns = False
        Me.FuncsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FuncsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.func_desc, Me.func_number})
        Me.FuncsDataGridView.DataSource = Me.FuncsBindingSource
        Me.FuncsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.FuncsDataGridView.Name = "FuncsDataGridView"
        Me.FuncsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.FuncsDataGridView.TabIndex = 0
        '
        'Func_mapsTableAdapter
        '
        Me.Func_mapsTableAdapter.ClearBeforeFill = True
        '
        'Func_mapsBindingSource
        '
        Me.Func_mapsBindingSource.DataMember = "func_maps"
        Me.Func_mapsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'Func_mapsDataGridView
        '
        Me.Func_mapsDataGridView.AutoGenerateColumns = False
        Me.Func_mapsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Func_mapsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Func_mapsDataGridView.DataSource = Me.Func_mapsBindingSource
        Me.Func_mapsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.Func_mapsDataGridView.Name = "Func_mapsDataGridView"
        Me.Func_mapsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.Func_mapsDataGridView.TabIndex = 0
        '
        'GroupBox_ecutable
        '
        Me.GroupBox_ecutable.Controls.Add(Me.EcusDataGridView)
        Me.GroupBox_ecutable.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_ecutable.Name = "GroupBox_ecutable"
        Me.GroupBox_ecutable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_ecutable.TabIndex = 0
        Me.GroupBox_ecutable.Text = "ECUs"
        '
        'GroupBox_functable
        '
        Me.GroupBox_functable.Controls.Add(Me.FuncsDataGridView)
        Me.GroupBox_functable.Location = New System.Drawing.Point(332, 6)
        Me.GroupBox_functable.Name = "GroupBox_functable"
        Me.GroupBox_functable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_functable.TabIndex = 1
        Me.GroupBox_functable.Text = "Functions"
        '
        'GroupBox_funcmaps
        '
        Me.GroupBox_funcmaps.Controls.Add(Me.Func_mapsDataGridView)
        Me.GroupBox_funcmaps.Controls.Add(Me.Button_commitfunc_maps)
        Me.GroupBox_funcmaps.Controls.Add(Me.Button_refreshfunc_maps)
        Me.GroupBox_funcmaps.Location = New System.Drawing.Point(658, 6)
        Me.GroupBox_funcmaps.Name = "GroupBox_funcmaps"
        Me.GroupBox_funcmaps.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_funcmaps.TabIndex = 2
        Me.GroupBox_funcmaps.Text = "Function maps"
        '
        'Button_commitfunc_maps
        '
        Me.Button_commitfunc_maps.AutoSize = True
        Me.Button_commitfunc_maps.Location = New System.Drawing.Point(6, 175)
        Me.Button_commitfunc_maps.Name = "Button_commitfunc_maps"
        Me.Button_commitfunc_maps.TabIndex = 1
        Me.Button_commitfunc_maps.Text = "Commit"
        Me.Button_commitfunc_maps.UseVisualStyleBackColor = True
        '
        'Button_refreshfunc_maps
        '
        Me.Button_refreshfunc_maps.AutoSize = True
        Me.Button_refreshfunc_maps.Location = New System.Drawing.Point(87, 175)
        Me.Button_refreshfunc_maps.Name = "Button_refreshfunc_maps"
        Me.Button_refreshfunc_maps.TabIndex = 2
        Me.Button_refreshfunc_maps.Text = "Refresh"
        Me.Button_refreshfunc_maps.UseVisualStyleBackColor = True
        '
        'GroupBox_ecu_dtcstable
        '
        Me.GroupBox_ecu_dtcstable.Controls.Add(Me.Ecu_dtcsDataGridView)
        Me.GroupBox_ecu_dtcstable.Controls.Add(Me.Button_commitecu_dtcs)
        Me.GroupBox_ecu_dtcstable.Controls.Add(Me.Button_refreshecu_dtcs)
        Me.GroupBox_ecu_dtcstable.Location = New System.Drawing.Point(332, 222)
        Me.GroupBox_ecu_dtcstable.Name = "GroupBox_ecu_dtcstable"
        Me.GroupBox_ecu_dtcstable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_ecu_dtcstable.TabIndex = 4
        Me.GroupBox_ecu_dtcstable.Text = "ECU DTCs"
        '
        'Ecu_dtcsBindingSource
        '
        Me.Ecu_dtcsBindingSource.DataMember = "ecu_dtcs"
        Me.Ecu_dtcsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'Ecu_dtcsTableAdapter
        '
        Me.Ecu_dtcsTableAdapter.ClearBeforeFill = True
        '
        'Button_commitecu_dtcs
        '
        Me.Button_commitecu_dtcs.AutoSize = True
        Me.Button_commitecu_dtcs.Location = New System.Drawing.Point(6, 175)
        Me.Button_commitecu_dtcs.Name = "Button_commitecu_dtcs"
        Me.Button_commitecu_dtcs.TabIndex = 1
        Me.Button_commitecu_dtcs.Text = "Commit"
        Me.Button_commitecu_dtcs.UseVisualStyleBackColor = True
        '
        'Button_refreshecu_dtcs
        '
        Me.Button_refreshecu_dtcs.AutoSize = True
        Me.Button_refreshecu_dtcs.Location = New System.Drawing.Point(87, 175)
        Me.Button_refreshecu_dtcs.Name = "Button_refreshecu_dtcs"
        Me.Button_refreshecu_dtcs.TabIndex = 2
        Me.Button_refreshecu_dtcs.Text = "Refresh"
        Me.Button_refreshecu_dtcs.UseVisualStyleBackColor = True
        '
        'TextBox_debug
        '
        Me.TextBox_debug.Location = New System.Drawing.Point(6, 594)
        Me.TextBox_debug.Multiline = True
        Me.TextBox_debug.Name = "TextBox_debug"
        Me.TextBox_debug.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_debug.Size = New System.Drawing.Size(960, 50)
        Me.TextBox_debug.TabIndex = 6
        '
        'NeedleGauge_speed
        '
        Me.NeedleGauge_speed.Location = New System.Drawing.Point(6, 6)
        Me.NeedleGauge_speed.Name = "NeedleGauge_speed"
        Me.NeedleGauge_speed.Size = New System.Drawing.Size(200, 200)
        Me.NeedleGauge_speed.TabIndex = 0
        Me.NeedleGauge_speed.Text = "Speed"
        '
        'NeedleGauge_rpm
        '
        Me.NeedleGauge_rpm.Location = New System.Drawing.Point(212, 6)
        Me.NeedleGauge_rpm.Name = "NeedleGauge_rpm"
        Me.NeedleGauge_rpm.Size = New System.Drawing.Size(200, 200)
        Me.NeedleGauge_rpm.TabIndex = 1
        Me.NeedleGauge_rpm.Text = "RPM"
        '
        'Button_detecthardware
        '
        Me.Button_detecthardware.AutoSize = True
        Me.Button_detecthardware.Name = "Button_detecthardware"
        Me.Button_detecthardware.TabIndex = 0
        Me.Button_detecthardware.Text = "Detect hardware"
        Me.Button_detecthardware.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Controls.Add(Me.Button_detecthardware, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label_detecthardware, 1, 0)
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(204, 29)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label_detecthardware
        '
        Me.Label_detecthardware.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_detecthardware.AutoSize = True
        Me.Label_detecthardware.Name = "Label_detecthardware"
        Me.Label_detecthardware.TabIndex = 1
        Me.Label_detecthardware.Text = "Not detected"
        '
        'ToolStripStatus_interface
        '
        Me.ToolStripStatus_interface.Name = "ToolStripStatus_interface"
        Me.ToolStripStatus_interface.Size = New System.Drawing.Size(107, 17)
        Me.ToolStripStatus_interface.Text = "Interface: none"
        '
        'NeedleGauge_afr
        '
        Me.NeedleGauge_afr.Name = "NeedleGauge_afr"
        Me.NeedleGauge_afr.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_afr.TabIndex = 0
        Me.NeedleGauge_afr.Text = "AFR"
        '
        'LinearGauge_stft
        '
        Me.LinearGauge_stft.FooterText = ""
        Me.LinearGauge_stft.HeaderText = "Short term fuel trim"
        Me.LinearGauge_stft.Location = New System.Drawing.Point(454, 360)
        Me.LinearGauge_stft.Name = "LinearGauge_stft"
        Me.LinearGauge_stft.Size = New System.Drawing.Size(400, 72)
        Me.LinearGauge_stft.TabIndex = 7
        '
        'LinearGauge_ltft
        '
        Me.LinearGauge_ltft.FooterText = ""
        Me.LinearGauge_ltft.HeaderText = "Long term fuel trim"
        Me.LinearGauge_ltft.Location = New System.Drawing.Point(6, 438)
        Me.LinearGauge_ltft.Name = "LinearGauge_ltft"
        Me.LinearGauge_ltft.Size = New System.Drawing.Size(400, 72)
        Me.LinearGauge_ltft.TabIndex = 8
        '
        'NeedleGauge_water
        '
        Me.NeedleGauge_water.Name = "NeedleGauge_water"
        Me.NeedleGauge_water.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_water.TabIndex = 1
        Me.NeedleGauge_water.Text = "Water"
        '
        'NeedleGauge_air
        '
        Me.NeedleGauge_air.Name = "NeedleGauge_air"
        Me.NeedleGauge_air.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_air.TabIndex = 2
        Me.NeedleGauge_air.Text = "Air"
        '
        'LinearGauge_ignition
        '
        Me.LinearGauge_ignition.FooterText = ""
        Me.LinearGauge_ignition.HeaderText = "Ignition"
        Me.LinearGauge_ignition.Location = New System.Drawing.Point(412, 438)
        Me.LinearGauge_ignition.Name = "LinearGauge_ignition"
        Me.LinearGauge_ignition.Size = New System.Drawing.Size(400, 72)
        Me.LinearGauge_ignition.TabIndex = 9
        '
        'LinearGauge_pulse
        '
        Me.LinearGauge_pulse.FooterText = ""
        Me.LinearGauge_pulse.HeaderText = "Injector pulse"
        Me.LinearGauge_pulse.Location = New System.Drawing.Point(6, 516)
        Me.LinearGauge_pulse.Name = "LinearGauge_pulse"
        Me.LinearGauge_pulse.Size = New System.Drawing.Size(400, 72)
        Me.LinearGauge_pulse.TabIndex = 10
        '
        'NeedleGauge_volt
        '
        Me.NeedleGauge_volt.Name = "NeedleGauge_volt"
        Me.NeedleGauge_volt.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_volt.TabIndex = 3
        Me.NeedleGauge_volt.Text = "Volt"
        '
        'NeedleGauge_map
        '
        Me.NeedleGauge_map.Name = "NeedleGauge_map"
        Me.NeedleGauge_map.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_map.TabIndex = 4
        Me.NeedleGauge_map.Text = "MAP"
        '
        'NeedleGauge_tps
        '
        Me.NeedleGauge_tps.Name = "NeedleGauge_tps"
        Me.NeedleGauge_tps.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_tps.TabIndex = 5
        Me.NeedleGauge_tps.Text = "TPS"
        '
        'Button_saveconfig
        '
        Me.Button_saveconfig.AutoSize = True
        Me.Button_saveconfig.Location = New System.Drawing.Point(6, 19)
        Me.Button_saveconfig.Name = "Button_saveconfig"
        Me.Button_saveconfig.TabIndex = 0
        Me.Button_saveconfig.Text = "Save configuration"
        Me.Button_saveconfig.UseVisualStyleBackColor = True
        '
        'GroupBox_dtctable
        '
        Me.GroupBox_dtctable.Controls.Add(Me.DtcsDataGridView)
        Me.GroupBox_dtctable.Location = New System.Drawing.Point(6, 222)
        Me.GroupBox_dtctable.Name = "GroupBox_dtctable"
        Me.GroupBox_dtctable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_dtctable.TabIndex = 3
        Me.GroupBox_dtctable.Text = "DTCs"
        '
        'DtcsBindingSource
        '
        Me.DtcsBindingSource.DataMember = "dtcs"
        Me.DtcsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'DtcsTableAdapter
        '
        Me.DtcsTableAdapter.ClearBeforeFill = True
        '
        'DtcsDataGridView
        '
        Me.DtcsDataGridView.AutoGenerateColumns = False
        Me.DtcsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DtcsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DtcsDataGridView.DataSource = Me.DtcsBindingSource
        Me.DtcsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.DtcsDataGridView.Name = "DtcsDataGridView"
        Me.DtcsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.DtcsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "dtc_code"
        Me.DataGridViewTextBoxColumn1.HeaderText = "dtc_code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "dtc_desc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "dtc_desc"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Ecu_dtcsDataGridView
        '
        Me.Ecu_dtcsDataGridView.AutoGenerateColumns = False
        Me.Ecu_dtcsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ecu_dtcsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.pattern_pos, Me.byte_num})
        Me.Ecu_dtcsDataGridView.DataSource = Me.Ecu_dtcsBindingSource
        Me.Ecu_dtcsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.Ecu_dtcsDataGridView.Name = "Ecu_dtcsDataGridView"
        Me.Ecu_dtcsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.Ecu_dtcsDataGridView.TabIndex = 0
        '
        'GroupBox_funcfactors
        '
        Me.GroupBox_funcfactors.Controls.Add(Me.Func_factorsDataGridView)
        Me.GroupBox_funcfactors.Controls.Add(Me.Button_commitfactors)
        Me.GroupBox_funcfactors.Controls.Add(Me.Button_refreshfactors)
        Me.GroupBox_funcfactors.Location = New System.Drawing.Point(658, 222)
        Me.GroupBox_funcfactors.Name = "GroupBox_funcfactors"
        Me.GroupBox_funcfactors.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_funcfactors.TabIndex = 5
        Me.GroupBox_funcfactors.Text = "Function factors"
        '
        'Func_factorsBindingSource
        '
        Me.Func_factorsBindingSource.DataMember = "func_factors"
        Me.Func_factorsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'Func_factorsTableAdapter
        '
        Me.Func_factorsTableAdapter.ClearBeforeFill = True
        '
        'Func_factorsDataGridView
        '
        Me.Func_factorsDataGridView.AutoGenerateColumns = False
        Me.Func_factorsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Func_factorsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.Func_factorsDataGridView.DataSource = Me.Func_factorsBindingSource
        Me.Func_factorsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.Func_factorsDataGridView.Name = "Func_factorsDataGridView"
        Me.Func_factorsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.Func_factorsDataGridView.TabIndex = 0
        '
        'Button_commitfactors
        '
        Me.Button_commitfactors.AutoSize = True
        Me.Button_commitfactors.Location = New System.Drawing.Point(6, 175)
        Me.Button_commitfactors.Name = "Button_commitfactors"
        Me.Button_commitfactors.TabIndex = 1
        Me.Button_commitfactors.Text = "Commit"
        Me.Button_commitfactors.UseVisualStyleBackColor = True
        '
        'Button_refreshfactors
        '
        Me.Button_refreshfactors.AutoSize = True
        Me.Button_refreshfactors.Location = New System.Drawing.Point(87, 175)
        Me.Button_refreshfactors.Name = "Button_refreshfactors"
        Me.Button_refreshfactors.TabIndex = 2
        Me.Button_refreshfactors.Text = "Refresh"
        Me.Button_refreshfactors.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.LineShape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(986, 642)
        Me.ShapeContainer1.TabIndex = 7
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 6
        Me.LineShape1.X2 = 978
        Me.LineShape1.Y1 = 299
        Me.LineShape1.Y2 = 299
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 6
        Me.LineShape2.X2 = 978
        Me.LineShape2.Y1 = 475
        Me.LineShape2.Y2 = 475
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "SDmon"
        '
        'NeedleGauge_egr
        '
        Me.NeedleGauge_egr.Name = "NeedleGauge_egr"
        Me.NeedleGauge_egr.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_egr.TabIndex = 6
        Me.NeedleGauge_egr.Text = "EGR"
        '
        'NeedleGauge_iac
        '
        Me.NeedleGauge_iac.Name = "NeedleGauge_iac"
        Me.NeedleGauge_iac.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_iac.TabIndex = 7
        Me.NeedleGauge_iac.Text = "IAC"
        '
        'NeedleGauge_VE
        '
        Me.NeedleGauge_VE.Name = "NeedleGauge_VE"
        Me.NeedleGauge_VE.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_VE.TabIndex = 8
        Me.NeedleGauge_VE.Text = "VE"
        '
        'NeedleGauge_vaf
        '
        Me.NeedleGauge_vaf.Name = "NeedleGauge_vaf"
        Me.NeedleGauge_vaf.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_vaf.TabIndex = 9
        Me.NeedleGauge_vaf.Text = "VAF"
        '
        'NeedleGauge_maf
        '
        Me.NeedleGauge_maf.Name = "NeedleGauge_maf"
        Me.NeedleGauge_maf.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_maf.TabIndex = 10
        Me.NeedleGauge_maf.Text = "MAF"
        '
        'NeedleGauge_targetidle
        '
        Me.NeedleGauge_targetidle.Name = "NeedleGauge_targetidle"
        Me.NeedleGauge_targetidle.Size = New System.Drawing.Size(110, 110)
        Me.NeedleGauge_targetidle.TabIndex = 11
        Me.NeedleGauge_targetidle.Text = "Target idle"
        '
        'Button_resetecu
        '
        Me.Button_resetecu.AutoSize = True
        Me.Button_resetecu.Location = New System.Drawing.Point(87, 262)
        Me.Button_resetecu.Name = "Button_resetecu"
        Me.Button_resetecu.TabIndex = 4
        Me.Button_resetecu.Text = "Reset ECU"
        Me.Button_resetecu.UseVisualStyleBackColor = True
        '
        'GroupBox_storeddtcs
        '
        Me.GroupBox_storeddtcs.Controls.Add(Me.ListBox_storeddtcs)
        Me.GroupBox_storeddtcs.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox_storeddtcs.Name = "GroupBox_storeddtcs"
        Me.GroupBox_storeddtcs.Size = New System.Drawing.Size(300, 250)
        Me.GroupBox_storeddtcs.TabIndex = 1
        Me.GroupBox_storeddtcs.Text = "Stored DTCs"
        '
        'ListBox_storeddtcs
        '
        Me.ListBox_storeddtcs.Location = New System.Drawing.Point(6, 19)
        Me.ListBox_storeddtcs.Name = "ListBox_storeddtcs"
        Me.ListBox_storeddtcs.Size = New System.Drawing.Size(285, 220)
        Me.ListBox_storeddtcs.TabIndex = 0
        '
        'GroupBox_currentdtcs
        '
        Me.GroupBox_currentdtcs.Controls.Add(Me.ListBox_currentdtcs)
        Me.GroupBox_currentdtcs.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_currentdtcs.Name = "GroupBox_currentdtcs"
        Me.GroupBox_currentdtcs.Size = New System.Drawing.Size(300, 250)
        Me.GroupBox_currentdtcs.TabIndex = 0
        Me.GroupBox_currentdtcs.Text = "Current DTCs"
        '
        'ListBox_currentdtcs
        '
        Me.ListBox_currentdtcs.Location = New System.Drawing.Point(6, 19)
        Me.ListBox_currentdtcs.Name = "ListBox_currentdtcs"
        Me.ListBox_currentdtcs.Size = New System.Drawing.Size(285, 220)
        Me.ListBox_currentdtcs.TabIndex = 0
        '
        'GroupBox_statusbits
        '
        Me.GroupBox_statusbits.Controls.Add(Me.ListBox_flags)
        Me.GroupBox_statusbits.Controls.Add(Me.ListBox_flagsval)
        Me.GroupBox_statusbits.Controls.Add(Me.Button_checkflags)
        Me.GroupBox_statusbits.Location = New System.Drawing.Point(618, 6)
        Me.GroupBox_statusbits.Name = "GroupBox_statusbits"
        Me.GroupBox_statusbits.Size = New System.Drawing.Size(360, 250)
        Me.GroupBox_statusbits.TabIndex = 2
        Me.GroupBox_statusbits.Text = "Status bits"
        '
        'GroupBox_rawvalues
        '
        Me.GroupBox_rawvalues.Controls.Add(Me.TableLayoutPanel_livedata)
        Me.GroupBox_rawvalues.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_rawvalues.Name = "GroupBox_rawvalues"
        Me.GroupBox_rawvalues.Size = New System.Drawing.Size(480, 200)
        Me.GroupBox_rawvalues.TabIndex = 0
        Me.GroupBox_rawvalues.Text = "Raw values"
        '
        'TableLayoutPanel_livedata
        '
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_row_a1, 0, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v1row, 1, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_row_a2, 2, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v2row, 3, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_row_a3, 4, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v3row, 5, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_row_a4, 6, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v4row, 7, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_row_a5, 8, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v5row, 9, 0)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a0, 0, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v0, 1, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a10, 2, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v10, 3, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a20, 4, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v20, 5, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a30, 6, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v30, 7, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a40, 8, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v40, 9, 1)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a1, 0, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v1, 1, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a11, 2, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v11, 3, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a21, 4, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v21, 5, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a31, 6, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v31, 7, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a41, 8, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v41, 9, 2)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a2, 0, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v2, 1, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a12, 2, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v12, 3, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a22, 4, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v22, 5, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a32, 6, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v32, 7, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a42, 8, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v42, 9, 3)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a3, 0, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v3, 1, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a13, 2, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v13, 3, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a23, 4, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v23, 5, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a33, 6, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v33, 7, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a43, 8, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v43, 9, 4)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a4, 0, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v4, 1, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a14, 2, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v14, 3, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a24, 4, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v24, 5, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a34, 6, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v34, 7, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a44, 8, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v44, 9, 5)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a5, 0, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v5, 1, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a15, 2, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v15, 3, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a25, 4, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v25, 5, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a35, 6, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v35, 7, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a45, 8, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v45, 9, 6)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a6, 0, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v6, 1, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a16, 2, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v16, 3, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a26, 4, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v26, 5, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a36, 6, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v36, 7, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a46, 8, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v46, 9, 7)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a7, 0, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v7, 1, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a17, 2, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v17, 3, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a27, 4, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v27, 5, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a37, 6, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v37, 7, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a47, 8, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v47, 9, 8)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a8, 0, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v8, 1, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a18, 2, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v18, 3, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a28, 4, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v28, 5, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a38, 6, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v38, 7, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a48, 8, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v48, 9, 9)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a9, 0, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v9, 1, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a19, 2, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v19, 3, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a29, 4, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v29, 5, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a39, 6, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v39, 7, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_a49, 8, 10)
        Me.TableLayoutPanel_livedata.Controls.Add(Me.Label_v49, 9, 10)
        Me.TableLayoutPanel_livedata.AutoSize = True
        Me.TableLayoutPanel_livedata.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_livedata.ColumnCount = 10
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livedata.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel_livedata.Name = "TableLayoutPanel_livedata"
        Me.TableLayoutPanel_livedata.RowCount = 11
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livedata.Size = New System.Drawing.Size(475, 209)
        Me.TableLayoutPanel_livedata.TabIndex = 0
        '
        'Label_a2
        '
        Me.Label_a2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a2.AutoSize = True
        Me.Label_a2.Name = "Label_a2"
        Me.Label_a2.TabIndex = 30
        Me.Label_a2.Text = "-"
        '
        'Label_a1
        '
        Me.Label_a1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a1.AutoSize = True
        Me.Label_a1.Name = "Label_a1"
        Me.Label_a1.TabIndex = 20
        Me.Label_a1.Text = "-"
        '
        'Label_a0
        '
        Me.Label_a0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a0.AutoSize = True
        Me.Label_a0.Name = "Label_a0"
        Me.Label_a0.TabIndex = 10
        Me.Label_a0.Text = "-"
        '
        'Label_v0
        '
        Me.Label_v0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v0.AutoSize = True
        Me.Label_v0.Name = "Label_v0"
        Me.Label_v0.TabIndex = 11
        Me.Label_v0.Text = "-"
        '
        'Label_v1
        '
        Me.Label_v1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v1.AutoSize = True
        Me.Label_v1.Name = "Label_v1"
        Me.Label_v1.TabIndex = 21
        Me.Label_v1.Text = "-"
        '
        'Label_v5row
        '
        Me.Label_v5row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v5row.AutoSize = True
        Me.Label_v5row.Name = "Label_v5row"
        Me.Label_v5row.TabIndex = 9
        Me.Label_v5row.Text = "Value"
        '
        'Label_row_a5
        '
        Me.Label_row_a5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_row_a5.AutoSize = True
        Me.Label_row_a5.Name = "Label_row_a5"
        Me.Label_row_a5.TabIndex = 8
        Me.Label_row_a5.Text = "Address"
        '
        'Label_v4row
        '
        Me.Label_v4row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v4row.AutoSize = True
        Me.Label_v4row.Name = "Label_v4row"
        Me.Label_v4row.TabIndex = 7
        Me.Label_v4row.Text = "Value"
        '
        'Label_row_a4
        '
        Me.Label_row_a4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_row_a4.AutoSize = True
        Me.Label_row_a4.Name = "Label_row_a4"
        Me.Label_row_a4.TabIndex = 6
        Me.Label_row_a4.Text = "Address"
        '
        'Label_v3row
        '
        Me.Label_v3row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v3row.AutoSize = True
        Me.Label_v3row.Name = "Label_v3row"
        Me.Label_v3row.TabIndex = 5
        Me.Label_v3row.Text = "Value"
        '
        'Label_row_a3
        '
        Me.Label_row_a3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_row_a3.AutoSize = True
        Me.Label_row_a3.Name = "Label_row_a3"
        Me.Label_row_a3.TabIndex = 4
        Me.Label_row_a3.Text = "Address"
        '
        'Label_v2row
        '
        Me.Label_v2row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v2row.AutoSize = True
        Me.Label_v2row.Name = "Label_v2row"
        Me.Label_v2row.TabIndex = 3
        Me.Label_v2row.Text = "Value"
        '
        'Label_row_a2
        '
        Me.Label_row_a2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_row_a2.AutoSize = True
        Me.Label_row_a2.Name = "Label_row_a2"
        Me.Label_row_a2.TabIndex = 2
        Me.Label_row_a2.Text = "Address"
        '
        'Label_v1row
        '
        Me.Label_v1row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v1row.AutoSize = True
        Me.Label_v1row.Name = "Label_v1row"
        Me.Label_v1row.TabIndex = 1
        Me.Label_v1row.Text = "Value"
        '
        'Label_row_a1
        '
        Me.Label_row_a1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_row_a1.AutoSize = True
        Me.Label_row_a1.Name = "Label_row_a1"
        Me.Label_row_a1.TabIndex = 0
        Me.Label_row_a1.Text = "Address"
        '
        'Label_v2
        '
        Me.Label_v2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v2.AutoSize = True
        Me.Label_v2.Name = "Label_v2"
        Me.Label_v2.TabIndex = 31
        Me.Label_v2.Text = "-"
        '
        'Label_a3
        '
        Me.Label_a3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a3.AutoSize = True
        Me.Label_a3.Name = "Label_a3"
        Me.Label_a3.TabIndex = 40
        Me.Label_a3.Text = "-"
        '
        'Label_v3
        '
        Me.Label_v3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v3.AutoSize = True
        Me.Label_v3.Name = "Label_v3"
        Me.Label_v3.TabIndex = 41
        Me.Label_v3.Text = "-"
        '
        'Label_a4
        '
        Me.Label_a4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a4.AutoSize = True
        Me.Label_a4.Name = "Label_a4"
        Me.Label_a4.TabIndex = 50
        Me.Label_a4.Text = "-"
        '
        'Label_a5
        '
        Me.Label_a5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a5.AutoSize = True
        Me.Label_a5.Name = "Label_a5"
        Me.Label_a5.TabIndex = 60
        Me.Label_a5.Text = "-"
        '
        'Label_a6
        '
        Me.Label_a6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a6.AutoSize = True
        Me.Label_a6.Name = "Label_a6"
        Me.Label_a6.TabIndex = 70
        Me.Label_a6.Text = "-"
        '
        'Label_a10
        '
        Me.Label_a10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a10.AutoSize = True
        Me.Label_a10.Name = "Label_a10"
        Me.Label_a10.TabIndex = 12
        Me.Label_a10.Text = "-"
        '
        'Label_v10
        '
        Me.Label_v10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v10.AutoSize = True
        Me.Label_v10.Name = "Label_v10"
        Me.Label_v10.TabIndex = 13
        Me.Label_v10.Text = "-"
        '
        'Label_a11
        '
        Me.Label_a11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a11.AutoSize = True
        Me.Label_a11.Name = "Label_a11"
        Me.Label_a11.TabIndex = 22
        Me.Label_a11.Text = "-"
        '
        'Label_v19
        '
        Me.Label_v19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v19.AutoSize = True
        Me.Label_v19.Name = "Label_v19"
        Me.Label_v19.TabIndex = 103
        Me.Label_v19.Text = "-"
        '
        'Label_v18
        '
        Me.Label_v18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v18.AutoSize = True
        Me.Label_v18.Name = "Label_v18"
        Me.Label_v18.TabIndex = 93
        Me.Label_v18.Text = "-"
        '
        'Label_v17
        '
        Me.Label_v17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v17.AutoSize = True
        Me.Label_v17.Name = "Label_v17"
        Me.Label_v17.TabIndex = 83
        Me.Label_v17.Text = "-"
        '
        'Label_v16
        '
        Me.Label_v16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v16.AutoSize = True
        Me.Label_v16.Name = "Label_v16"
        Me.Label_v16.TabIndex = 73
        Me.Label_v16.Text = "-"
        '
        'Label_v15
        '
        Me.Label_v15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v15.AutoSize = True
        Me.Label_v15.Name = "Label_v15"
        Me.Label_v15.TabIndex = 63
        Me.Label_v15.Text = "-"
        '
        'Label_v14
        '
        Me.Label_v14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v14.AutoSize = True
        Me.Label_v14.Name = "Label_v14"
        Me.Label_v14.TabIndex = 53
        Me.Label_v14.Text = "-"
        '
        'Label_v13
        '
        Me.Label_v13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v13.AutoSize = True
        Me.Label_v13.Name = "Label_v13"
        Me.Label_v13.TabIndex = 43
        Me.Label_v13.Text = "-"
        '
        'Label_v12
        '
        Me.Label_v12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v12.AutoSize = True
        Me.Label_v12.Name = "Label_v12"
        Me.Label_v12.TabIndex = 33
        Me.Label_v12.Text = "-"
        '
        'Label_v11
        '
        Me.Label_v11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v11.AutoSize = True
        Me.Label_v11.Name = "Label_v11"
        Me.Label_v11.TabIndex = 23
        Me.Label_v11.Text = "-"
        '
        'Label_a19
        '
        Me.Label_a19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a19.AutoSize = True
        Me.Label_a19.Name = "Label_a19"
        Me.Label_a19.TabIndex = 102
        Me.Label_a19.Text = "-"
        '
        'Label_a18
        '
        Me.Label_a18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a18.AutoSize = True
        Me.Label_a18.Name = "Label_a18"
        Me.Label_a18.TabIndex = 92
        Me.Label_a18.Text = "-"
        '
        'Label_a17
        '
        Me.Label_a17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a17.AutoSize = True
        Me.Label_a17.Name = "Label_a17"
        Me.Label_a17.TabIndex = 82
        Me.Label_a17.Text = "-"
        '
        'Label_a16
        '
        Me.Label_a16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a16.AutoSize = True
        Me.Label_a16.Name = "Label_a16"
        Me.Label_a16.TabIndex = 72
        Me.Label_a16.Text = "-"
        '
        'Label_a15
        '
        Me.Label_a15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a15.AutoSize = True
        Me.Label_a15.Name = "Label_a15"
        Me.Label_a15.TabIndex = 62
        Me.Label_a15.Text = "-"
        '
        'Label_a14
        '
        Me.Label_a14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a14.AutoSize = True
        Me.Label_a14.Name = "Label_a14"
        Me.Label_a14.TabIndex = 52
        Me.Label_a14.Text = "-"
        '
        'Label_a13
        '
        Me.Label_a13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a13.AutoSize = True
        Me.Label_a13.Name = "Label_a13"
        Me.Label_a13.TabIndex = 42
        Me.Label_a13.Text = "-"
        '
        'Label_a12
        '
        Me.Label_a12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a12.AutoSize = True
        Me.Label_a12.Name = "Label_a12"
        Me.Label_a12.TabIndex = 32
        Me.Label_a12.Text = "-"
        '
        'Label_v9
        '
        Me.Label_v9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v9.AutoSize = True
        Me.Label_v9.Name = "Label_v9"
        Me.Label_v9.TabIndex = 101
        Me.Label_v9.Text = "-"
        '
        'Label_v8
        '
        Me.Label_v8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v8.AutoSize = True
        Me.Label_v8.Name = "Label_v8"
        Me.Label_v8.TabIndex = 91
        Me.Label_v8.Text = "-"
        '
        'Label_v7
        '
        Me.Label_v7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v7.AutoSize = True
        Me.Label_v7.Name = "Label_v7"
        Me.Label_v7.TabIndex = 81
        Me.Label_v7.Text = "-"
        '
        'Label_v6
        '
        Me.Label_v6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v6.AutoSize = True
        Me.Label_v6.Name = "Label_v6"
        Me.Label_v6.TabIndex = 71
        Me.Label_v6.Text = "-"
        '
        'Label_v5
        '
        Me.Label_v5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v5.AutoSize = True
        Me.Label_v5.Name = "Label_v5"
        Me.Label_v5.TabIndex = 61
        Me.Label_v5.Text = "-"
        '
        'Label_v4
        '
        Me.Label_v4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v4.AutoSize = True
        Me.Label_v4.Name = "Label_v4"
        Me.Label_v4.TabIndex = 51
        Me.Label_v4.Text = "-"
        '
        'Label_a9
        '
        Me.Label_a9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a9.AutoSize = True
        Me.Label_a9.Name = "Label_a9"
        Me.Label_a9.TabIndex = 100
        Me.Label_a9.Text = "-"
        '
        'Label_a7
        '
        Me.Label_a7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a7.AutoSize = True
        Me.Label_a7.Name = "Label_a7"
        Me.Label_a7.TabIndex = 80
        Me.Label_a7.Text = "-"
        '
        'Label_a8
        '
        Me.Label_a8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a8.AutoSize = True
        Me.Label_a8.Name = "Label_a8"
        Me.Label_a8.TabIndex = 90
        Me.Label_a8.Text = "-"
        '
        'Label_v49
        '
        Me.Label_v49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v49.AutoSize = True
        Me.Label_v49.Name = "Label_v49"
        Me.Label_v49.TabIndex = 109
        Me.Label_v49.Text = "-"
        '
        'Label_v48
        '
        Me.Label_v48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v48.AutoSize = True
        Me.Label_v48.Name = "Label_v48"
        Me.Label_v48.TabIndex = 99
        Me.Label_v48.Text = "-"
        '
        'Label_v47
        '
        Me.Label_v47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v47.AutoSize = True
        Me.Label_v47.Name = "Label_v47"
        Me.Label_v47.TabIndex = 89
        Me.Label_v47.Text = "-"
        '
        'Label_v46
        '
        Me.Label_v46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v46.AutoSize = True
        Me.Label_v46.Name = "Label_v46"
        Me.Label_v46.TabIndex = 79
        Me.Label_v46.Text = "-"
        '
        'Label_v45
        '
        Me.Label_v45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v45.AutoSize = True
        Me.Label_v45.Name = "Label_v45"
        Me.Label_v45.TabIndex = 69
        Me.Label_v45.Text = "-"
        '
        'Label_v44
        '
        Me.Label_v44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v44.AutoSize = True
        Me.Label_v44.Name = "Label_v44"
        Me.Label_v44.TabIndex = 59
        Me.Label_v44.Text = "-"
        '
        'Label_v43
        '
        Me.Label_v43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v43.AutoSize = True
        Me.Label_v43.Name = "Label_v43"
        Me.Label_v43.TabIndex = 49
        Me.Label_v43.Text = "-"
        '
        'Label_v42
        '
        Me.Label_v42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v42.AutoSize = True
        Me.Label_v42.Name = "Label_v42"
        Me.Label_v42.TabIndex = 39
        Me.Label_v42.Text = "-"
        '
        'Label_v41
        '
        Me.Label_v41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v41.AutoSize = True
        Me.Label_v41.Name = "Label_v41"
        Me.Label_v41.TabIndex = 29
        Me.Label_v41.Text = "-"
        '
        'Label_v40
        '
        Me.Label_v40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v40.AutoSize = True
        Me.Label_v40.Name = "Label_v40"
        Me.Label_v40.TabIndex = 19
        Me.Label_v40.Text = "-"
        '
        'Label_a49
        '
        Me.Label_a49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a49.AutoSize = True
        Me.Label_a49.Name = "Label_a49"
        Me.Label_a49.TabIndex = 108
        Me.Label_a49.Text = "-"
        '
        'Label_a48
        '
        Me.Label_a48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a48.AutoSize = True
        Me.Label_a48.Name = "Label_a48"
        Me.Label_a48.TabIndex = 98
        Me.Label_a48.Text = "-"
        '
        'Label_a47
        '
        Me.Label_a47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a47.AutoSize = True
        Me.Label_a47.Name = "Label_a47"
        Me.Label_a47.TabIndex = 88
        Me.Label_a47.Text = "-"
        '
        'Label_a46
        '
        Me.Label_a46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a46.AutoSize = True
        Me.Label_a46.Name = "Label_a46"
        Me.Label_a46.TabIndex = 78
        Me.Label_a46.Text = "-"
        '
        'Label_a45
        '
        Me.Label_a45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a45.AutoSize = True
        Me.Label_a45.Name = "Label_a45"
        Me.Label_a45.TabIndex = 68
        Me.Label_a45.Text = "-"
        '
        'Label_a44
        '
        Me.Label_a44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a44.AutoSize = True
        Me.Label_a44.Name = "Label_a44"
        Me.Label_a44.TabIndex = 58
        Me.Label_a44.Text = "-"
        '
        'Label_a43
        '
        Me.Label_a43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a43.AutoSize = True
        Me.Label_a43.Name = "Label_a43"
        Me.Label_a43.TabIndex = 48
        Me.Label_a43.Text = "-"
        '
        'Label_a42
        '
        Me.Label_a42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a42.AutoSize = True
        Me.Label_a42.Name = "Label_a42"
        Me.Label_a42.TabIndex = 38
        Me.Label_a42.Text = "-"
        '
        'Label_a41
        '
        Me.Label_a41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a41.AutoSize = True
        Me.Label_a41.Name = "Label_a41"
        Me.Label_a41.TabIndex = 28
        Me.Label_a41.Text = "-"
        '
        'Label_a40
        '
        Me.Label_a40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a40.AutoSize = True
        Me.Label_a40.Name = "Label_a40"
        Me.Label_a40.TabIndex = 18
        Me.Label_a40.Text = "-"
        '
        'Label_v39
        '
        Me.Label_v39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v39.AutoSize = True
        Me.Label_v39.Name = "Label_v39"
        Me.Label_v39.TabIndex = 107
        Me.Label_v39.Text = "-"
        '
        'Label_v38
        '
        Me.Label_v38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v38.AutoSize = True
        Me.Label_v38.Name = "Label_v38"
        Me.Label_v38.TabIndex = 97
        Me.Label_v38.Text = "-"
        '
        'Label_v37
        '
        Me.Label_v37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v37.AutoSize = True
        Me.Label_v37.Name = "Label_v37"
        Me.Label_v37.TabIndex = 87
        Me.Label_v37.Text = "-"
        '
        'Label_v36
        '
        Me.Label_v36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v36.AutoSize = True
        Me.Label_v36.Name = "Label_v36"
        Me.Label_v36.TabIndex = 77
        Me.Label_v36.Text = "-"
        '
        'Label_v35
        '
        Me.Label_v35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v35.AutoSize = True
        Me.Label_v35.Name = "Label_v35"
        Me.Label_v35.TabIndex = 67
        Me.Label_v35.Text = "-"
        '
        'Label_v34
        '
        Me.Label_v34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v34.AutoSize = True
        Me.Label_v34.Name = "Label_v34"
        Me.Label_v34.TabIndex = 57
        Me.Label_v34.Text = "-"
        '
        'Label_v33
        '
        Me.Label_v33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v33.AutoSize = True
        Me.Label_v33.Name = "Label_v33"
        Me.Label_v33.TabIndex = 47
        Me.Label_v33.Text = "-"
        '
        'Label_v32
        '
        Me.Label_v32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v32.AutoSize = True
        Me.Label_v32.Name = "Label_v32"
        Me.Label_v32.TabIndex = 37
        Me.Label_v32.Text = "-"
        '
        'Label_v31
        '
        Me.Label_v31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v31.AutoSize = True
        Me.Label_v31.Name = "Label_v31"
        Me.Label_v31.TabIndex = 27
        Me.Label_v31.Text = "-"
        '
        'Label_v30
        '
        Me.Label_v30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v30.AutoSize = True
        Me.Label_v30.Name = "Label_v30"
        Me.Label_v30.TabIndex = 17
        Me.Label_v30.Text = "-"
        '
        'Label_a39
        '
        Me.Label_a39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a39.AutoSize = True
        Me.Label_a39.Name = "Label_a39"
        Me.Label_a39.TabIndex = 106
        Me.Label_a39.Text = "-"
        '
        'Label_a38
        '
        Me.Label_a38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a38.AutoSize = True
        Me.Label_a38.Name = "Label_a38"
        Me.Label_a38.TabIndex = 96
        Me.Label_a38.Text = "-"
        '
        'Label_a37
        '
        Me.Label_a37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a37.AutoSize = True
        Me.Label_a37.Name = "Label_a37"
        Me.Label_a37.TabIndex = 86
        Me.Label_a37.Text = "-"
        '
        'Label_a36
        '
        Me.Label_a36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a36.AutoSize = True
        Me.Label_a36.Name = "Label_a36"
        Me.Label_a36.TabIndex = 76
        Me.Label_a36.Text = "-"
        '
        'Label_a35
        '
        Me.Label_a35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a35.AutoSize = True
        Me.Label_a35.Name = "Label_a35"
        Me.Label_a35.TabIndex = 66
        Me.Label_a35.Text = "-"
        '
        'Label_a34
        '
        Me.Label_a34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a34.AutoSize = True
        Me.Label_a34.Name = "Label_a34"
        Me.Label_a34.TabIndex = 56
        Me.Label_a34.Text = "-"
        '
        'Label_a33
        '
        Me.Label_a33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a33.AutoSize = True
        Me.Label_a33.Name = "Label_a33"
        Me.Label_a33.TabIndex = 46
        Me.Label_a33.Text = "-"
        '
        'Label_a32
        '
        Me.Label_a32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a32.AutoSize = True
        Me.Label_a32.Name = "Label_a32"
        Me.Label_a32.TabIndex = 36
        Me.Label_a32.Text = "-"
        '
        'Label_a31
        '
        Me.Label_a31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a31.AutoSize = True
        Me.Label_a31.Name = "Label_a31"
        Me.Label_a31.TabIndex = 26
        Me.Label_a31.Text = "-"
        '
        'Label_a30
        '
        Me.Label_a30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a30.AutoSize = True
        Me.Label_a30.Name = "Label_a30"
        Me.Label_a30.TabIndex = 16
        Me.Label_a30.Text = "-"
        '
        'Label_v29
        '
        Me.Label_v29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v29.AutoSize = True
        Me.Label_v29.Name = "Label_v29"
        Me.Label_v29.TabIndex = 105
        Me.Label_v29.Text = "-"
        '
        'Label_v28
        '
        Me.Label_v28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v28.AutoSize = True
        Me.Label_v28.Name = "Label_v28"
        Me.Label_v28.TabIndex = 95
        Me.Label_v28.Text = "-"
        '
        'Label_v27
        '
        Me.Label_v27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v27.AutoSize = True
        Me.Label_v27.Name = "Label_v27"
        Me.Label_v27.TabIndex = 85
        Me.Label_v27.Text = "-"
        '
        'Label_v26
        '
        Me.Label_v26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v26.AutoSize = True
        Me.Label_v26.Name = "Label_v26"
        Me.Label_v26.TabIndex = 75
        Me.Label_v26.Text = "-"
        '
        'Label_v25
        '
        Me.Label_v25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v25.AutoSize = True
        Me.Label_v25.Name = "Label_v25"
        Me.Label_v25.TabIndex = 65
        Me.Label_v25.Text = "-"
        '
        'Label_v24
        '
        Me.Label_v24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v24.AutoSize = True
        Me.Label_v24.Name = "Label_v24"
        Me.Label_v24.TabIndex = 55
        Me.Label_v24.Text = "-"
        '
        'Label_v23
        '
        Me.Label_v23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v23.AutoSize = True
        Me.Label_v23.Name = "Label_v23"
        Me.Label_v23.TabIndex = 45
        Me.Label_v23.Text = "-"
        '
        'Label_v22
        '
        Me.Label_v22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v22.AutoSize = True
        Me.Label_v22.Name = "Label_v22"
        Me.Label_v22.TabIndex = 35
        Me.Label_v22.Text = "-"
        '
        'Label_v21
        '
        Me.Label_v21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v21.AutoSize = True
        Me.Label_v21.Name = "Label_v21"
        Me.Label_v21.TabIndex = 25
        Me.Label_v21.Text = "-"
        '
        'Label_v20
        '
        Me.Label_v20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_v20.AutoSize = True
        Me.Label_v20.Name = "Label_v20"
        Me.Label_v20.TabIndex = 15
        Me.Label_v20.Text = "-"
        '
        'Label_a29
        '
        Me.Label_a29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a29.AutoSize = True
        Me.Label_a29.Name = "Label_a29"
        Me.Label_a29.TabIndex = 104
        Me.Label_a29.Text = "-"
        '
        'Label_a28
        '
        Me.Label_a28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a28.AutoSize = True
        Me.Label_a28.Name = "Label_a28"
        Me.Label_a28.TabIndex = 94
        Me.Label_a28.Text = "-"
        '
        'Label_a27
        '
        Me.Label_a27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a27.AutoSize = True
        Me.Label_a27.Name = "Label_a27"
        Me.Label_a27.TabIndex = 84
        Me.Label_a27.Text = "-"
        '
        'Label_a26
        '
        Me.Label_a26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a26.AutoSize = True
        Me.Label_a26.Name = "Label_a26"
        Me.Label_a26.TabIndex = 74
        Me.Label_a26.Text = "-"
        '
        'Label_a25
        '
        Me.Label_a25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a25.AutoSize = True
        Me.Label_a25.Name = "Label_a25"
        Me.Label_a25.TabIndex = 64
        Me.Label_a25.Text = "-"
        '
        'Label_a24
        '
        Me.Label_a24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a24.AutoSize = True
        Me.Label_a24.Name = "Label_a24"
        Me.Label_a24.TabIndex = 54
        Me.Label_a24.Text = "-"
        '
        'Label_a23
        '
        Me.Label_a23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a23.AutoSize = True
        Me.Label_a23.Name = "Label_a23"
        Me.Label_a23.TabIndex = 44
        Me.Label_a23.Text = "-"
        '
        'Label_a22
        '
        Me.Label_a22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a22.AutoSize = True
        Me.Label_a22.Name = "Label_a22"
        Me.Label_a22.TabIndex = 34
        Me.Label_a22.Text = "-"
        '
        'Label_a21
        '
        Me.Label_a21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a21.AutoSize = True
        Me.Label_a21.Name = "Label_a21"
        Me.Label_a21.TabIndex = 24
        Me.Label_a21.Text = "-"
        '
        'Label_a20
        '
        Me.Label_a20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_a20.AutoSize = True
        Me.Label_a20.Name = "Label_a20"
        Me.Label_a20.TabIndex = 14
        Me.Label_a20.Text = "-"
        '
        'Func_runtimeBindingSource
        '
        Me.Func_runtimeBindingSource.DataMember = "func_runtime"
        Me.Func_runtimeBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'Func_runtimeTableAdapter
        '
        Me.Func_runtimeTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_funcruntime
        '
        Me.GroupBox_funcruntime.Controls.Add(Me.Func_runtimeDataGridView)
        Me.GroupBox_funcruntime.Controls.Add(Me.Button_commitruntime)
        Me.GroupBox_funcruntime.Controls.Add(Me.Button_refreshruntime)
        Me.GroupBox_funcruntime.Location = New System.Drawing.Point(6, 438)
        Me.GroupBox_funcruntime.Name = "GroupBox_funcruntime"
        Me.GroupBox_funcruntime.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_funcruntime.TabIndex = 6
        Me.GroupBox_funcruntime.Text = "Function runtime"
        '
        'Func_runtimeDataGridView
        '
        Me.Func_runtimeDataGridView.AutoGenerateColumns = False
        Me.Func_runtimeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Func_runtimeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.Func_runtimeDataGridView.DataSource = Me.Func_runtimeBindingSource
        Me.Func_runtimeDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.Func_runtimeDataGridView.Name = "Func_runtimeDataGridView"
        Me.Func_runtimeDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.Func_runtimeDataGridView.TabIndex = 0
        '
        'Button_commitruntime
        '
        Me.Button_commitruntime.AutoSize = True
        Me.Button_commitruntime.Location = New System.Drawing.Point(6, 175)
        Me.Button_commitruntime.Name = "Button_commitruntime"
        Me.Button_commitruntime.TabIndex = 1
        Me.Button_commitruntime.Text = "Commit"
        Me.Button_commitruntime.UseVisualStyleBackColor = True
        '
        'Button_refreshruntime
        '
        Me.Button_refreshruntime.AutoSize = True
        Me.Button_refreshruntime.Location = New System.Drawing.Point(87, 175)
        Me.Button_refreshruntime.Name = "Button_refreshruntime"
        Me.Button_refreshruntime.TabIndex = 2
        Me.Button_refreshruntime.Text = "Refresh"
        Me.Button_refreshruntime.UseVisualStyleBackColor = True
        '
        'Label_refresh
        '
        Me.Label_refresh.AutoSize = True
        Me.Label_refresh.Location = New System.Drawing.Point(889, 212)
        Me.Label_refresh.Name = "Label_refresh"
        Me.Label_refresh.TabIndex = 4
        Me.Label_refresh.Text = "Refreshes: 0"
        '
        'Label_logcount
        '
        Me.Label_logcount.AutoSize = True
        Me.Label_logcount.Location = New System.Drawing.Point(87, 427)
        Me.Label_logcount.Name = "Label_logcount"
        Me.Label_logcount.TabIndex = 6
        Me.Label_logcount.Text = "Log records: 0"
        '
        'Button_yonly
        '
        Me.Button_yonly.AutoSize = True
        Me.Button_yonly.Location = New System.Drawing.Point(451, 6)
        Me.Button_yonly.Name = "Button_yonly"
        Me.Button_yonly.TabIndex = 4
        Me.Button_yonly.Text = "Y only"
        Me.Button_yonly.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "func_id"
        Me.DataGridViewTextBoxColumn16.HeaderText = "func_id"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "refresh"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "refresh"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "log"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "log"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ecu_id"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ecu_id"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "func_id"
        Me.DataGridViewTextBoxColumn13.HeaderText = "func_id"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "scale"
        Me.DataGridViewTextBoxColumn14.HeaderText = "scale"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "offset"
        Me.DataGridViewTextBoxColumn15.HeaderText = "offset"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ecu_id"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ecu_id"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "func_id"
        Me.DataGridViewTextBoxColumn6.HeaderText = "func_id"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "func_addr"
        Me.DataGridViewTextBoxColumn7.HeaderText = "func_addr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Button_startstoplog
        '
        Me.Button_startstoplog.AutoSize = True
        Me.Button_startstoplog.Location = New System.Drawing.Point(6, 427)
        Me.Button_startstoplog.Name = "Button_startstoplog"
        Me.Button_startstoplog.TabIndex = 5
        Me.Button_startstoplog.Text = "Start log"
        Me.Button_startstoplog.UseVisualStyleBackColor = True
        '
        'Button_startstoprefresh
        '
        Me.Button_startstoprefresh.AutoSize = True
        Me.Button_startstoprefresh.Location = New System.Drawing.Point(687, 212)
        Me.Button_startstoprefresh.Name = "Button_startstoprefresh"
        Me.Button_startstoprefresh.TabIndex = 2
        Me.Button_startstoprefresh.Text = "Start refresh"
        Me.Button_startstoprefresh.UseVisualStyleBackColor = True
        '
        'ToolStripStatus_refresh
        '
        Me.ToolStripStatus_refresh.Name = "ToolStripStatus_refresh"
        Me.ToolStripStatus_refresh.Size = New System.Drawing.Size(81, 17)
        Me.ToolStripStatus_refresh.Text = "Refresh off"
        '
        'ToolStripStatus_log
        '
        Me.ToolStripStatus_log.Name = "ToolStripStatus_log"
        Me.ToolStripStatus_log.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatus_log.Text = "Log off"
        '
        'CheckBox_fullrange
        '
        Me.CheckBox_fullrange.AutoSize = True
        Me.CheckBox_fullrange.Location = New System.Drawing.Point(250, 6)
        Me.CheckBox_fullrange.Name = "CheckBox_fullrange"
        Me.CheckBox_fullrange.TabIndex = 2
        Me.CheckBox_fullrange.Text = "Full range"
        Me.CheckBox_fullrange.UseVisualStyleBackColor = True
        '
        'V_dtcsBindingSource
        '
        Me.V_dtcsBindingSource.DataMember = "v_dtcs"
        Me.V_dtcsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_dtcsTableAdapter
        '
        Me.V_dtcsTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ecu_id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ecu_id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ecu_desc"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ecu_desc"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ecu_id"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ecu_id"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "dtc_id"
        Me.DataGridViewTextBoxColumn10.HeaderText = "dtc_id"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'byte_num
        '
        Me.byte_num.DataPropertyName = "byte_num"
        Me.byte_num.HeaderText = "byte_num"
        Me.byte_num.Name = "byte_num"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "dtc_id"
        Me.DataGridViewTextBoxColumn11.HeaderText = "dtc_id"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'pattern_pos
        '
        Me.pattern_pos.DataPropertyName = "pattern_pos"
        Me.pattern_pos.HeaderText = "pattern_pos"
        Me.pattern_pos.Name = "pattern_pos"
        '
        'GroupBoxflagstable
        '
        Me.GroupBoxflagstable.Controls.Add(Me.FlagsDataGridView)
        Me.GroupBoxflagstable.Location = New System.Drawing.Point(332, 438)
        Me.GroupBoxflagstable.Name = "GroupBoxflagstable"
        Me.GroupBoxflagstable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBoxflagstable.TabIndex = 7
        Me.GroupBoxflagstable.Text = "Flags"
        '
        'FlagsBindingSource
        '
        Me.FlagsBindingSource.DataMember = "flags"
        Me.FlagsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'FlagsTableAdapter
        '
        Me.FlagsTableAdapter.ClearBeforeFill = True
        '
        'FlagsDataGridView
        '
        Me.FlagsDataGridView.AutoGenerateColumns = False
        Me.FlagsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlagsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.FlagsDataGridView.DataSource = Me.FlagsBindingSource
        Me.FlagsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.FlagsDataGridView.Name = "FlagsDataGridView"
        Me.FlagsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.FlagsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "flag_id"
        Me.DataGridViewTextBoxColumn17.HeaderText = "flag_id"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "flag_desc"
        Me.DataGridViewTextBoxColumn18.HeaderText = "flag_desc"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "val_0"
        Me.DataGridViewTextBoxColumn19.HeaderText = "val_0"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "val_1"
        Me.DataGridViewTextBoxColumn20.HeaderText = "val_1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'GroupBox_flagmaptable
        '
        Me.GroupBox_flagmaptable.Controls.Add(Me.Flag_mapsDataGridView)
        Me.GroupBox_flagmaptable.Controls.Add(Me.Button_commitflag_maps)
        Me.GroupBox_flagmaptable.Controls.Add(Me.Button_refreshflags_maps)
        Me.GroupBox_flagmaptable.Location = New System.Drawing.Point(658, 438)
        Me.GroupBox_flagmaptable.Name = "GroupBox_flagmaptable"
        Me.GroupBox_flagmaptable.Size = New System.Drawing.Size(320, 210)
        Me.GroupBox_flagmaptable.TabIndex = 8
        Me.GroupBox_flagmaptable.Text = "Flag maps"
        '
        'Flag_mapsBindingSource
        '
        Me.Flag_mapsBindingSource.DataMember = "flag_maps"
        Me.Flag_mapsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'Flag_mapsTableAdapter
        '
        Me.Flag_mapsTableAdapter.ClearBeforeFill = True
        '
        'Flag_mapsDataGridView
        '
        Me.Flag_mapsDataGridView.AutoGenerateColumns = False
        Me.Flag_mapsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Flag_mapsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.Flag_mapsDataGridView.DataSource = Me.Flag_mapsBindingSource
        Me.Flag_mapsDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.Flag_mapsDataGridView.Name = "Flag_mapsDataGridView"
        Me.Flag_mapsDataGridView.Size = New System.Drawing.Size(305, 150)
        Me.Flag_mapsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ecu_id"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ecu_id"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "func_id"
        Me.DataGridViewTextBoxColumn22.HeaderText = "func_id"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "bit#"
        Me.DataGridViewTextBoxColumn23.HeaderText = "bit#"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "flag_id"
        Me.DataGridViewTextBoxColumn24.HeaderText = "flag_id"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'Button_commitflag_maps
        '
        Me.Button_commitflag_maps.AutoSize = True
        Me.Button_commitflag_maps.Location = New System.Drawing.Point(6, 175)
        Me.Button_commitflag_maps.Name = "Button_commitflag_maps"
        Me.Button_commitflag_maps.TabIndex = 1
        Me.Button_commitflag_maps.Text = "Commit"
        Me.Button_commitflag_maps.UseVisualStyleBackColor = True
        '
        'Button_refreshflags_maps
        '
        Me.Button_refreshflags_maps.AutoSize = True
        Me.Button_refreshflags_maps.Location = New System.Drawing.Point(87, 175)
        Me.Button_refreshflags_maps.Name = "Button_refreshflags_maps"
        Me.Button_refreshflags_maps.TabIndex = 2
        Me.Button_refreshflags_maps.Text = "Refresh"
        Me.Button_refreshflags_maps.UseVisualStyleBackColor = True
        '
        'GroupBox_logsettings
        '
        Me.GroupBox_logsettings.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox_logsettings.Location = New System.Drawing.Point(6, 302)
        Me.GroupBox_logsettings.Name = "GroupBox_logsettings"
        Me.GroupBox_logsettings.Size = New System.Drawing.Size(400, 170)
        Me.GroupBox_logsettings.TabIndex = 3
        Me.GroupBox_logsettings.Text = "Logging"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Controls.Add(Me.Label_logmaxsize, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox_logmaxsize, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label_logsdir, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox_logsdir, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_logsdir, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label_logoption, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton_realvalues, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton_lograw, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBox_autostartlog, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBox_autostartref, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label_failedautostart, 0, 4)
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(465, 120)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TextBox_logmaxsize
        '
        Me.TextBox_logmaxsize.Name = "TextBox_logmaxsize"
        Me.TextBox_logmaxsize.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_logmaxsize.TabIndex = 1
        '
        'Label_logmaxsize
        '
        Me.Label_logmaxsize.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_logmaxsize.AutoSize = True
        Me.Label_logmaxsize.Name = "Label_logmaxsize"
        Me.Label_logmaxsize.TabIndex = 0
        Me.Label_logmaxsize.Text = "Log max size:"
        '
        'TextBox_logsdir
        '
        Me.TextBox_logsdir.Name = "TextBox_logsdir"
        Me.TextBox_logsdir.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_logsdir.TabIndex = 3
        '
        'Label_logsdir
        '
        Me.Label_logsdir.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_logsdir.AutoSize = True
        Me.Label_logsdir.Name = "Label_logsdir"
        Me.Label_logsdir.TabIndex = 2
        Me.Label_logsdir.Text = "Log folder:"
        '
        'Button_logsdir
        '
        Me.Button_logsdir.AutoSize = True
        Me.Button_logsdir.Name = "Button_logsdir"
        Me.Button_logsdir.TabIndex = 4
        Me.Button_logsdir.Text = "Browse..."
        Me.Button_logsdir.UseVisualStyleBackColor = True
        '
        'Label_logoption
        '
        Me.Label_logoption.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_logoption.AutoSize = True
        Me.Label_logoption.Name = "Label_logoption"
        Me.Label_logoption.TabIndex = 5
        Me.Label_logoption.Text = "Log:"
        '
        'RadioButton_realvalues
        '
        Me.RadioButton_realvalues.AutoSize = True
        Me.RadioButton_realvalues.Checked = True
        Me.RadioButton_realvalues.Name = "RadioButton_realvalues"
        Me.RadioButton_realvalues.TabIndex = 6
        Me.RadioButton_realvalues.TabStop = True
        Me.RadioButton_realvalues.Text = "Real values"
        Me.RadioButton_realvalues.UseVisualStyleBackColor = True
        '
        'RadioButton_lograw
        '
        Me.RadioButton_lograw.AutoSize = True
        Me.RadioButton_lograw.Name = "RadioButton_lograw"
        Me.RadioButton_lograw.TabIndex = 7
        Me.RadioButton_lograw.Text = "Raw values"
        Me.RadioButton_lograw.UseVisualStyleBackColor = True
        '
        'Label_rv49
        '
        Me.Label_rv49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv49.AutoSize = True
        Me.Label_rv49.Name = "Label_rv49"
        Me.Label_rv49.TabIndex = 109
        Me.Label_rv49.Text = "-"
        '
        'Label_rv48
        '
        Me.Label_rv48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv48.AutoSize = True
        Me.Label_rv48.Name = "Label_rv48"
        Me.Label_rv48.TabIndex = 99
        Me.Label_rv48.Text = "-"
        '
        'Label_rv47
        '
        Me.Label_rv47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv47.AutoSize = True
        Me.Label_rv47.Name = "Label_rv47"
        Me.Label_rv47.TabIndex = 89
        Me.Label_rv47.Text = "-"
        '
        'Label_rv46
        '
        Me.Label_rv46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv46.AutoSize = True
        Me.Label_rv46.Name = "Label_rv46"
        Me.Label_rv46.TabIndex = 79
        Me.Label_rv46.Text = "-"
        '
        'Label_rv45
        '
        Me.Label_rv45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv45.AutoSize = True
        Me.Label_rv45.Name = "Label_rv45"
        Me.Label_rv45.TabIndex = 69
        Me.Label_rv45.Text = "-"
        '
        'Label_rv44
        '
        Me.Label_rv44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv44.AutoSize = True
        Me.Label_rv44.Name = "Label_rv44"
        Me.Label_rv44.TabIndex = 59
        Me.Label_rv44.Text = "-"
        '
        'Label_rv43
        '
        Me.Label_rv43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv43.AutoSize = True
        Me.Label_rv43.Name = "Label_rv43"
        Me.Label_rv43.TabIndex = 49
        Me.Label_rv43.Text = "-"
        '
        'Label_rv42
        '
        Me.Label_rv42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv42.AutoSize = True
        Me.Label_rv42.Name = "Label_rv42"
        Me.Label_rv42.TabIndex = 39
        Me.Label_rv42.Text = "-"
        '
        'Label_rv41
        '
        Me.Label_rv41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv41.AutoSize = True
        Me.Label_rv41.Name = "Label_rv41"
        Me.Label_rv41.TabIndex = 29
        Me.Label_rv41.Text = "-"
        '
        'Label_rv40
        '
        Me.Label_rv40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv40.AutoSize = True
        Me.Label_rv40.Name = "Label_rv40"
        Me.Label_rv40.TabIndex = 19
        Me.Label_rv40.Text = "-"
        '
        'Label_f49
        '
        Me.Label_f49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f49.AutoSize = True
        Me.Label_f49.Name = "Label_f49"
        Me.Label_f49.TabIndex = 108
        Me.Label_f49.Text = "-"
        '
        'Label_f48
        '
        Me.Label_f48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f48.AutoSize = True
        Me.Label_f48.Name = "Label_f48"
        Me.Label_f48.TabIndex = 98
        Me.Label_f48.Text = "-"
        '
        'Label_f47
        '
        Me.Label_f47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f47.AutoSize = True
        Me.Label_f47.Name = "Label_f47"
        Me.Label_f47.TabIndex = 88
        Me.Label_f47.Text = "-"
        '
        'Label_f46
        '
        Me.Label_f46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f46.AutoSize = True
        Me.Label_f46.Name = "Label_f46"
        Me.Label_f46.TabIndex = 78
        Me.Label_f46.Text = "-"
        '
        'Label_f45
        '
        Me.Label_f45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f45.AutoSize = True
        Me.Label_f45.Name = "Label_f45"
        Me.Label_f45.TabIndex = 68
        Me.Label_f45.Text = "-"
        '
        'Label_f44
        '
        Me.Label_f44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f44.AutoSize = True
        Me.Label_f44.Name = "Label_f44"
        Me.Label_f44.TabIndex = 58
        Me.Label_f44.Text = "-"
        '
        'Label_f43
        '
        Me.Label_f43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f43.AutoSize = True
        Me.Label_f43.Name = "Label_f43"
        Me.Label_f43.TabIndex = 48
        Me.Label_f43.Text = "-"
        '
        'Label_f42
        '
        Me.Label_f42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f42.AutoSize = True
        Me.Label_f42.Name = "Label_f42"
        Me.Label_f42.TabIndex = 38
        Me.Label_f42.Text = "-"
        '
        'Label_f41
        '
        Me.Label_f41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f41.AutoSize = True
        Me.Label_f41.Name = "Label_f41"
        Me.Label_f41.TabIndex = 28
        Me.Label_f41.Text = "-"
        '
        'Label_f40
        '
        Me.Label_f40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f40.AutoSize = True
        Me.Label_f40.Name = "Label_f40"
        Me.Label_f40.TabIndex = 18
        Me.Label_f40.Text = "-"
        '
        'Label_rv39
        '
        Me.Label_rv39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv39.AutoSize = True
        Me.Label_rv39.Name = "Label_rv39"
        Me.Label_rv39.TabIndex = 107
        Me.Label_rv39.Text = "-"
        '
        'Label_rv38
        '
        Me.Label_rv38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv38.AutoSize = True
        Me.Label_rv38.Name = "Label_rv38"
        Me.Label_rv38.TabIndex = 97
        Me.Label_rv38.Text = "-"
        '
        'Label_rv37
        '
        Me.Label_rv37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv37.AutoSize = True
        Me.Label_rv37.Name = "Label_rv37"
        Me.Label_rv37.TabIndex = 87
        Me.Label_rv37.Text = "-"
        '
        'Label_rv36
        '
        Me.Label_rv36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv36.AutoSize = True
        Me.Label_rv36.Name = "Label_rv36"
        Me.Label_rv36.TabIndex = 77
        Me.Label_rv36.Text = "-"
        '
        'Label_rv35
        '
        Me.Label_rv35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv35.AutoSize = True
        Me.Label_rv35.Name = "Label_rv35"
        Me.Label_rv35.TabIndex = 67
        Me.Label_rv35.Text = "-"
        '
        'Label_rv34
        '
        Me.Label_rv34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv34.AutoSize = True
        Me.Label_rv34.Name = "Label_rv34"
        Me.Label_rv34.TabIndex = 57
        Me.Label_rv34.Text = "-"
        '
        'Label_rv33
        '
        Me.Label_rv33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv33.AutoSize = True
        Me.Label_rv33.Name = "Label_rv33"
        Me.Label_rv33.TabIndex = 47
        Me.Label_rv33.Text = "-"
        '
        'Label_rv32
        '
        Me.Label_rv32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv32.AutoSize = True
        Me.Label_rv32.Name = "Label_rv32"
        Me.Label_rv32.TabIndex = 37
        Me.Label_rv32.Text = "-"
        '
        'Label_rv31
        '
        Me.Label_rv31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv31.AutoSize = True
        Me.Label_rv31.Name = "Label_rv31"
        Me.Label_rv31.TabIndex = 27
        Me.Label_rv31.Text = "-"
        '
        'Label_rv30
        '
        Me.Label_rv30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv30.AutoSize = True
        Me.Label_rv30.Name = "Label_rv30"
        Me.Label_rv30.TabIndex = 17
        Me.Label_rv30.Text = "-"
        '
        'Label_f39
        '
        Me.Label_f39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f39.AutoSize = True
        Me.Label_f39.Name = "Label_f39"
        Me.Label_f39.TabIndex = 106
        Me.Label_f39.Text = "-"
        '
        'Label_f38
        '
        Me.Label_f38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f38.AutoSize = True
        Me.Label_f38.Name = "Label_f38"
        Me.Label_f38.TabIndex = 96
        Me.Label_f38.Text = "-"
        '
        'Label_f37
        '
        Me.Label_f37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f37.AutoSize = True
        Me.Label_f37.Name = "Label_f37"
        Me.Label_f37.TabIndex = 86
        Me.Label_f37.Text = "-"
        '
        'Label_f36
        '
        Me.Label_f36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f36.AutoSize = True
        Me.Label_f36.Name = "Label_f36"
        Me.Label_f36.TabIndex = 76
        Me.Label_f36.Text = "-"
        '
        'Label_f35
        '
        Me.Label_f35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f35.AutoSize = True
        Me.Label_f35.Name = "Label_f35"
        Me.Label_f35.TabIndex = 66
        Me.Label_f35.Text = "-"
        '
        'Label_f34
        '
        Me.Label_f34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f34.AutoSize = True
        Me.Label_f34.Name = "Label_f34"
        Me.Label_f34.TabIndex = 56
        Me.Label_f34.Text = "-"
        '
        'Label_f33
        '
        Me.Label_f33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f33.AutoSize = True
        Me.Label_f33.Name = "Label_f33"
        Me.Label_f33.TabIndex = 46
        Me.Label_f33.Text = "-"
        '
        'Label_f32
        '
        Me.Label_f32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f32.AutoSize = True
        Me.Label_f32.Name = "Label_f32"
        Me.Label_f32.TabIndex = 36
        Me.Label_f32.Text = "-"
        '
        'Label_f31
        '
        Me.Label_f31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f31.AutoSize = True
        Me.Label_f31.Name = "Label_f31"
        Me.Label_f31.TabIndex = 26
        Me.Label_f31.Text = "-"
        '
        'Label_f30
        '
        Me.Label_f30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f30.AutoSize = True
        Me.Label_f30.Name = "Label_f30"
        Me.Label_f30.TabIndex = 16
        Me.Label_f30.Text = "-"
        '
        'Label_rv29
        '
        Me.Label_rv29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv29.AutoSize = True
        Me.Label_rv29.Name = "Label_rv29"
        Me.Label_rv29.TabIndex = 105
        Me.Label_rv29.Text = "-"
        '
        'Label_rv28
        '
        Me.Label_rv28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv28.AutoSize = True
        Me.Label_rv28.Name = "Label_rv28"
        Me.Label_rv28.TabIndex = 95
        Me.Label_rv28.Text = "-"
        '
        'Label_rv27
        '
        Me.Label_rv27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv27.AutoSize = True
        Me.Label_rv27.Name = "Label_rv27"
        Me.Label_rv27.TabIndex = 85
        Me.Label_rv27.Text = "-"
        '
        'Label_rv26
        '
        Me.Label_rv26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv26.AutoSize = True
        Me.Label_rv26.Name = "Label_rv26"
        Me.Label_rv26.TabIndex = 75
        Me.Label_rv26.Text = "-"
        '
        'Label_rv25
        '
        Me.Label_rv25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv25.AutoSize = True
        Me.Label_rv25.Name = "Label_rv25"
        Me.Label_rv25.TabIndex = 65
        Me.Label_rv25.Text = "-"
        '
        'Label_rv24
        '
        Me.Label_rv24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv24.AutoSize = True
        Me.Label_rv24.Name = "Label_rv24"
        Me.Label_rv24.TabIndex = 55
        Me.Label_rv24.Text = "-"
        '
        'Label_rv23
        '
        Me.Label_rv23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv23.AutoSize = True
        Me.Label_rv23.Name = "Label_rv23"
        Me.Label_rv23.TabIndex = 45
        Me.Label_rv23.Text = "-"
        '
        'Label_rv22
        '
        Me.Label_rv22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv22.AutoSize = True
        Me.Label_rv22.Name = "Label_rv22"
        Me.Label_rv22.TabIndex = 35
        Me.Label_rv22.Text = "-"
        '
        'Label_rv21
        '
        Me.Label_rv21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv21.AutoSize = True
        Me.Label_rv21.Name = "Label_rv21"
        Me.Label_rv21.TabIndex = 25
        Me.Label_rv21.Text = "-"
        '
        'Label_rv20
        '
        Me.Label_rv20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv20.AutoSize = True
        Me.Label_rv20.Name = "Label_rv20"
        Me.Label_rv20.TabIndex = 15
        Me.Label_rv20.Text = "-"
        '
        'Label_f29
        '
        Me.Label_f29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f29.AutoSize = True
        Me.Label_f29.Name = "Label_f29"
        Me.Label_f29.TabIndex = 104
        Me.Label_f29.Text = "-"
        '
        'Label_f28
        '
        Me.Label_f28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f28.AutoSize = True
        Me.Label_f28.Name = "Label_f28"
        Me.Label_f28.TabIndex = 94
        Me.Label_f28.Text = "-"
        '
        'Label_f27
        '
        Me.Label_f27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f27.AutoSize = True
        Me.Label_f27.Name = "Label_f27"
        Me.Label_f27.TabIndex = 84
        Me.Label_f27.Text = "-"
        '
        'Label_f26
        '
        Me.Label_f26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f26.AutoSize = True
        Me.Label_f26.Name = "Label_f26"
        Me.Label_f26.TabIndex = 74
        Me.Label_f26.Text = "-"
        '
        'Label_f25
        '
        Me.Label_f25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f25.AutoSize = True
        Me.Label_f25.Name = "Label_f25"
        Me.Label_f25.TabIndex = 64
        Me.Label_f25.Text = "-"
        '
        'Label_f24
        '
        Me.Label_f24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f24.AutoSize = True
        Me.Label_f24.Name = "Label_f24"
        Me.Label_f24.TabIndex = 54
        Me.Label_f24.Text = "-"
        '
        'Label_f23
        '
        Me.Label_f23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f23.AutoSize = True
        Me.Label_f23.Name = "Label_f23"
        Me.Label_f23.TabIndex = 44
        Me.Label_f23.Text = "-"
        '
        'Label_f22
        '
        Me.Label_f22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f22.AutoSize = True
        Me.Label_f22.Name = "Label_f22"
        Me.Label_f22.TabIndex = 34
        Me.Label_f22.Text = "-"
        '
        'Label_f21
        '
        Me.Label_f21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f21.AutoSize = True
        Me.Label_f21.Name = "Label_f21"
        Me.Label_f21.TabIndex = 24
        Me.Label_f21.Text = "-"
        '
        'Label_f20
        '
        Me.Label_f20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f20.AutoSize = True
        Me.Label_f20.Name = "Label_f20"
        Me.Label_f20.TabIndex = 14
        Me.Label_f20.Text = "-"
        '
        'Label_rv19
        '
        Me.Label_rv19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv19.AutoSize = True
        Me.Label_rv19.Name = "Label_rv19"
        Me.Label_rv19.TabIndex = 103
        Me.Label_rv19.Text = "-"
        '
        'Label_rv18
        '
        Me.Label_rv18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv18.AutoSize = True
        Me.Label_rv18.Name = "Label_rv18"
        Me.Label_rv18.TabIndex = 93
        Me.Label_rv18.Text = "-"
        '
        'Label_rv17
        '
        Me.Label_rv17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv17.AutoSize = True
        Me.Label_rv17.Name = "Label_rv17"
        Me.Label_rv17.TabIndex = 83
        Me.Label_rv17.Text = "-"
        '
        'Label_rv16
        '
        Me.Label_rv16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv16.AutoSize = True
        Me.Label_rv16.Name = "Label_rv16"
        Me.Label_rv16.TabIndex = 73
        Me.Label_rv16.Text = "-"
        '
        'Label_rv15
        '
        Me.Label_rv15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv15.AutoSize = True
        Me.Label_rv15.Name = "Label_rv15"
        Me.Label_rv15.TabIndex = 63
        Me.Label_rv15.Text = "-"
        '
        'Label_rv14
        '
        Me.Label_rv14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv14.AutoSize = True
        Me.Label_rv14.Name = "Label_rv14"
        Me.Label_rv14.TabIndex = 53
        Me.Label_rv14.Text = "-"
        '
        'Label_rv13
        '
        Me.Label_rv13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv13.AutoSize = True
        Me.Label_rv13.Name = "Label_rv13"
        Me.Label_rv13.TabIndex = 43
        Me.Label_rv13.Text = "-"
        '
        'Label_rv12
        '
        Me.Label_rv12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv12.AutoSize = True
        Me.Label_rv12.Name = "Label_rv12"
        Me.Label_rv12.TabIndex = 33
        Me.Label_rv12.Text = "-"
        '
        'Label_rv11
        '
        Me.Label_rv11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv11.AutoSize = True
        Me.Label_rv11.Name = "Label_rv11"
        Me.Label_rv11.TabIndex = 23
        Me.Label_rv11.Text = "-"
        '
        'Label_f19
        '
        Me.Label_f19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f19.AutoSize = True
        Me.Label_f19.Name = "Label_f19"
        Me.Label_f19.TabIndex = 102
        Me.Label_f19.Text = "-"
        '
        'Label_f18
        '
        Me.Label_f18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f18.AutoSize = True
        Me.Label_f18.Name = "Label_f18"
        Me.Label_f18.TabIndex = 92
        Me.Label_f18.Text = "-"
        '
        'Label_f17
        '
        Me.Label_f17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f17.AutoSize = True
        Me.Label_f17.Name = "Label_f17"
        Me.Label_f17.TabIndex = 82
        Me.Label_f17.Text = "-"
        '
        'Label_f16
        '
        Me.Label_f16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f16.AutoSize = True
        Me.Label_f16.Name = "Label_f16"
        Me.Label_f16.TabIndex = 72
        Me.Label_f16.Text = "-"
        '
        'Label_f15
        '
        Me.Label_f15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f15.AutoSize = True
        Me.Label_f15.Name = "Label_f15"
        Me.Label_f15.TabIndex = 62
        Me.Label_f15.Text = "-"
        '
        'Label_f14
        '
        Me.Label_f14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f14.AutoSize = True
        Me.Label_f14.Name = "Label_f14"
        Me.Label_f14.TabIndex = 52
        Me.Label_f14.Text = "-"
        '
        'Label_f13
        '
        Me.Label_f13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f13.AutoSize = True
        Me.Label_f13.Name = "Label_f13"
        Me.Label_f13.TabIndex = 42
        Me.Label_f13.Text = "-"
        '
        'Label_f12
        '
        Me.Label_f12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f12.AutoSize = True
        Me.Label_f12.Name = "Label_f12"
        Me.Label_f12.TabIndex = 32
        Me.Label_f12.Text = "-"
        '
        'Label_rv9
        '
        Me.Label_rv9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv9.AutoSize = True
        Me.Label_rv9.Name = "Label_rv9"
        Me.Label_rv9.TabIndex = 101
        Me.Label_rv9.Text = "-"
        '
        'Label_rv8
        '
        Me.Label_rv8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv8.AutoSize = True
        Me.Label_rv8.Name = "Label_rv8"
        Me.Label_rv8.TabIndex = 91
        Me.Label_rv8.Text = "-"
        '
        'Label_rv7
        '
        Me.Label_rv7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv7.AutoSize = True
        Me.Label_rv7.Name = "Label_rv7"
        Me.Label_rv7.TabIndex = 81
        Me.Label_rv7.Text = "-"
        '
        'Label_rv6
        '
        Me.Label_rv6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv6.AutoSize = True
        Me.Label_rv6.Name = "Label_rv6"
        Me.Label_rv6.TabIndex = 71
        Me.Label_rv6.Text = "-"
        '
        'Label_rv5
        '
        Me.Label_rv5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv5.AutoSize = True
        Me.Label_rv5.Name = "Label_rv5"
        Me.Label_rv5.TabIndex = 61
        Me.Label_rv5.Text = "-"
        '
        'Label_rv4
        '
        Me.Label_rv4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv4.AutoSize = True
        Me.Label_rv4.Name = "Label_rv4"
        Me.Label_rv4.TabIndex = 51
        Me.Label_rv4.Text = "-"
        '
        'Label_f9
        '
        Me.Label_f9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f9.AutoSize = True
        Me.Label_f9.Name = "Label_f9"
        Me.Label_f9.TabIndex = 100
        Me.Label_f9.Text = "-"
        '
        'Label_rv5row
        '
        Me.Label_rv5row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv5row.AutoSize = True
        Me.Label_rv5row.Name = "Label_rv5row"
        Me.Label_rv5row.TabIndex = 9
        Me.Label_rv5row.Text = "Real value"
        '
        'Label_f2
        '
        Me.Label_f2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f2.AutoSize = True
        Me.Label_f2.Name = "Label_f2"
        Me.Label_f2.TabIndex = 30
        Me.Label_f2.Text = "-"
        '
        'Label_f1
        '
        Me.Label_f1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f1.AutoSize = True
        Me.Label_f1.Name = "Label_f1"
        Me.Label_f1.TabIndex = 20
        Me.Label_f1.Text = "-"
        '
        'Label_f0
        '
        Me.Label_f0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f0.AutoSize = True
        Me.Label_f0.Name = "Label_f0"
        Me.Label_f0.TabIndex = 10
        Me.Label_f0.Text = "-"
        '
        'Label_f5row
        '
        Me.Label_f5row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f5row.AutoSize = True
        Me.Label_f5row.Name = "Label_f5row"
        Me.Label_f5row.TabIndex = 8
        Me.Label_f5row.Text = "Function"
        '
        'Label_rv4row
        '
        Me.Label_rv4row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv4row.AutoSize = True
        Me.Label_rv4row.Name = "Label_rv4row"
        Me.Label_rv4row.TabIndex = 7
        Me.Label_rv4row.Text = "Real value"
        '
        'Label_f4row
        '
        Me.Label_f4row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f4row.AutoSize = True
        Me.Label_f4row.Name = "Label_f4row"
        Me.Label_f4row.TabIndex = 6
        Me.Label_f4row.Text = "Function"
        '
        'Label_rv3row
        '
        Me.Label_rv3row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv3row.AutoSize = True
        Me.Label_rv3row.Name = "Label_rv3row"
        Me.Label_rv3row.TabIndex = 5
        Me.Label_rv3row.Text = "Real value"
        '
        'Label_f3row
        '
        Me.Label_f3row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f3row.AutoSize = True
        Me.Label_f3row.Name = "Label_f3row"
        Me.Label_f3row.TabIndex = 4
        Me.Label_f3row.Text = "Function"
        '
        'Label_rv2row
        '
        Me.Label_rv2row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv2row.AutoSize = True
        Me.Label_rv2row.Name = "Label_rv2row"
        Me.Label_rv2row.TabIndex = 3
        Me.Label_rv2row.Text = "Real value"
        '
        'Label_f2row
        '
        Me.Label_f2row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f2row.AutoSize = True
        Me.Label_f2row.Name = "Label_f2row"
        Me.Label_f2row.TabIndex = 2
        Me.Label_f2row.Text = "Function"
        '
        'Label_rv1row
        '
        Me.Label_rv1row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv1row.AutoSize = True
        Me.Label_rv1row.Name = "Label_rv1row"
        Me.Label_rv1row.TabIndex = 1
        Me.Label_rv1row.Text = "Real value"
        '
        'Label_f1row
        '
        Me.Label_f1row.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f1row.AutoSize = True
        Me.Label_f1row.Name = "Label_f1row"
        Me.Label_f1row.TabIndex = 0
        Me.Label_f1row.Text = "Function"
        '
        'Label_rv3
        '
        Me.Label_rv3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv3.AutoSize = True
        Me.Label_rv3.Name = "Label_rv3"
        Me.Label_rv3.TabIndex = 41
        Me.Label_rv3.Text = "-"
        '
        'Label_rv2
        '
        Me.Label_rv2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv2.AutoSize = True
        Me.Label_rv2.Name = "Label_rv2"
        Me.Label_rv2.TabIndex = 31
        Me.Label_rv2.Text = "-"
        '
        'Label_rv1
        '
        Me.Label_rv1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv1.AutoSize = True
        Me.Label_rv1.Name = "Label_rv1"
        Me.Label_rv1.TabIndex = 21
        Me.Label_rv1.Text = "-"
        '
        'Label_f3
        '
        Me.Label_f3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f3.AutoSize = True
        Me.Label_f3.Name = "Label_f3"
        Me.Label_f3.TabIndex = 40
        Me.Label_f3.Text = "-"
        '
        'Label_rv0
        '
        Me.Label_rv0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv0.AutoSize = True
        Me.Label_rv0.Name = "Label_rv0"
        Me.Label_rv0.TabIndex = 11
        Me.Label_rv0.Text = "-"
        '
        'Label_f4
        '
        Me.Label_f4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f4.AutoSize = True
        Me.Label_f4.Name = "Label_f4"
        Me.Label_f4.TabIndex = 50
        Me.Label_f4.Text = "-"
        '
        'Label_f5
        '
        Me.Label_f5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f5.AutoSize = True
        Me.Label_f5.Name = "Label_f5"
        Me.Label_f5.TabIndex = 60
        Me.Label_f5.Text = "-"
        '
        'Label_f6
        '
        Me.Label_f6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f6.AutoSize = True
        Me.Label_f6.Name = "Label_f6"
        Me.Label_f6.TabIndex = 70
        Me.Label_f6.Text = "-"
        '
        'Label_f10
        '
        Me.Label_f10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f10.AutoSize = True
        Me.Label_f10.Name = "Label_f10"
        Me.Label_f10.TabIndex = 12
        Me.Label_f10.Text = "-"
        '
        'Label_rv10
        '
        Me.Label_rv10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rv10.AutoSize = True
        Me.Label_rv10.Name = "Label_rv10"
        Me.Label_rv10.TabIndex = 13
        Me.Label_rv10.Text = "-"
        '
        'Label_f11
        '
        Me.Label_f11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f11.AutoSize = True
        Me.Label_f11.Name = "Label_f11"
        Me.Label_f11.TabIndex = 22
        Me.Label_f11.Text = "-"
        '
        'Label_f7
        '
        Me.Label_f7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f7.AutoSize = True
        Me.Label_f7.Name = "Label_f7"
        Me.Label_f7.TabIndex = 80
        Me.Label_f7.Text = "-"
        '
        'Label_f8
        '
        Me.Label_f8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_f8.AutoSize = True
        Me.Label_f8.Name = "Label_f8"
        Me.Label_f8.TabIndex = 90
        Me.Label_f8.Text = "-"
        '
        'Button_refreshondemand
        '
        Me.Button_refreshondemand.AutoSize = True
        Me.Button_refreshondemand.Location = New System.Drawing.Point(791, 212)
        Me.Button_refreshondemand.Name = "Button_refreshondemand"
        Me.Button_refreshondemand.TabIndex = 3
        Me.Button_refreshondemand.Text = "Refresh once"
        Me.Button_refreshondemand.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f1row, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv1row, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f2row, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv2row, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f3row, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv3row, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f4row, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv4row, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f5row, 8, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv5row, 9, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f0, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv0, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f10, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv10, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f20, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv20, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f30, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv30, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f40, 8, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv40, 9, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f1, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv1, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f11, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv11, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f21, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv21, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f31, 6, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv31, 7, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f41, 8, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv41, 9, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f2, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv2, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f12, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv12, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f22, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv22, 5, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f32, 6, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv32, 7, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f42, 8, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv42, 9, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f3, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv3, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f13, 2, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv13, 3, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f23, 4, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv23, 5, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f33, 6, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv33, 7, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f43, 8, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv43, 9, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f4, 0, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv4, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f14, 2, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv14, 3, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f24, 4, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv24, 5, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f34, 6, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv34, 7, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f44, 8, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv44, 9, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f5, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv5, 1, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f15, 2, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv15, 3, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f25, 4, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv25, 5, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f35, 6, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv35, 7, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f45, 8, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv45, 9, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f6, 0, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv6, 1, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f16, 2, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv16, 3, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f26, 4, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv26, 5, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f36, 6, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv36, 7, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f46, 8, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv46, 9, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f7, 0, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv7, 1, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f17, 2, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv17, 3, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f27, 4, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv27, 5, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f37, 6, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv37, 7, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f47, 8, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv47, 9, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f8, 0, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv8, 1, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f18, 2, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv18, 3, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f28, 4, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv28, 5, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f38, 6, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv38, 7, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f48, 8, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv48, 9, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f9, 0, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv9, 1, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f19, 2, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv19, 3, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f29, 4, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv29, 5, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f39, 6, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv39, 7, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_f49, 8, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_rv49, 9, 10)
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel7.ColumnCount = 10
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 212)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 11
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(675, 209)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label_rpm
        '
        Me.Label_rpm.AutoSize = True
        Me.Label_rpm.Location = New System.Drawing.Point(187, 427)
        Me.Label_rpm.Name = "Label_rpm"
        Me.Label_rpm.TabIndex = 7
        Me.Label_rpm.Text = "RPM:"
        '
        'Label_maf
        '
        Me.Label_maf.AutoSize = True
        Me.Label_maf.Location = New System.Drawing.Point(238, 427)
        Me.Label_maf.Name = "Label_maf"
        Me.Label_maf.TabIndex = 9
        Me.Label_maf.Text = "MAF:"
        '
        'Label_inj2
        '
        Me.Label_inj2.AutoSize = True
        Me.Label_inj2.Location = New System.Drawing.Point(385, 427)
        Me.Label_inj2.Name = "Label_inj2"
        Me.Label_inj2.TabIndex = 13
        Me.Label_inj2.Text = "Injector 2:"
        '
        'Label_inj1
        '
        Me.Label_inj1.AutoSize = True
        Me.Label_inj1.Location = New System.Drawing.Point(289, 427)
        Me.Label_inj1.Name = "Label_inj1"
        Me.Label_inj1.TabIndex = 11
        Me.Label_inj1.Text = "Injector 1:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(481, 427)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Injector duty 1:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(594, 427)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Injector duty 2:"
        '
        'Label_inj2val
        '
        Me.Label_inj2val.AutoSize = True
        Me.Label_inj2val.Location = New System.Drawing.Point(465, 427)
        Me.Label_inj2val.Name = "Label_inj2val"
        Me.Label_inj2val.TabIndex = 14
        Me.Label_inj2val.Text = "-"
        '
        'Label_rpmval
        '
        Me.Label_rpmval.AutoSize = True
        Me.Label_rpmval.Location = New System.Drawing.Point(222, 427)
        Me.Label_rpmval.Name = "Label_rpmval"
        Me.Label_rpmval.TabIndex = 8
        Me.Label_rpmval.Text = "-"
        '
        'Label_mafval
        '
        Me.Label_mafval.AutoSize = True
        Me.Label_mafval.Location = New System.Drawing.Point(273, 427)
        Me.Label_mafval.Name = "Label_mafval"
        Me.Label_mafval.TabIndex = 10
        Me.Label_mafval.Text = "-"
        '
        'Label_inj1val
        '
        Me.Label_inj1val.AutoSize = True
        Me.Label_inj1val.Location = New System.Drawing.Point(369, 427)
        Me.Label_inj1val.Name = "Label_inj1val"
        Me.Label_inj1val.TabIndex = 12
        Me.Label_inj1val.Text = "-"
        '
        'ToolStripStatus_mil
        '
        Me.ToolStripStatus_mil.Name = "ToolStripStatus_mil"
        Me.ToolStripStatus_mil.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatus_mil.Text = "MIL off"
        '
        'Button_checkdtcs
        '
        Me.Button_checkdtcs.AutoSize = True
        Me.Button_checkdtcs.Location = New System.Drawing.Point(6, 262)
        Me.Button_checkdtcs.Name = "Button_checkdtcs"
        Me.Button_checkdtcs.TabIndex = 3
        Me.Button_checkdtcs.Text = "Read DTCs"
        Me.Button_checkdtcs.UseVisualStyleBackColor = True
        '
        'v_flagsBindingSource
        '
        Me.v_flagsBindingSource.DataMember = "v_flags"
        Me.v_flagsBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'ListBox_flags
        '
        Me.ListBox_flags.Location = New System.Drawing.Point(6, 19)
        Me.ListBox_flags.Name = "ListBox_flags"
        Me.ListBox_flags.Size = New System.Drawing.Size(170, 190)
        Me.ListBox_flags.TabIndex = 0
        '
        'Button_checkflags
        '
        Me.Button_checkflags.AutoSize = True
        Me.Button_checkflags.Location = New System.Drawing.Point(6, 215)
        Me.Button_checkflags.Name = "Button_checkflags"
        Me.Button_checkflags.TabIndex = 2
        Me.Button_checkflags.Text = "Read status bits"
        Me.Button_checkflags.UseVisualStyleBackColor = True
        '
        'ListBox_flagsval
        '
        Me.ListBox_flagsval.Location = New System.Drawing.Point(182, 19)
        Me.ListBox_flagsval.Name = "ListBox_flagsval"
        Me.ListBox_flagsval.Size = New System.Drawing.Size(170, 190)
        Me.ListBox_flagsval.TabIndex = 1
        '
        'TrackBar_speed
        '
        Me.TrackBar_speed.Location = New System.Drawing.Point(132, 360)
        Me.TrackBar_speed.Maximum = 200
        Me.TrackBar_speed.Name = "TrackBar_speed"
        Me.TrackBar_speed.Size = New System.Drawing.Size(200, 45)
        Me.TrackBar_speed.TabIndex = 4
        Me.TrackBar_speed.Value = 100
        '
        'Button_defaultspeed
        '
        Me.Button_defaultspeed.AutoSize = True
        Me.Button_defaultspeed.Location = New System.Drawing.Point(373, 360)
        Me.Button_defaultspeed.Name = "Button_defaultspeed"
        Me.Button_defaultspeed.TabIndex = 6
        Me.Button_defaultspeed.Text = "Default"
        Me.Button_defaultspeed.UseVisualStyleBackColor = True
        '
        'Label_wheelscalibration
        '
        Me.Label_wheelscalibration.AutoSize = True
        Me.Label_wheelscalibration.Location = New System.Drawing.Point(6, 360)
        Me.Label_wheelscalibration.Name = "Label_wheelscalibration"
        Me.Label_wheelscalibration.TabIndex = 3
        Me.Label_wheelscalibration.Text = "Wheel calibration:"
        '
        'Label_wheelval
        '
        Me.Label_wheelval.AutoSize = True
        Me.Label_wheelval.Location = New System.Drawing.Point(338, 360)
        Me.Label_wheelval.Name = "Label_wheelval"
        Me.Label_wheelval.TabIndex = 5
        Me.Label_wheelval.Text = "1.00"
        '
        'Chart_dyno
        '
        Me.Chart_dyno.Location = New System.Drawing.Point(6, 342)
        Me.Chart_dyno.Name = "Chart_dyno"
        Me.Chart_dyno.Size = New System.Drawing.Size(960, 280)
        Me.Chart_dyno.TabIndex = 3
        '
        'Button_readfromcsv
        '
        Me.Button_readfromcsv.AutoSize = True
        Me.Button_readfromcsv.Location = New System.Drawing.Point(518, 6)
        Me.Button_readfromcsv.Name = "Button_readfromcsv"
        Me.Button_readfromcsv.TabIndex = 2
        Me.Button_readfromcsv.Text = "Read from CSV"
        Me.Button_readfromcsv.UseVisualStyleBackColor = True
        '
        'Button_browsecsv
        '
        Me.Button_browsecsv.AutoSize = True
        Me.Button_browsecsv.Location = New System.Drawing.Point(373, 6)
        Me.Button_browsecsv.Name = "Button_browsecsv"
        Me.Button_browsecsv.TabIndex = 2
        Me.Button_browsecsv.Text = "Browse..."
        Me.Button_browsecsv.UseVisualStyleBackColor = True
        '
        'TextBox_browsecsv
        '
        Me.TextBox_browsecsv.Location = New System.Drawing.Point(67, 6)
        Me.TextBox_browsecsv.Name = "TextBox_browsecsv"
        Me.TextBox_browsecsv.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_browsecsv.TabIndex = 1
        '
        'Label_opencsv
        '
        Me.Label_opencsv.AutoSize = True
        Me.Label_opencsv.Location = New System.Drawing.Point(6, 6)
        Me.Label_opencsv.Name = "Label_opencsv"
        Me.Label_opencsv.TabIndex = 0
        Me.Label_opencsv.Text = "CSV log:"
        '
        'GroupBox_csvlabels
        '
        Me.GroupBox_csvlabels.Controls.Add(Me.TableLayoutPanel_csvlabels)
        Me.GroupBox_csvlabels.Location = New System.Drawing.Point(342, 35)
        Me.GroupBox_csvlabels.Name = "GroupBox_csvlabels"
        Me.GroupBox_csvlabels.Size = New System.Drawing.Size(300, 80)
        Me.GroupBox_csvlabels.TabIndex = 6
        Me.GroupBox_csvlabels.Text = "Functions"
        '
        'TableLayoutPanel_csvlabels
        '
        Me.TableLayoutPanel_csvlabels.Controls.Add(Me.Label_csvfunctions, 0, 0)
        Me.TableLayoutPanel_csvlabels.AutoSize = True
        Me.TableLayoutPanel_csvlabels.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_csvlabels.ColumnCount = 1
        Me.TableLayoutPanel_csvlabels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_csvlabels.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel_csvlabels.Name = "TableLayoutPanel_csvlabels"
        Me.TableLayoutPanel_csvlabels.RowCount = 1
        Me.TableLayoutPanel_csvlabels.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_csvlabels.Size = New System.Drawing.Size(35, 19)
        Me.TableLayoutPanel_csvlabels.TabIndex = 0
        '
        'Button_updatechart
        '
        Me.Button_updatechart.AutoSize = True
        Me.Button_updatechart.Location = New System.Drawing.Point(454, 6)
        Me.Button_updatechart.Name = "Button_updatechart"
        Me.Button_updatechart.TabIndex = 3
        Me.Button_updatechart.Text = "Update chart"
        Me.Button_updatechart.UseVisualStyleBackColor = True
        '
        'Label_csvfunctions
        '
        Me.Label_csvfunctions.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_csvfunctions.AutoSize = True
        Me.Label_csvfunctions.Name = "Label_csvfunctions"
        Me.Label_csvfunctions.TabIndex = 0
        Me.Label_csvfunctions.Text = "None"
        '
        'Chart_csvstatic
        '
        Me.Chart_csvstatic.Location = New System.Drawing.Point(6, 121)
        Me.Chart_csvstatic.Name = "Chart_csvstatic"
        Me.Chart_csvstatic.Size = New System.Drawing.Size(960, 400)
        Me.Chart_csvstatic.TabIndex = 7
        '
        'CheckBox_showvalues
        '
        Me.CheckBox_showvalues.AutoSize = True
        Me.CheckBox_showvalues.Location = New System.Drawing.Point(552, 6)
        Me.CheckBox_showvalues.Name = "CheckBox_showvalues"
        Me.CheckBox_showvalues.TabIndex = 4
        Me.CheckBox_showvalues.Text = "Show values"
        Me.CheckBox_showvalues.UseVisualStyleBackColor = True
        '
        'GroupBox_livelabels
        '
        Me.GroupBox_livelabels.Controls.Add(Me.TableLayoutPanel_livelabels)
        Me.GroupBox_livelabels.Location = New System.Drawing.Point(532, 6)
        Me.GroupBox_livelabels.Name = "GroupBox_livelabels"
        Me.GroupBox_livelabels.Size = New System.Drawing.Size(300, 80)
        Me.GroupBox_livelabels.TabIndex = 5
        Me.GroupBox_livelabels.Text = "Functions"
        '
        'TableLayoutPanel_livelabels
        '
        Me.TableLayoutPanel_livelabels.Controls.Add(Me.Label_livefunctions, 0, 0)
        Me.TableLayoutPanel_livelabels.AutoSize = True
        Me.TableLayoutPanel_livelabels.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_livelabels.ColumnCount = 1
        Me.TableLayoutPanel_livelabels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_livelabels.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel_livelabels.Name = "TableLayoutPanel_livelabels"
        Me.TableLayoutPanel_livelabels.RowCount = 1
        Me.TableLayoutPanel_livelabels.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_livelabels.Size = New System.Drawing.Size(35, 19)
        Me.TableLayoutPanel_livelabels.TabIndex = 0
        '
        'Label_livefunctions
        '
        Me.Label_livefunctions.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_livefunctions.AutoSize = True
        Me.Label_livefunctions.Name = "Label_livefunctions"
        Me.Label_livefunctions.TabIndex = 0
        Me.Label_livefunctions.Text = "None"
        '
        'Button_updatelivechart
        '
        Me.Button_updatelivechart.AutoSize = True
        Me.Button_updatelivechart.Location = New System.Drawing.Point(353, 6)
        Me.Button_updatelivechart.Name = "Button_updatelivechart"
        Me.Button_updatelivechart.TabIndex = 3
        Me.Button_updatelivechart.Text = "Update chart"
        Me.Button_updatelivechart.UseVisualStyleBackColor = True
        '
        'Chart_live
        '
        Me.Chart_live.Location = New System.Drawing.Point(6, 92)
        Me.Chart_live.Name = "Chart_live"
        Me.Chart_live.Size = New System.Drawing.Size(960, 450)
        Me.Chart_live.TabIndex = 6
        '
        'CheckBox_drawlivechart
        '
        Me.CheckBox_drawlivechart.AutoSize = True
        Me.CheckBox_drawlivechart.Location = New System.Drawing.Point(6, 6)
        Me.CheckBox_drawlivechart.Name = "CheckBox_drawlivechart"
        Me.CheckBox_drawlivechart.TabIndex = 0
        Me.CheckBox_drawlivechart.Text = "Draw live chart"
        Me.CheckBox_drawlivechart.UseVisualStyleBackColor = True
        '
        'CheckBox_showlivevalues
        '
        Me.CheckBox_showlivevalues.AutoSize = True
        Me.CheckBox_showlivevalues.Location = New System.Drawing.Point(141, 6)
        Me.CheckBox_showlivevalues.Name = "CheckBox_showlivevalues"
        Me.CheckBox_showlivevalues.TabIndex = 1
        Me.CheckBox_showlivevalues.Text = "Show values"
        Me.CheckBox_showlivevalues.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "func_id"
        Me.DataGridViewTextBoxColumn3.HeaderText = "func_id"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'func_desc
        '
        Me.func_desc.DataPropertyName = "func_desc"
        Me.func_desc.HeaderText = "func_desc"
        Me.func_desc.Name = "func_desc"
        '
        'func_number
        '
        Me.func_number.DataPropertyName = "func_number"
        Me.func_number.HeaderText = "func_number"
        Me.func_number.Name = "func_number"
        '
        'V_funcs_refBindingSource
        '
        Me.V_funcs_refBindingSource.DataMember = "v_funcs_ref"
        Me.V_funcs_refBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_funcs_refTableAdapter
        '
        Me.V_funcs_refTableAdapter.ClearBeforeFill = True
        '
        'V_funcs_logBindingSource
        '
        Me.V_funcs_logBindingSource.DataMember = "v_funcs_log"
        Me.V_funcs_logBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_funcs_logTableAdapter
        '
        Me.V_funcs_logTableAdapter.ClearBeforeFill = True
        '
        'V_funcs_allBindingSource
        '
        Me.V_funcs_allBindingSource.DataMember = "v_funcs_all"
        Me.V_funcs_allBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_funcs_allTableAdapter
        '
        Me.V_funcs_allTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_basicadvanced
        '
        Me.GroupBox_basicadvanced.Controls.Add(Me.RadioButton_basic)
        Me.GroupBox_basicadvanced.Controls.Add(Me.RadioButton_advanced)
        Me.GroupBox_basicadvanced.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_basicadvanced.Name = "GroupBox_basicadvanced"
        Me.GroupBox_basicadvanced.Size = New System.Drawing.Size(120, 70)
        Me.GroupBox_basicadvanced.TabIndex = 0
        Me.GroupBox_basicadvanced.Text = "Mode"
        '
        'RadioButton_basic
        '
        Me.RadioButton_basic.AutoSize = True
        Me.RadioButton_basic.Checked = True
        Me.RadioButton_basic.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton_basic.Name = "RadioButton_basic"
        Me.RadioButton_basic.TabIndex = 0
        Me.RadioButton_basic.TabStop = True
        Me.RadioButton_basic.Text = "Basic"
        Me.RadioButton_basic.UseVisualStyleBackColor = True
        '
        'RadioButton_advanced
        '
        Me.RadioButton_advanced.AutoSize = True
        Me.RadioButton_advanced.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton_advanced.Name = "RadioButton_advanced"
        Me.RadioButton_advanced.TabIndex = 1
        Me.RadioButton_advanced.Text = "Advanced"
        Me.RadioButton_advanced.UseVisualStyleBackColor = True
        '
        'GroupBox_dynoparameters
        '
        Me.GroupBox_dynoparameters.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox_dynoparameters.Location = New System.Drawing.Point(132, 6)
        Me.GroupBox_dynoparameters.Name = "GroupBox_dynoparameters"
        Me.GroupBox_dynoparameters.Size = New System.Drawing.Size(380, 330)
        Me.GroupBox_dynoparameters.TabIndex = 1
        Me.GroupBox_dynoparameters.Text = "Parameters"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Controls.Add(Me.Label_parametername, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_dynovalue, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_dynodefault, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_vehicleweight, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_vehicleweight, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defweight, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_tireradius, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_tireradius, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_deftire, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_gearratio, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_gearratio, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defgearbox, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_transferratio, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_transferratio, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_deftransfer, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_rpratio, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_rpratio, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defrp, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel_rollingresistance, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_rollingresistance, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defrollingres, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel_airresistance, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_airresistance, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defairres, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel_airdensity, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_airdensity, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defairdensity, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel_dragarea, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox_dragarea, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_defdragarea, 2, 9)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(299, 253)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label_dynovalue
        '
        Me.Label_dynovalue.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_dynovalue.AutoSize = True
        Me.Label_dynovalue.Name = "Label_dynovalue"
        Me.Label_dynovalue.TabIndex = 1
        Me.Label_dynovalue.Text = "Value"
        '
        'Label_vehicleweight
        '
        Me.Label_vehicleweight.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_vehicleweight.AutoSize = True
        Me.Label_vehicleweight.Name = "Label_vehicleweight"
        Me.Label_vehicleweight.TabIndex = 3
        Me.Label_vehicleweight.Text = "Vehicle weight (kg):"
        '
        'Label_parametername
        '
        Me.Label_parametername.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_parametername.AutoSize = True
        Me.Label_parametername.Name = "Label_parametername"
        Me.Label_parametername.TabIndex = 0
        Me.Label_parametername.Text = "Parameter"
        '
        'Label_tireradius
        '
        Me.Label_tireradius.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_tireradius.AutoSize = True
        Me.Label_tireradius.Name = "Label_tireradius"
        Me.Label_tireradius.TabIndex = 6
        Me.Label_tireradius.Text = "Tire radius (m):"
        '
        'Label_rpratio
        '
        Me.Label_rpratio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_rpratio.AutoSize = True
        Me.Label_rpratio.Name = "Label_rpratio"
        Me.Label_rpratio.TabIndex = 15
        Me.Label_rpratio.Text = "Final drive ratio:"
        '
        'Label_transferratio
        '
        Me.Label_transferratio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_transferratio.AutoSize = True
        Me.Label_transferratio.Name = "Label_transferratio"
        Me.Label_transferratio.TabIndex = 12
        Me.Label_transferratio.Text = "Transfer ratio:"
        '
        'Label_gearratio
        '
        Me.Label_gearratio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_gearratio.AutoSize = True
        Me.Label_gearratio.Name = "Label_gearratio"
        Me.Label_gearratio.TabIndex = 9
        Me.Label_gearratio.Text = "Gear ratio:"
        '
        'LinkLabel_airresistance
        '
        Me.LinkLabel_airresistance.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel_airresistance.AutoSize = True
        Me.LinkLabel_airresistance.Name = "LinkLabel_airresistance"
        Me.LinkLabel_airresistance.TabIndex = 21
        Me.LinkLabel_airresistance.Text = "Air resistance:"
        '
        'LinkLabel_airdensity
        '
        Me.LinkLabel_airdensity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel_airdensity.AutoSize = True
        Me.LinkLabel_airdensity.Name = "LinkLabel_airdensity"
        Me.LinkLabel_airdensity.TabIndex = 24
        Me.LinkLabel_airdensity.Text = "Air density (kg/m3):"
        '
        'LinkLabel_rollingresistance
        '
        Me.LinkLabel_rollingresistance.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel_rollingresistance.AutoSize = True
        Me.LinkLabel_rollingresistance.Name = "LinkLabel_rollingresistance"
        Me.LinkLabel_rollingresistance.TabIndex = 18
        Me.LinkLabel_rollingresistance.Text = "Rolling resistance:"
        '
        'LinkLabel_dragarea
        '
        Me.LinkLabel_dragarea.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel_dragarea.AutoSize = True
        Me.LinkLabel_dragarea.Name = "LinkLabel_dragarea"
        Me.LinkLabel_dragarea.TabIndex = 27
        Me.LinkLabel_dragarea.Text = "Drag area (m2):"
        '
        'TextBox_gearratio
        '
        Me.TextBox_gearratio.Name = "TextBox_gearratio"
        Me.TextBox_gearratio.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_gearratio.TabIndex = 10
        '
        'TextBox_transferratio
        '
        Me.TextBox_transferratio.Name = "TextBox_transferratio"
        Me.TextBox_transferratio.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_transferratio.TabIndex = 13
        '
        'TextBox_rpratio
        '
        Me.TextBox_rpratio.Name = "TextBox_rpratio"
        Me.TextBox_rpratio.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_rpratio.TabIndex = 16
        '
        'TextBox_tireradius
        '
        Me.TextBox_tireradius.Name = "TextBox_tireradius"
        Me.TextBox_tireradius.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_tireradius.TabIndex = 7
        '
        'TextBox_rollingresistance
        '
        Me.TextBox_rollingresistance.Name = "TextBox_rollingresistance"
        Me.TextBox_rollingresistance.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_rollingresistance.TabIndex = 19
        '
        'TextBox_airdensity
        '
        Me.TextBox_airdensity.Name = "TextBox_airdensity"
        Me.TextBox_airdensity.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_airdensity.TabIndex = 25
        '
        'TextBox_dragarea
        '
        Me.TextBox_dragarea.Name = "TextBox_dragarea"
        Me.TextBox_dragarea.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_dragarea.TabIndex = 28
        '
        'TextBox_airresistance
        '
        Me.TextBox_airresistance.Name = "TextBox_airresistance"
        Me.TextBox_airresistance.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_airresistance.TabIndex = 22
        '
        'TextBox_vehicleweight
        '
        Me.TextBox_vehicleweight.Name = "TextBox_vehicleweight"
        Me.TextBox_vehicleweight.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_vehicleweight.TabIndex = 4
        '
        'Label_dynodefault
        '
        Me.Label_dynodefault.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_dynodefault.AutoSize = True
        Me.Label_dynodefault.Name = "Label_dynodefault"
        Me.Label_dynodefault.TabIndex = 2
        Me.Label_dynodefault.Text = "Default"
        '
        'Label_defweight
        '
        Me.Label_defweight.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defweight.AutoSize = True
        Me.Label_defweight.Name = "Label_defweight"
        Me.Label_defweight.TabIndex = 5
        Me.Label_defweight.Text = "-"
        '
        'Label_defairres
        '
        Me.Label_defairres.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defairres.AutoSize = True
        Me.Label_defairres.Name = "Label_defairres"
        Me.Label_defairres.TabIndex = 23
        Me.Label_defairres.Text = "-"
        '
        'Label_defdragarea
        '
        Me.Label_defdragarea.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defdragarea.AutoSize = True
        Me.Label_defdragarea.Name = "Label_defdragarea"
        Me.Label_defdragarea.TabIndex = 29
        Me.Label_defdragarea.Text = "-"
        '
        'Label_defairdensity
        '
        Me.Label_defairdensity.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defairdensity.AutoSize = True
        Me.Label_defairdensity.Name = "Label_defairdensity"
        Me.Label_defairdensity.TabIndex = 26
        Me.Label_defairdensity.Text = "-"
        '
        'Label_defgearbox
        '
        Me.Label_defgearbox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defgearbox.AutoSize = True
        Me.Label_defgearbox.Name = "Label_defgearbox"
        Me.Label_defgearbox.TabIndex = 11
        Me.Label_defgearbox.Text = "-"
        '
        'Label_deftransfer
        '
        Me.Label_deftransfer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_deftransfer.AutoSize = True
        Me.Label_deftransfer.Name = "Label_deftransfer"
        Me.Label_deftransfer.TabIndex = 14
        Me.Label_deftransfer.Text = "-"
        '
        'Label_defrp
        '
        Me.Label_defrp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defrp.AutoSize = True
        Me.Label_defrp.Name = "Label_defrp"
        Me.Label_defrp.TabIndex = 17
        Me.Label_defrp.Text = "-"
        '
        'Label_deftire
        '
        Me.Label_deftire.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_deftire.AutoSize = True
        Me.Label_deftire.Name = "Label_deftire"
        Me.Label_deftire.TabIndex = 8
        Me.Label_deftire.Text = "-"
        '
        'Label_defrollingres
        '
        Me.Label_defrollingres.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_defrollingres.AutoSize = True
        Me.Label_defrollingres.Name = "Label_defrollingres"
        Me.Label_defrollingres.TabIndex = 20
        Me.Label_defrollingres.Text = "-"
        '
        'V_flagsBindingSource1
        '
        Me.V_flagsBindingSource1.DataMember = "v_flags"
        Me.V_flagsBindingSource1.DataSource = Me.Sdmon_databaseDataSet
        '
        'V_flagsTableAdapter
        '
        Me.V_flagsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_freequery
        '
        Me.GroupBox_freequery.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox_freequery.Controls.Add(Me.TextBox_freequery)
        Me.GroupBox_freequery.Controls.Add(Me.Button_freequery)
        Me.GroupBox_freequery.Controls.Add(Me.Button_clrfreequery)
        Me.GroupBox_freequery.Location = New System.Drawing.Point(6, 478)
        Me.GroupBox_freequery.Name = "GroupBox_freequery"
        Me.GroupBox_freequery.Size = New System.Drawing.Size(960, 110)
        Me.GroupBox_freequery.TabIndex = 5
        Me.GroupBox_freequery.Text = "Free query"
        '
        'Button_clrfreequery
        '
        Me.Button_clrfreequery.AutoSize = True
        Me.Button_clrfreequery.Location = New System.Drawing.Point(493, 70)
        Me.Button_clrfreequery.Name = "Button_clrfreequery"
        Me.Button_clrfreequery.TabIndex = 3
        Me.Button_clrfreequery.Text = "Clear"
        Me.Button_clrfreequery.UseVisualStyleBackColor = True
        '
        'Button_freequery
        '
        Me.Button_freequery.AutoSize = True
        Me.Button_freequery.Location = New System.Drawing.Point(412, 70)
        Me.Button_freequery.Name = "Button_freequery"
        Me.Button_freequery.TabIndex = 2
        Me.Button_freequery.Text = "Send"
        Me.Button_freequery.UseVisualStyleBackColor = True
        '
        'TextBox_freequery
        '
        Me.TextBox_freequery.Location = New System.Drawing.Point(6, 70)
        Me.TextBox_freequery.Name = "TextBox_freequery"
        Me.TextBox_freequery.Size = New System.Drawing.Size(400, 20)
        Me.TextBox_freequery.TabIndex = 1
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Controls.Add(Me.Label_freeheader, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_freelength, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free1, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free2, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free3, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free4, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free5, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free6, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free7, 8, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_free8, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label_freechksum, 10, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_freeheader, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_freelength, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free1, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free2, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free3, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free4, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free5, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free6, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free7, 8, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_free8, 9, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox_freechksum, 10, 1)
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel6.ColumnCount = 11
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(726, 45)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'Label_freechksum
        '
        Me.Label_freechksum.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_freechksum.AutoSize = True
        Me.Label_freechksum.Name = "Label_freechksum"
        Me.Label_freechksum.TabIndex = 10
        Me.Label_freechksum.Text = "Checksum"
        '
        'Label_free8
        '
        Me.Label_free8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free8.AutoSize = True
        Me.Label_free8.Name = "Label_free8"
        Me.Label_free8.TabIndex = 9
        Me.Label_free8.Text = "Byte 8"
        '
        'Label_free7
        '
        Me.Label_free7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free7.AutoSize = True
        Me.Label_free7.Name = "Label_free7"
        Me.Label_free7.TabIndex = 8
        Me.Label_free7.Text = "Byte 7"
        '
        'Label_free6
        '
        Me.Label_free6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free6.AutoSize = True
        Me.Label_free6.Name = "Label_free6"
        Me.Label_free6.TabIndex = 7
        Me.Label_free6.Text = "Byte 6"
        '
        'Label_free5
        '
        Me.Label_free5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free5.AutoSize = True
        Me.Label_free5.Name = "Label_free5"
        Me.Label_free5.TabIndex = 6
        Me.Label_free5.Text = "Byte 5"
        '
        'Label_free4
        '
        Me.Label_free4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free4.AutoSize = True
        Me.Label_free4.Name = "Label_free4"
        Me.Label_free4.TabIndex = 5
        Me.Label_free4.Text = "Byte 4"
        '
        'Label_free3
        '
        Me.Label_free3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free3.AutoSize = True
        Me.Label_free3.Name = "Label_free3"
        Me.Label_free3.TabIndex = 4
        Me.Label_free3.Text = "Byte 3"
        '
        'Label_free2
        '
        Me.Label_free2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free2.AutoSize = True
        Me.Label_free2.Name = "Label_free2"
        Me.Label_free2.TabIndex = 3
        Me.Label_free2.Text = "Byte 2"
        '
        'Label_free1
        '
        Me.Label_free1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_free1.AutoSize = True
        Me.Label_free1.Name = "Label_free1"
        Me.Label_free1.TabIndex = 2
        Me.Label_free1.Text = "Byte 1"
        '
        'Label_freelength
        '
        Me.Label_freelength.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_freelength.AutoSize = True
        Me.Label_freelength.Name = "Label_freelength"
        Me.Label_freelength.TabIndex = 1
        Me.Label_freelength.Text = "Length"
        '
        'TextBox_freeheader
        '
        Me.TextBox_freeheader.Name = "TextBox_freeheader"
        Me.TextBox_freeheader.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_freeheader.TabIndex = 11
        '
        'Label_freeheader
        '
        Me.Label_freeheader.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_freeheader.AutoSize = True
        Me.Label_freeheader.Name = "Label_freeheader"
        Me.Label_freeheader.TabIndex = 0
        Me.Label_freeheader.Text = "Header"
        '
        'TextBox_freelength
        '
        Me.TextBox_freelength.Name = "TextBox_freelength"
        Me.TextBox_freelength.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_freelength.TabIndex = 12
        '
        'TextBox_freechksum
        '
        Me.TextBox_freechksum.Name = "TextBox_freechksum"
        Me.TextBox_freechksum.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_freechksum.TabIndex = 21
        '
        'TextBox_free1
        '
        Me.TextBox_free1.Name = "TextBox_free1"
        Me.TextBox_free1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free1.TabIndex = 13
        '
        'TextBox_free8
        '
        Me.TextBox_free8.Name = "TextBox_free8"
        Me.TextBox_free8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free8.TabIndex = 20
        '
        'TextBox_free2
        '
        Me.TextBox_free2.Name = "TextBox_free2"
        Me.TextBox_free2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free2.TabIndex = 14
        '
        'TextBox_free7
        '
        Me.TextBox_free7.Name = "TextBox_free7"
        Me.TextBox_free7.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free7.TabIndex = 19
        '
        'TextBox_free3
        '
        Me.TextBox_free3.Name = "TextBox_free3"
        Me.TextBox_free3.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free3.TabIndex = 15
        '
        'TextBox_free6
        '
        Me.TextBox_free6.Name = "TextBox_free6"
        Me.TextBox_free6.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free6.TabIndex = 18
        '
        'TextBox_free4
        '
        Me.TextBox_free4.Name = "TextBox_free4"
        Me.TextBox_free4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free4.TabIndex = 16
        '
        'TextBox_free5
        '
        Me.TextBox_free5.Name = "TextBox_free5"
        Me.TextBox_free5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_free5.TabIndex = 17
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        '
        'TableLayoutPanel_smallgauges
        '
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_afr, 0, 0)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_water, 1, 0)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_air, 2, 0)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_volt, 3, 0)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_map, 0, 1)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_tps, 1, 1)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_egr, 2, 1)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_iac, 3, 1)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_VE, 0, 2)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_vaf, 1, 2)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_maf, 2, 2)
        Me.TableLayoutPanel_smallgauges.Controls.Add(Me.NeedleGauge_targetidle, 3, 2)
        Me.TableLayoutPanel_smallgauges.AutoSize = True
        Me.TableLayoutPanel_smallgauges.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_smallgauges.ColumnCount = 4
        Me.TableLayoutPanel_smallgauges.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_smallgauges.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_smallgauges.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_smallgauges.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_smallgauges.Location = New System.Drawing.Point(418, 6)
        Me.TableLayoutPanel_smallgauges.Name = "TableLayoutPanel_smallgauges"
        Me.TableLayoutPanel_smallgauges.RowCount = 3
        Me.TableLayoutPanel_smallgauges.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_smallgauges.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_smallgauges.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_smallgauges.Size = New System.Drawing.Size(464, 348)
        Me.TableLayoutPanel_smallgauges.TabIndex = 2
        '
        'CheckBox_autostartlog
        '
        Me.CheckBox_autostartlog.AutoSize = True
        Me.CheckBox_autostartlog.Name = "CheckBox_autostartlog"
        Me.CheckBox_autostartlog.TabIndex = 8
        Me.CheckBox_autostartlog.Text = "Start logging at start"
        Me.CheckBox_autostartlog.UseVisualStyleBackColor = True
        '
        'CheckBox_autostartref
        '
        Me.CheckBox_autostartref.AutoSize = True
        Me.CheckBox_autostartref.Name = "CheckBox_autostartref"
        Me.CheckBox_autostartref.TabIndex = 9
        Me.CheckBox_autostartref.Text = "Start refresh at start"
        Me.CheckBox_autostartref.UseVisualStyleBackColor = True
        '
        'ParametersBindingSource
        '
        Me.ParametersBindingSource.DataMember = "parameters"
        Me.ParametersBindingSource.DataSource = Me.Sdmon_databaseDataSet
        '
        'ParametersTableAdapter
        '
        Me.ParametersTableAdapter.ClearBeforeFill = True
        '
        'Label_failedautostart
        '
        Me.Label_failedautostart.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_failedautostart.AutoSize = True
        Me.Label_failedautostart.Name = "Label_failedautostart"
        Me.Label_failedautostart.TabIndex = 10
        Me.Label_failedautostart.Text = ""
        '
        'GroupBox_hardware
        '
        Me.GroupBox_hardware.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox_hardware.Location = New System.Drawing.Point(262, 6)
        Me.GroupBox_hardware.Name = "GroupBox_hardware"
        Me.GroupBox_hardware.Size = New System.Drawing.Size(330, 60)
        Me.GroupBox_hardware.TabIndex = 1
        Me.GroupBox_hardware.Text = "Hardware"
        '
        'Button_closeprogram
        '
        Me.Button_closeprogram.AutoSize = True
        Me.Button_closeprogram.Location = New System.Drawing.Point(224, 19)
        Me.Button_closeprogram.Name = "Button_closeprogram"
        Me.Button_closeprogram.TabIndex = 2
        Me.Button_closeprogram.Text = "Close program"
        Me.Button_closeprogram.UseVisualStyleBackColor = True
        '
        'Button_about
        '
        Me.Button_about.AutoSize = True
        Me.Button_about.Location = New System.Drawing.Point(143, 19)
        Me.Button_about.Name = "Button_about"
        Me.Button_about.TabIndex = 1
        Me.Button_about.Text = "About"
        Me.Button_about.UseVisualStyleBackColor = True
        '
        'GroupBox_configuration
        '
        Me.GroupBox_configuration.Controls.Add(Me.Button_saveconfig)
        Me.GroupBox_configuration.Controls.Add(Me.Button_about)
        Me.GroupBox_configuration.Controls.Add(Me.Button_closeprogram)
        Me.GroupBox_configuration.Location = New System.Drawing.Point(412, 302)
        Me.GroupBox_configuration.Name = "GroupBox_configuration"
        Me.GroupBox_configuration.Size = New System.Drawing.Size(330, 60)
        Me.GroupBox_configuration.TabIndex = 4
        Me.GroupBox_configuration.Text = "Configuration"
        '
        'GroupBox_charttype
        '
        Me.GroupBox_charttype.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox_charttype.Location = New System.Drawing.Point(6, 35)
        Me.GroupBox_charttype.Name = "GroupBox_charttype"
        Me.GroupBox_charttype.Size = New System.Drawing.Size(330, 80)
        Me.GroupBox_charttype.TabIndex = 5
        Me.GroupBox_charttype.Text = "Chart type"
        '
        'RadioButton_cline
        '
        Me.RadioButton_cline.AutoSize = True
        Me.RadioButton_cline.Checked = True
        Me.RadioButton_cline.Name = "RadioButton_cline"
        Me.RadioButton_cline.TabIndex = 0
        Me.RadioButton_cline.TabStop = True
        Me.RadioButton_cline.Text = "Line"
        Me.RadioButton_cline.UseVisualStyleBackColor = True
        '
        'RadioButton_cpoint
        '
        Me.RadioButton_cpoint.AutoSize = True
        Me.RadioButton_cpoint.Name = "RadioButton_cpoint"
        Me.RadioButton_cpoint.TabIndex = 1
        Me.RadioButton_cpoint.Text = "Point"
        Me.RadioButton_cpoint.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_cline, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_cpoint, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_ccolumn, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_cspline, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_carea, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton_cstepline, 2, 1)
        Me.TableLayoutPanel8.AutoSize = True
        Me.TableLayoutPanel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(243, 46)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'RadioButton_ccolumn
        '
        Me.RadioButton_ccolumn.AutoSize = True
        Me.RadioButton_ccolumn.Name = "RadioButton_ccolumn"
        Me.RadioButton_ccolumn.TabIndex = 2
        Me.RadioButton_ccolumn.Text = "Column"
        Me.RadioButton_ccolumn.UseVisualStyleBackColor = True
        '
        'RadioButton_cspline
        '
        Me.RadioButton_cspline.AutoSize = True
        Me.RadioButton_cspline.Name = "RadioButton_cspline"
        Me.RadioButton_cspline.TabIndex = 3
        Me.RadioButton_cspline.Text = "Spline"
        Me.RadioButton_cspline.UseVisualStyleBackColor = True
        '
        'RadioButton_carea
        '
        Me.RadioButton_carea.AutoSize = True
        Me.RadioButton_carea.Name = "RadioButton_carea"
        Me.RadioButton_carea.TabIndex = 4
        Me.RadioButton_carea.Text = "Area"
        Me.RadioButton_carea.UseVisualStyleBackColor = True
        '
        'RadioButton_cstepline
        '
        Me.RadioButton_cstepline.AutoSize = True
        Me.RadioButton_cstepline.Name = "RadioButton_cstepline"
        Me.RadioButton_cstepline.TabIndex = 5
        Me.RadioButton_cstepline.Text = "Step line"
        Me.RadioButton_cstepline.UseVisualStyleBackColor = True
        '
        'Form_sdmon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.Tab_categories)
        Me.Controls.Add(Me.StatusStrip)
        Me.Name = "Form_sdmon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SDmon"
        CType(Me.ParametersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_flagsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_funcs_allBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_funcs_logBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_funcs_refBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_flagsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Flag_mapsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Flag_mapsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlagsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlagsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_dtcsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_runtimeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_runtimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_factorsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_factorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ecu_dtcsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtcsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtcsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ecu_dtcsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_mapsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Func_mapsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_ecus1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sdmon_databaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.GroupBox_charttype.ResumeLayout(False)
        Me.GroupBox_charttype.PerformLayout()
        Me.GroupBox_configuration.ResumeLayout(False)
        Me.GroupBox_configuration.PerformLayout()
        Me.GroupBox_hardware.ResumeLayout(False)
        Me.GroupBox_hardware.PerformLayout()
        Me.TableLayoutPanel_smallgauges.ResumeLayout(False)
        Me.TableLayoutPanel_smallgauges.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox_freequery.ResumeLayout(False)
        Me.GroupBox_freequery.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox_dynoparameters.ResumeLayout(False)
        Me.GroupBox_dynoparameters.PerformLayout()
        Me.GroupBox_basicadvanced.ResumeLayout(False)
        Me.GroupBox_basicadvanced.PerformLayout()
        Me.TableLayoutPanel_livelabels.ResumeLayout(False)
        Me.TableLayoutPanel_livelabels.PerformLayout()
        Me.GroupBox_livelabels.ResumeLayout(False)
        Me.GroupBox_livelabels.PerformLayout()
        Me.TableLayoutPanel_csvlabels.ResumeLayout(False)
        Me.TableLayoutPanel_csvlabels.PerformLayout()
        Me.GroupBox_csvlabels.ResumeLayout(False)
        Me.GroupBox_csvlabels.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.GroupBox_logsettings.ResumeLayout(False)
        Me.GroupBox_logsettings.PerformLayout()
        Me.GroupBox_flagmaptable.ResumeLayout(False)
        Me.GroupBox_flagmaptable.PerformLayout()
        Me.GroupBoxflagstable.ResumeLayout(False)
        Me.GroupBoxflagstable.PerformLayout()
        Me.GroupBox_funcruntime.ResumeLayout(False)
        Me.GroupBox_funcruntime.PerformLayout()
        Me.TableLayoutPanel_livedata.ResumeLayout(False)
        Me.TableLayoutPanel_livedata.PerformLayout()
        Me.GroupBox_rawvalues.ResumeLayout(False)
        Me.GroupBox_rawvalues.PerformLayout()
        Me.GroupBox_statusbits.ResumeLayout(False)
        Me.GroupBox_statusbits.PerformLayout()
        Me.GroupBox_currentdtcs.ResumeLayout(False)
        Me.GroupBox_currentdtcs.PerformLayout()
        Me.GroupBox_storeddtcs.ResumeLayout(False)
        Me.GroupBox_storeddtcs.PerformLayout()
        Me.GroupBox_funcfactors.ResumeLayout(False)
        Me.GroupBox_funcfactors.PerformLayout()
        Me.GroupBox_dtctable.ResumeLayout(False)
        Me.GroupBox_dtctable.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox_ecu_dtcstable.ResumeLayout(False)
        Me.GroupBox_ecu_dtcstable.PerformLayout()
        Me.GroupBox_funcmaps.ResumeLayout(False)
        Me.GroupBox_funcmaps.PerformLayout()
        Me.GroupBox_functable.ResumeLayout(False)
        Me.GroupBox_functable.PerformLayout()
        Me.GroupBox_ecutable.ResumeLayout(False)
        Me.GroupBox_ecutable.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.GroupBox_ecupick.ResumeLayout(False)
        Me.GroupBox_ecupick.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox_comsettings.ResumeLayout(False)
        Me.GroupBox_comsettings.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Tab_help.ResumeLayout(False)
        Me.Tab_help.PerformLayout()
        Me.Tab_dyno.ResumeLayout(False)
        Me.Tab_dyno.PerformLayout()
        Me.Tab_livechart.ResumeLayout(False)
        Me.Tab_livechart.PerformLayout()
        Me.Tab_charts.ResumeLayout(False)
        Me.Tab_charts.PerformLayout()
        Me.Tab_tables.ResumeLayout(False)
        Me.Tab_tables.PerformLayout()
        Me.Tab_livedata.ResumeLayout(False)
        Me.Tab_livedata.PerformLayout()
        Me.Tab_dtcs.ResumeLayout(False)
        Me.Tab_dtcs.PerformLayout()
        Me.Tab_gauges.ResumeLayout(False)
        Me.Tab_gauges.PerformLayout()
        Me.Tab_settings.ResumeLayout(False)
        Me.Tab_settings.PerformLayout()
        Me.Tab_categories.ResumeLayout(False)
        Me.Tab_categories.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Tab_categories As System.Windows.Forms.TabControl
    Friend WithEvents Tab_settings As System.Windows.Forms.TabPage
    Friend WithEvents Tab_gauges As System.Windows.Forms.TabPage
    Friend WithEvents Tab_dtcs As System.Windows.Forms.TabPage
    Friend WithEvents Tab_livedata As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBox_comports As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_speed As System.Windows.Forms.ComboBox
    Friend WithEvents Tab_tables As System.Windows.Forms.TabPage
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox_bits As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_parity As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_stopbits As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_flowcontrol As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_comsettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label_comport As System.Windows.Forms.Label
    Friend WithEvents Label_speed As System.Windows.Forms.Label
    Friend WithEvents Label_flowcontrol As System.Windows.Forms.Label
    Friend WithEvents Label_bits As System.Windows.Forms.Label
    Friend WithEvents Label_parity As System.Windows.Forms.Label
    Friend WithEvents Label_stopbits As System.Windows.Forms.Label
    Friend WithEvents Button_closeport As System.Windows.Forms.Button
    Friend WithEvents Button_loaddefaults As System.Windows.Forms.Button
    Friend WithEvents Button_openport As System.Windows.Forms.Button
    Friend WithEvents Button_detectecu As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_refreshrate As System.Windows.Forms.Label
    Friend WithEvents ComboBox_refreshrate As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_ecuids As System.Windows.Forms.ComboBox
    Friend WithEvents Label_ecuidmanual As System.Windows.Forms.Label
    Friend WithEvents Sdmon_databaseDataSet As SDmon.sdmon_databaseDataSet
    Friend WithEvents GroupBox_ecupick As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_manualset As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_autodetect As System.Windows.Forms.RadioButton
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatus_comstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_errors As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_ecu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents COMPort As System.IO.Ports.SerialPort
    Friend WithEvents FunctionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EcusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EcusTableAdapter As SDmon.sdmon_databaseDataSetTableAdapters.ecusTableAdapter
    Friend WithEvents V_ecus1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ecus1TableAdapter As SDmon.sdmon_databaseDataSetTableAdapters.v_ecus1TableAdapter
    Friend WithEvents EcusDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TableAdapterManager As SDmon.sdmon_databaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FuncsTableAdapter As SDmon.sdmon_databaseDataSetTableAdapters.funcsTableAdapter
    Friend WithEvents FuncsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FuncsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Func_mapsTableAdapter As SDmon.sdmon_databaseDataSetTableAdapters.func_mapsTableAdapter
    Friend WithEvents Func_mapsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Func_mapsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox_ecutable As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_functable As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_funcmaps As System.Windows.Forms.GroupBox
    Friend WithEvents Button_commitfunc_maps As System.Windows.Forms.Button
    Friend WithEvents Button_refreshfunc_maps As System.Windows.Forms.Button
    Friend WithEvents GroupBox_ecu_dtcstable As System.Windows.Forms.GroupBox
    Friend WithEvents Ecu_dtcsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ecu_dtcsTableAdapter As SDmon.sdmon_databaseDataSetTableAdapters.ecu_dtcsTableAdapter
    Friend WithEvents Button_commitecu_dtcs As System.Windows.Forms.Button
    Friend WithEvents Button_refreshecu_dtcs As System.Windows.Forms.Button
    Friend WithEvents TextBox_debug As System.Windows.Forms.TextBox
    Friend WithEvents NeedleGauge_speed As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents NeedleGauge_rpm As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents Button_detecthardware As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_detecthardware As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatus_interface As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NeedleGauge_afr As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents LinearGauge_stft As Prinelix.LinearGauge.LinearGauge
    Friend WithEvents LinearGauge_ltft As Prinelix.LinearGauge.LinearGauge
    Friend WithEvents NeedleGauge_water As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents NeedleGauge_air As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents LinearGauge_ignition As Prinelix.LinearGauge.LinearGauge
    Friend WithEvents LinearGauge_pulse As Prinelix.LinearGauge.LinearGauge
    Friend WithEvents NeedleGauge_volt As Prinelix.NeedleGauge.NeedleGauge
    Friend WithEvents NeedleGauge_map As Prinelix.NeedleGauge.NeedleGauge

End Class
