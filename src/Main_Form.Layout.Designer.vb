Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.NORLALIX_TabControl = New System.Windows.Forms.TabControl
        Me.About_Page = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.LabelCompanyName = New System.Windows.Forms.Label
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.Connect_COM_TabPage = New System.Windows.Forms.TabPage
        Me.Connect_GroupBox = New System.Windows.Forms.GroupBox
        Me.Com_Port_GroupBox = New System.Windows.Forms.GroupBox
        Me.Get_Ports_Button = New System.Windows.Forms.Button
        Me.Available_Ports_ListBox = New System.Windows.Forms.ListBox
        Me.selected_index_TextBox = New System.Windows.Forms.TextBox
        Me.Test_Button = New System.Windows.Forms.Button
        Me.selected_value_TextBox = New System.Windows.Forms.TextBox
        Me.Close_Port_Button = New System.Windows.Forms.Button
        Me.item_count_TextBox = New System.Windows.Forms.TextBox
        Me.Test_TextBox = New System.Windows.Forms.TextBox
        Me.Manual_Mode_TabPage = New System.Windows.Forms.TabPage
        Me.Input_GroupBox = New System.Windows.Forms.GroupBox
        Me.DI_GroupBox = New System.Windows.Forms.GroupBox
        Me.DI_Read_Value_TextBox = New System.Windows.Forms.TextBox
        Me.Read_DI_Label = New System.Windows.Forms.Label
        Me.DI4_Label = New System.Windows.Forms.Label
        Me.DI3_Label = New System.Windows.Forms.Label
        Me.DI2_Label = New System.Windows.Forms.Label
        Me.DI1_Label = New System.Windows.Forms.Label
        Me.DI3_Button = New System.Windows.Forms.Button
        Me.DI4_Button = New System.Windows.Forms.Button
        Me.DI1_Button = New System.Windows.Forms.Button
        Me.DI2_Button = New System.Windows.Forms.Button
        Me.Analog_Inputs_GroupBox = New System.Windows.Forms.GroupBox
        Me.A6HEX_TextBox = New System.Windows.Forms.TextBox
        Me.A5HEX_TextBox = New System.Windows.Forms.TextBox
        Me.A4HEX_TextBox = New System.Windows.Forms.TextBox
        Me.A3HEX_TextBox = New System.Windows.Forms.TextBox
        Me.A2HEX_TextBox = New System.Windows.Forms.TextBox
        Me.A1HEX_TextBox = New System.Windows.Forms.TextBox
        Me.AIN6_Button = New System.Windows.Forms.Button
        Me.AIN5_Button = New System.Windows.Forms.Button
        Me.AIN4_Button = New System.Windows.Forms.Button
        Me.AIN3_Button = New System.Windows.Forms.Button
        Me.AIN2_Button = New System.Windows.Forms.Button
        Me.AIN1_Button = New System.Windows.Forms.Button
        Me.Read_All_Label = New System.Windows.Forms.Label
        Me.Read_A6_Label = New System.Windows.Forms.Label
        Me.Read_A5_Label = New System.Windows.Forms.Label
        Me.Read_A4_Label = New System.Windows.Forms.Label
        Me.Read_A3_Label = New System.Windows.Forms.Label
        Me.Read_A2_Label = New System.Windows.Forms.Label
        Me.Read_A1_Label = New System.Windows.Forms.Label
        Me.Output_GroupBox = New System.Windows.Forms.GroupBox
        Me.which_port_TextBox = New System.Windows.Forms.TextBox
        Me.Digital_Output_GroupBox = New System.Windows.Forms.GroupBox
        Me.DO_Set_Value_TextBox = New System.Windows.Forms.TextBox
        Me.DO4_CheckBox = New System.Windows.Forms.CheckBox
        Me.Set_DO_Label = New System.Windows.Forms.Label
        Me.DO3_CheckBox = New System.Windows.Forms.CheckBox
        Me.DO2_CheckBox = New System.Windows.Forms.CheckBox
        Me.DO1_CheckBox = New System.Windows.Forms.CheckBox
        Me.Analog_Op_GroupBox = New System.Windows.Forms.GroupBox
        Me.AN3_Button = New System.Windows.Forms.Button
        Me.AN2_Button = New System.Windows.Forms.Button
        Me.AN1_Button = New System.Windows.Forms.Button
        Me.Set_All_Label = New System.Windows.Forms.Label
        Me.Set_AO3_Label = New System.Windows.Forms.Label
        Me.Set_AO2_Label = New System.Windows.Forms.Label
        Me.Set_AO1_Label = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.AOUT3_TextBox = New System.Windows.Forms.TextBox
        Me.AOUT2_TextBox = New System.Windows.Forms.TextBox
        Me.AOUT1_TextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Auto_Mode_TabPage = New System.Windows.Forms.TabPage
        Me.Test_DataDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Test_DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NORLALIXDataSet = New NORLALIX.NORLALIXDataSet
        Me.Auto_ModeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AutoAdd = New System.Windows.Forms.ToolStripButton
        Me.AutoTotal = New System.Windows.Forms.ToolStripLabel
        Me.AutoFirst = New System.Windows.Forms.ToolStripButton
        Me.AutoPrevious = New System.Windows.Forms.ToolStripButton
        Me.AutoSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AutoCurrentPos = New System.Windows.Forms.ToolStripTextBox
        Me.AutoSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AutoNext = New System.Windows.Forms.ToolStripButton
        Me.AutoLast = New System.Windows.Forms.ToolStripButton
        Me.AutoSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.AutoSave = New System.Windows.Forms.ToolStripButton
        Me.Excel_MsgBox1 = New System.Windows.Forms.Button
        Me.Export_Button = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.End_TextBox = New System.Windows.Forms.TextBox
        Me.Start_TextBox = New System.Windows.Forms.TextBox
        Me.Start_ID_Label = New System.Windows.Forms.Label
        Me.Cycles_Label = New System.Windows.Forms.Label
        Me.End_ID_Label = New System.Windows.Forms.Label
        Me.Cycles_TextBox = New System.Windows.Forms.TextBox
        Me.Delay_mS_Label = New System.Windows.Forms.Label
        Me.DelayTextbox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AO2_CheckBox = New System.Windows.Forms.CheckBox
        Me.AO1_CheckBox = New System.Windows.Forms.CheckBox
        Me.AO3_CheckBox = New System.Windows.Forms.CheckBox
        Me.DO_CheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Ai6_CheckBox = New System.Windows.Forms.CheckBox
        Me.Ai1_CheckBox = New System.Windows.Forms.CheckBox
        Me.Ai2_CheckBox = New System.Windows.Forms.CheckBox
        Me.Ai3_CheckBox = New System.Windows.Forms.CheckBox
        Me.Ai4_CheckBox = New System.Windows.Forms.CheckBox
        Me.Ai5_CheckBox = New System.Windows.Forms.CheckBox
        Me.Di_CheckBox = New System.Windows.Forms.CheckBox
        Me.Run_Auto_Button = New System.Windows.Forms.Button
        Me.Burst_Mode_TabPage = New System.Windows.Forms.TabPage
        Me.Test_DataDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Excel_MsgBox2 = New System.Windows.Forms.Button
        Me.Export_Burst_Button = New System.Windows.Forms.Button
        Me.Read_Button = New System.Windows.Forms.Button
        Me.Run_Burst_Button = New System.Windows.Forms.Button
        Me.Load_Button = New System.Windows.Forms.Button
        Me.Burst_GroupBox = New System.Windows.Forms.GroupBox
        Me.Run_Time_Label = New System.Windows.Forms.Label
        Me.Freq_Label = New System.Windows.Forms.Label
        Me.Time_Button = New System.Windows.Forms.Button
        Me.Freq_Button = New System.Windows.Forms.Button
        Me.delay_Label = New System.Windows.Forms.Label
        Me.Delay_Button = New System.Windows.Forms.Button
        Me.Repeat_TextBox = New System.Windows.Forms.TextBox
        Me.Burst_Cycles_TextBox = New System.Windows.Forms.TextBox
        Me.Delay_TextBox = New System.Windows.Forms.TextBox
        Me.End_ID_TextBox = New System.Windows.Forms.TextBox
        Me.Start_ID_TextBox = New System.Windows.Forms.TextBox
        Me.Repeat_Cycles_Label = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.add_delay_Label = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Burst_ModeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Burst_Save = New System.Windows.Forms.ToolStripButton
        Me.Capture_Mode_TabPage = New System.Windows.Forms.TabPage
        Me.Test_DataDataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Excel_MsgBox3 = New System.Windows.Forms.Button
        Me.Export_Capture_Button = New System.Windows.Forms.Button
        Me.Read_Capture_Data_Button = New System.Windows.Forms.Button
        Me.Run_Capture_Button = New System.Windows.Forms.Button
        Me.Trigger_Level_GroupBox = New System.Windows.Forms.GroupBox
        Me.Edge_Label = New System.Windows.Forms.Label
        Me.HL_RadioButton = New System.Windows.Forms.RadioButton
        Me.Trigger_Value_Label = New System.Windows.Forms.Label
        Me.Trigger_Level_TextBox = New System.Windows.Forms.TextBox
        Me.LH_RadioButton = New System.Windows.Forms.RadioButton
        Me.Sliding_Mode_GroupBox = New System.Windows.Forms.GroupBox
        Me.Sliding_Mode_ComboBox = New System.Windows.Forms.ComboBox
        Me.Continuous_Mode_GroupBox = New System.Windows.Forms.GroupBox
        Me.Continuous_Mode_ComboBox = New System.Windows.Forms.ComboBox
        Me.Mode_GroupBox = New System.Windows.Forms.GroupBox
        Me.Sliding_RadioButton = New System.Windows.Forms.RadioButton
        Me.Continuous_RadioButton = New System.Windows.Forms.RadioButton
        Me.Free_RadioButton = New System.Windows.Forms.RadioButton
        Me.Capture_ModeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.Capture_Save = New System.Windows.Forms.ToolStripButton
        Me.Plot_TabPage = New System.Windows.Forms.TabPage
        Me.Test_DataDataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlotSettings_GroupBox = New System.Windows.Forms.GroupBox
        Me.Title_GroupBox = New System.Windows.Forms.GroupBox
        Me.Title_TextBox = New System.Windows.Forms.TextBox
        Me.Plot_Range_GroupBox = New System.Windows.Forms.GroupBox
        Me.Plot_StartID_TextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Plot_EndID_TextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Instruction_Label = New System.Windows.Forms.Label
        Me.Y2Axis_GroupBox = New System.Windows.Forms.GroupBox
        Me.Y2Label_TextBox = New System.Windows.Forms.TextBox
        Me.Data3_ComboBox = New System.Windows.Forms.ComboBox
        Me.XAxis_GroupBox = New System.Windows.Forms.GroupBox
        Me.Data1_ComboBox = New System.Windows.Forms.ComboBox
        Me.XLabel_TextBox = New System.Windows.Forms.TextBox
        Me.Y1Axis_GroupBox = New System.Windows.Forms.GroupBox
        Me.Data2_ComboBox = New System.Windows.Forms.ComboBox
        Me.Y1Label_TextBox = New System.Windows.Forms.TextBox
        Me.Symbols_CheckBox = New System.Windows.Forms.CheckBox
        Me.OverPlot_CheckBox = New System.Windows.Forms.CheckBox
        Me.Plot_Button = New System.Windows.Forms.Button
        Me.Aj_ZG1 = New ZedGraph.ZedGraphControl
        Me.Plot_ModeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.PlotMode_Save = New System.Windows.Forms.ToolStripButton
        Me.Calib_TabPage = New System.Windows.Forms.TabPage
        Me.Calib_GroupBox = New System.Windows.Forms.GroupBox
        Me.Calibrate_Button = New System.Windows.Forms.Button
        Me.CalibTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Calib_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuaveTorDataSet = New NORLALIX.QuaveTorDataSet
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveCalibData = New System.Windows.Forms.ToolStripButton
        Me.Calib_TableDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Test_DataTableAdapter = New NORLALIX.NORLALIXDataSetTableAdapters.Test_DataTableAdapter
        Me.Calib_TableTableAdapter = New NORLALIX.QuaveTorDataSetTableAdapters.Calib_TableTableAdapter
        Me.NORLALIX_TabControl.SuspendLayout()
        Me.About_Page.SuspendLayout()
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Connect_COM_TabPage.SuspendLayout()
        Me.Connect_GroupBox.SuspendLayout()
        Me.Com_Port_GroupBox.SuspendLayout()
        Me.Manual_Mode_TabPage.SuspendLayout()
        Me.Input_GroupBox.SuspendLayout()
        Me.DI_GroupBox.SuspendLayout()
        Me.Analog_Inputs_GroupBox.SuspendLayout()
        Me.Output_GroupBox.SuspendLayout()
        Me.Digital_Output_GroupBox.SuspendLayout()
        Me.Analog_Op_GroupBox.SuspendLayout()
        Me.Auto_Mode_TabPage.SuspendLayout()
        CType(Me.Test_DataDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Test_DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NORLALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Auto_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Auto_ModeBindingNavigator.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Burst_Mode_TabPage.SuspendLayout()
        CType(Me.Test_DataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Burst_GroupBox.SuspendLayout()
        CType(Me.Burst_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Burst_ModeBindingNavigator.SuspendLayout()
        Me.Capture_Mode_TabPage.SuspendLayout()
        CType(Me.Test_DataDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Trigger_Level_GroupBox.SuspendLayout()
        Me.Sliding_Mode_GroupBox.SuspendLayout()
        Me.Continuous_Mode_GroupBox.SuspendLayout()
        Me.Mode_GroupBox.SuspendLayout()
        CType(Me.Capture_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Capture_ModeBindingNavigator.SuspendLayout()
        Me.Plot_TabPage.SuspendLayout()
        CType(Me.Test_DataDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlotSettings_GroupBox.SuspendLayout()
        Me.Title_GroupBox.SuspendLayout()
        Me.Plot_Range_GroupBox.SuspendLayout()
        Me.Y2Axis_GroupBox.SuspendLayout()
        Me.XAxis_GroupBox.SuspendLayout()
        Me.Y1Axis_GroupBox.SuspendLayout()
        CType(Me.Plot_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Plot_ModeBindingNavigator.SuspendLayout()
        Me.Calib_TabPage.SuspendLayout()
        Me.Calib_GroupBox.SuspendLayout()
        CType(Me.CalibTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalibTableBindingNavigator.SuspendLayout()
        CType(Me.Calib_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuaveTorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calib_TableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'NORLALIX_TabControl
        Me.NORLALIX_TabControl.Controls.Add(Me.About_Page)
        Me.NORLALIX_TabControl.Controls.Add(Me.Connect_COM_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Manual_Mode_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Auto_Mode_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Burst_Mode_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Capture_Mode_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Plot_TabPage)
        Me.NORLALIX_TabControl.Controls.Add(Me.Calib_TabPage)
        Me.NORLALIX_TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NORLALIX_TabControl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NORLALIX_TabControl.Location = New System.Drawing.Point(0, 0)
        Me.NORLALIX_TabControl.Name = "NORLALIX_TabControl"
        Me.NORLALIX_TabControl.SelectedIndex = 0
        Me.NORLALIX_TabControl.Size = New System.Drawing.Size(984, 697)
        Me.NORLALIX_TabControl.TabIndex = 0
        'About_Page
        Me.About_Page.BackColor = System.Drawing.Color.Gainsboro
        Me.About_Page.Controls.Add(Me.TableLayoutPanel)
        Me.About_Page.Location = New System.Drawing.Point(4, 28)
        Me.About_Page.Name = "About_Page"
        Me.About_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.About_Page.Size = New System.Drawing.Size(976, 665)
        Me.About_Page.TabIndex = 6
        Me.About_Page.Text = " About "
        'TableLayoutPanel
        Me.TableLayoutPanel.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.LabelProductName, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.LabelVersion, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.LabelCopyright, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.LabelCompanyName, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.TextBoxDescription, 1, 4)
        Me.TableLayoutPanel.Location = New System.Drawing.Point(182, 127)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 6
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(573, 412)
        Me.TableLayoutPanel.TabIndex = 1
        'LogoPictureBox
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TableLayoutPanel.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(183, 406)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        'LabelProductName
        Me.LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProductName.Location = New System.Drawing.Point(195, 0)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(375, 17)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "Kestrel - Universal Analog Hardware Test Bench"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'LabelVersion
        Me.LabelVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelVersion.Location = New System.Drawing.Point(195, 41)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelVersion.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(375, 17)
        Me.LabelVersion.TabIndex = 0
        Me.LabelVersion.Text = "Version : 1.0"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'LabelCopyright
        Me.LabelCopyright.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCopyright.Location = New System.Drawing.Point(195, 82)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyright.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(375, 17)
        Me.LabelCopyright.TabIndex = 0
        Me.LabelCopyright.Text = "Copyright : Sam Kestrel"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'LabelCompanyName
        Me.LabelCompanyName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCompanyName.Location = New System.Drawing.Point(195, 123)
        Me.LabelCompanyName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCompanyName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(375, 17)
        Me.LabelCompanyName.TabIndex = 0
        Me.LabelCompanyName.Text = "Website : www.kestrel.example"
        Me.LabelCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBoxDescription
        Me.TextBoxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDescription.Location = New System.Drawing.Point(195, 167)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(375, 200)
        Me.TextBoxDescription.TabIndex = 0
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = resources.GetString("TextBoxDescription.Text")
        'Connect_COM_TabPage
        Me.Connect_COM_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Connect_COM_TabPage.Controls.Add(Me.Connect_GroupBox)
        Me.Connect_COM_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Connect_COM_TabPage.Name = "Connect_COM_TabPage"
        Me.Connect_COM_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Connect_COM_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Connect_COM_TabPage.TabIndex = 0
        Me.Connect_COM_TabPage.Text = "Connect  COM Port"
        Me.Connect_COM_TabPage.UseVisualStyleBackColor = True
        'Connect_GroupBox
        Me.Connect_GroupBox.BackColor = System.Drawing.Color.LightGray
        Me.Connect_GroupBox.Controls.Add(Me.Com_Port_GroupBox)
        Me.Connect_GroupBox.Controls.Add(Me.selected_index_TextBox)
        Me.Connect_GroupBox.Controls.Add(Me.Test_Button)
        Me.Connect_GroupBox.Controls.Add(Me.selected_value_TextBox)
        Me.Connect_GroupBox.Controls.Add(Me.Close_Port_Button)
        Me.Connect_GroupBox.Controls.Add(Me.item_count_TextBox)
        Me.Connect_GroupBox.Controls.Add(Me.Test_TextBox)
        Me.Connect_GroupBox.Location = New System.Drawing.Point(18, 68)
        Me.Connect_GroupBox.Name = "Connect_GroupBox"
        Me.Connect_GroupBox.Size = New System.Drawing.Size(699, 317)
        Me.Connect_GroupBox.TabIndex = 27
        Me.Connect_GroupBox.TabStop = False
        Me.Connect_GroupBox.Text = "Connect To COM Port"
        'Com_Port_GroupBox
        Me.Com_Port_GroupBox.Controls.Add(Me.Get_Ports_Button)
        Me.Com_Port_GroupBox.Controls.Add(Me.Available_Ports_ListBox)
        Me.Com_Port_GroupBox.Location = New System.Drawing.Point(31, 46)
        Me.Com_Port_GroupBox.Name = "Com_Port_GroupBox"
        Me.Com_Port_GroupBox.Size = New System.Drawing.Size(218, 131)
        Me.Com_Port_GroupBox.TabIndex = 20
        Me.Com_Port_GroupBox.TabStop = False
        Me.Com_Port_GroupBox.Text = "COM Port Select"
        'Get_Ports_Button
        Me.Get_Ports_Button.Location = New System.Drawing.Point(6, 25)
        Me.Get_Ports_Button.Name = "Get_Ports_Button"
        Me.Get_Ports_Button.Size = New System.Drawing.Size(125, 28)
        Me.Get_Ports_Button.TabIndex = 3
        Me.Get_Ports_Button.Text = "Click to Open"
        Me.Get_Ports_Button.UseVisualStyleBackColor = True
        'Available_Ports_ListBox
        Me.Available_Ports_ListBox.FormattingEnabled = True
        Me.Available_Ports_ListBox.ItemHeight = 19
        Me.Available_Ports_ListBox.Location = New System.Drawing.Point(6, 64)
        Me.Available_Ports_ListBox.Name = "Available_Ports_ListBox"
        Me.Available_Ports_ListBox.Size = New System.Drawing.Size(164, 61)
        Me.Available_Ports_ListBox.TabIndex = 2
        'selected_index_TextBox
        Me.selected_index_TextBox.Location = New System.Drawing.Point(496, 147)
        Me.selected_index_TextBox.Name = "selected_index_TextBox"
        Me.selected_index_TextBox.Size = New System.Drawing.Size(100, 26)
        Me.selected_index_TextBox.TabIndex = 23
        Me.selected_index_TextBox.Text = "selected_index"
        'Test_Button
        Me.Test_Button.Location = New System.Drawing.Point(31, 183)
        Me.Test_Button.Name = "Test_Button"
        Me.Test_Button.Size = New System.Drawing.Size(75, 26)
        Me.Test_Button.TabIndex = 26
        Me.Test_Button.Text = "Test ATE"
        Me.Test_Button.UseVisualStyleBackColor = True
        'selected_value_TextBox
        Me.selected_value_TextBox.Location = New System.Drawing.Point(496, 108)
        Me.selected_value_TextBox.Name = "selected_value_TextBox"
        Me.selected_value_TextBox.Size = New System.Drawing.Size(100, 26)
        Me.selected_value_TextBox.TabIndex = 22
        Me.selected_value_TextBox.Text = "selected_value"
        'Close_Port_Button
        Me.Close_Port_Button.Location = New System.Drawing.Point(31, 219)
        Me.Close_Port_Button.Name = "Close_Port_Button"
        Me.Close_Port_Button.Size = New System.Drawing.Size(170, 33)
        Me.Close_Port_Button.TabIndex = 24
        Me.Close_Port_Button.Text = "Close Port"
        Me.Close_Port_Button.UseVisualStyleBackColor = True
        'item_count_TextBox
        Me.item_count_TextBox.Location = New System.Drawing.Point(496, 73)
        Me.item_count_TextBox.Name = "item_count_TextBox"
        Me.item_count_TextBox.Size = New System.Drawing.Size(100, 26)
        Me.item_count_TextBox.TabIndex = 21
        Me.item_count_TextBox.Text = "item_count"
        'Test_TextBox
        Me.Test_TextBox.Location = New System.Drawing.Point(112, 183)
        Me.Test_TextBox.Name = "Test_TextBox"
        Me.Test_TextBox.Size = New System.Drawing.Size(173, 26)
        Me.Test_TextBox.TabIndex = 25
        Me.Test_TextBox.Text = "Ready Message From ATE HW"
        'Manual_Mode_TabPage
        Me.Manual_Mode_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Manual_Mode_TabPage.Controls.Add(Me.Input_GroupBox)
        Me.Manual_Mode_TabPage.Controls.Add(Me.Output_GroupBox)
        Me.Manual_Mode_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Manual_Mode_TabPage.Name = "Manual_Mode_TabPage"
        Me.Manual_Mode_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Manual_Mode_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Manual_Mode_TabPage.TabIndex = 1
        Me.Manual_Mode_TabPage.Text = "  Manual Mode"
        Me.Manual_Mode_TabPage.UseVisualStyleBackColor = True
        'Input_GroupBox
        Me.Input_GroupBox.Controls.Add(Me.DI_GroupBox)
        Me.Input_GroupBox.Controls.Add(Me.Analog_Inputs_GroupBox)
        Me.Input_GroupBox.Location = New System.Drawing.Point(443, 28)
        Me.Input_GroupBox.Name = "Input_GroupBox"
        Me.Input_GroupBox.Size = New System.Drawing.Size(454, 413)
        Me.Input_GroupBox.TabIndex = 3
        Me.Input_GroupBox.TabStop = False
        Me.Input_GroupBox.Text = "Read Inputs"
        'DI_GroupBox
        Me.DI_GroupBox.Controls.Add(Me.DI_Read_Value_TextBox)
        Me.DI_GroupBox.Controls.Add(Me.Read_DI_Label)
        Me.DI_GroupBox.Controls.Add(Me.DI4_Label)
        Me.DI_GroupBox.Controls.Add(Me.DI3_Label)
        Me.DI_GroupBox.Controls.Add(Me.DI2_Label)
        Me.DI_GroupBox.Controls.Add(Me.DI1_Label)
        Me.DI_GroupBox.Controls.Add(Me.DI3_Button)
        Me.DI_GroupBox.Controls.Add(Me.DI4_Button)
        Me.DI_GroupBox.Controls.Add(Me.DI1_Button)
        Me.DI_GroupBox.Controls.Add(Me.DI2_Button)
        Me.DI_GroupBox.Location = New System.Drawing.Point(12, 256)
        Me.DI_GroupBox.Name = "DI_GroupBox"
        Me.DI_GroupBox.Size = New System.Drawing.Size(424, 134)
        Me.DI_GroupBox.TabIndex = 5
        Me.DI_GroupBox.TabStop = False
        Me.DI_GroupBox.Text = "Digital Inputs"
        'DI_Read_Value_TextBox
        Me.DI_Read_Value_TextBox.Location = New System.Drawing.Point(175, 81)
        Me.DI_Read_Value_TextBox.Name = "DI_Read_Value_TextBox"
        Me.DI_Read_Value_TextBox.Size = New System.Drawing.Size(29, 26)
        Me.DI_Read_Value_TextBox.TabIndex = 9
        Me.DI_Read_Value_TextBox.Text = "DI"
        'Read_DI_Label
        Me.Read_DI_Label.AutoSize = True
        Me.Read_DI_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_DI_Label.Location = New System.Drawing.Point(19, 84)
        Me.Read_DI_Label.Name = "Read_DI_Label"
        Me.Read_DI_Label.Size = New System.Drawing.Size(134, 21)
        Me.Read_DI_Label.TabIndex = 10
        Me.Read_DI_Label.Text = "Read Digital Inputs"
        'DI4_Label
        Me.DI4_Label.AutoSize = True
        Me.DI4_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DI4_Label.Location = New System.Drawing.Point(315, 103)
        Me.DI4_Label.Name = "DI4_Label"
        Me.DI4_Label.Size = New System.Drawing.Size(90, 21)
        Me.DI4_Label.TabIndex = 8
        Me.DI4_Label.Text = "Digital IN 4"
        'DI3_Label
        Me.DI3_Label.AutoSize = True
        Me.DI3_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DI3_Label.Location = New System.Drawing.Point(315, 79)
        Me.DI3_Label.Name = "DI3_Label"
        Me.DI3_Label.Size = New System.Drawing.Size(90, 21)
        Me.DI3_Label.TabIndex = 7
        Me.DI3_Label.Text = "Digital IN 3"
        'DI2_Label
        Me.DI2_Label.AutoSize = True
        Me.DI2_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DI2_Label.Location = New System.Drawing.Point(315, 55)
        Me.DI2_Label.Name = "DI2_Label"
        Me.DI2_Label.Size = New System.Drawing.Size(90, 21)
        Me.DI2_Label.TabIndex = 6
        Me.DI2_Label.Text = "Digital IN 2"
        'DI1_Label
        Me.DI1_Label.AutoSize = True
        Me.DI1_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DI1_Label.Location = New System.Drawing.Point(315, 31)
        Me.DI1_Label.Name = "DI1_Label"
        Me.DI1_Label.Size = New System.Drawing.Size(90, 21)
        Me.DI1_Label.TabIndex = 5
        Me.DI1_Label.Text = "Digital IN 1"
        'DI3_Button
        Me.DI3_Button.Location = New System.Drawing.Point(232, 77)
        Me.DI3_Button.Name = "DI3_Button"
        Me.DI3_Button.Size = New System.Drawing.Size(61, 23)
        Me.DI3_Button.TabIndex = 3
        Me.DI3_Button.Text = "DI 3"
        Me.DI3_Button.UseVisualStyleBackColor = True
        'DI4_Button
        Me.DI4_Button.Location = New System.Drawing.Point(232, 101)
        Me.DI4_Button.Name = "DI4_Button"
        Me.DI4_Button.Size = New System.Drawing.Size(61, 23)
        Me.DI4_Button.TabIndex = 4
        Me.DI4_Button.Text = "DI 4"
        Me.DI4_Button.UseVisualStyleBackColor = True
        'DI1_Button
        Me.DI1_Button.Location = New System.Drawing.Point(232, 29)
        Me.DI1_Button.Name = "DI1_Button"
        Me.DI1_Button.Size = New System.Drawing.Size(61, 23)
        Me.DI1_Button.TabIndex = 1
        Me.DI1_Button.Text = "DI 1"
        Me.DI1_Button.UseVisualStyleBackColor = True
        'DI2_Button
        Me.DI2_Button.Location = New System.Drawing.Point(232, 53)
        Me.DI2_Button.Name = "DI2_Button"
        Me.DI2_Button.Size = New System.Drawing.Size(61, 23)
        Me.DI2_Button.TabIndex = 2
        Me.DI2_Button.Text = "DI 2"
        Me.DI2_Button.UseVisualStyleBackColor = True
        'Analog_Inputs_GroupBox
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A6HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A5HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A4HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A3HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A2HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.A1HEX_TextBox)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN6_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN5_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN4_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN3_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN2_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.AIN1_Button)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_All_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A6_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A5_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A4_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A3_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A2_Label)
        Me.Analog_Inputs_GroupBox.Controls.Add(Me.Read_A1_Label)
        Me.Analog_Inputs_GroupBox.Location = New System.Drawing.Point(12, 37)
        Me.Analog_Inputs_GroupBox.Name = "Analog_Inputs_GroupBox"
        Me.Analog_Inputs_GroupBox.Size = New System.Drawing.Size(424, 213)
        Me.Analog_Inputs_GroupBox.TabIndex = 0
        Me.Analog_Inputs_GroupBox.TabStop = False
        Me.Analog_Inputs_GroupBox.Text = "Analog Inputs"
        'A6HEX_TextBox
        Me.A6HEX_TextBox.Location = New System.Drawing.Point(360, 171)
        Me.A6HEX_TextBox.Name = "A6HEX_TextBox"
        Me.A6HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A6HEX_TextBox.TabIndex = 18
        Me.A6HEX_TextBox.Text = "AI6HEX"
        'A5HEX_TextBox
        Me.A5HEX_TextBox.Location = New System.Drawing.Point(290, 171)
        Me.A5HEX_TextBox.Name = "A5HEX_TextBox"
        Me.A5HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A5HEX_TextBox.TabIndex = 17
        Me.A5HEX_TextBox.Text = "AI5HEX"
        'A4HEX_TextBox
        Me.A4HEX_TextBox.Location = New System.Drawing.Point(220, 171)
        Me.A4HEX_TextBox.Name = "A4HEX_TextBox"
        Me.A4HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A4HEX_TextBox.TabIndex = 16
        Me.A4HEX_TextBox.Text = "AI4HEX"
        'A3HEX_TextBox
        Me.A3HEX_TextBox.Location = New System.Drawing.Point(150, 171)
        Me.A3HEX_TextBox.Name = "A3HEX_TextBox"
        Me.A3HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A3HEX_TextBox.TabIndex = 15
        Me.A3HEX_TextBox.Text = "AI3HEX"
        'A2HEX_TextBox
        Me.A2HEX_TextBox.Location = New System.Drawing.Point(80, 171)
        Me.A2HEX_TextBox.Name = "A2HEX_TextBox"
        Me.A2HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A2HEX_TextBox.TabIndex = 14
        Me.A2HEX_TextBox.Text = "AI2HEX"
        'A1HEX_TextBox
        Me.A1HEX_TextBox.Location = New System.Drawing.Point(10, 171)
        Me.A1HEX_TextBox.Name = "A1HEX_TextBox"
        Me.A1HEX_TextBox.Size = New System.Drawing.Size(45, 26)
        Me.A1HEX_TextBox.TabIndex = 13
        Me.A1HEX_TextBox.Text = "AI1HEX"
        'AIN6_Button
        Me.AIN6_Button.Location = New System.Drawing.Point(304, 102)
        Me.AIN6_Button.Name = "AIN6_Button"
        Me.AIN6_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN6_Button.TabIndex = 12
        Me.AIN6_Button.Text = "AIN6_Value"
        Me.AIN6_Button.UseVisualStyleBackColor = True
        'AIN5_Button
        Me.AIN5_Button.Location = New System.Drawing.Point(304, 79)
        Me.AIN5_Button.Name = "AIN5_Button"
        Me.AIN5_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN5_Button.TabIndex = 11
        Me.AIN5_Button.Text = "AIN5_Value"
        Me.AIN5_Button.UseVisualStyleBackColor = True
        'AIN4_Button
        Me.AIN4_Button.Location = New System.Drawing.Point(304, 54)
        Me.AIN4_Button.Name = "AIN4_Button"
        Me.AIN4_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN4_Button.TabIndex = 10
        Me.AIN4_Button.Text = "AIN4_Value"
        Me.AIN4_Button.UseVisualStyleBackColor = True
        'AIN3_Button
        Me.AIN3_Button.Location = New System.Drawing.Point(117, 102)
        Me.AIN3_Button.Name = "AIN3_Button"
        Me.AIN3_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN3_Button.TabIndex = 9
        Me.AIN3_Button.Text = "AIN3_Value"
        Me.AIN3_Button.UseVisualStyleBackColor = True
        'AIN2_Button
        Me.AIN2_Button.Location = New System.Drawing.Point(117, 79)
        Me.AIN2_Button.Name = "AIN2_Button"
        Me.AIN2_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN2_Button.TabIndex = 8
        Me.AIN2_Button.Text = "AIN2_Value"
        Me.AIN2_Button.UseVisualStyleBackColor = True
        'AIN1_Button
        Me.AIN1_Button.Location = New System.Drawing.Point(117, 54)
        Me.AIN1_Button.Name = "AIN1_Button"
        Me.AIN1_Button.Size = New System.Drawing.Size(75, 23)
        Me.AIN1_Button.TabIndex = 7
        Me.AIN1_Button.Text = "AIN1_Value"
        Me.AIN1_Button.UseVisualStyleBackColor = True
        'Read_All_Label
        Me.Read_All_Label.AutoSize = True
        Me.Read_All_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_All_Label.Location = New System.Drawing.Point(133, 137)
        Me.Read_All_Label.Name = "Read_All_Label"
        Me.Read_All_Label.Size = New System.Drawing.Size(71, 21)
        Me.Read_All_Label.TabIndex = 6
        Me.Read_All_Label.Text = "Read ALL"
        'Read_A6_Label
        Me.Read_A6_Label.AutoSize = True
        Me.Read_A6_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A6_Label.Location = New System.Drawing.Point(210, 104)
        Me.Read_A6_Label.Name = "Read_A6_Label"
        Me.Read_A6_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A6_Label.TabIndex = 5
        Me.Read_A6_Label.Text = "Read AIN6"
        'Read_A5_Label
        Me.Read_A5_Label.AutoSize = True
        Me.Read_A5_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A5_Label.Location = New System.Drawing.Point(210, 81)
        Me.Read_A5_Label.Name = "Read_A5_Label"
        Me.Read_A5_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A5_Label.TabIndex = 4
        Me.Read_A5_Label.Text = "Read AIN5"
        'Read_A4_Label
        Me.Read_A4_Label.AutoSize = True
        Me.Read_A4_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A4_Label.Location = New System.Drawing.Point(210, 56)
        Me.Read_A4_Label.Name = "Read_A4_Label"
        Me.Read_A4_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A4_Label.TabIndex = 3
        Me.Read_A4_Label.Text = "Read AIN4"
        'Read_A3_Label
        Me.Read_A3_Label.AutoSize = True
        Me.Read_A3_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A3_Label.Location = New System.Drawing.Point(19, 104)
        Me.Read_A3_Label.Name = "Read_A3_Label"
        Me.Read_A3_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A3_Label.TabIndex = 2
        Me.Read_A3_Label.Text = "Read AIN3"
        'Read_A2_Label
        Me.Read_A2_Label.AutoSize = True
        Me.Read_A2_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A2_Label.Location = New System.Drawing.Point(20, 81)
        Me.Read_A2_Label.Name = "Read_A2_Label"
        Me.Read_A2_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A2_Label.TabIndex = 1
        Me.Read_A2_Label.Text = "Read AIN2"
        'Read_A1_Label
        Me.Read_A1_Label.AutoSize = True
        Me.Read_A1_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Read_A1_Label.Location = New System.Drawing.Point(19, 56)
        Me.Read_A1_Label.Name = "Read_A1_Label"
        Me.Read_A1_Label.Size = New System.Drawing.Size(83, 21)
        Me.Read_A1_Label.TabIndex = 0
        Me.Read_A1_Label.Text = "Read AIN1"
        'Output_GroupBox
        Me.Output_GroupBox.Controls.Add(Me.which_port_TextBox)
        Me.Output_GroupBox.Controls.Add(Me.Digital_Output_GroupBox)
        Me.Output_GroupBox.Controls.Add(Me.Analog_Op_GroupBox)
        Me.Output_GroupBox.Location = New System.Drawing.Point(12, 28)
        Me.Output_GroupBox.Name = "Output_GroupBox"
        Me.Output_GroupBox.Size = New System.Drawing.Size(402, 413)
        Me.Output_GroupBox.TabIndex = 2
        Me.Output_GroupBox.TabStop = False
        Me.Output_GroupBox.Text = "Set Outputs"
        'which_port_TextBox
        Me.which_port_TextBox.Location = New System.Drawing.Point(265, 15)
        Me.which_port_TextBox.Name = "which_port_TextBox"
        Me.which_port_TextBox.Size = New System.Drawing.Size(100, 26)
        Me.which_port_TextBox.TabIndex = 11
        Me.which_port_TextBox.Text = "Which Port"
        'Digital_Output_GroupBox
        Me.Digital_Output_GroupBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Digital_Output_GroupBox.Controls.Add(Me.DO_Set_Value_TextBox)
        Me.Digital_Output_GroupBox.Controls.Add(Me.DO4_CheckBox)
        Me.Digital_Output_GroupBox.Controls.Add(Me.Set_DO_Label)
        Me.Digital_Output_GroupBox.Controls.Add(Me.DO3_CheckBox)
        Me.Digital_Output_GroupBox.Controls.Add(Me.DO2_CheckBox)
        Me.Digital_Output_GroupBox.Controls.Add(Me.DO1_CheckBox)
        Me.Digital_Output_GroupBox.Location = New System.Drawing.Point(7, 256)
        Me.Digital_Output_GroupBox.Name = "Digital_Output_GroupBox"
        Me.Digital_Output_GroupBox.Size = New System.Drawing.Size(371, 135)
        Me.Digital_Output_GroupBox.TabIndex = 1
        Me.Digital_Output_GroupBox.TabStop = False
        Me.Digital_Output_GroupBox.Text = "Digital Outputs"
        'DO_Set_Value_TextBox
        Me.DO_Set_Value_TextBox.Location = New System.Drawing.Point(306, 81)
        Me.DO_Set_Value_TextBox.Name = "DO_Set_Value_TextBox"
        Me.DO_Set_Value_TextBox.Size = New System.Drawing.Size(29, 26)
        Me.DO_Set_Value_TextBox.TabIndex = 14
        Me.DO_Set_Value_TextBox.Text = "DO"
        'DO4_CheckBox
        Me.DO4_CheckBox.AutoSize = True
        Me.DO4_CheckBox.Location = New System.Drawing.Point(14, 103)
        Me.DO4_CheckBox.Name = "DO4_CheckBox"
        Me.DO4_CheckBox.Size = New System.Drawing.Size(112, 23)
        Me.DO4_CheckBox.TabIndex = 7
        Me.DO4_CheckBox.Text = "Digital Out 4"
        Me.DO4_CheckBox.UseVisualStyleBackColor = True
        'Set_DO_Label
        Me.Set_DO_Label.AutoSize = True
        Me.Set_DO_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_DO_Label.Location = New System.Drawing.Point(140, 84)
        Me.Set_DO_Label.Name = "Set_DO_Label"
        Me.Set_DO_Label.Size = New System.Drawing.Size(135, 21)
        Me.Set_DO_Label.TabIndex = 12
        Me.Set_DO_Label.Text = "Set Digital Outputs"
        'DO3_CheckBox
        Me.DO3_CheckBox.AutoSize = True
        Me.DO3_CheckBox.Location = New System.Drawing.Point(14, 79)
        Me.DO3_CheckBox.Name = "DO3_CheckBox"
        Me.DO3_CheckBox.Size = New System.Drawing.Size(112, 23)
        Me.DO3_CheckBox.TabIndex = 6
        Me.DO3_CheckBox.Text = "Digital Out 3"
        Me.DO3_CheckBox.UseVisualStyleBackColor = True
        'DO2_CheckBox
        Me.DO2_CheckBox.AutoSize = True
        Me.DO2_CheckBox.Location = New System.Drawing.Point(14, 55)
        Me.DO2_CheckBox.Name = "DO2_CheckBox"
        Me.DO2_CheckBox.Size = New System.Drawing.Size(112, 23)
        Me.DO2_CheckBox.TabIndex = 5
        Me.DO2_CheckBox.Text = "Digital Out 2"
        Me.DO2_CheckBox.UseVisualStyleBackColor = True
        'DO1_CheckBox
        Me.DO1_CheckBox.AutoSize = True
        Me.DO1_CheckBox.Location = New System.Drawing.Point(14, 31)
        Me.DO1_CheckBox.Name = "DO1_CheckBox"
        Me.DO1_CheckBox.Size = New System.Drawing.Size(112, 23)
        Me.DO1_CheckBox.TabIndex = 4
        Me.DO1_CheckBox.Text = "Digital Out 1"
        Me.DO1_CheckBox.UseVisualStyleBackColor = True
        'Analog_Op_GroupBox
        Me.Analog_Op_GroupBox.Controls.Add(Me.AN3_Button)
        Me.Analog_Op_GroupBox.Controls.Add(Me.AN2_Button)
        Me.Analog_Op_GroupBox.Controls.Add(Me.AN1_Button)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Set_All_Label)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Set_AO3_Label)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Set_AO2_Label)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Set_AO1_Label)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Label8)
        Me.Analog_Op_GroupBox.Controls.Add(Me.AOUT3_TextBox)
        Me.Analog_Op_GroupBox.Controls.Add(Me.AOUT2_TextBox)
        Me.Analog_Op_GroupBox.Controls.Add(Me.AOUT1_TextBox)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Label3)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Label2)
        Me.Analog_Op_GroupBox.Controls.Add(Me.Label1)
        Me.Analog_Op_GroupBox.Location = New System.Drawing.Point(7, 37)
        Me.Analog_Op_GroupBox.Name = "Analog_Op_GroupBox"
        Me.Analog_Op_GroupBox.Size = New System.Drawing.Size(371, 213)
        Me.Analog_Op_GroupBox.TabIndex = 0
        Me.Analog_Op_GroupBox.TabStop = False
        Me.Analog_Op_GroupBox.Text = "Analog Outputs"
        'AN3_Button
        Me.AN3_Button.Location = New System.Drawing.Point(258, 105)
        Me.AN3_Button.Name = "AN3_Button"
        Me.AN3_Button.Size = New System.Drawing.Size(94, 23)
        Me.AN3_Button.TabIndex = 13
        Me.AN3_Button.Text = "VO3 Value"
        Me.AN3_Button.UseVisualStyleBackColor = True
        'AN2_Button
        Me.AN2_Button.Location = New System.Drawing.Point(258, 79)
        Me.AN2_Button.Name = "AN2_Button"
        Me.AN2_Button.Size = New System.Drawing.Size(94, 23)
        Me.AN2_Button.TabIndex = 12
        Me.AN2_Button.Text = "VO2 Value"
        Me.AN2_Button.UseVisualStyleBackColor = True
        'AN1_Button
        Me.AN1_Button.Location = New System.Drawing.Point(258, 54)
        Me.AN1_Button.Name = "AN1_Button"
        Me.AN1_Button.Size = New System.Drawing.Size(94, 23)
        Me.AN1_Button.TabIndex = 11
        Me.AN1_Button.Text = "VO1_Value"
        Me.AN1_Button.UseVisualStyleBackColor = True
        'Set_All_Label
        Me.Set_All_Label.AutoSize = True
        Me.Set_All_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_All_Label.Location = New System.Drawing.Point(73, 137)
        Me.Set_All_Label.Name = "Set_All_Label"
        Me.Set_All_Label.Size = New System.Drawing.Size(87, 21)
        Me.Set_All_Label.TabIndex = 10
        Me.Set_All_Label.Text = "  Set ALL  "
        'Set_AO3_Label
        Me.Set_AO3_Label.AutoSize = True
        Me.Set_AO3_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_AO3_Label.Location = New System.Drawing.Point(169, 104)
        Me.Set_AO3_Label.Name = "Set_AO3_Label"
        Me.Set_AO3_Label.Size = New System.Drawing.Size(76, 21)
        Me.Set_AO3_Label.TabIndex = 9
        Me.Set_AO3_Label.Text = "Set Vout3"
        'Set_AO2_Label
        Me.Set_AO2_Label.AutoSize = True
        Me.Set_AO2_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_AO2_Label.Location = New System.Drawing.Point(169, 81)
        Me.Set_AO2_Label.Name = "Set_AO2_Label"
        Me.Set_AO2_Label.Size = New System.Drawing.Size(76, 21)
        Me.Set_AO2_Label.TabIndex = 8
        Me.Set_AO2_Label.Text = "Set Vout2"
        'Set_AO1_Label
        Me.Set_AO1_Label.AutoSize = True
        Me.Set_AO1_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_AO1_Label.Location = New System.Drawing.Point(169, 56)
        Me.Set_AO1_Label.Name = "Set_AO1_Label"
        Me.Set_AO1_Label.Size = New System.Drawing.Size(76, 21)
        Me.Set_AO1_Label.TabIndex = 7
        Me.Set_AO1_Label.Text = "Set Vout1"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(73, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 21)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "+/- 10.00V"
        'AOUT3_TextBox
        Me.AOUT3_TextBox.Location = New System.Drawing.Point(85, 104)
        Me.AOUT3_TextBox.Name = "AOUT3_TextBox"
        Me.AOUT3_TextBox.Size = New System.Drawing.Size(61, 26)
        Me.AOUT3_TextBox.TabIndex = 5
        Me.AOUT3_TextBox.Text = "0.00"
        'AOUT2_TextBox
        Me.AOUT2_TextBox.Location = New System.Drawing.Point(85, 78)
        Me.AOUT2_TextBox.Name = "AOUT2_TextBox"
        Me.AOUT2_TextBox.Size = New System.Drawing.Size(61, 26)
        Me.AOUT2_TextBox.TabIndex = 4
        Me.AOUT2_TextBox.Text = "0.00"
        'AOUT1_TextBox
        Me.AOUT1_TextBox.Location = New System.Drawing.Point(85, 53)
        Me.AOUT1_TextBox.Name = "AOUT1_TextBox"
        Me.AOUT1_TextBox.Size = New System.Drawing.Size(61, 26)
        Me.AOUT1_TextBox.TabIndex = 3
        Me.AOUT1_TextBox.Text = "0.00"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Vout 3"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vout 2"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vout 1 "
        'Auto_Mode_TabPage
        Me.Auto_Mode_TabPage.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Auto_Mode_TabPage.AutoScroll = True
        Me.Auto_Mode_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Auto_Mode_TabPage.Controls.Add(Me.Test_DataDataGridView1)
        Me.Auto_Mode_TabPage.Controls.Add(Me.Auto_ModeBindingNavigator)
        Me.Auto_Mode_TabPage.Controls.Add(Me.Excel_MsgBox1)
        Me.Auto_Mode_TabPage.Controls.Add(Me.Export_Button)
        Me.Auto_Mode_TabPage.Controls.Add(Me.GroupBox3)
        Me.Auto_Mode_TabPage.Controls.Add(Me.GroupBox2)
        Me.Auto_Mode_TabPage.Controls.Add(Me.GroupBox1)
        Me.Auto_Mode_TabPage.Controls.Add(Me.Run_Auto_Button)
        Me.Auto_Mode_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Auto_Mode_TabPage.Name = "Auto_Mode_TabPage"
        Me.Auto_Mode_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Auto_Mode_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Auto_Mode_TabPage.TabIndex = 2
        Me.Auto_Mode_TabPage.Text = "Auto Mode"
        Me.Auto_Mode_TabPage.UseVisualStyleBackColor = True
        'Test_DataDataGridView1
        Me.Test_DataDataGridView1.AutoGenerateColumns = False
        Me.Test_DataDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.Test_DataDataGridView1.DataSource = Me.Test_DataBindingSource
        Me.Test_DataDataGridView1.Location = New System.Drawing.Point(3, 31)
        Me.Test_DataDataGridView1.Name = "Test_DataDataGridView1"
        Me.Test_DataDataGridView1.Size = New System.Drawing.Size(816, 244)
        Me.Test_DataDataGridView1.TabIndex = 43
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 60
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Vout1"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Vout1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 60
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Vout2"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Vout2"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 60
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Vout3"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Vout3"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 60
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Dout"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Dout"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 60
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Ain1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Ain1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 60
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Ain2"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Ain2"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 60
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Ain3"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Ain3"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 60
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Ain4"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Ain4"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 60
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Ain5"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Ain5"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 60
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Ain6"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Ain6"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 60
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Din"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Din"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 60
        'Test_DataBindingSource
        Me.Test_DataBindingSource.DataMember = "Test_Data"
        Me.Test_DataBindingSource.DataSource = Me.NORLALIXDataSet
        'NORLALIXDataSet
        Me.NORLALIXDataSet.DataSetName = "NORLALIXDataSet"
        Me.NORLALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Auto_ModeBindingNavigator
        Me.Auto_ModeBindingNavigator.AddNewItem = Me.AutoAdd
        Me.Auto_ModeBindingNavigator.BindingSource = Me.Test_DataBindingSource
        Me.Auto_ModeBindingNavigator.CountItem = Me.AutoTotal
        Me.Auto_ModeBindingNavigator.DeleteItem = Nothing
        Me.Auto_ModeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.Auto_ModeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoFirst, Me.AutoPrevious, Me.AutoSeparator1, Me.AutoCurrentPos, Me.AutoTotal, Me.AutoSeparator2, Me.AutoNext, Me.AutoLast, Me.AutoSeparator3, Me.AutoAdd, Me.AutoSave})
        Me.Auto_ModeBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.Auto_ModeBindingNavigator.MoveFirstItem = Me.AutoFirst
        Me.Auto_ModeBindingNavigator.MoveLastItem = Me.AutoLast
        Me.Auto_ModeBindingNavigator.MoveNextItem = Me.AutoNext
        Me.Auto_ModeBindingNavigator.MovePreviousItem = Me.AutoPrevious
        Me.Auto_ModeBindingNavigator.Name = "Auto_ModeBindingNavigator"
        Me.Auto_ModeBindingNavigator.PositionItem = Me.AutoCurrentPos
        Me.Auto_ModeBindingNavigator.Size = New System.Drawing.Size(256, 25)
        Me.Auto_ModeBindingNavigator.TabIndex = 43
        Me.Auto_ModeBindingNavigator.Text = "BindingNavigator1"
        'AutoAdd
        Me.AutoAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoAdd.Image = CType(resources.GetObject("AutoAdd.Image"), System.Drawing.Image)
        Me.AutoAdd.Name = "AutoAdd"
        Me.AutoAdd.RightToLeftAutoMirrorImage = True
        Me.AutoAdd.Size = New System.Drawing.Size(23, 22)
        Me.AutoAdd.Text = "Add new"
        'AutoTotal
        Me.AutoTotal.Name = "AutoTotal"
        Me.AutoTotal.Size = New System.Drawing.Size(36, 22)
        Me.AutoTotal.Text = "of {0}"
        Me.AutoTotal.ToolTipText = "Total number of items"
        'AutoFirst
        Me.AutoFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoFirst.Image = CType(resources.GetObject("AutoFirst.Image"), System.Drawing.Image)
        Me.AutoFirst.Name = "AutoFirst"
        Me.AutoFirst.RightToLeftAutoMirrorImage = True
        Me.AutoFirst.Size = New System.Drawing.Size(23, 22)
        Me.AutoFirst.Text = "Move first"
        'AutoPrevious
        Me.AutoPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoPrevious.Image = CType(resources.GetObject("AutoPrevious.Image"), System.Drawing.Image)
        Me.AutoPrevious.Name = "AutoPrevious"
        Me.AutoPrevious.RightToLeftAutoMirrorImage = True
        Me.AutoPrevious.Size = New System.Drawing.Size(23, 22)
        Me.AutoPrevious.Text = "Move previous"
        'AutoSeparator1
        Me.AutoSeparator1.Name = "AutoSeparator1"
        Me.AutoSeparator1.Size = New System.Drawing.Size(6, 25)
        'AutoCurrentPos
        Me.AutoCurrentPos.AccessibleName = "Position"
        Me.AutoCurrentPos.AutoSize = False
        Me.AutoCurrentPos.Name = "AutoCurrentPos"
        Me.AutoCurrentPos.Size = New System.Drawing.Size(50, 21)
        Me.AutoCurrentPos.Text = "0"
        Me.AutoCurrentPos.ToolTipText = "Current position"
        'AutoSeparator2
        Me.AutoSeparator2.Name = "AutoSeparator2"
        Me.AutoSeparator2.Size = New System.Drawing.Size(6, 25)
        'AutoNext
        Me.AutoNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoNext.Image = CType(resources.GetObject("AutoNext.Image"), System.Drawing.Image)
        Me.AutoNext.Name = "AutoNext"
        Me.AutoNext.RightToLeftAutoMirrorImage = True
        Me.AutoNext.Size = New System.Drawing.Size(23, 22)
        Me.AutoNext.Text = "Move next"
        'AutoLast
        Me.AutoLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoLast.Image = CType(resources.GetObject("AutoLast.Image"), System.Drawing.Image)
        Me.AutoLast.Name = "AutoLast"
        Me.AutoLast.RightToLeftAutoMirrorImage = True
        Me.AutoLast.Size = New System.Drawing.Size(23, 22)
        Me.AutoLast.Text = "Move last"
        'AutoSeparator3
        Me.AutoSeparator3.Name = "AutoSeparator3"
        Me.AutoSeparator3.Size = New System.Drawing.Size(6, 25)
        'AutoSave
        Me.AutoSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoSave.Image = CType(resources.GetObject("AutoSave.Image"), System.Drawing.Image)
        Me.AutoSave.Name = "AutoSave"
        Me.AutoSave.Size = New System.Drawing.Size(23, 22)
        Me.AutoSave.Text = "Save Data"
        'Excel_MsgBox1
        Me.Excel_MsgBox1.Location = New System.Drawing.Point(663, 486)
        Me.Excel_MsgBox1.Name = "Excel_MsgBox1"
        Me.Excel_MsgBox1.Size = New System.Drawing.Size(156, 44)
        Me.Excel_MsgBox1.TabIndex = 42
        Me.Excel_MsgBox1.Text = "EXCEL Message"
        Me.Excel_MsgBox1.UseVisualStyleBackColor = True
        'Export_Button
        Me.Export_Button.Location = New System.Drawing.Point(663, 398)
        Me.Export_Button.Name = "Export_Button"
        Me.Export_Button.Size = New System.Drawing.Size(156, 42)
        Me.Export_Button.TabIndex = 41
        Me.Export_Button.Text = "Export To EXCEL"
        Me.Export_Button.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.End_TextBox)
        Me.GroupBox3.Controls.Add(Me.Start_TextBox)
        Me.GroupBox3.Controls.Add(Me.Start_ID_Label)
        Me.GroupBox3.Controls.Add(Me.Cycles_Label)
        Me.GroupBox3.Controls.Add(Me.End_ID_Label)
        Me.GroupBox3.Controls.Add(Me.Cycles_TextBox)
        Me.GroupBox3.Controls.Add(Me.Delay_mS_Label)
        Me.GroupBox3.Controls.Add(Me.DelayTextbox)
        Me.GroupBox3.Location = New System.Drawing.Point(39, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(372, 95)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Data Range"
        'End_TextBox
        Me.End_TextBox.Location = New System.Drawing.Point(92, 45)
        Me.End_TextBox.Name = "End_TextBox"
        Me.End_TextBox.Size = New System.Drawing.Size(51, 26)
        Me.End_TextBox.TabIndex = 7
        Me.End_TextBox.Text = "1"
        'Start_TextBox
        Me.Start_TextBox.Location = New System.Drawing.Point(6, 45)
        Me.Start_TextBox.Name = "Start_TextBox"
        Me.Start_TextBox.Size = New System.Drawing.Size(54, 26)
        Me.Start_TextBox.TabIndex = 6
        Me.Start_TextBox.Text = "1"
        'Start_ID_Label
        Me.Start_ID_Label.AutoSize = True
        Me.Start_ID_Label.Location = New System.Drawing.Point(0, 23)
        Me.Start_ID_Label.Name = "Start_ID_Label"
        Me.Start_ID_Label.Size = New System.Drawing.Size(67, 19)
        Me.Start_ID_Label.TabIndex = 26
        Me.Start_ID_Label.Text = "Start_ID"
        'Cycles_Label
        Me.Cycles_Label.AutoSize = True
        Me.Cycles_Label.Location = New System.Drawing.Point(274, 23)
        Me.Cycles_Label.Name = "Cycles_Label"
        Me.Cycles_Label.Size = New System.Drawing.Size(48, 19)
        Me.Cycles_Label.TabIndex = 30
        Me.Cycles_Label.Text = "Cycles"
        'End_ID_Label
        Me.End_ID_Label.AutoSize = True
        Me.End_ID_Label.Location = New System.Drawing.Point(88, 22)
        Me.End_ID_Label.Name = "End_ID_Label"
        Me.End_ID_Label.Size = New System.Drawing.Size(56, 19)
        Me.End_ID_Label.TabIndex = 27
        Me.End_ID_Label.Text = "End_ID"
        'Cycles_TextBox
        Me.Cycles_TextBox.Location = New System.Drawing.Point(264, 45)
        Me.Cycles_TextBox.Name = "Cycles_TextBox"
        Me.Cycles_TextBox.Size = New System.Drawing.Size(58, 26)
        Me.Cycles_TextBox.TabIndex = 29
        Me.Cycles_TextBox.Text = "1"
        'Delay_mS_Label
        Me.Delay_mS_Label.AutoSize = True
        Me.Delay_mS_Label.Location = New System.Drawing.Point(161, 23)
        Me.Delay_mS_Label.Name = "Delay_mS_Label"
        Me.Delay_mS_Label.Size = New System.Drawing.Size(84, 19)
        Me.Delay_mS_Label.TabIndex = 9
        Me.Delay_mS_Label.Text = "Delay_mSec"
        'DelayTextbox
        Me.DelayTextbox.Location = New System.Drawing.Point(174, 45)
        Me.DelayTextbox.Name = "DelayTextbox"
        Me.DelayTextbox.Size = New System.Drawing.Size(54, 26)
        Me.DelayTextbox.TabIndex = 10
        Me.DelayTextbox.Text = "1"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.AO2_CheckBox)
        Me.GroupBox2.Controls.Add(Me.AO1_CheckBox)
        Me.GroupBox2.Controls.Add(Me.AO3_CheckBox)
        Me.GroupBox2.Controls.Add(Me.DO_CheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(39, 398)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(202, 131)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Data To Output"
        'AO2_CheckBox
        Me.AO2_CheckBox.AutoSize = True
        Me.AO2_CheckBox.Location = New System.Drawing.Point(20, 47)
        Me.AO2_CheckBox.Name = "AO2_CheckBox"
        Me.AO2_CheckBox.Size = New System.Drawing.Size(65, 23)
        Me.AO2_CheckBox.TabIndex = 12
        Me.AO2_CheckBox.Text = "Vout2"
        Me.AO2_CheckBox.UseVisualStyleBackColor = True
        'AO1_CheckBox
        Me.AO1_CheckBox.AutoSize = True
        Me.AO1_CheckBox.Location = New System.Drawing.Point(20, 23)
        Me.AO1_CheckBox.Name = "AO1_CheckBox"
        Me.AO1_CheckBox.Size = New System.Drawing.Size(65, 23)
        Me.AO1_CheckBox.TabIndex = 11
        Me.AO1_CheckBox.Text = "Vout1"
        Me.AO1_CheckBox.UseVisualStyleBackColor = True
        'AO3_CheckBox
        Me.AO3_CheckBox.AutoSize = True
        Me.AO3_CheckBox.Location = New System.Drawing.Point(20, 71)
        Me.AO3_CheckBox.Name = "AO3_CheckBox"
        Me.AO3_CheckBox.Size = New System.Drawing.Size(65, 23)
        Me.AO3_CheckBox.TabIndex = 13
        Me.AO3_CheckBox.Text = "Vout3"
        Me.AO3_CheckBox.UseVisualStyleBackColor = True
        'DO_CheckBox
        Me.DO_CheckBox.AutoSize = True
        Me.DO_CheckBox.Location = New System.Drawing.Point(20, 95)
        Me.DO_CheckBox.Name = "DO_CheckBox"
        Me.DO_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.DO_CheckBox.TabIndex = 14
        Me.DO_CheckBox.Text = "Dout"
        Me.DO_CheckBox.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Ai6_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Ai1_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Ai2_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Ai3_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Ai4_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Ai5_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Di_CheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(360, 398)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 132)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Inputs To Capture"
        'Ai6_CheckBox
        Me.Ai6_CheckBox.AutoSize = True
        Me.Ai6_CheckBox.Location = New System.Drawing.Point(129, 72)
        Me.Ai6_CheckBox.Name = "Ai6_CheckBox"
        Me.Ai6_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai6_CheckBox.TabIndex = 21
        Me.Ai6_CheckBox.Text = "Ain6"
        Me.Ai6_CheckBox.UseVisualStyleBackColor = True
        'Ai1_CheckBox
        Me.Ai1_CheckBox.AutoSize = True
        Me.Ai1_CheckBox.Location = New System.Drawing.Point(32, 24)
        Me.Ai1_CheckBox.Name = "Ai1_CheckBox"
        Me.Ai1_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai1_CheckBox.TabIndex = 16
        Me.Ai1_CheckBox.Text = "Ain1"
        Me.Ai1_CheckBox.UseVisualStyleBackColor = True
        'Ai2_CheckBox
        Me.Ai2_CheckBox.AutoSize = True
        Me.Ai2_CheckBox.Location = New System.Drawing.Point(32, 48)
        Me.Ai2_CheckBox.Name = "Ai2_CheckBox"
        Me.Ai2_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai2_CheckBox.TabIndex = 17
        Me.Ai2_CheckBox.Text = "Ain2"
        Me.Ai2_CheckBox.UseVisualStyleBackColor = True
        'Ai3_CheckBox
        Me.Ai3_CheckBox.AutoSize = True
        Me.Ai3_CheckBox.Location = New System.Drawing.Point(32, 72)
        Me.Ai3_CheckBox.Name = "Ai3_CheckBox"
        Me.Ai3_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai3_CheckBox.TabIndex = 18
        Me.Ai3_CheckBox.Text = "Ain3"
        Me.Ai3_CheckBox.UseVisualStyleBackColor = True
        'Ai4_CheckBox
        Me.Ai4_CheckBox.AutoSize = True
        Me.Ai4_CheckBox.Location = New System.Drawing.Point(129, 24)
        Me.Ai4_CheckBox.Name = "Ai4_CheckBox"
        Me.Ai4_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai4_CheckBox.TabIndex = 19
        Me.Ai4_CheckBox.Text = "Ain4"
        Me.Ai4_CheckBox.UseVisualStyleBackColor = True
        'Ai5_CheckBox
        Me.Ai5_CheckBox.AutoSize = True
        Me.Ai5_CheckBox.Location = New System.Drawing.Point(129, 48)
        Me.Ai5_CheckBox.Name = "Ai5_CheckBox"
        Me.Ai5_CheckBox.Size = New System.Drawing.Size(57, 23)
        Me.Ai5_CheckBox.TabIndex = 20
        Me.Ai5_CheckBox.Text = "Ain5"
        Me.Ai5_CheckBox.UseVisualStyleBackColor = True
        'Di_CheckBox
        Me.Di_CheckBox.AutoSize = True
        Me.Di_CheckBox.Location = New System.Drawing.Point(85, 96)
        Me.Di_CheckBox.Name = "Di_CheckBox"
        Me.Di_CheckBox.Size = New System.Drawing.Size(48, 23)
        Me.Di_CheckBox.TabIndex = 22
        Me.Di_CheckBox.Text = "Din"
        Me.Di_CheckBox.UseVisualStyleBackColor = True
        'Run_Auto_Button
        Me.Run_Auto_Button.Location = New System.Drawing.Point(663, 310)
        Me.Run_Auto_Button.Name = "Run_Auto_Button"
        Me.Run_Auto_Button.Size = New System.Drawing.Size(156, 42)
        Me.Run_Auto_Button.TabIndex = 36
        Me.Run_Auto_Button.Text = "Run"
        Me.Run_Auto_Button.UseVisualStyleBackColor = True
        'Burst_Mode_TabPage
        Me.Burst_Mode_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Burst_Mode_TabPage.Controls.Add(Me.Test_DataDataGridView)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Excel_MsgBox2)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Export_Burst_Button)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Read_Button)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Run_Burst_Button)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Load_Button)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Burst_GroupBox)
        Me.Burst_Mode_TabPage.Controls.Add(Me.Burst_ModeBindingNavigator)
        Me.Burst_Mode_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Burst_Mode_TabPage.Name = "Burst_Mode_TabPage"
        Me.Burst_Mode_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Burst_Mode_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Burst_Mode_TabPage.TabIndex = 3
        Me.Burst_Mode_TabPage.Text = "Burst Mode  "
        Me.Burst_Mode_TabPage.UseVisualStyleBackColor = True
        'Test_DataDataGridView
        Me.Test_DataDataGridView.AutoGenerateColumns = False
        Me.Test_DataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.Test_DataDataGridView.DataSource = Me.Test_DataBindingSource
        Me.Test_DataDataGridView.Location = New System.Drawing.Point(8, 31)
        Me.Test_DataDataGridView.Name = "Test_DataDataGridView"
        Me.Test_DataDataGridView.Size = New System.Drawing.Size(775, 212)
        Me.Test_DataDataGridView.TabIndex = 11
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Vout1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vout1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Vout2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Vout2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vout3"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vout3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 60
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Dout"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Dout"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ain1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ain1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ain2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ain2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ain3"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ain3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ain4"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ain4"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ain5"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ain5"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 60
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Ain6"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ain6"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 60
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Din"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Din"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 60
        'Excel_MsgBox2
        Me.Excel_MsgBox2.Location = New System.Drawing.Point(632, 497)
        Me.Excel_MsgBox2.Name = "Excel_MsgBox2"
        Me.Excel_MsgBox2.Size = New System.Drawing.Size(151, 30)
        Me.Excel_MsgBox2.TabIndex = 11
        Me.Excel_MsgBox2.Text = "Export Message"
        Me.Excel_MsgBox2.UseVisualStyleBackColor = True
        'Export_Burst_Button
        Me.Export_Burst_Button.Location = New System.Drawing.Point(632, 449)
        Me.Export_Burst_Button.Name = "Export_Burst_Button"
        Me.Export_Burst_Button.Size = New System.Drawing.Size(151, 30)
        Me.Export_Burst_Button.TabIndex = 10
        Me.Export_Burst_Button.Text = "Export To EXCEL"
        Me.Export_Burst_Button.UseVisualStyleBackColor = True
        'Read_Button
        Me.Read_Button.Location = New System.Drawing.Point(632, 402)
        Me.Read_Button.Name = "Read_Button"
        Me.Read_Button.Size = New System.Drawing.Size(151, 28)
        Me.Read_Button.TabIndex = 9
        Me.Read_Button.Text = "Read Data"
        Me.Read_Button.UseVisualStyleBackColor = True
        'Run_Burst_Button
        Me.Run_Burst_Button.Location = New System.Drawing.Point(632, 352)
        Me.Run_Burst_Button.Name = "Run_Burst_Button"
        Me.Run_Burst_Button.Size = New System.Drawing.Size(151, 28)
        Me.Run_Burst_Button.TabIndex = 8
        Me.Run_Burst_Button.Text = "Run"
        Me.Run_Burst_Button.UseVisualStyleBackColor = True
        'Load_Button
        Me.Load_Button.Location = New System.Drawing.Point(632, 312)
        Me.Load_Button.Name = "Load_Button"
        Me.Load_Button.Size = New System.Drawing.Size(151, 28)
        Me.Load_Button.TabIndex = 7
        Me.Load_Button.Text = "Load Data"
        Me.Load_Button.UseVisualStyleBackColor = True
        'Burst_GroupBox
        Me.Burst_GroupBox.Controls.Add(Me.Run_Time_Label)
        Me.Burst_GroupBox.Controls.Add(Me.Freq_Label)
        Me.Burst_GroupBox.Controls.Add(Me.Time_Button)
        Me.Burst_GroupBox.Controls.Add(Me.Freq_Button)
        Me.Burst_GroupBox.Controls.Add(Me.delay_Label)
        Me.Burst_GroupBox.Controls.Add(Me.Delay_Button)
        Me.Burst_GroupBox.Controls.Add(Me.Repeat_TextBox)
        Me.Burst_GroupBox.Controls.Add(Me.Burst_Cycles_TextBox)
        Me.Burst_GroupBox.Controls.Add(Me.Delay_TextBox)
        Me.Burst_GroupBox.Controls.Add(Me.End_ID_TextBox)
        Me.Burst_GroupBox.Controls.Add(Me.Start_ID_TextBox)
        Me.Burst_GroupBox.Controls.Add(Me.Repeat_Cycles_Label)
        Me.Burst_GroupBox.Controls.Add(Me.Label4)
        Me.Burst_GroupBox.Controls.Add(Me.add_delay_Label)
        Me.Burst_GroupBox.Controls.Add(Me.Label7)
        Me.Burst_GroupBox.Controls.Add(Me.Label9)
        Me.Burst_GroupBox.Location = New System.Drawing.Point(55, 312)
        Me.Burst_GroupBox.Name = "Burst_GroupBox"
        Me.Burst_GroupBox.Size = New System.Drawing.Size(526, 215)
        Me.Burst_GroupBox.TabIndex = 6
        Me.Burst_GroupBox.TabStop = False
        Me.Burst_GroupBox.Text = "Data Settings"
        'Run_Time_Label
        Me.Run_Time_Label.AutoSize = True
        Me.Run_Time_Label.Location = New System.Drawing.Point(409, 115)
        Me.Run_Time_Label.Name = "Run_Time_Label"
        Me.Run_Time_Label.Size = New System.Drawing.Size(96, 19)
        Me.Run_Time_Label.TabIndex = 15
        Me.Run_Time_Label.Text = "Run Time Sec"
        'Freq_Label
        Me.Freq_Label.AutoSize = True
        Me.Freq_Label.Location = New System.Drawing.Point(305, 115)
        Me.Freq_Label.Name = "Freq_Label"
        Me.Freq_Label.Size = New System.Drawing.Size(95, 19)
        Me.Freq_Label.TabIndex = 14
        Me.Freq_Label.Text = "Frequency Hz"
        'Time_Button
        Me.Time_Button.Location = New System.Drawing.Point(413, 137)
        Me.Time_Button.Name = "Time_Button"
        Me.Time_Button.Size = New System.Drawing.Size(75, 26)
        Me.Time_Button.TabIndex = 13
        Me.Time_Button.Text = "Time"
        Me.Time_Button.UseVisualStyleBackColor = True
        'Freq_Button
        Me.Freq_Button.Location = New System.Drawing.Point(315, 137)
        Me.Freq_Button.Name = "Freq_Button"
        Me.Freq_Button.Size = New System.Drawing.Size(75, 26)
        Me.Freq_Button.TabIndex = 12
        Me.Freq_Button.Text = "Freq"
        Me.Freq_Button.UseVisualStyleBackColor = True
        'delay_Label
        Me.delay_Label.AutoSize = True
        Me.delay_Label.Location = New System.Drawing.Point(179, 115)
        Me.delay_Label.Name = "delay_Label"
        Me.delay_Label.Size = New System.Drawing.Size(123, 19)
        Me.delay_Label.TabIndex = 11
        Me.delay_Label.Text = "Delay/Sample Sec"
        'Delay_Button
        Me.Delay_Button.Location = New System.Drawing.Point(198, 137)
        Me.Delay_Button.Name = "Delay_Button"
        Me.Delay_Button.Size = New System.Drawing.Size(75, 26)
        Me.Delay_Button.TabIndex = 10
        Me.Delay_Button.Text = "Delay"
        Me.Delay_Button.UseVisualStyleBackColor = True
        'Repeat_TextBox
        Me.Repeat_TextBox.Location = New System.Drawing.Point(410, 71)
        Me.Repeat_TextBox.Name = "Repeat_TextBox"
        Me.Repeat_TextBox.Size = New System.Drawing.Size(78, 26)
        Me.Repeat_TextBox.TabIndex = 9
        Me.Repeat_TextBox.Text = "1"
        'Burst_Cycles_TextBox
        Me.Burst_Cycles_TextBox.Location = New System.Drawing.Point(315, 71)
        Me.Burst_Cycles_TextBox.Name = "Burst_Cycles_TextBox"
        Me.Burst_Cycles_TextBox.Size = New System.Drawing.Size(49, 26)
        Me.Burst_Cycles_TextBox.TabIndex = 8
        Me.Burst_Cycles_TextBox.Text = "1"
        'Delay_TextBox
        Me.Delay_TextBox.Location = New System.Drawing.Point(195, 71)
        Me.Delay_TextBox.Name = "Delay_TextBox"
        Me.Delay_TextBox.Size = New System.Drawing.Size(78, 26)
        Me.Delay_TextBox.TabIndex = 7
        Me.Delay_TextBox.Text = "10"
        'End_ID_TextBox
        Me.End_ID_TextBox.Location = New System.Drawing.Point(107, 71)
        Me.End_ID_TextBox.Name = "End_ID_TextBox"
        Me.End_ID_TextBox.Size = New System.Drawing.Size(40, 26)
        Me.End_ID_TextBox.TabIndex = 6
        Me.End_ID_TextBox.Text = "1"
        'Start_ID_TextBox
        Me.Start_ID_TextBox.Location = New System.Drawing.Point(22, 71)
        Me.Start_ID_TextBox.Name = "Start_ID_TextBox"
        Me.Start_ID_TextBox.Size = New System.Drawing.Size(43, 26)
        Me.Start_ID_TextBox.TabIndex = 5
        Me.Start_ID_TextBox.Text = "1"
        'Repeat_Cycles_Label
        Me.Repeat_Cycles_Label.AutoSize = True
        Me.Repeat_Cycles_Label.Location = New System.Drawing.Point(406, 30)
        Me.Repeat_Cycles_Label.Name = "Repeat_Cycles_Label"
        Me.Repeat_Cycles_Label.Size = New System.Drawing.Size(98, 38)
        Me.Repeat_Cycles_Label.TabIndex = 4
        Me.Repeat_Cycles_Label.Text = "Repeat_Cycles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   1-255"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(315, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 38)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Cycles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1-255"
        'add_delay_Label
        Me.add_delay_Label.AutoSize = True
        Me.add_delay_Label.Location = New System.Drawing.Point(179, 30)
        Me.add_delay_Label.Name = "add_delay_Label"
        Me.add_delay_Label.Size = New System.Drawing.Size(119, 38)
        Me.add_delay_Label.TabIndex = 2
        Me.add_delay_Label.Text = "   Add_Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " X 100us  1-255"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(103, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 19)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "End_ID"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Start_ID"
        'Burst_ModeBindingNavigator
        Me.Burst_ModeBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.Burst_ModeBindingNavigator.BindingSource = Me.Test_DataBindingSource
        Me.Burst_ModeBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.Burst_ModeBindingNavigator.DeleteItem = Nothing
        Me.Burst_ModeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.Burst_ModeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.Burst_Save})
        Me.Burst_ModeBindingNavigator.Location = New System.Drawing.Point(6, 3)
        Me.Burst_ModeBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.Burst_ModeBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.Burst_ModeBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.Burst_ModeBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.Burst_ModeBindingNavigator.Name = "Burst_ModeBindingNavigator"
        Me.Burst_ModeBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.Burst_ModeBindingNavigator.Size = New System.Drawing.Size(256, 25)
        Me.Burst_ModeBindingNavigator.TabIndex = 2
        Me.Burst_ModeBindingNavigator.Text = "BindingNavigator1"
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        'ToolStripLabel1
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        'ToolStripButton3
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        'ToolStripButton4
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        'ToolStripTextBox1
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton5
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        'ToolStripButton6
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        'Burst_Save
        Me.Burst_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Burst_Save.Image = CType(resources.GetObject("Burst_Save.Image"), System.Drawing.Image)
        Me.Burst_Save.Name = "Burst_Save"
        Me.Burst_Save.Size = New System.Drawing.Size(23, 22)
        Me.Burst_Save.Text = "Save Data"
        'Capture_Mode_TabPage
        Me.Capture_Mode_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Capture_Mode_TabPage.Controls.Add(Me.Test_DataDataGridView2)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Excel_MsgBox3)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Export_Capture_Button)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Read_Capture_Data_Button)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Run_Capture_Button)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Trigger_Level_GroupBox)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Sliding_Mode_GroupBox)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Continuous_Mode_GroupBox)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Mode_GroupBox)
        Me.Capture_Mode_TabPage.Controls.Add(Me.Capture_ModeBindingNavigator)
        Me.Capture_Mode_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Capture_Mode_TabPage.Name = "Capture_Mode_TabPage"
        Me.Capture_Mode_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Capture_Mode_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Capture_Mode_TabPage.TabIndex = 5
        Me.Capture_Mode_TabPage.Text = "Capture Mode"
        Me.Capture_Mode_TabPage.UseVisualStyleBackColor = True
        'Test_DataDataGridView2
        Me.Test_DataDataGridView2.AutoGenerateColumns = False
        Me.Test_DataDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.Test_DataDataGridView2.DataSource = Me.Test_DataBindingSource
        Me.Test_DataDataGridView2.Location = New System.Drawing.Point(0, 29)
        Me.Test_DataDataGridView2.Name = "Test_DataDataGridView2"
        Me.Test_DataDataGridView2.Size = New System.Drawing.Size(881, 209)
        Me.Test_DataDataGridView2.TabIndex = 15
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 60
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Vout1"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Vout1"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 60
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Vout2"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Vout2"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 60
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Vout3"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Vout3"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 60
        'DataGridViewTextBoxColumn35
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Dout"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Dout"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 60
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Ain1"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Ain1"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 60
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Ain2"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Ain2"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 60
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Ain3"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Ain3"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 60
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Ain4"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Ain4"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 60
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Ain5"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Ain5"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 60
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Ain6"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Ain6"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 60
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Din"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Din"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 60
        'Excel_MsgBox3
        Me.Excel_MsgBox3.Location = New System.Drawing.Point(720, 416)
        Me.Excel_MsgBox3.Name = "Excel_MsgBox3"
        Me.Excel_MsgBox3.Size = New System.Drawing.Size(161, 55)
        Me.Excel_MsgBox3.TabIndex = 15
        Me.Excel_MsgBox3.Text = "Export Message"
        Me.Excel_MsgBox3.UseVisualStyleBackColor = True
        'Export_Capture_Button
        Me.Export_Capture_Button.Location = New System.Drawing.Point(720, 375)
        Me.Export_Capture_Button.Name = "Export_Capture_Button"
        Me.Export_Capture_Button.Size = New System.Drawing.Size(161, 35)
        Me.Export_Capture_Button.TabIndex = 14
        Me.Export_Capture_Button.Text = "Export To EXCEL"
        Me.Export_Capture_Button.UseVisualStyleBackColor = True
        'Read_Capture_Data_Button
        Me.Read_Capture_Data_Button.Location = New System.Drawing.Point(720, 330)
        Me.Read_Capture_Data_Button.Name = "Read_Capture_Data_Button"
        Me.Read_Capture_Data_Button.Size = New System.Drawing.Size(161, 28)
        Me.Read_Capture_Data_Button.TabIndex = 13
        Me.Read_Capture_Data_Button.Text = "Read Data"
        Me.Read_Capture_Data_Button.UseVisualStyleBackColor = True
        'Run_Capture_Button
        Me.Run_Capture_Button.Location = New System.Drawing.Point(720, 268)
        Me.Run_Capture_Button.Name = "Run_Capture_Button"
        Me.Run_Capture_Button.Size = New System.Drawing.Size(161, 43)
        Me.Run_Capture_Button.TabIndex = 12
        Me.Run_Capture_Button.Text = "Run Capture"
        Me.Run_Capture_Button.UseVisualStyleBackColor = True
        'Trigger_Level_GroupBox
        Me.Trigger_Level_GroupBox.Controls.Add(Me.Edge_Label)
        Me.Trigger_Level_GroupBox.Controls.Add(Me.HL_RadioButton)
        Me.Trigger_Level_GroupBox.Controls.Add(Me.Trigger_Value_Label)
        Me.Trigger_Level_GroupBox.Controls.Add(Me.Trigger_Level_TextBox)
        Me.Trigger_Level_GroupBox.Controls.Add(Me.LH_RadioButton)
        Me.Trigger_Level_GroupBox.Location = New System.Drawing.Point(500, 268)
        Me.Trigger_Level_GroupBox.Name = "Trigger_Level_GroupBox"
        Me.Trigger_Level_GroupBox.Size = New System.Drawing.Size(198, 203)
        Me.Trigger_Level_GroupBox.TabIndex = 9
        Me.Trigger_Level_GroupBox.TabStop = False
        Me.Trigger_Level_GroupBox.Text = "Set Trigger "
        'Edge_Label
        Me.Edge_Label.AutoSize = True
        Me.Edge_Label.Location = New System.Drawing.Point(8, 97)
        Me.Edge_Label.Name = "Edge_Label"
        Me.Edge_Label.Size = New System.Drawing.Size(39, 19)
        Me.Edge_Label.TabIndex = 12
        Me.Edge_Label.Text = "Edge"
        'HL_RadioButton
        Me.HL_RadioButton.AutoSize = True
        Me.HL_RadioButton.Location = New System.Drawing.Point(12, 148)
        Me.HL_RadioButton.Name = "HL_RadioButton"
        Me.HL_RadioButton.Size = New System.Drawing.Size(69, 23)
        Me.HL_RadioButton.TabIndex = 6
        Me.HL_RadioButton.TabStop = True
        Me.HL_RadioButton.Text = "H to L"
        Me.HL_RadioButton.UseVisualStyleBackColor = True
        'Trigger_Value_Label
        Me.Trigger_Value_Label.AutoSize = True
        Me.Trigger_Value_Label.Location = New System.Drawing.Point(8, 24)
        Me.Trigger_Value_Label.Name = "Trigger_Value_Label"
        Me.Trigger_Value_Label.Size = New System.Drawing.Size(103, 19)
        Me.Trigger_Value_Label.TabIndex = 11
        Me.Trigger_Value_Label.Text = "Value +/- 10V"
        'Trigger_Level_TextBox
        Me.Trigger_Level_TextBox.Location = New System.Drawing.Point(12, 46)
        Me.Trigger_Level_TextBox.Name = "Trigger_Level_TextBox"
        Me.Trigger_Level_TextBox.Size = New System.Drawing.Size(61, 26)
        Me.Trigger_Level_TextBox.TabIndex = 9
        Me.Trigger_Level_TextBox.Text = "0.00"
        Me.Trigger_Level_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LH_RadioButton
        Me.LH_RadioButton.AutoSize = True
        Me.LH_RadioButton.Checked = True
        Me.LH_RadioButton.Location = New System.Drawing.Point(12, 119)
        Me.LH_RadioButton.Name = "LH_RadioButton"
        Me.LH_RadioButton.Size = New System.Drawing.Size(69, 23)
        Me.LH_RadioButton.TabIndex = 5
        Me.LH_RadioButton.TabStop = True
        Me.LH_RadioButton.Text = "L to H"
        Me.LH_RadioButton.UseVisualStyleBackColor = True
        'Sliding_Mode_GroupBox
        Me.Sliding_Mode_GroupBox.Controls.Add(Me.Sliding_Mode_ComboBox)
        Me.Sliding_Mode_GroupBox.Location = New System.Drawing.Point(190, 371)
        Me.Sliding_Mode_GroupBox.Name = "Sliding_Mode_GroupBox"
        Me.Sliding_Mode_GroupBox.Size = New System.Drawing.Size(287, 100)
        Me.Sliding_Mode_GroupBox.TabIndex = 8
        Me.Sliding_Mode_GroupBox.TabStop = False
        Me.Sliding_Mode_GroupBox.Text = "Sliding Mode"
        'Sliding_Mode_ComboBox
        Me.Sliding_Mode_ComboBox.FormattingEnabled = True
        Me.Sliding_Mode_ComboBox.Items.AddRange(New Object() {"0.50uSec/Sample   20KHz    50uSec", "1.00uSec/Sample   10KHz  100uSec", "2.00uSec/Sample     5KHz  200uSec", "5.00uSec/Sample     2KHz  500uSec", "10.0uSec/Sample     1KHz  1.0mSec", "20.0uSec/Sample   500Hz  2.0mSec", "50.0uSec/Sample   200Hz  5.0mSec"})
        Me.Sliding_Mode_ComboBox.Location = New System.Drawing.Point(6, 41)
        Me.Sliding_Mode_ComboBox.Name = "Sliding_Mode_ComboBox"
        Me.Sliding_Mode_ComboBox.Size = New System.Drawing.Size(275, 27)
        Me.Sliding_Mode_ComboBox.TabIndex = 1
        Me.Sliding_Mode_ComboBox.Text = "50.0uSec/Sample   200Hz  5.0mSec"
        'Continuous_Mode_GroupBox
        Me.Continuous_Mode_GroupBox.Controls.Add(Me.Continuous_Mode_ComboBox)
        Me.Continuous_Mode_GroupBox.Location = New System.Drawing.Point(190, 268)
        Me.Continuous_Mode_GroupBox.Name = "Continuous_Mode_GroupBox"
        Me.Continuous_Mode_GroupBox.Size = New System.Drawing.Size(287, 97)
        Me.Continuous_Mode_GroupBox.TabIndex = 7
        Me.Continuous_Mode_GroupBox.TabStop = False
        Me.Continuous_Mode_GroupBox.Text = "Continuous Mode"
        'Continuous_Mode_ComboBox
        Me.Continuous_Mode_ComboBox.FormattingEnabled = True
        Me.Continuous_Mode_ComboBox.Items.AddRange(New Object() {"30uSec/Sample   333Hz     3mSec", "50uSec/Sample   200Hz     5mSec", "100uSec/Sample 100Hz   10mSec", "200uSec/Sample   50Hz   20mSec", "500uSec/Sample   20Hz   50mSec", "1mSec/Sample      10Hz  100mSec", "2mSec/Sample        5Hz  200mSec", "5mSec/Sample        2Hz  500mSec", "10mSec/Sample      1Hz    1.0 Sec", "20mSec/Sample    0.5Hz   2.0 Sec", "50mSec/Sample    0.2Hz   5.0 Sec"})
        Me.Continuous_Mode_ComboBox.Location = New System.Drawing.Point(6, 41)
        Me.Continuous_Mode_ComboBox.Name = "Continuous_Mode_ComboBox"
        Me.Continuous_Mode_ComboBox.Size = New System.Drawing.Size(275, 27)
        Me.Continuous_Mode_ComboBox.TabIndex = 0
        Me.Continuous_Mode_ComboBox.Text = "50uSec/Sample   200Hz     5mSec"
        'Mode_GroupBox
        Me.Mode_GroupBox.Controls.Add(Me.Sliding_RadioButton)
        Me.Mode_GroupBox.Controls.Add(Me.Continuous_RadioButton)
        Me.Mode_GroupBox.Controls.Add(Me.Free_RadioButton)
        Me.Mode_GroupBox.Location = New System.Drawing.Point(8, 268)
        Me.Mode_GroupBox.Name = "Mode_GroupBox"
        Me.Mode_GroupBox.Size = New System.Drawing.Size(176, 203)
        Me.Mode_GroupBox.TabIndex = 6
        Me.Mode_GroupBox.TabStop = False
        Me.Mode_GroupBox.Text = "Select Capture Mode"
        'Sliding_RadioButton
        Me.Sliding_RadioButton.AutoSize = True
        Me.Sliding_RadioButton.Location = New System.Drawing.Point(6, 139)
        Me.Sliding_RadioButton.Name = "Sliding_RadioButton"
        Me.Sliding_RadioButton.Size = New System.Drawing.Size(109, 23)
        Me.Sliding_RadioButton.TabIndex = 9
        Me.Sliding_RadioButton.TabStop = True
        Me.Sliding_RadioButton.Text = "Sliding Mode"
        Me.Sliding_RadioButton.UseVisualStyleBackColor = True
        'Continuous_RadioButton
        Me.Continuous_RadioButton.AutoSize = True
        Me.Continuous_RadioButton.Location = New System.Drawing.Point(6, 103)
        Me.Continuous_RadioButton.Name = "Continuous_RadioButton"
        Me.Continuous_RadioButton.Size = New System.Drawing.Size(132, 23)
        Me.Continuous_RadioButton.TabIndex = 8
        Me.Continuous_RadioButton.TabStop = True
        Me.Continuous_RadioButton.Text = "Continuous Mode"
        Me.Continuous_RadioButton.UseVisualStyleBackColor = True
        'Free_RadioButton
        Me.Free_RadioButton.AutoSize = True
        Me.Free_RadioButton.Checked = True
        Me.Free_RadioButton.Location = New System.Drawing.Point(6, 67)
        Me.Free_RadioButton.Name = "Free_RadioButton"
        Me.Free_RadioButton.Size = New System.Drawing.Size(147, 23)
        Me.Free_RadioButton.TabIndex = 7
        Me.Free_RadioButton.TabStop = True
        Me.Free_RadioButton.Text = "Free Running Mode"
        Me.Free_RadioButton.UseVisualStyleBackColor = True
        'Capture_ModeBindingNavigator
        Me.Capture_ModeBindingNavigator.AddNewItem = Me.ToolStripButton15
        Me.Capture_ModeBindingNavigator.BindingSource = Me.Test_DataBindingSource
        Me.Capture_ModeBindingNavigator.CountItem = Me.ToolStripLabel3
        Me.Capture_ModeBindingNavigator.DeleteItem = Nothing
        Me.Capture_ModeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.Capture_ModeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator7, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator8, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator9, Me.ToolStripButton15, Me.Capture_Save})
        Me.Capture_ModeBindingNavigator.Location = New System.Drawing.Point(3, 1)
        Me.Capture_ModeBindingNavigator.MoveFirstItem = Me.ToolStripButton17
        Me.Capture_ModeBindingNavigator.MoveLastItem = Me.ToolStripButton20
        Me.Capture_ModeBindingNavigator.MoveNextItem = Me.ToolStripButton19
        Me.Capture_ModeBindingNavigator.MovePreviousItem = Me.ToolStripButton18
        Me.Capture_ModeBindingNavigator.Name = "Capture_ModeBindingNavigator"
        Me.Capture_ModeBindingNavigator.PositionItem = Me.ToolStripTextBox3
        Me.Capture_ModeBindingNavigator.Size = New System.Drawing.Size(256, 25)
        Me.Capture_ModeBindingNavigator.TabIndex = 4
        Me.Capture_ModeBindingNavigator.Text = "BindingNavigator3"
        'ToolStripButton15
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "Add new"
        'ToolStripLabel3
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel3.Text = "of {0}"
        Me.ToolStripLabel3.ToolTipText = "Total number of items"
        'ToolStripButton17
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton17.Text = "Move first"
        'ToolStripButton18
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton18.Text = "Move previous"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        'ToolStripTextBox3
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Current position"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton19
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton19.Text = "Move next"
        'ToolStripButton20
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton20.Text = "Move last"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        'Capture_Save
        Me.Capture_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Capture_Save.Image = CType(resources.GetObject("Capture_Save.Image"), System.Drawing.Image)
        Me.Capture_Save.Name = "Capture_Save"
        Me.Capture_Save.Size = New System.Drawing.Size(23, 22)
        Me.Capture_Save.Text = "Save Data"
        'Plot_TabPage
        Me.Plot_TabPage.AutoScroll = True
        Me.Plot_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Plot_TabPage.Controls.Add(Me.Test_DataDataGridView3)
        Me.Plot_TabPage.Controls.Add(Me.PlotSettings_GroupBox)
        Me.Plot_TabPage.Controls.Add(Me.Symbols_CheckBox)
        Me.Plot_TabPage.Controls.Add(Me.OverPlot_CheckBox)
        Me.Plot_TabPage.Controls.Add(Me.Plot_Button)
        Me.Plot_TabPage.Controls.Add(Me.Aj_ZG1)
        Me.Plot_TabPage.Controls.Add(Me.Plot_ModeBindingNavigator)
        Me.Plot_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Plot_TabPage.Name = "Plot_TabPage"
        Me.Plot_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Plot_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Plot_TabPage.TabIndex = 4
        Me.Plot_TabPage.Text = "Plot Data"
        Me.Plot_TabPage.UseVisualStyleBackColor = True
        'Test_DataDataGridView3
        Me.Test_DataDataGridView3.AutoGenerateColumns = False
        Me.Test_DataDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.Test_DataDataGridView3.DataSource = Me.Test_DataBindingSource
        Me.Test_DataDataGridView3.Location = New System.Drawing.Point(3, 30)
        Me.Test_DataDataGridView3.Name = "Test_DataDataGridView3"
        Me.Test_DataDataGridView3.Size = New System.Drawing.Size(773, 115)
        Me.Test_DataDataGridView3.TabIndex = 52
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn43.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 60
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Vout1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Vout1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 60
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Vout2"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Vout2"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 60
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Vout3"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Vout3"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 60
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Dout"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Dout"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 60
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Ain1"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Ain1"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 60
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Ain2"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Ain2"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 60
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Ain3"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Ain3"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 60
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Ain4"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Ain4"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 60
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Ain5"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Ain5"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 60
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Ain6"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Ain6"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 60
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Din"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Din"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 60
        'PlotSettings_GroupBox
        Me.PlotSettings_GroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlotSettings_GroupBox.Controls.Add(Me.Title_GroupBox)
        Me.PlotSettings_GroupBox.Controls.Add(Me.Plot_Range_GroupBox)
        Me.PlotSettings_GroupBox.Controls.Add(Me.Instruction_Label)
        Me.PlotSettings_GroupBox.Controls.Add(Me.Y2Axis_GroupBox)
        Me.PlotSettings_GroupBox.Controls.Add(Me.XAxis_GroupBox)
        Me.PlotSettings_GroupBox.Controls.Add(Me.Y1Axis_GroupBox)
        Me.PlotSettings_GroupBox.Location = New System.Drawing.Point(828, 6)
        Me.PlotSettings_GroupBox.Name = "PlotSettings_GroupBox"
        Me.PlotSettings_GroupBox.Size = New System.Drawing.Size(152, 712)
        Me.PlotSettings_GroupBox.TabIndex = 51
        Me.PlotSettings_GroupBox.TabStop = False
        Me.PlotSettings_GroupBox.Text = "Plot Settings"
        'Title_GroupBox
        Me.Title_GroupBox.Controls.Add(Me.Title_TextBox)
        Me.Title_GroupBox.Location = New System.Drawing.Point(6, 153)
        Me.Title_GroupBox.Name = "Title_GroupBox"
        Me.Title_GroupBox.Size = New System.Drawing.Size(103, 54)
        Me.Title_GroupBox.TabIndex = 50
        Me.Title_GroupBox.TabStop = False
        Me.Title_GroupBox.Text = "Plot Title"
        'Title_TextBox
        Me.Title_TextBox.Location = New System.Drawing.Point(6, 19)
        Me.Title_TextBox.Name = "Title_TextBox"
        Me.Title_TextBox.Size = New System.Drawing.Size(75, 26)
        Me.Title_TextBox.TabIndex = 51
        Me.Title_TextBox.Text = "Title"
        'Plot_Range_GroupBox
        Me.Plot_Range_GroupBox.Controls.Add(Me.Plot_StartID_TextBox)
        Me.Plot_Range_GroupBox.Controls.Add(Me.Label5)
        Me.Plot_Range_GroupBox.Controls.Add(Me.Plot_EndID_TextBox)
        Me.Plot_Range_GroupBox.Controls.Add(Me.Label10)
        Me.Plot_Range_GroupBox.Location = New System.Drawing.Point(6, 19)
        Me.Plot_Range_GroupBox.Name = "Plot_Range_GroupBox"
        Me.Plot_Range_GroupBox.Size = New System.Drawing.Size(103, 128)
        Me.Plot_Range_GroupBox.TabIndex = 49
        Me.Plot_Range_GroupBox.TabStop = False
        Me.Plot_Range_GroupBox.Text = "Plot Range"
        'Plot_StartID_TextBox
        Me.Plot_StartID_TextBox.Location = New System.Drawing.Point(6, 36)
        Me.Plot_StartID_TextBox.Name = "Plot_StartID_TextBox"
        Me.Plot_StartID_TextBox.Size = New System.Drawing.Size(58, 26)
        Me.Plot_StartID_TextBox.TabIndex = 28
        Me.Plot_StartID_TextBox.Text = "1"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 19)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Start_ID"
        'Plot_EndID_TextBox
        Me.Plot_EndID_TextBox.Location = New System.Drawing.Point(6, 87)
        Me.Plot_EndID_TextBox.Name = "Plot_EndID_TextBox"
        Me.Plot_EndID_TextBox.Size = New System.Drawing.Size(58, 26)
        Me.Plot_EndID_TextBox.TabIndex = 29
        Me.Plot_EndID_TextBox.Text = "100"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 19)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "End_ID"
        'Instruction_Label
        Me.Instruction_Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Instruction_Label.AutoSize = True
        Me.Instruction_Label.BackColor = System.Drawing.Color.White
        Me.Instruction_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Instruction_Label.Location = New System.Drawing.Point(6, 494)
        Me.Instruction_Label.Name = "Instruction_Label"
        Me.Instruction_Label.Size = New System.Drawing.Size(137, 154)
        Me.Instruction_Label.TabIndex = 42
        Me.Instruction_Label.Text = "Zoom: Mouse Scroll" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zoom Region:Left" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mouse Button Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & _
            "nd  Drag" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pan: Middle Mouse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Button Click & Drag" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
            "Context Menu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mouse Right Button"
        'Y2Axis_GroupBox
        Me.Y2Axis_GroupBox.Controls.Add(Me.Y2Label_TextBox)
        Me.Y2Axis_GroupBox.Controls.Add(Me.Data3_ComboBox)
        Me.Y2Axis_GroupBox.Location = New System.Drawing.Point(6, 403)
        Me.Y2Axis_GroupBox.Name = "Y2Axis_GroupBox"
        Me.Y2Axis_GroupBox.Size = New System.Drawing.Size(103, 88)
        Me.Y2Axis_GroupBox.TabIndex = 48
        Me.Y2Axis_GroupBox.TabStop = False
        Me.Y2Axis_GroupBox.Text = "Y-Axis 2"
        'Y2Label_TextBox
        Me.Y2Label_TextBox.Location = New System.Drawing.Point(6, 50)
        Me.Y2Label_TextBox.Name = "Y2Label_TextBox"
        Me.Y2Label_TextBox.Size = New System.Drawing.Size(73, 26)
        Me.Y2Label_TextBox.TabIndex = 51
        Me.Y2Label_TextBox.Text = "Y2-Label"
        'Data3_ComboBox
        Me.Data3_ComboBox.FormattingEnabled = True
        Me.Data3_ComboBox.Items.AddRange(New Object() {"NA", "ID", "Vout1", "Vout2", "Vout3", "Dout", "Ain1", "Ain2", "Ain3", "Ain4", "Ain5", "Ain6", "Din", "Ain5-6"})
        Me.Data3_ComboBox.Location = New System.Drawing.Point(6, 17)
        Me.Data3_ComboBox.Name = "Data3_ComboBox"
        Me.Data3_ComboBox.Size = New System.Drawing.Size(73, 27)
        Me.Data3_ComboBox.TabIndex = 40
        Me.Data3_ComboBox.Text = "Ain2"
        'XAxis_GroupBox
        Me.XAxis_GroupBox.Controls.Add(Me.Data1_ComboBox)
        Me.XAxis_GroupBox.Controls.Add(Me.XLabel_TextBox)
        Me.XAxis_GroupBox.Location = New System.Drawing.Point(6, 213)
        Me.XAxis_GroupBox.Name = "XAxis_GroupBox"
        Me.XAxis_GroupBox.Size = New System.Drawing.Size(103, 88)
        Me.XAxis_GroupBox.TabIndex = 46
        Me.XAxis_GroupBox.TabStop = False
        Me.XAxis_GroupBox.Text = "X-Axis"
        'Data1_ComboBox
        Me.Data1_ComboBox.FormattingEnabled = True
        Me.Data1_ComboBox.Items.AddRange(New Object() {"ID", "Vout1", "Vout2", "Vout3", "Ain1", "Ain2", "Ain3", "Ain4", "Ain5", "Ain6", "Ain3-4", "Ain5-6"})
        Me.Data1_ComboBox.Location = New System.Drawing.Point(6, 19)
        Me.Data1_ComboBox.Name = "Data1_ComboBox"
        Me.Data1_ComboBox.Size = New System.Drawing.Size(75, 27)
        Me.Data1_ComboBox.TabIndex = 35
        Me.Data1_ComboBox.Text = "ID"
        'XLabel_TextBox
        Me.XLabel_TextBox.Location = New System.Drawing.Point(6, 52)
        Me.XLabel_TextBox.Name = "XLabel_TextBox"
        Me.XLabel_TextBox.Size = New System.Drawing.Size(73, 26)
        Me.XLabel_TextBox.TabIndex = 49
        Me.XLabel_TextBox.Text = "X-Label"
        'Y1Axis_GroupBox
        Me.Y1Axis_GroupBox.Controls.Add(Me.Data2_ComboBox)
        Me.Y1Axis_GroupBox.Controls.Add(Me.Y1Label_TextBox)
        Me.Y1Axis_GroupBox.Location = New System.Drawing.Point(6, 307)
        Me.Y1Axis_GroupBox.Name = "Y1Axis_GroupBox"
        Me.Y1Axis_GroupBox.Size = New System.Drawing.Size(103, 88)
        Me.Y1Axis_GroupBox.TabIndex = 47
        Me.Y1Axis_GroupBox.TabStop = False
        Me.Y1Axis_GroupBox.Text = "Y-Axis 1"
        'Data2_ComboBox
        Me.Data2_ComboBox.FormattingEnabled = True
        Me.Data2_ComboBox.Items.AddRange(New Object() {"ID", "Vout1", "Vout2", "Vout3", "Dout", "Ain1", "Ain2", "Ain3", "Ain4", "Ain5", "Ain6", "Din", "Ain1-2", "Ain3-4"})
        Me.Data2_ComboBox.Location = New System.Drawing.Point(6, 19)
        Me.Data2_ComboBox.Name = "Data2_ComboBox"
        Me.Data2_ComboBox.Size = New System.Drawing.Size(75, 27)
        Me.Data2_ComboBox.TabIndex = 39
        Me.Data2_ComboBox.Text = "Ain1"
        'Y1Label_TextBox
        Me.Y1Label_TextBox.Location = New System.Drawing.Point(7, 52)
        Me.Y1Label_TextBox.Name = "Y1Label_TextBox"
        Me.Y1Label_TextBox.Size = New System.Drawing.Size(73, 26)
        Me.Y1Label_TextBox.TabIndex = 50
        Me.Y1Label_TextBox.Text = "Y1-Label"
        'Symbols_CheckBox
        Me.Symbols_CheckBox.AutoSize = True
        Me.Symbols_CheckBox.Location = New System.Drawing.Point(782, 116)
        Me.Symbols_CheckBox.Name = "Symbols_CheckBox"
        Me.Symbols_CheckBox.Size = New System.Drawing.Size(79, 23)
        Me.Symbols_CheckBox.TabIndex = 52
        Me.Symbols_CheckBox.Text = "Symbols"
        Me.Symbols_CheckBox.UseVisualStyleBackColor = True
        'OverPlot_CheckBox
        Me.OverPlot_CheckBox.AutoSize = True
        Me.OverPlot_CheckBox.Location = New System.Drawing.Point(782, 86)
        Me.OverPlot_CheckBox.Name = "OverPlot_CheckBox"
        Me.OverPlot_CheckBox.Size = New System.Drawing.Size(84, 23)
        Me.OverPlot_CheckBox.TabIndex = 43
        Me.OverPlot_CheckBox.Text = "Add Plot"
        Me.OverPlot_CheckBox.UseVisualStyleBackColor = True
        'Plot_Button
        Me.Plot_Button.Location = New System.Drawing.Point(782, 30)
        Me.Plot_Button.Name = "Plot_Button"
        Me.Plot_Button.Size = New System.Drawing.Size(61, 47)
        Me.Plot_Button.TabIndex = 42
        Me.Plot_Button.Text = "Plot"
        Me.Plot_Button.UseVisualStyleBackColor = True
        'Aj_ZG1
        Me.Aj_ZG1.Location = New System.Drawing.Point(0, 146)
        Me.Aj_ZG1.Margin = New System.Windows.Forms.Padding(4)
        Me.Aj_ZG1.Name = "Aj_ZG1"
        Me.Aj_ZG1.ScrollGrace = 0
        Me.Aj_ZG1.ScrollMaxX = 0
        Me.Aj_ZG1.ScrollMaxY = 0
        Me.Aj_ZG1.ScrollMaxY2 = 0
        Me.Aj_ZG1.ScrollMinX = 0
        Me.Aj_ZG1.ScrollMinY = 0
        Me.Aj_ZG1.ScrollMinY2 = 0
        Me.Aj_ZG1.Size = New System.Drawing.Size(568, 351)
        Me.Aj_ZG1.TabIndex = 6
        'Plot_ModeBindingNavigator
        Me.Plot_ModeBindingNavigator.AddNewItem = Me.ToolStripButton8
        Me.Plot_ModeBindingNavigator.BindingSource = Me.Test_DataBindingSource
        Me.Plot_ModeBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.Plot_ModeBindingNavigator.DeleteItem = Nothing
        Me.Plot_ModeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.Plot_ModeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator6, Me.ToolStripButton8, Me.PlotMode_Save})
        Me.Plot_ModeBindingNavigator.Location = New System.Drawing.Point(3, 2)
        Me.Plot_ModeBindingNavigator.MoveFirstItem = Me.ToolStripButton10
        Me.Plot_ModeBindingNavigator.MoveLastItem = Me.ToolStripButton13
        Me.Plot_ModeBindingNavigator.MoveNextItem = Me.ToolStripButton12
        Me.Plot_ModeBindingNavigator.MovePreviousItem = Me.ToolStripButton11
        Me.Plot_ModeBindingNavigator.Name = "Plot_ModeBindingNavigator"
        Me.Plot_ModeBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.Plot_ModeBindingNavigator.Size = New System.Drawing.Size(256, 25)
        Me.Plot_ModeBindingNavigator.TabIndex = 4
        Me.Plot_ModeBindingNavigator.Text = "BindingNavigator2"
        'ToolStripButton8
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Add new"
        'ToolStripLabel2
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        'ToolStripButton10
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Move first"
        'ToolStripButton11
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Move previous"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        'ToolStripTextBox2
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Current position"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton12
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Move next"
        'ToolStripButton13
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Move last"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        'PlotMode_Save
        Me.PlotMode_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PlotMode_Save.Image = CType(resources.GetObject("PlotMode_Save.Image"), System.Drawing.Image)
        Me.PlotMode_Save.Name = "PlotMode_Save"
        Me.PlotMode_Save.Size = New System.Drawing.Size(23, 22)
        Me.PlotMode_Save.Text = "Save Data"
        'Calib_TabPage
        Me.Calib_TabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.Calib_TabPage.Controls.Add(Me.Calib_GroupBox)
        Me.Calib_TabPage.Controls.Add(Me.CalibTableBindingNavigator)
        Me.Calib_TabPage.Controls.Add(Me.Calib_TableDataGridView)
        Me.Calib_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Calib_TabPage.Name = "Calib_TabPage"
        Me.Calib_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Calib_TabPage.Size = New System.Drawing.Size(976, 665)
        Me.Calib_TabPage.TabIndex = 7
        Me.Calib_TabPage.Text = "Calibrate"
        'Calib_GroupBox
        Me.Calib_GroupBox.Controls.Add(Me.Calibrate_Button)
        Me.Calib_GroupBox.Location = New System.Drawing.Point(5, 143)
        Me.Calib_GroupBox.Name = "Calib_GroupBox"
        Me.Calib_GroupBox.Size = New System.Drawing.Size(272, 109)
        Me.Calib_GroupBox.TabIndex = 7
        Me.Calib_GroupBox.TabStop = False
        Me.Calib_GroupBox.Text = "Calibrate Analog Inputs"
        'Calibrate_Button
        Me.Calibrate_Button.Location = New System.Drawing.Point(6, 36)
        Me.Calibrate_Button.Name = "Calibrate_Button"
        Me.Calibrate_Button.Size = New System.Drawing.Size(176, 28)
        Me.Calibrate_Button.TabIndex = 6
        Me.Calibrate_Button.Text = "Load_Calib_Data"
        Me.Calibrate_Button.UseVisualStyleBackColor = True
        'CalibTableBindingNavigator
        Me.CalibTableBindingNavigator.AddNewItem = Nothing
        Me.CalibTableBindingNavigator.BindingSource = Me.Calib_TableBindingSource
        Me.CalibTableBindingNavigator.CountItem = Me.ToolStripLabel4
        Me.CalibTableBindingNavigator.DeleteItem = Nothing
        Me.CalibTableBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.CalibTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton16, Me.ToolStripSeparator10, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator11, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripSeparator12, Me.SaveCalibData})
        Me.CalibTableBindingNavigator.Location = New System.Drawing.Point(5, 3)
        Me.CalibTableBindingNavigator.MoveFirstItem = Me.ToolStripButton9
        Me.CalibTableBindingNavigator.MoveLastItem = Me.ToolStripButton23
        Me.CalibTableBindingNavigator.MoveNextItem = Me.ToolStripButton22
        Me.CalibTableBindingNavigator.MovePreviousItem = Me.ToolStripButton16
        Me.CalibTableBindingNavigator.Name = "CalibTableBindingNavigator"
        Me.CalibTableBindingNavigator.PositionItem = Me.ToolStripTextBox4
        Me.CalibTableBindingNavigator.Size = New System.Drawing.Size(233, 25)
        Me.CalibTableBindingNavigator.TabIndex = 5
        Me.CalibTableBindingNavigator.Text = "BindingNavigator2"
        'Calib_TableBindingSource
        Me.Calib_TableBindingSource.DataMember = "Calib_Table"
        Me.Calib_TableBindingSource.DataSource = Me.QuaveTorDataSet
        'QuaveTorDataSet
        Me.QuaveTorDataSet.DataSetName = "QuaveTorDataSet"
        Me.QuaveTorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'ToolStripLabel4
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel4.Text = "of {0}"
        Me.ToolStripLabel4.ToolTipText = "Total number of items"
        'ToolStripButton9
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Move first"
        'ToolStripButton16
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "Move previous"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        'ToolStripTextBox4
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Current position"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton22
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Move next"
        'ToolStripButton23
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Move last"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        'SaveCalibData
        Me.SaveCalibData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveCalibData.Image = CType(resources.GetObject("SaveCalibData.Image"), System.Drawing.Image)
        Me.SaveCalibData.Name = "SaveCalibData"
        Me.SaveCalibData.Size = New System.Drawing.Size(23, 22)
        Me.SaveCalibData.Text = "Save Data"
        'Calib_TableDataGridView
        Me.Calib_TableDataGridView.AutoGenerateColumns = False
        Me.Calib_TableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.Calib_TableDataGridView.DataSource = Me.Calib_TableBindingSource
        Me.Calib_TableDataGridView.Location = New System.Drawing.Point(3, 31)
        Me.Calib_TableDataGridView.Name = "Calib_TableDataGridView"
        Me.Calib_TableDataGridView.Size = New System.Drawing.Size(696, 94)
        Me.Calib_TableDataGridView.TabIndex = 0
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ID_1"
        Me.DataGridViewTextBoxColumn55.HeaderText = "ID_1"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 60
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Data"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 60
        'DataGridViewTextBoxColumn57
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Ain1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Ain1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 60
        'DataGridViewTextBoxColumn58
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Ain2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Ain2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 60
        'DataGridViewTextBoxColumn59
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Ain3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Ain3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 60
        'DataGridViewTextBoxColumn60
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Ain4"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Ain4"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 60
        'DataGridViewTextBoxColumn61
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Ain5"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Ain5"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 60
        'DataGridViewTextBoxColumn62
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Ain6"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Ain6"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 60
        'Test_DataTableAdapter
        Me.Test_DataTableAdapter.ClearBeforeFill = True
        'Calib_TableTableAdapter
        Me.Calib_TableTableAdapter.ClearBeforeFill = True
        'Main_Form
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 697)
        Me.Controls.Add(Me.NORLALIX_TabControl)
        Me.Name = "Main_Form"
        Me.Text = "AJ ATE"
        Me.NORLALIX_TabControl.ResumeLayout(False)
        Me.About_Page.ResumeLayout(False)
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Connect_COM_TabPage.ResumeLayout(False)
        Me.Connect_GroupBox.ResumeLayout(False)
        Me.Connect_GroupBox.PerformLayout()
        Me.Com_Port_GroupBox.ResumeLayout(False)
        Me.Manual_Mode_TabPage.ResumeLayout(False)
        Me.Input_GroupBox.ResumeLayout(False)
        Me.DI_GroupBox.ResumeLayout(False)
        Me.DI_GroupBox.PerformLayout()
        Me.Analog_Inputs_GroupBox.ResumeLayout(False)
        Me.Analog_Inputs_GroupBox.PerformLayout()
        Me.Output_GroupBox.ResumeLayout(False)
        Me.Output_GroupBox.PerformLayout()
        Me.Digital_Output_GroupBox.ResumeLayout(False)
        Me.Digital_Output_GroupBox.PerformLayout()
        Me.Analog_Op_GroupBox.ResumeLayout(False)
        Me.Analog_Op_GroupBox.PerformLayout()
        Me.Auto_Mode_TabPage.ResumeLayout(False)
        Me.Auto_Mode_TabPage.PerformLayout()
        CType(Me.Test_DataDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Test_DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NORLALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Auto_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Auto_ModeBindingNavigator.ResumeLayout(False)
        Me.Auto_ModeBindingNavigator.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Burst_Mode_TabPage.ResumeLayout(False)
        Me.Burst_Mode_TabPage.PerformLayout()
        CType(Me.Test_DataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Burst_GroupBox.ResumeLayout(False)
        Me.Burst_GroupBox.PerformLayout()
        CType(Me.Burst_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Burst_ModeBindingNavigator.ResumeLayout(False)
        Me.Burst_ModeBindingNavigator.PerformLayout()
        Me.Capture_Mode_TabPage.ResumeLayout(False)
        Me.Capture_Mode_TabPage.PerformLayout()
        CType(Me.Test_DataDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Trigger_Level_GroupBox.ResumeLayout(False)
        Me.Trigger_Level_GroupBox.PerformLayout()
        Me.Sliding_Mode_GroupBox.ResumeLayout(False)
        Me.Continuous_Mode_GroupBox.ResumeLayout(False)
        Me.Mode_GroupBox.ResumeLayout(False)
        Me.Mode_GroupBox.PerformLayout()
        CType(Me.Capture_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Capture_ModeBindingNavigator.ResumeLayout(False)
        Me.Capture_ModeBindingNavigator.PerformLayout()
        Me.Plot_TabPage.ResumeLayout(False)
        Me.Plot_TabPage.PerformLayout()
        CType(Me.Test_DataDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlotSettings_GroupBox.ResumeLayout(False)
        Me.PlotSettings_GroupBox.PerformLayout()
        Me.Title_GroupBox.ResumeLayout(False)
        Me.Title_GroupBox.PerformLayout()
        Me.Plot_Range_GroupBox.ResumeLayout(False)
        Me.Plot_Range_GroupBox.PerformLayout()
        Me.Y2Axis_GroupBox.ResumeLayout(False)
        Me.Y2Axis_GroupBox.PerformLayout()
        Me.XAxis_GroupBox.ResumeLayout(False)
        Me.XAxis_GroupBox.PerformLayout()
        Me.Y1Axis_GroupBox.ResumeLayout(False)
        Me.Y1Axis_GroupBox.PerformLayout()
        CType(Me.Plot_ModeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Plot_ModeBindingNavigator.ResumeLayout(False)
        Me.Plot_ModeBindingNavigator.PerformLayout()
        Me.Calib_TabPage.ResumeLayout(False)
        Me.Calib_TabPage.PerformLayout()
        Me.Calib_GroupBox.ResumeLayout(False)
        CType(Me.CalibTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalibTableBindingNavigator.ResumeLayout(False)
        Me.CalibTableBindingNavigator.PerformLayout()
        CType(Me.Calib_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuaveTorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calib_TableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
