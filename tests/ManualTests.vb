Public Class ManualTests
    Inherits FormTest

    Public Sub New()
        OpenPort()
    End Sub

    <Fact>
    Public Sub Click_to_Open_lists_the_port_and_picking_it_opens_it_for_Test_ATE()
        Assert.Equal({Port}, form.Available_Ports_ListBox.Items.Cast(Of String)())
        Assert.Equal(Port, form.which_port_TextBox.Text)
        Assert.True(CType(Field("mPort"), IO.Ports.SerialPort).IsOpen)
        Assert.Equal("AJ ATE Ready", form.Test_TextBox.Text)
    End Sub

    <Fact>
    Public Sub Test_ATE_times_out_and_closes_the_port_when_the_board_does_not_answer()
        Process.Start("pkill", "-STOP -f Board/bin/Board.exe").WaitForExit()
        Try
            Click("Test_Button_Click")
        Finally
            Process.Start("pkill", "-CONT -f Board/bin/Board.exe").WaitForExit()
        End Try
        Assert.Equal("Error: Serial Port Read Timed Out.", form.Test_TextBox.Text)
        Assert.False(CType(Field("mPort"), IO.Ports.SerialPort).IsOpen)
        ' A second click with the port now closed must report it as not open instead of trying to
        ' read.
        Click("Test_Button_Click")
        Assert.Equal("Error: Serial Port Not Open.", form.Test_TextBox.Text)
    End Sub

    <Fact>
    Public Sub Picking_a_port_that_is_gone_shows_the_error_and_leaves_the_port_closed()
        form.Available_Ports_ListBox.Items.Clear()
        form.Available_Ports_ListBox.Items.Add("/dev/ttyUSB9")
        ' Setting SelectedIndex raises SelectedIndexChanged, which tries to open the picked port,
        ' and this one does not exist.
        form.Available_Ports_ListBox.SelectedIndex = 0
        Assert.StartsWith("Error: ", form.Test_TextBox.Text)
        Assert.False(CType(Field("mPort"), IO.Ports.SerialPort).IsOpen)
    End Sub

    <Fact>
    Public Sub Set_Vout1_to_3_then_Read_AIN1_to_6_gives_the_volts_set()
        form.AOUT1_TextBox.Text = "5"
        form.AOUT2_TextBox.Text = "-2.5"
        form.AOUT3_TextBox.Text = "0"
        For Each handler As String In {"Set_AO1_Label_Click", "Set_AO2_Label_Click", "Set_AO3_Label_Click", "Read_A1_Label_Click", "Read_A2_Label_Click", "Read_A3_Label_Click", "Read_A4_Label_Click", "Read_A5_Label_Click", "Read_A6_Label_Click"}
            ' Every set and every read must finish without showing a message box.
            Assert.Empty(Click(handler))
        Next
        Assert.Equal({"300", "180", "200"}, {form.AN1_Button.Text, form.AN2_Button.Text, form.AN3_Button.Text})
        Assert.Equal({"300", "180", "200"}, {form.A1HEX_TextBox.Text, form.A2HEX_TextBox.Text, form.A3HEX_TextBox.Text})
        ' Inputs 4 to 6 repeat outputs 1 to 3, as each output is wired back to two inputs.
        Assert.Equal({"5", "-2.5", "0", "5", "-2.5", "0"},
                     {form.AIN1_Button.Text, form.AIN2_Button.Text, form.AIN3_Button.Text, form.AIN4_Button.Text, form.AIN5_Button.Text, form.AIN6_Button.Text})
    End Sub

    <Fact>
    Public Sub Set_ALL_then_Read_ALL_gives_each_input_its_wired_output()
        form.AOUT1_TextBox.Text = "2.5"
        form.AOUT2_TextBox.Text = "-5"
        form.AOUT3_TextBox.Text = "7.5"
        Assert.Empty(Click("Set_All_Label_Click"))
        Assert.Empty(Click("Read_All_Label_Click"))
        Assert.Equal({"2.5", "-5", "7.5", "2.5", "-5", "7.5"},
                     {form.AIN1_Button.Text, form.AIN2_Button.Text, form.AIN3_Button.Text, form.AIN4_Button.Text, form.AIN5_Button.Text, form.AIN6_Button.Text})
    End Sub

    <Fact>
    Public Sub A_non_numeric_box_is_set_to_0_V_with_its_message()
        form.AOUT1_TextBox.Text = "abc"
        ' The bad text is replaced by 0 and 0 V is sent, giving the same word 200 that AO3's 0
        ' gave in the test above.
        Assert.Equal({"Not A Valid Number - Setting 0"}, Click("Set_AO1_Label_Click"))
        Assert.Equal("0", form.AOUT1_TextBox.Text)
        Assert.Equal("200", form.AN1_Button.Text)
    End Sub

    <Fact>
    Public Sub Set_ALL_clamps_out_of_limit_values_near_and_far_to_10_V_with_their_messages()
        form.AOUT1_TextBox.Text = "12"
        form.AOUT2_TextBox.Text = "-1000000"
        form.AOUT3_TextBox.Text = "1E+9"
        ' 12 is just over the limit, while -1000000 and 1E+9 are far over it. The messages come in
        ' AO1, AO2, AO3 order.
        Assert.Equal({"Out of Limit - Setting 10", "Out of Limit - Setting -10", "Out of Limit - Setting 10"}, Click("Set_All_Label_Click"))
        Assert.Equal({"10", "-10", "10"}, {form.AOUT1_TextBox.Text, form.AOUT2_TextBox.Text, form.AOUT3_TextBox.Text})
        Click("Read_All_Label_Click")
        Assert.Equal({"10", "-10", "10"}, {form.AIN1_Button.Text, form.AIN2_Button.Text, form.AIN3_Button.Text})
    End Sub

    <Fact>
    Public Sub Set_Digital_Outputs_then_Read_Digital_Inputs_gives_the_value_and_bits()
        form.DO1_CheckBox.Checked = True
        form.DO3_CheckBox.Checked = True
        form.DO4_CheckBox.Checked = True
        Click("Set_DO_Label_Click")
        Assert.Equal("13", form.DO_Set_Value_TextBox.Text)
        Click("Read_DI_Label_Click")
        Assert.Equal("13", form.DI_Read_Value_TextBox.Text)
        ' DO1, DO3 and DO4 weigh 1, 4 and 8, so the value is 1 + 4 + 8 = 13. Read back, DI4 to DI1
        ' give 1101, which is also 13.
        Assert.Equal({"1", "1", "0", "1"}, {form.DI4_Button.Text, form.DI3_Button.Text, form.DI2_Button.Text, form.DI1_Button.Text})
    End Sub

    <Fact>
    Public Sub A_read_applies_the_calibration_offset_and_gain()
        ' The expected 9 matches (5 - 0.5) × 2, taking row 0's 0.5 as the offset and row 1's 2 as
        ' the gain. Calibrate_Button_Click must run before the read for them to apply.
        form.QuaveTorDataSet.Calib_Table(0).Ain1 = "0.5"
        form.QuaveTorDataSet.Calib_Table(1).Ain1 = "2"
        Click("Calibrate_Button_Click")
        form.AOUT1_TextBox.Text = "5"
        Click("Set_AO1_Label_Click")
        Click("Read_A1_Label_Click")
        Assert.Equal("9", form.AIN1_Button.Text)
    End Sub
End Class
