<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NORLALIX_TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Connect_COM_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Manual_Mode_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Auto_Mode_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Burst_Mode_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Test_Button As System.Windows.Forms.Button
    Friend WithEvents Test_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Close_Port_Button As System.Windows.Forms.Button
    Friend WithEvents selected_index_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents selected_value_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents item_count_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Com_Port_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Get_Ports_Button As System.Windows.Forms.Button
    Friend WithEvents Available_Ports_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Input_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DI_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Read_DI_Label As System.Windows.Forms.Label
    Friend WithEvents DI_Read_Value_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DI4_Label As System.Windows.Forms.Label
    Friend WithEvents DI3_Label As System.Windows.Forms.Label
    Friend WithEvents DI2_Label As System.Windows.Forms.Label
    Friend WithEvents DI1_Label As System.Windows.Forms.Label
    Friend WithEvents DI3_Button As System.Windows.Forms.Button
    Friend WithEvents DI4_Button As System.Windows.Forms.Button
    Friend WithEvents DI1_Button As System.Windows.Forms.Button
    Friend WithEvents DI2_Button As System.Windows.Forms.Button
    Friend WithEvents Analog_Inputs_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents A6HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A5HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A4HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A3HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A2HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A1HEX_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AIN6_Button As System.Windows.Forms.Button
    Friend WithEvents AIN5_Button As System.Windows.Forms.Button
    Friend WithEvents AIN4_Button As System.Windows.Forms.Button
    Friend WithEvents AIN3_Button As System.Windows.Forms.Button
    Friend WithEvents AIN2_Button As System.Windows.Forms.Button
    Friend WithEvents AIN1_Button As System.Windows.Forms.Button
    Friend WithEvents Read_All_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A6_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A5_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A4_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A3_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A2_Label As System.Windows.Forms.Label
    Friend WithEvents Read_A1_Label As System.Windows.Forms.Label
    Friend WithEvents Output_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents which_port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Digital_Output_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DO_Set_Value_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DO4_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Set_DO_Label As System.Windows.Forms.Label
    Friend WithEvents DO3_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DO2_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DO1_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Analog_Op_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AN3_Button As System.Windows.Forms.Button
    Friend WithEvents AN2_Button As System.Windows.Forms.Button
    Friend WithEvents AN1_Button As System.Windows.Forms.Button
    Friend WithEvents Set_All_Label As System.Windows.Forms.Label
    Friend WithEvents Set_AO3_Label As System.Windows.Forms.Label
    Friend WithEvents Set_AO2_Label As System.Windows.Forms.Label
    Friend WithEvents Set_AO1_Label As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AOUT3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AOUT2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AOUT1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Connect_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents End_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Start_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Start_ID_Label As System.Windows.Forms.Label
    Friend WithEvents Cycles_Label As System.Windows.Forms.Label
    Friend WithEvents End_ID_Label As System.Windows.Forms.Label
    Friend WithEvents Cycles_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Delay_mS_Label As System.Windows.Forms.Label
    Friend WithEvents DelayTextbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AO2_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AO1_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AO3_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DO_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ai6_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ai1_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ai2_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ai3_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ai4_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ai5_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Di_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Run_Auto_Button As System.Windows.Forms.Button
    Friend WithEvents Burst_ModeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Burst_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents Read_Button As System.Windows.Forms.Button
    Friend WithEvents Run_Burst_Button As System.Windows.Forms.Button
    Friend WithEvents Load_Button As System.Windows.Forms.Button
    Friend WithEvents Burst_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Repeat_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Burst_Cycles_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Delay_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents End_ID_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Start_ID_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Repeat_Cycles_Label As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents add_delay_Label As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Plot_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Plot_ModeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlotMode_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlotSettings_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Title_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Title_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Plot_Range_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Plot_StartID_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Plot_EndID_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Instruction_Label As System.Windows.Forms.Label
    Friend WithEvents Y2Axis_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Y2Label_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data3_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents XAxis_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Data1_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents XLabel_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Y1Axis_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Data2_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Y1Label_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OverPlot_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plot_Button As System.Windows.Forms.Button
    Friend WithEvents Aj_ZG1 As ZedGraph.ZedGraphControl
    Friend WithEvents Symbols_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Export_Button As System.Windows.Forms.Button
    Friend WithEvents Excel_MsgBox1 As System.Windows.Forms.Button
    Friend WithEvents Excel_MsgBox2 As System.Windows.Forms.Button
    Friend WithEvents Export_Burst_Button As System.Windows.Forms.Button
    Friend WithEvents Run_Time_Label As System.Windows.Forms.Label
    Friend WithEvents Freq_Label As System.Windows.Forms.Label
    Friend WithEvents Time_Button As System.Windows.Forms.Button
    Friend WithEvents Freq_Button As System.Windows.Forms.Button
    Friend WithEvents delay_Label As System.Windows.Forms.Label
    Friend WithEvents Delay_Button As System.Windows.Forms.Button
    Friend WithEvents Capture_Mode_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Capture_ModeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Capture_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents Mode_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Sliding_Mode_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Continuous_Mode_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Continuous_Mode_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Sliding_Mode_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Trigger_Level_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Trigger_Level_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trigger_Value_Label As System.Windows.Forms.Label
    Friend WithEvents Excel_MsgBox3 As System.Windows.Forms.Button
    Friend WithEvents Export_Capture_Button As System.Windows.Forms.Button
    Friend WithEvents Read_Capture_Data_Button As System.Windows.Forms.Button
    Friend WithEvents Run_Capture_Button As System.Windows.Forms.Button
    Friend WithEvents HL_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LH_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Sliding_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Continuous_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Free_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Edge_Label As System.Windows.Forms.Label
    Friend WithEvents About_Page As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents Calib_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents QuaveTorDataSet As NORLALIX.QuaveTorDataSet
    Friend WithEvents Calib_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Calib_TableTableAdapter As NORLALIX.QuaveTorDataSetTableAdapters.Calib_TableTableAdapter
    Friend WithEvents Calib_TableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents NORLALIXDataSet As NORLALIX.NORLALIXDataSet
    Friend WithEvents Test_DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Test_DataTableAdapter As NORLALIX.NORLALIXDataSetTableAdapters.Test_DataTableAdapter
    Friend WithEvents Test_DataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Auto_ModeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AutoAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AutoFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoCurrentPos As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AutoSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Test_DataDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Test_DataDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Test_DataDataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalibTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveCalibData As System.Windows.Forms.ToolStripButton
    Friend WithEvents Calibrate_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Calib_GroupBox As System.Windows.Forms.GroupBox

    Public myAbout As AboutBox1
    Public Shared selected_com_port As String
    Private myCalibRow As System.Data.DataRow
    Private myCalibCol As System.Data.DataColumn
    Private CalCol As Byte
    Private CalRow As Byte
    Private os1 As String
    Private os2 As String
    Private os3 As String
    Private os4 As String
    Private os5 As String
    Private os6 As String
    Private g1 As String
    Private g2 As String
    Private g3 As String
    Private g4 As String
    Private g5 As String
    Private g6 As String
    Private myRow As System.Data.DataRow
    Private myCol As System.Data.DataColumn
    Private colNo As Byte
    Private rowNo As Short
    Private ID_Start_Auto As Short
    Private ID_End_Auto As Short
    Private delayms As Short
    Private data_words As Short
    Private cycles As Byte
    Private repeat_cycles As Byte
    Private delay_mult As Byte
    Private ID_Start As Short
    Private ID_End As Short
    Private Freq As Double
    Private Run_Time As Double
    Private Add_Delay As Double
    Private Shift As Byte
    Private myRow1 As System.Data.DataRow
    Private myColumn1 As System.Data.DataColumn
    Private myColumn2 As System.Data.DataColumn
    Private colNoX As Byte
    Private colNoY As Byte
    Private ColNoY2 As Byte
    Private Input_Text As String
    Private Output_Text As String
    Private Plot_Error As Boolean
    Private numericCheck As Boolean
    Private voutdata As Short
    Private vindata As String
    Private voutdata1 As String
    Private byte_temp As String
    Private vout_msb As Byte
    Private vout_lsb As Byte
    Private digital_out As Byte
    Private dbyte_out As Short
    Private dbit_0 As Short
    Private dbit_1 As Short
    Private dbit_2 As Short
    Private dbit_3 As Short
    Private read_temp As Double
    Private read_temp1 As Double
    Private digin_temp As String
    Private digin_temp1 As String
    Private mode As Byte
    Private mult1 As Byte
    Private mult2 As Byte
End Class
