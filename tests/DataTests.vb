''' <summary>
''' Checks the form's two data sets against the database: loading, saving from each tab, and
''' repairing bad calibration cells. Each save test reads the table back through a new adapter into
''' a new table, so the check sees what reached the database and not the form's own rows.
''' </summary>
Public Class DataTests
    Inherits FormTest

    <Fact>
    Public Sub Load_fills_the_test_rows_and_the_calibration()
        Assert.Equal(100, form.NORLALIXDataSet.Test_Data.Count)
        Assert.Equal("0", Row(100).Vout3)
        Assert.Equal("Offset", form.QuaveTorDataSet.Calib_Table(0).Data)
        Assert.Equal("Gain", form.QuaveTorDataSet.Calib_Table(1).Data)
        Assert.Equal("0", Field("os1"))
        Assert.Equal("1", Field("g6"))
    End Sub

    <Fact>
    Public Sub Save_Data_writes_an_edited_cell_to_the_database()
        ' Row(5) is read back as saved(4), so Row takes a 1-based row number.
        Row(5).Vout1 = "2.5"
        form.Capture_Save.PerformClick()
        Dim saved As New NORLALIXDataSet.Test_DataDataTable
        Call New NORLALIXDataSetTableAdapters.Test_DataTableAdapter().Fill(saved)
        Assert.Equal("2.5", saved(4).Vout1)
        ReloadDatabase()
    End Sub

    <Fact>
    Public Sub Calibrate_resets_an_empty_offset_and_a_non_numeric_gain_with_a_message()
        form.QuaveTorDataSet.Calib_Table(0)("Ain2") = DBNull.Value
        form.QuaveTorDataSet.Calib_Table(1).Ain3 = "abc"
        ' Row 0 of Calib_Table holds offsets and row 1 gains, so the empty offset becomes 0 and
        ' the bad gain 1, with the messages in that order, and os2 and g3 take the new values.
        Assert.Equal({"Not A Valid Number - Setting 0", "Not A Valid Number - Setting 1"}, Click("Calibrate_Button_Click"))
        Assert.Equal("0", form.QuaveTorDataSet.Calib_Table(0).Ain2)
        Assert.Equal("1", form.QuaveTorDataSet.Calib_Table(1).Ain3)
        Assert.Equal("0", Field("os2"))
        Assert.Equal("1", Field("g3"))
    End Sub

    <Fact>
    Public Sub Save_on_the_Calibrate_tab_persists()
        form.QuaveTorDataSet.Calib_Table(0).Ain6 = "0.25"
        form.SaveCalibData.PerformClick()
        Dim saved As New QuaveTorDataSet.Calib_TableDataTable
        Call New QuaveTorDataSetTableAdapters.Calib_TableTableAdapter().Fill(saved)
        Assert.Equal("0.25", saved(0).Ain6)
        ReloadDatabase()
    End Sub
End Class
