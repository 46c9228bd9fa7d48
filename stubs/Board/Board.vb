'Stand-in for the analog test board: it reads the program's frames on standard input and answers on
'standard output, as the board does on its serial port (socat joins the two, see ../board.sh). Each
'frame is two letters and three bytes; counts are 0..1024, high byte first. The outputs are wired back
'to the inputs: Ain1..Ain6 read Vout1, Vout2, Vout3, Vout1, Vout2, Vout3, and DI reads DO. Each frame
'it gets is logged on standard error.
Module Board
    Dim input As IO.Stream = Console.OpenStandardInput()
    Dim output As IO.Stream = Console.OpenStandardOutput()
    Dim vout(2) As Integer
    Dim dout As Byte
    Dim wave As New List(Of Integer)
    Dim waveCycles As Integer
    'The sample memory: channel 1 records Vout3, channel 2 records Ain2.
    Dim channel1(139) As Integer
    Dim channel2(139) As Integer

    Function ReadBytes(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = input.Read(buffer, got, count - got)
            If n = 0 Then End
            got += n
        End While
        Return buffer
    End Function

    Function Ain(ByVal channel As Integer) As Integer
        Return vout((channel - 1) Mod 3)
    End Function

    'A reply's first byte goes out 20 ms before the rest, as a USB serial adapter may hand a reply on in
    'pieces, so the program must read on until the whole reply is in.
    Sub Send(ByVal bytes() As Byte)
        output.Write(bytes, 0, 1)
        output.Flush()
        Threading.Thread.Sleep(20)
        output.Write(bytes, 1, bytes.Length - 1)
        output.Flush()
    End Sub

    Sub SendWords(ByVal words As IEnumerable(Of Integer))
        Dim bytes As New List(Of Byte)
        For Each word As Integer In words
            bytes.Add(CByte(word \ 256))
            bytes.Add(CByte(word Mod 256))
        Next
        Send(bytes.ToArray())
    End Sub

    Sub Record(ByVal sample As Integer)
        channel1(sample) = vout(2)
        channel2(sample) = Ain(2)
    End Sub

    Sub Main()
        Do
            Dim frame() As Byte = ReadBytes(5)
            Dim command As String = Chr(frame(0)) & Chr(frame(1))
            Dim log As String = command & " " & frame(2) & " " & frame(3) & " " & frame(4)
            Select Case command
                Case "AJ"
                    Send(Text.Encoding.ASCII.GetBytes("AJ ATE Ready" & vbCr))
                Case "O1", "O2", "O3"
                    vout(frame(1) - Asc("1")) = frame(2) * 256 + frame(3)
                Case "DO"
                    dout = frame(2)
                Case "A1", "A2", "A3", "A4", "A5", "A6"
                    SendWords({Ain(frame(1) - Asc("0"))})
                Case "AA"
                    SendWords({Ain(1), Ain(2), Ain(3), Ain(4), Ain(5), Ain(6)})
                Case "DI"
                    Send({dout, 0})
                Case "A7"
                    'n words of the burst waveform follow; byte 3 is its cycle count.
                    Dim data() As Byte = ReadBytes(2 * frame(2))
                    wave.Clear()
                    For word As Integer = 0 To frame(2) - 1
                        wave.Add(data(2 * word) * 256 + data(2 * word + 1))
                    Next
                    waveCycles = frame(3)
                Case "A8"
                    'Plays the waveform on Vout3 cycles x repeat times, recording the first 140 steps.
                    Dim steps As Integer = wave.Count * waveCycles * frame(2)
                    For sample As Integer = 0 To steps - 1
                        vout(2) = wave(sample Mod wave.Count)
                        If sample < 140 Then Record(sample)
                    Next
                Case "A9"
                    Dim words As Integer = Math.Min(CInt(frame(2)), 140)
                    SendWords(channel1.Take(words).Concat(channel2.Take(words)))
                Case "AB"
                    'Mode, rate and edge, then the trigger level's high and low byte and one more byte.
                    Dim level() As Byte = ReadBytes(3)
                    log &= " " & level(0) & " " & level(1) & " " & level(2)
                    For sample As Integer = 0 To 99
                        Record(sample)
                    Next
            End Select
            Console.Error.WriteLine(log)
        Loop
    End Sub
End Module
