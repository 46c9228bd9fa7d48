' Drives a board on a serial port: it sends output levels and burst settings, starts burst or
' capture runs, and reads analog and digital inputs back into rows of the Test_Data table. Values
' going out are turned from volts into a 0 to 1024 count with count = volts*512/10 + 512. Values
' coming back are turned into volts with count*10/512 - 10, then corrected by the per-channel
' offset and gain that get_calib_data loads from Calib_Table. Load must run before Run Burst,
' because Load sets Run_Time and Run Burst waits on it. The routines share form-level fields such
' as rowNo, colNo, myRow, ID_Start, ID_End, Input_Text and the myHex buffers, so each sets what it
' needs before use. A ZedGraph plot and an Excel export read the same rows.
Imports ZedGraph

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form
    'routines for reading inputs, loading data for burst, running and reading burst, and plotting.

    '===============================Load, Save, Run, Read, Plot Button Routines=============================

    '===================================================================================
    '=======================Mode Burst==========================================
    '==================================================================================

    Private Sub Read_Inputs()
        ' Reads each channel whose checkbox is ticked into the row at the current rowNo, so the
        ' caller must set rowNo first. For each channel it clears stale input, sends that
        ' channel's 5-byte command, waits 5 ms and reads a 2-byte reply, high byte first. Example:
        ' a reply of 3, 0 gives count 768, which is 768*10/512 - 10 = 5 V before the offset and
        ' gain; the result is rounded to 2 decimals.
        Dim vin As Double
        Dim vin_flt As Double
        Dim vin_readdata As Byte()
        ReDim vin_readdata(5)   'need buffer 2 bytes
        Dim din_readdata As Byte()
        ReDim din_readdata(3)

        'set up byte array for sending commands
        Dim myHexA2_() As Byte = {65, 49, 13, 13, 13, 65, 50, 13, 13, 13, 65, 51, 13, 13, 13, 65, 52, 13, 13, 13, 65, 53, 13, 13, 13, 65, 54, 13, 13, 13, 65, 65, 13, 13, 13}
        Dim myHexA3_() As Byte = {68, 73, 13, 13, 13}
        myRow = NORLALIXDataSet.Test_Data(rowNo)

        'Analog input read loop
        'analog input read format send byte array read response values and count
        'returns readings x - 512 * 10/512
        If (Ai1_CheckBox.Checked = True) Then
            ' Each analog channel sends the next 5-byte slice of myHexA2_. Channels 1 to 6 use
            ' offsets 0, 5, 10, 15, 20 and 25 and store into columns 5 to 10.
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 0, 5)
            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            ' The offset is subtracted before the gain is applied; with os1 = 0.1 and g1 = 2, a 5
            ' V reading becomes 9.8.
            vin_flt = (vin_flt - os1) * g1
            myRow(5) = Math.Round(vin_flt, 2)
        End If

        If (Ai2_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 5, 5)
            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            vin_flt = (vin_flt - os2) * g2
            myRow(6) = Math.Round(vin_flt, 2)
        End If

        If (Ai3_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 10, 5)
            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            vin_flt = (vin_flt - os3) * g3
            myRow(7) = Math.Round(vin_flt, 2)
        End If

        If (Ai4_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 15, 5)
            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            vin_flt = (vin_flt - os4) * g4
            myRow(8) = Math.Round(vin_flt, 2)
        End If

        If (Ai5_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 20, 5)

            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            vin_flt = (vin_flt - os5) * g5
            myRow(9) = Math.Round(vin_flt, 2)
        End If

        If (Ai6_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA2_, 25, 5)
            Threading.Thread.Sleep(5)
            Read_232(vin_readdata, 0, 2)
            vin = vin_readdata(0) * 256 + vin_readdata(1)
            vin_flt = (vin * 10 / 512) - 10
            vin_flt = (vin_flt - os6) * g6
            myRow(10) = Math.Round(vin_flt, 2)
        End If

        If (Di_CheckBox.Checked = True) Then
            mPort.DiscardInBuffer()
            mPort.Write(myHexA3_, 0, 5)
            Threading.Thread.Sleep(5)
            ' Two bytes are read, but only the first is stored, in column 11 (Din).
            Read_232(din_readdata, 0, 2)
            myRow(11) = din_readdata(0)
        End If

    End Sub
    ''' <summary>
    ''' Exports the rows between Start_TextBox and End_TextBox to Auto.xlsx; this range is not
    ''' capped at 100 rows.
    ''' </summary>
    Private Sub Export_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export_Button.Click

        'use current entries in start end box

        ID_Start = Start_TextBox.Text
        ID_End = End_TextBox.Text

        'Call the sub to export the excel data
        Input_Text = "Auto"

        ExportAjDataToExcel()
    End Sub
    ''' <summary>
    ''' Sends the burst setup: a 2-byte header and a 3-byte block holding the row count and cycles,
    ''' then one 2-byte count per row taken from column 3. It also shows the step delay, pass
    ''' frequency and total run time on their buttons.
    ''' </summary>
    Private Sub Load_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_Button.Click

        'update the burst cycles in myHexRest(1)

        Load_Button.Text = "Busy"
        Load_Button.Update()

        cycles = Burst_Cycles_TextBox.Text
        repeat_cycles = Repeat_TextBox.Text
        delay_mult = Delay_TextBox.Text

        ID_Start = Start_ID_TextBox.Text
        ID_End = End_ID_TextBox.Text

        ' Caps the span at 100 rows: start 1 with end 150 becomes end 100.
        If (ID_End - ID_Start >= 99) Then
            ID_End = ID_Start + 99
        End If

        ' Each delay step adds 0.1 ms: delay 1 gives 0.0001 s and delay 3 gives 0.0003 s.
        Add_Delay = 0.0001 + 0.0001 * (delay_mult - 1)
        Delay_Button.Text = Add_Delay

        ' One pass over the rows takes rows * Add_Delay; 100 rows at 0.0001 s take 0.01 s, so Freq
        ' = 100.
        Freq = 1 / (((ID_End - ID_Start) + 1) * Add_Delay)
        Freq_Button.Text = Freq

        ' Run_Time is kept for Run_Burst_Button_Click, which sleeps on it; with Freq 100, 10
        ' cycles and 2 repeats it is 0.2 s.
        Run_Time = (1 / (Freq)) * cycles * repeat_cycles
        Time_Button.Text = Run_Time

        data_words = (ID_End - ID_Start) + 1
        ' Column 3 is the one Get_Col_No maps to Vout3. ExportAjDataToExcel also loops over colNo,
        ' so colNo is set here before the load loop.
        colNo = 3
        myHexRest(0) = data_words
        myHexRest(1) = cycles

        ' The count in myHexRest(0) matches the number of 2-byte values sent by the loop below.
        mPort.Write(myHexA4, 0, 2)
        mPort.Write(myHexRest, 0, 3)

        ' IDs are 1-based and table rows are 0-based, hence the -1.
        For rowNo = ID_Start - 1 To ID_End - 1

            myRow = NORLALIXDataSet.Test_Data(rowNo)
            ' An empty cell is written back as 0 so that the table and the value sent agree.
            If myRow(colNo) Is System.DBNull.Value Then
                MessageBox.Show("No Entry - Setting 0")
                myRow(colNo) = 0
            End If
            vindata = myRow(colNo)  'happens when empty
            numericCheck = IsNumeric(vindata)   'errors here when cell value not valid
            If (numericCheck = False) Then
                MessageBox.Show("Not A Valid Number - Setting 0")
                myRow(colNo) = 0
                vindata = 0
            End If

            ' Min then Max pins any value outside the range to 1025 or -1, so the checks below can
            ' tell it is out of range. For example, 12 V gives 1126.4, which becomes 1025, is sent
            ' as 1024, and the cell is rewritten as 10.
            voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512 / 10) + 512))

            If (voutdata > 1024) Then
                voutdata = 1024
                MessageBox.Show("Out of Limit - Setting 10")
                myRow(colNo) = 10
            ElseIf (voutdata < 0) Then
                voutdata = 0
                MessageBox.Show("Out of Limit - Setting -10")
                myRow(colNo) = -10
            End If

            ' Splits the count high byte first: 5 V is 768, giving 3 and 0; 10 V is 1024, giving 4
            ' and 0.
            vout_msb = Fix(voutdata / 256)
            vout_lsb = voutdata - vout_msb * 256

            myHexA7(0) = vout_msb
            myHexA7(1) = vout_lsb

            'set aj counters run burst
            mPort.Write(myHexA7, 0, 2)

        Next
        Load_Button.Text = "Load Data"
    End Sub
    ''' <summary>
    ''' Sends the autocapture header with the repeat count and delay multiplier, then blocks the UI
    ''' thread for Run_Time plus 0.5 s. For example, 0.2 s gives a 700 ms sleep. Run_Time is not
    ''' recomputed here, so the wait uses the value Load last computed.
    ''' </summary>
    Private Sub Run_Burst_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run_Burst_Button.Click

        Shift = 0

        Run_Burst_Button.Text = "Busy"
        Run_Burst_Button.Update()

        repeat_cycles = Repeat_TextBox.Text
        delay_mult = Delay_TextBox.Text

        myHexRest(0) = repeat_cycles
        myHexRest(1) = delay_mult

        mPort.Write(myHexA5, 0, 2)         'autocapture
        mPort.Write(myHexRest, 0, 3)        'burst resp
        System.Threading.Thread.Sleep((Run_Time + 0.5) * 1000)  'run time plus .5 seconds in milliseconds
        Run_Burst_Button.Text = "Run"
    End Sub
    ''' <summary>
    ''' Applies the same 100-row cap as Load before reading sample memory into the rows.
    ''' </summary>
    Private Sub Read_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_Button.Click
        Shift = 0
        ID_Start = Start_ID_TextBox.Text
        ID_End = End_ID_TextBox.Text

        If (ID_End - ID_Start >= 99) Then
            ID_End = ID_Start + 99
        End If
        Read_Sample_Memory()
    End Sub
    ''' <summary>
    ''' Reads the board's sample memory into Ain1 and Ain2 of rows ID_Start to ID_End; Burst and
    ''' Capture Read Data both use it.
    ''' </summary>
    Private Sub Read_Sample_Memory()
        ' Always asks for 140 words per channel, so the reply is 2 channels * 140 words * 2 bytes
        ' = 560 bytes, whatever the row range. Only the first (ID_End - ID_Start + 1) words of
        ' each channel are used below.
        data_words = 140   '(ID_End - ID_Start) + 1, but get all words.
        myHexRest(0) = data_words
        mPort.DiscardInBuffer()
        mPort.Write(myHexA6, 0, 2)
        mPort.Write(myHexRest, 0, 3)

        'Read data done sending between 2 and 7 mS grab between 20 and 30 mS

        System.Threading.Thread.Sleep(30)
        ' Reads the reply in two 280-byte halves, with a 30 ms pause before each.
        Read_232(myHexA8, 0, 280) 'Make sure bytes in buffer
        System.Threading.Thread.Sleep(30)
        Read_232(myHexA8, 280, 280)
        ' The request is then sent again and read into the same offsets of myHexA8, so only the
        ' bytes of this second pass reach the table.
        mPort.DiscardInBuffer()

        mPort.Write(myHexA6, 0, 2)
        mPort.Write(myHexRest, 0, 3)

        System.Threading.Thread.Sleep(30)
        Read_232(myHexA8, 0, 280) 'Make sure bytes in buffer
        System.Threading.Thread.Sleep(30)
        Read_232(myHexA8, 280, 280)

        'extract data from myHexA8(), combine byte pairs into words.
        Dim c_, i_ As Int16
        ' Bytes 0-279 hold 140 Ain1 words and bytes 280-559 hold 140 Ain2 words, each high byte
        ' first; c_ carries on from 280 into the second loop.
        c_ = 0
        For i_ = 0 To 139
            myHexA9(i_) = myHexA8(c_ + 0) * 256 + myHexA8(c_ + 1)
            c_ = c_ + 2
        Next

        For i_ = 140 To 279
            myHexA10(i_ - 140) = myHexA8(c_ + 0) * 256 + myHexA8(c_ + 1)
            c_ = c_ + 2
        Next

        'put data into mydataset

        c_ = 0
        Dim x_flt As Double
        ' Word 0 goes to row ID_Start, word 1 to the next row, and so on. Ain1 uses os1/g1 and
        ' Ain2 uses os2/g2; a word of 256 gives 256*10/512 - 10 = -5 V before those are applied.
        For rowNo = ID_Start - 1 To ID_End - 1
            myRow = NORLALIXDataSet.Test_Data(rowNo)
            x_flt = myHexA9(c_)
            x_flt = x_flt * 10 / 512 - 10   '10/512 = 0.0195312
            x_flt = (x_flt - os1) * g1
            myRow(5) = Math.Round(x_flt, 2)

            x_flt = myHexA10(c_)
            x_flt = x_flt * 10 / 512 - 10
            x_flt = (x_flt - os2) * g2

            myRow(6) = Math.Round(x_flt, 2)
            c_ = c_ + 1
        Next


    End Sub
    ''' <summary>
    ''' Shared by the Burst and Capture save buttons. Validate commits an edit still open in a bound
    ''' control, EndEdit pushes it from the binding source into the table, and Update writes changed
    ''' rows to the database. Skipping either earlier step can leave the last edit unsaved.
    ''' </summary>
    Private Sub Burst_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Burst_Save.Click, Capture_Save.Click
        Me.Validate()
        Me.Test_DataBindingSource.EndEdit()
        Me.Test_DataTableAdapter.Update(Me.NORLALIXDataSet.Test_Data)
    End Sub
    '===================================================================================
    '=======================Mode Capture==========================================
    '==================================================================================
    ''' <summary>
    ''' Sends "AB" with the mode (0 Free, 1 Continuous, 2 Sliding), the index of the chosen rate and
    ''' the edge (1 for L to H), then the trigger level as a high and low byte of the same 0..1024
    ''' count the outputs use.
    ''' </summary>
    Private Sub Run_Capture_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run_Capture_Button.Click
        ' Mode defaults to 0 (Free), and the rate index comes from the Continuous combo unless
        ' Sliding is chosen, so Free mode also sends that index.
        mode = 0
        mult1 = Continuous_Mode_ComboBox.SelectedIndex
        If Continuous_RadioButton.Checked Then
            mode = 1
        ElseIf Sliding_RadioButton.Checked Then
            mode = 2
            mult1 = Sliding_Mode_ComboBox.SelectedIndex
        End If
        If LH_RadioButton.Checked Then
            mult2 = 1
        Else
            mult2 = 0
        End If

        ' The trigger level uses the same volts-to-count rule and ±10 V limits as Load; -2.5 V
        ' gives 384, which is sent as 1 and 128.
        vindata = Trigger_Level_TextBox.Text
        numericCheck = IsNumeric(vindata)
        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Setting 0")
            Trigger_Level_TextBox.Text = 0
            vindata = 0
        End If

        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512 / 10) + 512))
        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            Trigger_Level_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            Trigger_Level_TextBox.Text = -10
        End If

        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)
        ' Only bytes 2 to 4 of myHex10 are set here, but all 5 bytes are sent.
        myHex10(2) = mode
        myHex10(3) = mult1
        myHex10(4) = mult2
        ' Only the first two bytes of myHexRest are set; its third byte is sent as it was last
        ' left.
        myHexRest(0) = vout_msb
        myHexRest(1) = vout_lsb

        mPort.Write(myHex10, 0, 5)
        mPort.Write(myHexRest, 0, 3)
    End Sub
    ''' <summary>
    ''' Capture always fills rows 1 to 100, so Read_Sample_Memory uses the first 100 of the 140
    ''' words per channel.
    ''' </summary>
    Private Sub Read_Capture_Data_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_Capture_Data_Button.Click
        ID_Start = 1
        ID_End = 100
        Read_Sample_Memory()
    End Sub
    ''' <summary>
    ''' Exports capture rows 1 to 100 to Capture.xlsx.
    ''' </summary>
    Private Sub Export_Capture_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export_Capture_Button.Click
        ID_Start = 1
        ID_End = 100
        Input_Text = "Capture"
        ExportAjDataToExcel()
    End Sub
    ''' <summary>
    ''' Exports the burst range to Burst.xlsx; unlike Load and Read, this range is not capped at 100
    ''' rows.
    ''' </summary>
    Private Sub Export_Burst_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export_Burst_Button.Click

        'use current entries in start end box

        ID_Start = Start_ID_TextBox.Text
        ID_End = End_ID_TextBox.Text

        'Call the sub to export the excel data
        Input_Text = "Burst"
        ExportAjDataToExcel()

    End Sub
    '=================================================================================================
    'Plot Button code
    '=================================================================================================
    'Combo boxes select data columns and add them to plot only enter titles if following a first plot
    'combo boxes have to be strings, so box value has to be converted to real column number
    'by calling Get_Col_No(Input_Text) returns col # as string.

    Private Sub Plot_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plot_Button.Click

        ' Plots rows Plot_StartID to Plot_EndID. A first pass replaces the empty cells it checks
        ' with 0 and flags them, and curves are built only if nothing was flagged. The zeros stay
        ' in the table, so a later click reads them as values.
        Plot_Error = False
        Input_Text = Data1_ComboBox.Text
        Get_Col_No()
        ' Output_Text is a string, and assigning it here converts it to a number. Text that
        ' matches no case leaves Output_Text as the previous call set it.
        colNoX = Output_Text

        Input_Text = Data2_ComboBox.Text
        Get_Col_No()
        colNoY = (Output_Text)

        ' When Data3 is NA, ColNoY2 keeps its earlier value, and the null pass below still checks
        ' it.
        If (Data3_ComboBox.Text <> "NA") Then
            Input_Text = Data3_ComboBox.Text
            Get_Col_No()
            ColNoY2 = (Output_Text)
        End If

        Dim myPane As GraphPane = Aj_ZG1.GraphPane

        ' With OverPlot ticked, earlier curves and text objects stay and the new ones are added on
        ' top.
        If OverPlot_CheckBox.Checked Then
        Else
            Aj_ZG1.GraphPane.CurveList.Clear()
            Aj_ZG1.GraphPane.GraphObjList.Clear()
        End If

        myPane.Title.Text = Title_TextBox.Text
        myPane.XAxis.Title.Text = XLabel_TextBox.Text
        myPane.YAxis.Title.Text = Y1Label_TextBox.Text

        If (Data3_ComboBox.Text <> "NA") Then
            myPane.Y2Axis.Title.Text = Y2Label_TextBox.Text
        End If

        ID_Start = Plot_StartID_TextBox.Text
        ID_End = Plot_EndID_TextBox.Text

        'Get data arrays read data into array x, y, y2
        'set colors

        Dim myPaneList1 As New PointPairList
        Dim myPaneList2 As New PointPairList
        Dim x_dbl, y_dbl, y2_dbl As Double

        'create a blank graph with the default title, x,y axis labels
        'Create Curve Items to add to the graph,them to the plot

        'handle case where null cell entry set to 0              
        For rowNo = ID_Start - 1 To ID_End - 1
            myRow = NORLALIXDataSet.Test_Data(rowNo)
            myRow1 = NORLALIXDataSet.Test_Data(rowNo)
            ' Codes 13, 14 and 15 stand for differences of Ain pairs (columns 5-6, 7-8 and 9-10),
            ' so the two source columns are checked rather than a column of that number.
            If (colNoX = 13) Then
                If myRow(5) Is System.DBNull.Value Then
                    myRow(5) = 0
                    Plot_Error = True
                ElseIf myRow(6) Is System.DBNull.Value Then
                    myRow(6) = 0
                    Plot_Error = True
                End If
            ElseIf (colNoX = 14) Then
                If myRow(7) Is System.DBNull.Value Then
                    myRow(7) = 0
                    Plot_Error = True
                ElseIf myRow(8) Is System.DBNull.Value Then
                    myRow(8) = 0
                    Plot_Error = True
                End If
            ElseIf (colNoX = 15) Then
                If (myRow(9) Is System.DBNull.Value) Then
                    myRow(9) = 0
                    Plot_Error = True
                ElseIf myRow(10) Is System.DBNull.Value Then
                    myRow(10) = 0
                    Plot_Error = True
                End If
            ElseIf (myRow(colNoX) Is System.DBNull.Value) Then
                myRow(colNoX) = 0
                Plot_Error = True
            End If
            If (colNoY = 13) Then
                If myRow(5) Is System.DBNull.Value Then
                    myRow(5) = 0
                    Plot_Error = True
                ElseIf myRow(6) Is System.DBNull.Value Then
                    myRow(6) = 0
                    Plot_Error = True
                End If
            ElseIf (colNoY = 14) Then
                If (myRow(7) Is System.DBNull.Value) Then
                    myRow(7) = 0
                    Plot_Error = True
                ElseIf myRow(8) Is System.DBNull.Value Then
                    myRow(8) = 0
                    Plot_Error = True
                End If
            ElseIf (colNoY = 15) Then
                If (myRow(9) Is System.DBNull.Value) Then
                    myRow(9) = 0
                    Plot_Error = True
                ElseIf myRow(10) Is System.DBNull.Value Then
                    myRow(10) = 0
                    Plot_Error = True
                End If
            ElseIf (myRow(colNoY) Is System.DBNull.Value) Then
                myRow(colNoY) = 0
                Plot_Error = True
            End If
            If (ColNoY2 = 13) Then
                If myRow(5) Is System.DBNull.Value Then
                    myRow(5) = 0
                    Plot_Error = True
                ElseIf myRow(6) Is System.DBNull.Value Then
                    myRow(6) = 0
                    Plot_Error = True
                End If
            ElseIf (ColNoY2 = 14) Then
                If myRow(7) Is System.DBNull.Value Then
                    myRow(7) = 0
                    Plot_Error = True
                ElseIf myRow(8) Is System.DBNull.Value Then
                    myRow(8) = 0
                    Plot_Error = True
                End If
            ElseIf (ColNoY2 = 15) Then
                If myRow(9) Is System.DBNull.Value Then
                    myRow(9) = 0
                    Plot_Error = True
                ElseIf myRow(10) Is System.DBNull.Value Then
                    myRow(10) = 0
                    Plot_Error = True
                End If
            ElseIf (myRow(ColNoY2) Is System.DBNull.Value) Then
                myRow(ColNoY2) = 0
                Plot_Error = True
            End If
        Next

        'only if no errors
        If (Plot_Error = False) Then
            For rowNo = ID_Start - 1 To ID_End - 1
                myRow = NORLALIXDataSet.Test_Data(rowNo)
                myRow1 = NORLALIXDataSet.Test_Data(rowNo)
                If (colNoX = 13) Then
                    ' Example: Ain1 2.5 and Ain2 1.0 give x = 1.5.
                    x_dbl = (myRow(5) - myRow(6))
                ElseIf (colNoX = 14) Then
                    x_dbl = (myRow(7) - myRow(8))
                ElseIf (colNoX = 15) Then
                    x_dbl = (myRow(9) - myRow(10))
                Else
                    x_dbl = (myRow(colNoX))
                End If

                ' Codes 4 (Dout) and 11 (Din) are halved before plotting; a Din of 6 plots as 3.
                If (colNoY = 4) Then
                    y_dbl = (myRow(colNoY))
                    y_dbl = y_dbl / 2
                    myPaneList1.Add(x_dbl, y_dbl)
                ElseIf (colNoY = 11) Then
                    y_dbl = (myRow(colNoY))
                    y_dbl = y_dbl / 2
                    myPaneList1.Add(x_dbl, y_dbl)
                ElseIf (colNoY = 14) Then
                    y_dbl = (myRow(7) - myRow(8))
                    myPaneList1.Add(x_dbl, y_dbl)
                ElseIf (colNoY = 13) Then
                    y_dbl = (myRow(5) - myRow(6))
                    myPaneList1.Add(x_dbl, y_dbl)
                ElseIf (colNoY = 15) Then
                    y_dbl = (myRow(9) - myRow(10))
                    myPaneList1.Add(x_dbl, y_dbl)
                Else
                    y_dbl = (myRow1(colNoY))
                    myPaneList1.Add(x_dbl, y_dbl)
                End If

                If (Data3_ComboBox.Text <> "NA") Then
                    If (ColNoY2 = 4) Then
                        y2_dbl = (myRow(ColNoY2))
                        y2_dbl = y2_dbl / 2
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    ElseIf (ColNoY2 = 11) Then
                        y2_dbl = (myRow(ColNoY2))
                        y2_dbl = y2_dbl / 2
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    ElseIf (ColNoY2 = 13) Then
                        y2_dbl = (myRow(5) - myRow(6))
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    ElseIf (ColNoY2 = 14) Then
                        y2_dbl = (myRow(7) - myRow(8))
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    ElseIf (ColNoY2 = 15) Then
                        y2_dbl = (myRow(9) - myRow(10))
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    Else
                        y2_dbl = (myRow(ColNoY2))
                        myPaneList2.Add(x_dbl, y2_dbl)       'Add point to the list
                    End If
                End If

            Next

            'Create curve object
            Dim myCurve As LineItem   'Items created by AddCurve are LineItems

            'add curve item to curve list
            If Symbols_CheckBox.Checked Then
                ' Y1 is drawn in red on the left axis; the optional second series is drawn in blue
                ' on Y2 through IsY2Axis.
                myCurve = myPane.AddCurve(Y1Label_TextBox.Text, myPaneList1, Color.Red, SymbolType.Diamond)
                myCurve.Symbol.Fill = New Fill(Color.White)
            Else
                myCurve = myPane.AddCurve(Y1Label_TextBox.Text, myPaneList1, Color.Red, SymbolType.None)
            End If
            'set curve settings
            If (Data3_ComboBox.Text <> "NA") Then
                If Symbols_CheckBox.Checked Then
                    myCurve = myPane.AddCurve(Y2Label_TextBox.Text, myPaneList2, Color.Blue, SymbolType.Circle)
                    myCurve.Symbol.Fill = New Fill(Color.White)
                    myCurve.IsY2Axis = True
                Else
                    myCurve = myPane.AddCurve(Y2Label_TextBox.Text, myPaneList2, Color.Blue, SymbolType.None)
                    myCurve.Symbol.Fill = New Fill(Color.White)
                    myCurve.IsY2Axis = True
                End If
            End If
            myPane.XAxis.MajorGrid.IsVisible = True
            myPane.YAxis.Scale.FontSpec.FontColor = Color.Red
            myPane.YAxis.Title.FontSpec.FontColor = Color.Red
            myPane.YAxis.MajorTic.IsOpposite = False
            myPane.YAxis.MinorTic.IsOpposite = False
            myPane.YAxis.MajorGrid.IsZeroLine = False
            myPane.YAxis.Scale.Align = AlignP.Inside
            myPane.YAxis.MajorGrid.IsVisible = True
            ' Any data column gets a fixed range of -10 to 10; only ID (code 0) is scaled to the
            ' plotted ID span.
            If (colNoY <> 0) Then
                myPane.YAxis.Scale.Min = -10
                myPane.YAxis.Scale.Max = 10
            Else
                myPane.YAxis.Scale.Min = ID_Start
                myPane.YAxis.Scale.Max = ID_End
            End If

            If (colNoX <> 0) Then
                myPane.XAxis.Scale.Min = -10
                myPane.XAxis.Scale.Max = 10
            Else
                myPane.XAxis.Scale.Min = ID_Start
                myPane.XAxis.Scale.Max = ID_End
            End If

            If (ColNoY2 <> 0) Then
                myPane.Y2Axis.Scale.Min = -10
                myPane.Y2Axis.Scale.Max = 10
            Else
                myPane.Y2Axis.Scale.Min = ID_Start
                myPane.Y2Axis.Scale.Max = ID_End
            End If
            If (Data3_ComboBox.Text <> "NA") Then
                myPane.Y2Axis.IsVisible = True
            Else
                myPane.Y2Axis.IsVisible = False
            End If

            myPane.Y2Axis.Scale.FontSpec.FontColor = Color.Blue
            myPane.Y2Axis.Title.FontSpec.FontColor = Color.Blue
            myPane.Y2Axis.MajorTic.IsOpposite = False
            myPane.Y2Axis.MinorTic.IsOpposite = False
            myPane.Y2Axis.MajorGrid.IsVisible = True
            myPane.Y2Axis.Scale.Align = AlignP.Inside

            myPane.Chart.Fill = New Fill(Color.White, Color.LightGray, 45.0F)
            Dim LogoTextObj As TextObj = New TextObj("Created by Aj-ATE", 0.02, 0.97, CoordType.ChartFraction, AlignH.Left, AlignV.Bottom)
            myPane.GraphObjList.Add(LogoTextObj)

            'Enable scrollbars if needed
            Aj_ZG1.IsShowHScrollBar = True
            Aj_ZG1.IsShowVScrollBar = True
            Aj_ZG1.IsAutoScrollRange = True
            If (Data3_ComboBox.Text <> "NA") Then
                Aj_ZG1.IsScrollY2 = True
            End If
            'show point values as tooltips
            Aj_ZG1.IsShowPointValues = True

            ' AxisChange recomputes the axis layout after the scale changes, Invalidate repaints,
            ' and SetSize sizes the control.
            Aj_ZG1.AxisChange()
            Aj_ZG1.Invalidate()
            SetSize()
        Else
            MessageBox.Show("Null Entries Set To 0 - Exiting")
        End If
    End Sub
    ''' <summary>
    ''' Keeps the graph size tied to the form whenever the control is resized.
    ''' </summary>
    Private Sub Aj_ZG1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aj_ZG1.Resize
        SetSize()
    End Sub
    ''' <summary>
    ''' Pins the graph at (0, 140). It is made client width - 200 by client height - 200 when X is
    ''' ID, and otherwise a square of side client height - 200; a 1000 by 800 client gives 800 by
    ''' 600 or 600 by 600.
    ''' </summary>
    Private Sub SetSize()
        Dim myLocation As New Point(0, 140)   '140
        Aj_ZG1.Location = myLocation

        Dim mySize As New Size(Me.ClientRectangle.Width - 200, Me.ClientRectangle.Height - 200)
        Dim mySize2 As New Size(Me.ClientRectangle.Height - 200, Me.ClientRectangle.Height - 200)

        'if first data ID just make wide else make square
        If (Data1_ComboBox.Text = "ID") Then
            Aj_ZG1.Size = mySize
        Else
            Aj_ZG1.Size = mySize2
        End If
    End Sub
    ''' <summary>
    ''' Maps a combo label to a column code as a string, passing it through Input_Text and
    ''' Output_Text. Codes 0 to 11 follow the column order the rest of the file uses, 12 is NA, and
    ''' 13 to 15 are the Ain difference pairs that Plot_Button_Click computes.
    ''' </summary>
    Private Sub Get_Col_No()
        Select Case Input_Text
            Case "ID"
                Output_Text = "0"
            Case "Vout1"
                Output_Text = "1"
            Case "Vout2"
                Output_Text = "2"
            Case "Vout3"
                Output_Text = "3"
            Case "Dout"
                Output_Text = "4"
            Case "Ain1"
                Output_Text = "5"
            Case "Ain2"
                Output_Text = "6"
            Case "Ain3"
                Output_Text = "7"
            Case "Ain4"
                Output_Text = "8"
            Case "Ain5"
                Output_Text = "9"
            Case "Ain6"
                Output_Text = "10"
            Case "Din"
                Output_Text = "11"
            Case "NA"
                Output_Text = "12"
            Case "Ain1-2"
                Output_Text = "13"
            Case "Ain3-4"
                Output_Text = "14"
            Case "Ain5-6"
                Output_Text = "15"
        End Select

    End Sub
    ''' <summary>
    ''' Saves Test_Data with the same Validate, EndEdit, Update order as Burst_Save_Click.
    ''' </summary>
    Private Sub PlotMode_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlotMode_Save.Click

        'this will use the same data set as BURST make sure data gridview contains column data

        Me.Validate()
        Me.Test_DataBindingSource.EndEdit()
        Me.Test_DataTableAdapter.Update(Me.NORLALIXDataSet.Test_Data)

    End Sub
    '===================================================================================================
    Private Sub Calibrate_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calibrate_Button.Click
        Loadcalib()
    End Sub
    ''' <summary>
    ''' Cleans the calibration rows before reading them, so empty or text cells are already 0 or 1
    ''' when os1 to g6 are assigned from them.
    ''' </summary>
    Private Sub Loadcalib()

        CheckCalibData()
        get_calib_data()

    End Sub
    ''' <summary>
    ''' Walks Ain1 to Ain6 of the Offset row (row 0) and the Gain row (row 1). An empty or
    ''' non-numeric cell is set to its neutral value, which is the row number: 0 for an offset, 1
    ''' for a gain.
    ''' </summary>
    Private Sub CheckCalibData()
        For CalRow = 0 To 1
            myCalibRow = QuaveTorDataSet.Calib_Table(CalRow)
            For CalCol = 2 To 7
                myCalibCol = QuaveTorDataSet.Calib_Table.Columns(CalCol)
                If IsNumeric(myCalibRow(myCalibCol)) = False Then
                    MessageBox.Show("Not A Valid Number - Setting " & CalRow)
                    myCalibRow(myCalibCol) = CalRow
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Row 0 gives the offsets os1 to os6 and row 1 gives the gains g1 to g6, each read by column
    ''' name. Readings are corrected as (volts - os) * g, so an offset of 0 and a gain of 1 leave
    ''' them unchanged.
    ''' </summary>
    Private Sub get_calib_data()
        myCalibRow = QuaveTorDataSet.Calib_Table(0)
        os1 = myCalibRow("Ain1")
        os2 = myCalibRow("Ain2")
        os3 = myCalibRow("Ain3")
        os4 = myCalibRow("Ain4")
        os5 = myCalibRow("Ain5")
        os6 = myCalibRow("Ain6")
        myCalibRow = QuaveTorDataSet.Calib_Table(1)
        g1 = myCalibRow("Ain1")
        g2 = myCalibRow("Ain2")
        g3 = myCalibRow("Ain3")
        g4 = myCalibRow("Ain4")
        g5 = myCalibRow("Ain5")
        g6 = myCalibRow("Ain6")
    End Sub
    ''' <summary>
    ''' Writes Calib_Table back using the same Validate, EndEdit, Update order as the other save
    ''' handlers.
    ''' </summary>
    Private Sub SaveCalibData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCalibData.Click
        Me.Validate()
        Me.Calib_TableBindingSource.EndEdit()
        Me.Calib_TableTableAdapter.Update(Me.QuaveTorDataSet.Calib_Table)
    End Sub
    ''' <summary>
    ''' Writes rows ID_Start to ID_End of Test_Data under the myHeader names to Input_Text.xlsx in
    ''' the user's Documents folder.
    ''' </summary>
    Private Sub ExportAjDataToExcel()
        ' Each row becomes a dictionary keyed by myHeader(0) to myHeader(11), so the sheet has 12
        ' columns in that order; the shared colNo is left at 12 after the loop.
        Dim sheet As New List(Of Dictionary(Of String, Object))
        For rowNo = ID_Start - 1 To ID_End - 1
            myRow = NORLALIXDataSet.Test_Data(rowNo)
            Dim line As New Dictionary(Of String, Object)
            For colNo = 0 To 11
                line(myHeader(colNo)) = myRow(colNo)
            Next
            sheet.Add(line)
        Next
        ' Input_Text names the file (Auto, Burst or Capture, set by the buttons), and an existing
        ' file with that name is overwritten.
        Dim path As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Input_Text & ".xlsx")
        MiniExcelLibs.MiniExcel.SaveAs(path, sheet, overwriteFile:=True)
        MessageBox.Show("Data Exported To " & path)
    End Sub
End Class
