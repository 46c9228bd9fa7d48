' Drives a serial-attached I/O device from the form. Manual handlers turn text-box voltages into
' 10-bit codes and write them, and they read analog and digital inputs back and show them scaled.
' Run_Auto steps through rows of the Test_Data table and sends each row's outputs. All traffic
' goes through the shared mPort, using command byte arrays whose payload bytes are patched just
' before each write. Replies land in the shared buffers myHex3 and myHex6 through Read_232.
' Working values such as vindata, voutdata and read_temp are form-level fields shared by the
' handlers, and AutoSave writes table edits, including values Run_Auto corrected, back through the
' table adapter.
Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates, scales and sends the three analog outputs in turn. Each goes out as its own
    ''' 5-byte slice of myHex (offsets 0, 5 and 10), with the code's high and low bytes patched in
    ''' at positions 2 and 3 of that slice. Bad text is replaced in the text box as well as in the
    ''' value sent.
    ''' </summary>
    Private Sub Set_All()

        'AO1
        vindata = AOUT1_TextBox.Text
        ' Non-numeric text is turned into 0 before any arithmetic, so the scaling below always
        ' gets a number.
        numericCheck = IsNumeric(vindata)
        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Setting 0")
            AOUT1_TextBox.Text = 0
            vindata = 0
        End If

        ' Maps -10..+10 V onto 0..1024 counts, with 0 V at 512. For example, -2.5 V gives -128 +
        ' 512 = 384 (&H180). Assigning to Int16 rounds a fractional result; clamping to -1..1025
        ' first keeps a value far beyond range within Int16 so the checks below still catch it.
        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
        ' After the clamp, only 1025 or -1 can fall outside the range, meaning inputs that round
        ' beyond +10 V or -10 V. These are pinned to the nearer limit and the box is rewritten to
        ' match.
        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            AOUT1_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            AOUT1_TextBox.Text = -10
        End If

        ' The button shows the code in hex, for example 384 as 180 or +10 V as 400.
        voutdata1 = Hex(voutdata)
        AN1_Button.Text = voutdata1
        ' Splits the code into big-endian bytes. For 384, Fix(1.5) gives MSB 1 and LSB 384 - 256 =
        ' 128. For 1024, MSB is 4 and LSB is 0.
        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)
        byte_temp = Hex(vout_msb)
        ' The Hex text parsed back as a hex byte gives the same numeric value, always within
        ' 0..255, since MSB is at most 4.
        myHex(2) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(3) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        ' Each channel is written as soon as it is computed, so a message box for AO2 or AO3
        ' appears after AO1 has already been sent.
        mPort.Write(myHex, 0, 5)

        'AO2
        vindata = AOUT2_TextBox.Text
        numericCheck = IsNumeric(vindata)
        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Seetng 0")
            AOUT2_TextBox.Text = 0
            vindata = 0
        End If

        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            AOUT2_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            AOUT2_TextBox.Text = -10
        End If

        voutdata1 = Hex(voutdata)
        AN2_Button.Text = voutdata1
        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)
        byte_temp = Hex(vout_msb)
        myHex(7) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(8) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        mPort.Write(myHex, 5, 5)

        'AO3
        vindata = AOUT3_TextBox.Text
        numericCheck = IsNumeric(vindata)
        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Setting 0")
            AOUT3_TextBox.Text = 0
            vindata = 0
        End If

        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            AOUT3_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            AOUT3_TextBox.Text = -10
        End If

        voutdata1 = Hex(voutdata)
        AN3_Button.Text = voutdata1
        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)
        byte_temp = Hex(vout_msb)
        myHex(12) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(13) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        mPort.Write(myHex, 10, 5)
    End Sub

    ''' <summary>
    ''' Builds a 4-bit output mask from the check boxes, with DO1 to DO4 weighted 1, 2, 4 and 8.
    ''' </summary>
    Private Sub Set_DO_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_DO_Label.Click

        If DO1_CheckBox.Checked Then
            dbit_0 = 1
        Else
            dbit_0 = 0
        End If
        If DO2_CheckBox.Checked Then
            dbit_1 = 2
        Else
            dbit_1 = 0
        End If
        If DO3_CheckBox.Checked Then
            dbit_2 = 4
        Else
            dbit_2 = 0
        End If
        If DO4_CheckBox.Checked Then
            dbit_3 = 8
        Else
            dbit_3 = 0
        End If

        ' For example, DO1 and DO3 checked give 1 + 4 = 5. Every mask falls in 0..15.
        dbyte_out = dbit_0 + dbit_1 + dbit_2 + dbit_3
        DO_Set_Value_TextBox.Text = dbyte_out
        ' The mask goes into the third byte of the 5-byte myHex2 frame; the other bytes are left
        ' as they are.
        myHex2(2) = dbyte_out

        mPort.Write(myHex2, 0, 5)
    End Sub

    ''' <summary>
    ''' Each single-channel read follows the same sequence: discard input, send that channel's
    ''' 5-byte request from myHex4, wait, read a 2-byte reply, then scale it. A1 to A6 use myHex4
    ''' offsets 0, 5, 10, 15, 20 and 25.
    ''' </summary>
    Private Sub Read_A1_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A1_Label.Click
        ' Clearing the receive buffer first keeps leftover bytes from an earlier exchange from
        ' being taken as this reply.
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 0, 5)
        ' A fixed 10 ms pause gives the device time to answer before Read_232 is called.
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        ' The reply is big-endian: bytes 1 and 128 give 384.
        read_temp = myHex3(0) * 256 + myHex3(1)
        A1HEX_TextBox.Text = Hex(read_temp)
        ' This is the inverse of the output mapping: 384 × 10 / 512 - 10 = -2.5 V, 512 gives 0 V
        ' and 1024 gives +10 V.
        read_temp1 = read_temp * 10 / 512 - 10
        ' The per-channel offset os1 is subtracted before the gain g1 is applied, so the order
        ' matters. With os1 = 0 and g1 = 1, the raw voltage is shown unchanged, rounded to two
        ' decimals.
        read_temp1 = (read_temp1 - os1) * g1
        AIN1_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    Private Sub Read_A2_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A2_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 5, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        read_temp = myHex3(0) * 256 + myHex3(1)
        A2HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os2) * g2
        AIN2_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    Private Sub Read_A3_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A3_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 10, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        read_temp = myHex3(0) * 256 + myHex3(1)
        A3HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os3) * g3
        AIN3_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    Private Sub Read_A4_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A4_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 15, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        read_temp = myHex3(0) * 256 + myHex3(1)
        A4HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os4) * g4
        AIN4_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    Private Sub Read_A5_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A5_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 20, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        read_temp = myHex3(0) * 256 + myHex3(1)
        A5HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os5) * g5
        AIN5_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    Private Sub Read_A6_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_A6_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 25, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex3, 0, 2)
        read_temp = myHex3(0) * 256 + myHex3(1)
        A6HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os6) * g6
        AIN6_Button.Text = Math.Round(read_temp1, 2)
    End Sub
    ''' <summary>
    ''' One request from myHex4 offset 30 fetches all six channels at once.
    ''' </summary>
    Private Sub Read_All_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_All_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex4, 30, 5)
        System.Threading.Thread.Sleep(10)
        ' The 12 bytes are six big-endian pairs in channel order: bytes 0-1 are A1 and bytes 10-11
        ' are A6. Each pair uses the same scaling and calibration as the matching single-channel
        ' handler.
        Read_232(myHex3, 0, 12)

        read_temp = myHex3(0) * 256 + myHex3(1)
        A1HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os1) * g1
        AIN1_Button.Text = Math.Round(read_temp1, 2)

        read_temp = myHex3(2) * 256 + myHex3(3)
        A2HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os2) * g2
        AIN2_Button.Text = Math.Round(read_temp1, 2)

        read_temp = myHex3(4) * 256 + myHex3(5)
        A3HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os3) * g3
        AIN3_Button.Text = Math.Round(read_temp1, 2)

        read_temp = myHex3(6) * 256 + myHex3(7)
        A4HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os4) * g4
        AIN4_Button.Text = Math.Round(read_temp1, 2)

        read_temp = myHex3(8) * 256 + myHex3(9)
        A5HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os5) * g5
        AIN5_Button.Text = Math.Round(read_temp1, 2)

        read_temp = myHex3(10) * 256 + myHex3(11)
        A6HEX_TextBox.Text = Hex(read_temp)
        read_temp1 = read_temp * 10 / 512 - 10
        read_temp1 = (read_temp1 - os6) * g6
        AIN6_Button.Text = Math.Round(read_temp1, 2)
    End Sub

    ''' <summary>
    ''' Reads one status byte and splits its low four bits onto DI1 to DI4.
    ''' </summary>
    Private Sub Read_DI_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_DI_Label.Click
        mPort.DiscardInBuffer()
        mPort.Write(myHex5, 0, 5)
        System.Threading.Thread.Sleep(10)
        Read_232(myHex6, 0, 2)
        ' Only the first reply byte is used, although two are requested.
        digin_temp = myHex6(0)
        DI_Read_Value_TextBox.Text = digin_temp

        ' Bits are peeled off from high to low by division and subtraction. For 11: 11/8 ≥ 1 sets
        ' DI4, leaving 3; 3/4 < 1 clears DI3; 3/2 ≥ 1 sets DI2, leaving 1; 1 sets DI1.
        digin_temp1 = digin_temp / 8
        If digin_temp1 >= 1 Then
            DI4_Button.Text = 1
        Else
            DI4_Button.Text = 0
        End If
        ' The subtraction uses the button text just set, "1" or "0", converted back to a number,
        ' so the button text and the remainder stay in step.
        digin_temp = digin_temp - (DI4_Button.Text * 8)

        digin_temp1 = digin_temp / 4
        If digin_temp1 >= 1 Then
            DI3_Button.Text = 1
        Else
            DI3_Button.Text = 0
        End If
        digin_temp = digin_temp - (DI3_Button.Text * 4)

        digin_temp1 = digin_temp / 2
        If digin_temp1 >= 1 Then
            DI2_Button.Text = 1
        Else
            DI2_Button.Text = 0
        End If
        digin_temp = digin_temp - (DI2_Button.Text * 2)

        digin_temp1 = digin_temp / 1
        If digin_temp1 >= 1 Then
            DI1_Button.Text = 1
        Else
            DI1_Button.Text = 0
        End If
    End Sub

    Private Sub Run_Auto_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run_Auto_Button.Click
        Run_Auto_Button.Text = "Busy"
        ' Run_Auto runs on the UI thread and holds it until it returns. Update forces "Busy" to be
        ' painted before that happens.
        Run_Auto_Button.Update()
        Run_Auto()
        Run_Auto_Button.Text = "Run"
    End Sub

    ''' <summary>
    ''' Plays rows from Test_Data out to the device. For each row, each enabled analog channel gets
    ''' a 2-byte channel prefix followed by a 3-byte value frame, the digital mask is sent if
    ''' enabled, then the code waits delayms and calls Read_Inputs.
    ''' </summary>
    Private Sub Run_Auto()
        Dim ii As Integer
        Dim iii As Integer
        ' The channel prefixes are the ASCII bytes of "O1", "O2" and "O3".
        Dim myHex_AO1() As Byte = {Asc("O"), Asc("1")}
        Dim myHex_AO2() As Byte = {Asc("O"), Asc("2")}
        Dim myHex_AO3() As Byte = {Asc("O"), Asc("3")}
        ' The value frame is reused for every channel. Bytes 0 and 1 are overwritten each time,
        ' and byte 2 keeps its initial 13.
        Dim myHex_AO() As Byte = {13, 13, 13}
        Shift = 0

        ii = Cycles_TextBox.Text
        delayms = DelayTextbox.Text
        ID_Start_Auto = Start_TextBox.Text
        ID_End_Auto = End_TextBox.Text
        should_I_stop = False

        ' The cycle count is held to 1..1024, and the text box is corrected to match.
        If ii > 1024 Then
            ii = 1024
            Cycles_TextBox.Text = 1024
        ElseIf ii <= 0 Then
            ii = 1
            Cycles_TextBox.Text = 1
        End If

        ' The Loop While test at the end repeats all cycles only if should_I_stop is True by then.
        ' It is cleared just before the loop starts, so it must be set during the pass for a
        ' repeat to happen.
        Do
            For iii = 1 To ii
                ' Start and End are taken as 1-based row numbers, so Start 1 and End 3 play rows
                ' 0, 1 and 2.
                For rowNo = (ID_Start_Auto - 1) To (ID_End_Auto - 1)

                    myRow = NORLALIXDataSet.Test_Data(rowNo)
                    If AO1_CheckBox.Checked Then

                        ' An empty cell is written back as 0 in the row itself. Corrections like
                        ' this change the table, and AutoSave can later persist them.
                        If myRow(1) Is DBNull.Value Then
                            MessageBox.Show("No Entry- Setting 0")
                            myRow(1) = 0
                        End If

                        vindata = myRow(1)
                        numericCheck = IsNumeric(vindata)

                        If numericCheck = False Then
                            MessageBox.Show("Not A Valid Number- Setting 0")
                            myRow(1) = 0
                            vindata = 0
                        End If

                        ' This uses the same ±10 V to 0..1024 mapping and limit handling as
                        ' Set_All. The corrected limit is stored in the row rather than in a text
                        ' box.
                        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
                        If voutdata > 1024 Then
                            voutdata = 1024
                            MessageBox.Show("Out of Limit - Setting 10")
                            myRow(1) = 10
                        ElseIf voutdata < 0 Then
                            voutdata = 0
                            MessageBox.Show("Out of Limit - Setting -10")
                            myRow(1) = -10
                        End If

                        vout_msb = Fix(voutdata / 256)
                        vout_lsb = voutdata - (vout_msb * 256)
                        ' These are stored straight into the Byte array. MSB is 0..4 and LSB is
                        ' 0..255, so both fit.
                        myHex_AO(0) = vout_msb
                        myHex_AO(1) = vout_lsb

                        ' The prefix and the value frame are sent as two separate writes, in that
                        ' order.
                        mPort.Write(myHex_AO1, 0, 2)
                        mPort.Write(myHex_AO, 0, 3)
                    End If

                    If AO2_CheckBox.Checked Then

                        If myRow(2) Is DBNull.Value Then
                            MessageBox.Show("No Entry- Setting 0")
                            myRow(2) = 0
                        End If

                        vindata = myRow(2)
                        numericCheck = IsNumeric(vindata)
                        If numericCheck = False Then
                            vindata = 0
                            MessageBox.Show("Not A Valid Number- Setting 0")
                            myRow(2) = 0
                        End If

                        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
                        If voutdata > 1024 Then
                            voutdata = 1024
                            MessageBox.Show("Out of Limit - Setting 10")
                            myRow(2) = 10
                        ElseIf voutdata < 0 Then
                            voutdata = 0
                            MessageBox.Show("Out of Limit - Setting -10")
                            myRow(2) = -10
                        End If

                        vout_msb = Fix(voutdata / 256)
                        vout_lsb = voutdata - (vout_msb * 256)
                        myHex_AO(0) = vout_msb
                        myHex_AO(1) = vout_lsb

                        mPort.Write(myHex_AO2, 0, 2)
                        mPort.Write(myHex_AO, 0, 3)
                    End If

                    If AO3_CheckBox.Checked Then
                        If myRow(3) Is DBNull.Value Then
                            MessageBox.Show("No Entry- Setting 0")
                            myRow(3) = 0
                        End If

                        vindata = myRow(3)
                        numericCheck = IsNumeric(vindata)
                        If numericCheck = False Then
                            MessageBox.Show("Not A Valid Number- Setting 0")
                            myRow(3) = 0
                            vindata = 0
                        End If

                        voutdata = Math.Max(-1.0, Math.Min(1025.0, (vindata * 512) / 10 + 512))
                        If voutdata > 1024 Then
                            voutdata = 1024
                            MessageBox.Show("Out of Limit - Setting 10")
                            myRow(3) = 10
                        ElseIf voutdata < 0 Then
                            voutdata = 0
                            MessageBox.Show("Out of Limit - Setting -10")
                            myRow(3) = -10
                        End If

                        vout_msb = Fix(voutdata / 256)
                        vout_lsb = voutdata - (vout_msb * 256)
                        myHex_AO(0) = vout_msb
                        myHex_AO(1) = vout_lsb

                        mPort.Write(myHex_AO3, 0, 2)
                        mPort.Write(myHex_AO, 0, 3)
                    End If


                    If DO_CheckBox.Checked Then
                        ' A fresh 5-byte frame is built each row, with the mask in byte 2.
                        Dim myHex_DO() As Byte = {Asc("D"), Asc("O"), 0, 13, 13}
                        If myRow(4) Is DBNull.Value Then
                            MessageBox.Show("No Entry- Setting 0")
                            myRow(4) = 0
                        End If

                        voutdata = myRow(4)
                        ' The digital value is clamped to 0..15 without a message box and without
                        ' changing the row.
                        If voutdata > 15 Then
                            voutdata = 15
                        ElseIf voutdata < 0 Then
                            voutdata = 0
                        End If

                        myHex_DO(2) = voutdata

                        mPort.Write(myHex_DO, 0, 5)
                    End If

                    ' The pause comes after all of a row's outputs have been sent, so Read_Inputs
                    ' samples the inputs after the device has had delayms to settle.
                    System.Threading.Thread.Sleep(delayms)
                    Read_Inputs()

                Next
            Next
        Loop While should_I_stop
    End Sub

    ''' <summary>
    ''' The order matters. Validate commits the edit in the focused control, EndEdit pushes the
    ''' current row into the DataTable, and only then does Update write the table's changed rows to
    ''' the database.
    ''' </summary>
    Private Sub AutoSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSave.Click
        Me.Validate()
        Me.Test_DataBindingSource.EndEdit()
        Me.Test_DataTableAdapter.Update(Me.NORLALIXDataSet.Test_Data)
    End Sub
End Class
