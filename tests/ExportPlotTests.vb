''' <summary>
''' Exports a row range to a spreadsheet and plots table columns on the form's graph, then checks
''' the file read back and the curve points. The table stores values as text. SetRows fills a column
''' from ID 1 upward, and Points reads a curve as X,Y pairs. Data1 picks X, Data2 gives curve 0 and
''' Data3 gives curve 1 on the Y2 axis.
''' </summary>
Public Class ExportPlotTests
    Inherits FormTest

    ''' <summary>
    ''' Auto and Burst export only rows Start to End, 2 to 4 here. Capture exports all 100 rows,
    ''' even though its ID boxes are also set to 2 and 4.
    ''' </summary>
    <Theory>
    <InlineData("Export_Button_Click", "Auto", 2, 4)>
    <InlineData("Export_Burst_Button_Click", "Burst", 2, 4)>
    <InlineData("Export_Capture_Button_Click", "Capture", 1, 100)>
    Public Sub Export_writes_the_header_and_the_rows_of_its_range(ByVal handler As String, ByVal name As String, ByVal first As Integer, ByVal last As Integer)
        form.Start_TextBox.Text = "2"
        form.End_TextBox.Text = "4"
        form.Start_ID_TextBox.Text = "2"
        form.End_ID_TextBox.Text = "4"
        Row(2).Vout1 = "1.5"
        Row(4).Din = "7"
        Dim message As String = Click(handler).Single()
        Dim path As String = message.Substring("Data Exported To ".Length)
        Assert.Equal(name & ".xlsx", IO.Path.GetFileName(path))
        Dim rows = MiniExcelLibs.MiniExcel.Query(path, useHeaderRow:=True).Cast(Of IDictionary(Of String, Object)).ToList()
        Assert.Equal({"ID", "Vout1", "Vout2", "Vout3", "DI", "Ain1", "Ain2", "Ain3", "Ain4", "Ain5", "Ain6", "Din"}, rows(0).Keys)
        ' The first exported row has ID first, so the row with ID n sits at index n - first.
        Assert.Equal(Enumerable.Range(first, last - first + 1), rows.Select(Function(r) CInt(r("ID"))))
        Assert.Equal("1.5", rows(2 - first)("Vout1"))
        Assert.Equal("7", rows(4 - first)("Din"))
        ' A cell never set is exported empty and reads back as null.
        Assert.Null(rows(4 - first)("Ain1"))
    End Sub

    Private Sub SetRows(ByVal column As String, ByVal values() As Double)
        For id As Integer = 1 To values.Length
            ' Values are written as text, because the table's columns hold strings.
            Row(id)(column) = values(id - 1).ToString()
        Next
    End Sub

    Private Function Points(ByVal curve As Integer) As IEnumerable(Of Double())
        Dim list As ZedGraph.IPointList = form.Aj_ZG1.GraphPane.CurveList(curve).Points
        Return Enumerable.Range(0, list.Count).Select(Function(i) New Double() {list(i).X, list(i).Y})
    End Function

    <Fact>
    Public Sub Plot_draws_Y1_and_Y2_over_the_ID_range()
        SetRows("Vout1", {1, 2, 3})
        SetRows("Ain1", {-1, -2, -3})
        form.Plot_EndID_TextBox.Text = "3"
        form.Data1_ComboBox.Text = "ID"
        form.Data2_ComboBox.Text = "Vout1"
        form.Data3_ComboBox.Text = "Ain1"
        Assert.Empty(Click("Plot_Button_Click"))
        Assert.Equal(2, form.Aj_ZG1.GraphPane.CurveList.Count)
        ' X comes from ID, so point n is (n, Vout1 of row n).
        Assert.Equal({New Double() {1, 1}, New Double() {2, 2}, New Double() {3, 3}}, Points(0))
        Assert.Equal({New Double() {1, -1}, New Double() {2, -2}, New Double() {3, -3}}, Points(1))
        Assert.True(form.Aj_ZG1.GraphPane.CurveList(1).IsY2Axis)
    End Sub

    <Fact>
    Public Sub Plot_of_a_difference_column_over_plots_on_the_earlier_curve()
        SetRows("Ain1", {5, 4})
        SetRows("Ain2", {1, 1.5})
        SetRows("Vout2", {7, 8})
        form.Plot_EndID_TextBox.Text = "2"
        form.Data3_ComboBox.Text = "NA"
        form.Data2_ComboBox.Text = "Vout2"
        Click("Plot_Button_Click")
        ' Ain1-2 is Ain1 minus Ain2 for each row: 5 - 1 = 4 and 4 - 1.5 = 2.5. With OverPlot
        ' ticked, the earlier Vout2 curve stays, so the graph holds two curves.
        form.Data2_ComboBox.Text = "Ain1-2"
        form.OverPlot_CheckBox.Checked = True
        Click("Plot_Button_Click")
        Assert.Equal(2, form.Aj_ZG1.GraphPane.CurveList.Count)
        Assert.Equal({New Double() {1, 7}, New Double() {2, 8}}, Points(0))
        Assert.Equal({New Double() {1, 4}, New Double() {2, 2.5}}, Points(1))
    End Sub

    <Theory>
    <InlineData("Ain3-4", -1, -2)>
    <InlineData("Ain1-2", 4, 5)>
    Public Sub Plot_takes_a_difference_column_on_X_Y1_and_Y2(ByVal y2 As String, ByVal first As Double, ByVal second As Double)
        SetRows("Ain1", {5, 6})
        SetRows("Ain2", {1, 1})
        SetRows("Ain3", {2, 2})
        SetRows("Ain4", {3, 4})
        SetRows("Ain5", {9, 8})
        SetRows("Ain6", {1, 2})
        form.Plot_EndID_TextBox.Text = "2"
        form.Data1_ComboBox.Text = "Ain1-2"
        form.Data2_ComboBox.Text = "Ain5-6"
        form.Data3_ComboBox.Text = y2
        Assert.Empty(Click("Plot_Button_Click"))
        Assert.Equal({New Double() {4, 8}, New Double() {5, 6}}, Points(0))
        Assert.Equal({New Double() {4, first}, New Double() {5, second}}, Points(1))
    End Sub

    <Fact>
    Public Sub Plot_with_an_empty_cell_in_range_sets_it_to_0_and_draws_nothing()
        SetRows("Ain1", {1, 2, 3})
        form.Plot_EndID_TextBox.Text = "3"
        form.Data3_ComboBox.Text = "NA"
        Row(2)("Vout1") = DBNull.Value
        form.Data2_ComboBox.Text = "Vout1"
        ' The empty cell is written back as 0, but the plot then exits, so the graph stays empty.
        Assert.Equal({"Null Entries Set To 0 - Exiting"}, Click("Plot_Button_Click"))
        Assert.Equal("0", Row(2).Vout1)
        Assert.Empty(form.Aj_ZG1.GraphPane.CurveList)
    End Sub
End Class
