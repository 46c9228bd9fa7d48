Public Class ModeTests
    Inherits FormTest

    Public Sub New()
        OpenPort()
    End Sub

    'Waits for the stand-in to log the frame that a click sent, and returns it.
    Private Function LastFrame() As String
        Threading.Thread.Sleep(500)
        Return IO.File.ReadAllLines(If(Environment.GetEnvironmentVariable("BOARD_LOG"), "/tmp/board.log")).Last()
    End Function

    <Fact>
    Public Sub Auto_Run_reads_the_looped_back_inputs_into_each_row()
        For Each box As CheckBox In {form.AO1_CheckBox, form.AO2_CheckBox, form.AO3_CheckBox, form.DO_CheckBox, form.Ai1_CheckBox, form.Ai2_CheckBox, form.Ai3_CheckBox, form.Ai4_CheckBox, form.Ai5_CheckBox, form.Ai6_CheckBox, form.Di_CheckBox}
            box.Checked = True
        Next
        form.Start_TextBox.Text = "2"
        form.End_TextBox.Text = "3"
        ' Each ItemArray fills the first five columns: the ID, the three output volts and the
        ' digital output value. Skip(5) later takes the seven read columns that follow them.
        Row(2).ItemArray = {2, "2.5", "-5", "7.5", "6"}
        Row(3).ItemArray = {3, "-10", "10", "0", "9"}
        Assert.Empty(Click("Run_Auto_Button_Click"))
        Assert.Equal({"2.5", "-5", "7.5", "2.5", "-5", "7.5", "6"}, Row(2).ItemArray.Skip(5))
        Assert.Equal({"-10", "10", "0", "-10", "10", "0", "9"}, Row(3).ItemArray.Skip(5))
        ' Row 4 stays empty, which shows the run stops at End_TextBox's 3.
        Assert.True(Row(4).IsAin1Null())
    End Sub

    <Fact>
    Public Sub Auto_Run_sets_empty_and_non_numeric_cells_to_0_and_clamps_a_far_one()
        form.AO1_CheckBox.Checked = True
        form.AO2_CheckBox.Checked = True
        form.AO3_CheckBox.Checked = True
        form.Ai3_CheckBox.Checked = True
        ' Each output gets a different bad cell: empty, non-numeric and far out of limit, each
        ' producing its own message.
        Row(1).ItemArray = {1, DBNull.Value, "x", "1E+9"}
        Assert.Equal({"No Entry- Setting 0", "Not A Valid Number- Setting 0", "Out of Limit - Setting 10"}, Click("Run_Auto_Button_Click"))
        ' Ain3 reads back the clamped 10 from Vout3.
        Assert.Equal({"0", "0", "10", "10"}, {Row(1).Vout1, Row(1).Vout2, Row(1).Vout3, Row(1).Ain3})
    End Sub

    <Fact>
    Public Sub Burst_Load_Run_and_Read_bring_the_Vout3_words_back_into_Ain1()
        form.AOUT2_TextBox.Text = "-2.5"
        Click("Set_AO2_Label_Click")
        form.Start_ID_TextBox.Text = "3"
        form.End_ID_TextBox.Text = "12"
        form.Delay_TextBox.Text = "1"
        For id As Integer = 3 To 12
            ' (id - 7) × 1.25 runs from -5 at row 3 to 6.25 at row 12. All of these are within
            ' ±10, so Load shows no messages.
            Row(id).Vout3 = ((id - 7) * 1.25).ToString()
        Next
        Assert.Empty(Click("Load_Button_Click"))
        ' The asserted Freq is the reciprocal of the asserted Time: 1 / 0.001 = 1000.
        Assert.Equal({"0.0001", "1000", "0.001"}, {form.Delay_Button.Text, form.Freq_Button.Text, form.Time_Button.Text})
        Click("Run_Burst_Button_Click")
        Click("Read_Button_Click")
        For id As Integer = 3 To 12
            Assert.Equal(Row(id).Vout3, Row(id).Ain1)
            ' Ain2 holds, in every row, the -2.5 set on AO2 before the burst.
            Assert.Equal("-2.5", Row(id).Ain2)
        Next
        ' Row 13 lies past End_ID and is left unread.
        Assert.True(Row(13).IsAin1Null())
    End Sub

    <Fact>
    Public Sub Burst_Load_resets_bad_Vout3_cells_and_cuts_the_range_to_100_rows()
        form.End_ID_TextBox.Text = "150"
        Row(2).Vout1 = "3"
        Row(2).Vout3 = "x"
        Row(3).Vout3 = "-1E+9"
        ' Row 2's Vout1 of 3 is kept, since Load resets only the Vout3 cells.
        Assert.Equal({"Not A Valid Number - Setting 0", "Out of Limit - Setting -10"}, Click("Load_Button_Click"))
        Assert.Equal({"3", "0", "-10"}, {Row(2).Vout1, Row(2).Vout3, Row(3).Vout3})
        Assert.Equal("10", form.Freq_Button.Text)
        ' The frame carries 100: the End_ID of 150 is cut back to a hundred rows.
        Assert.Equal("A7 100 1 13", LastFrame())
    End Sub

    <Theory>
    <InlineData("Free", 2, "AB 0 1 1 3 0 13")>
    <InlineData("Continuous", 4, "AB 1 4 1 3 0 13")>
    <InlineData("Sliding", 6, "AB 2 6 1 3 0 13")>
    Public Sub Capture_Run_sends_the_mode_rate_edge_and_level(ByVal mode As String, ByVal rate As Integer, ByVal frame As String)
        CType(form.Mode_GroupBox.Controls(mode & "_RadioButton"), RadioButton).Checked = True
        ' The two combos get different indexes so that each expected frame shows which one its
        ' mode takes the rate from. The Continuous combo is set to rate only in the Continuous
        ' case.
        form.Continuous_Mode_ComboBox.SelectedIndex = 1
        form.Sliding_Mode_ComboBox.SelectedIndex = rate
        If mode = "Continuous" Then form.Continuous_Mode_ComboBox.SelectedIndex = rate
        form.Trigger_Level_TextBox.Text = "5"
        Assert.Empty(Click("Run_Capture_Button_Click"))
        Assert.Equal(frame, LastFrame())
    End Sub

    <Fact>
    Public Sub Capture_clamps_the_trigger_level_and_Read_Data_fills_rows_1_to_100()
        form.AOUT2_TextBox.Text = "-5"
        form.AOUT3_TextBox.Text = "2.5"
        Click("Set_All_Label_Click")
        form.HL_RadioButton.Checked = True
        form.Trigger_Level_TextBox.Text = "-20"
        ' The -20 is clamped to -10 with a single message, and the box is updated before the frame
        ' is sent.
        Assert.Equal({"Out of Limit - Setting -10"}, Click("Run_Capture_Button_Click"))
        Assert.Equal("-10", form.Trigger_Level_TextBox.Text)
        Assert.Equal("AB 0 1 0 0 0 13", LastFrame())
        Click("Read_Capture_Data_Button_Click")
        For id As Integer = 1 To 100
            ' In all rows 1 to 100, Ain1 returns AO3's 2.5 and Ain2 returns AO2's -5.
            Assert.Equal("2.5", Row(id).Ain1)
            Assert.Equal("-5", Row(id).Ain2)
        Next
    End Sub
End Class
