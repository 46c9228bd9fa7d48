' Loads the test and calibration tables at startup, lets the user pick one serial port, and drives
' three analog outputs over that port. Choosing a port in the list trims the list down to that
' port and reopens mPort at 115200 baud, with a carriage return as the line end. The test button
' sends a fixed five-byte command and shows the single reply line. Each Set_A routine maps a value
' from -10 to 10 onto a count from 0 to 1024, splits it into high and low bytes, and stores them
' in its own five-byte frame in the shared myHex array before writing that frame. All routines
' share mPort, myHex and the conversion fields, so a port must be selected and opened before
' testing or setting outputs.
#Region "Imports"
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Timers
#End Region

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Opening Screen"
    Private Sub Main_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Test_DataTableAdapter.Fill(Me.NORLALIXDataSet.Test_Data)
        Me.Calib_TableTableAdapter.Fill(Me.QuaveTorDataSet.Calib_Table)
        Me.Test_DataTableAdapter.Fill(Me.NORLALIXDataSet.Test_Data)
        'Opens the screen maximized
        Me.WindowState = FormWindowState.Maximized


        Loadcalib() 'loads calib data from data base

    End Sub

#End Region

    Sub GetSerialPortNames()

        Dim sp As String

        ' Names are appended without clearing the list, so pressing the button again adds every
        ' name a second time.
        For Each sp In My.Computer.Ports.SerialPortNames
            Me.Available_Ports_ListBox.Items.Add(sp)
        Next

    End Sub

    Private Sub Get_Ports_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Get_Ports_Button.Click
        GetSerialPortNames()
        Test_TextBox.Text = "Ready message from ATE"
    End Sub


    Private Sub Available_Ports_ListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Available_Ports_ListBox.SelectedIndexChanged
        ' RemoveOtherItems sets selected_com_port, which Initialize_232 reads, so it must run
        ' first.
        RemoveOtherItems()
        Initialize_232()

        which_port_TextBox.Text = selected_com_port
    End Sub



    Private Sub RemoveOtherItems()
        Dim idx_count, idx_sel, i As Int32
        idx_sel = Available_Ports_ListBox.SelectedIndex
        idx_count = Me.Available_Ports_ListBox.Items.Count
        Me.item_count_TextBox.Text = idx_count
        selected_com_port = Available_Ports_ListBox.Items(idx_sel)
        Me.selected_value_TextBox.Text = selected_com_port
        Me.selected_index_TextBox.Text = idx_sel
        ' Removing from the end backwards keeps lower indices valid, and the selected index stays
        ' the same because only later items go. For example, with four ports and index 2 selected,
        ' this loop removes index 3 and the next loop removes 1 and then 0, leaving only the
        ' chosen port.
        For i = idx_count - 1 To idx_sel + 1 Step -1
            Available_Ports_ListBox.Items.RemoveAt(i)
        Next
        'now delete all items before selected
        idx_sel = Available_Ports_ListBox.SelectedIndex
        idx_count = Me.Available_Ports_ListBox.Items.Count
        For i = idx_sel - 1 To 0 Step -1
            Available_Ports_ListBox.Items.RemoveAt(i)
        Next
    End Sub

    Private Sub Initialize_232()
        ' SerialPort refuses a PortName change while open, so the port is closed before being
        ' reconfigured.
        If mPort.IsOpen Then mPort.Close()
        mPort.PortName = selected_com_port
        mPort.BaudRate = 115200
        mPort.DtrEnable = True
        mPort.RtsEnable = True
        ' ReadLine in Test_232 stops at this carriage return.
        mPort.NewLine = vbCr
        If mPort.IsOpen = True Then
        Else
            ' A port that another program holds, or that has gone, stays closed and the error shows
            ' in the Test box.
            Try
                mPort.Open()
            Catch ex As Exception When TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is IO.IOException
                Test_TextBox.Text = "Error: " & ex.Message
            End Try

        End If


    End Sub
    Private Sub Test_232()
        Dim dataOut(4) As Byte
        Dim mNewLine As String

        dataOut(0) = 65 'hex $41
        dataOut(1) = 74 ' hex $4A
        dataOut(2) = 13
        dataOut(3) = 13
        dataOut(4) = 13
        myBuffer = mPort.ReadBufferSize
        If mPort.IsOpen = False Then
            Test_TextBox.Text = "Error: Serial Port Not Open."
            Exit Sub
        End If

        ' Stale input is dropped so that ReadLine returns only the reply to this command.
        mPort.DiscardInBuffer()
        ' The last three bytes are 13, the same carriage return set as NewLine.
        mPort.Write(dataOut, 0, 5)
        Try
            mPort.ReadTimeout = 100
            mNewLine = mPort.ReadLine()

            If mNewLine Is Nothing Then Exit Sub
            Test_TextBox.Text = mNewLine
        Catch ExcTimeOut As System.TimeoutException
            Test_TextBox.Text = "Error: Serial Port Read Timed Out."
            ' After a timeout the port stays closed, and later tests report it as not open until a
            ' port selection runs Initialize_232 again.
            mPort.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reads count bytes into buffer from offset, waiting for the rest when only part of a reply
    ''' has arrived, since SerialPort.Read returns what is already there.
    ''' </summary>
    Private Sub Read_232(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
        Dim got As Integer = 0
        While got < count
            ' Read throws TimeoutException if nothing arrives within ReadTimeout, which ends the
            ' loop early. For example, if count is 5 and 2 bytes arrive first, the next call asks
            ' for 3 bytes at offset+2.
            got = got + mPort.Read(buffer, offset + got, count - got)
        End While
    End Sub
    Private Sub Close_Port_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Port_Button.Click
        If mPort.IsOpen = True Then mPort.Close()
    End Sub

    Private Sub Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Test_Button.Click

        Test_232()

    End Sub

    Private Sub Set_AO1_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_AO1_Label.Click
        Set_A1()
    End Sub

    ''' <summary>
    ''' Turns the AOUT1 entry into a 0 to 1024 count and sends it in the first frame of myHex,
    ''' positions 0 to 4.
    ''' </summary>
    Private Sub Set_A1()

        vindata = Me.AOUT1_TextBox.Text
        numericCheck = IsNumeric(vindata)


        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Setting 0")
            Me.AOUT1_TextBox.Text = 0
            vindata = 0
        End If

        ' Maps -10 to 0, 0 to 512 and 10 to 1024. For example, 5 gives 5*512/10+512 = 768.
        voutdata = Math.Max(-1.0, Math.Min(1025.0, vindata * 512 / 10 + 512))


        ' The clamp to -1..1025 sends any entry above 10 to 1025 and any below -10 to -1, so these
        ' branches catch exactly the out-of-range entries. An entry of exactly 10 gives 1024 and
        ' passes without a message.
        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            Me.AOUT1_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            Me.AOUT1_TextBox.Text = -10
        End If

        voutdata1 = Hex(voutdata)
        Me.AN1_Button.Text = voutdata1


        ' For example, 768 splits into msb 3 and lsb 0, and 1024 into msb 4 and lsb 0.
        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)


        ' Hex followed by Byte.Parse with AllowHexSpecifier turns each part back into a byte value
        ' for the frame.
        byte_temp = Hex(vout_msb)
        myHex(2) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(3) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        ' Bytes 0, 1 and 4 of the frame are sent as they already stand in myHex.
        mPort.Write(myHex, 0, 5)

    End Sub

    Private Sub Set_AO2_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_AO2_Label.Click
        Set_A2()
    End Sub

    ''' <summary>
    ''' Same conversion as Set_A1, but for AOUT2, using the second frame of myHex at positions 5 to
    ''' 9.
    ''' </summary>
    Private Sub Set_A2()

        vindata = Me.AOUT2_TextBox.Text
        numericCheck = IsNumeric(vindata)

        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Settng 0")
            Me.AOUT2_TextBox.Text = 0
            vindata = 0
        End If

        voutdata = Math.Max(-1.0, Math.Min(1025.0, vindata * 512 / 10 + 512))

        If voutdata > 1024 Then
            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            Me.AOUT2_TextBox.Text = 10
        ElseIf voutdata < 0 Then
            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            Me.AOUT2_TextBox.Text = -10
        End If

        voutdata1 = Hex(voutdata)
        Me.AN2_Button.Text = voutdata1

        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)


        byte_temp = Hex(vout_msb)
        ' Positions 7 and 8 are the value bytes of the second frame, matching positions 2 and 3 of
        ' the first.
        myHex(7) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(8) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        mPort.Write(myHex, 5, 5)

    End Sub

    Private Sub Set_AO3_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_AO3_Label.Click
        Set_A3()
    End Sub

    ''' <summary>
    ''' Same conversion again for AOUT3, using the third frame at positions 10 to 14.
    ''' </summary>
    Private Sub Set_A3()

        vindata = Me.AOUT3_TextBox.Text
        numericCheck = IsNumeric(vindata)

        If numericCheck = False Then
            MessageBox.Show("Not A Valid Number - Setting 0")
            Me.AOUT3_TextBox.Text = 0
            vindata = 0
        End If
        voutdata = Math.Max(-1.0, Math.Min(1025.0, vindata * 512 / 10 + 512))


        If voutdata > 1024 Then

            voutdata = 1024
            MessageBox.Show("Out of Limit - Setting 10")
            Me.AOUT3_TextBox.Text = 10
        ElseIf voutdata < 0 Then

            voutdata = 0
            MessageBox.Show("Out of Limit - Setting -10")
            Me.AOUT3_TextBox.Text = -10

        End If



        voutdata1 = Hex(voutdata)
        Me.AN3_Button.Text = voutdata1


        vout_msb = Fix(voutdata / 256)
        vout_lsb = voutdata - (vout_msb * 256)


        byte_temp = Hex(vout_msb)
        myHex(12) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        byte_temp = Hex(vout_lsb)
        myHex(13) = Byte.Parse(byte_temp, System.Globalization.NumberStyles.AllowHexSpecifier)
        ' Only this output's frame is written, so the other two outputs keep whatever they were
        ' last sent.
        mPort.Write(myHex, 10, 5)

    End Sub

    Private Sub Set_All_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_All_Label.Click
        Set_All()
    End Sub


End Class
