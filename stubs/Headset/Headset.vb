' Stand-in for the MindWave headset, written for this project: writes ThinkGear packets built from a readings file to a named pipe (or file) named like the port.

Public Module Headset

    Private ReadOnly BandNames As String() = {"EegPowerDelta", "EegPowerTheta", "EegPowerAlpha1", "EegPowerAlpha2",
                                              "EegPowerBeta1", "EegPowerBeta2", "EegPowerGamma1", "EegPowerGamma2"}
    Private ReadOnly OneByteCodes As New Dictionary(Of String, Byte) From {{"PoorSignal", &H2}, {"Attention", &H4}, {"Meditation", &H5}}

    ''' <summary>mono Headset.exe READINGS.txt [interval-ms, default 1000] [port, default COM12]</summary>
    Public Function Main(ByVal args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono Headset.exe READINGS.txt [interval-ms] [port]")
            Return 2
        End If
        Dim interval As Integer = If(args.Length > 1, Integer.Parse(args(1), CultureInfo.InvariantCulture), 1000)
        Dim port As String = If(args.Length > 2, args(2), "COM12")
        Dim lines As String() = File.ReadAllLines(args(0)).Select(Function(l) l.Trim()).
            Where(Function(l) l.Length > 0 AndAlso Not l.StartsWith("#")).ToArray()
        Dim packets As Byte()() = lines.Select(AddressOf Packet).ToArray()

        Dim madeFifo As Boolean = False
        If Not File.Exists(port) Then
            Dim mkfifo As New ProcessStartInfo("mkfifo", """" & port & """") With {.UseShellExecute = False}
            Process.Start(mkfifo).WaitForExit()
            madeFifo = True
        End If
        Try
            ' For a FIFO this blocks until the reader opens it.
            Using output As New FileStream(port, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
                For n As Integer = 0 To packets.Length - 1
                    ' Here one packet goes out for each line, one interval apart, and the stream
                    ' ends with the file. The MindWave headset itself sends raw samples in their
                    ' own packets about 512 times a second and the other values about once a
                    ' second, without end.
                    If n > 0 Then Thread.Sleep(interval)
                    output.Write(packets(n), 0, packets(n).Length)
                    output.Flush()
                    Console.WriteLine("sent: " & lines(n))
                Next
            End Using
        Catch ex As IOException
            ' The reader went away.
        Finally
            If madeFifo Then File.Delete(port)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Builds one packet from a line of Name=value pairs. The band block is included when any
    ''' EegPower* name is given, with missing bands 0.
    ''' </summary>
    Public Function Packet(ByVal line As String) As Byte()
        Dim values As New Dictionary(Of String, Integer)
        For Each pair As String In line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts As String() = pair.Split("="c)
            If parts.Length <> 2 OrElse Not (parts(0) = "Raw" OrElse OneByteCodes.ContainsKey(parts(0)) OrElse BandNames.Contains(parts(0))) Then
                Throw New FormatException("Not a reading: " & pair)
            End If
            values(parts(0)) = CInt(Double.Parse(parts(1), CultureInfo.InvariantCulture))
        Next
        Dim payload As New List(Of Byte)
        For Each code As KeyValuePair(Of String, Byte) In OneByteCodes
            If values.ContainsKey(code.Key) Then payload.AddRange(New Byte() {code.Value, CByte(values(code.Key) And &HFF)})
        Next
        If values.ContainsKey("Raw") Then
            Dim raw As Integer = values("Raw") And &HFFFF
            payload.AddRange(New Byte() {&H80, 2, CByte(raw >> 8), CByte(raw And &HFF)})
        End If
        If BandNames.Any(AddressOf values.ContainsKey) Then
            payload.AddRange(New Byte() {&H83, 24})
            For Each band As String In BandNames
                Dim power As Integer = If(values.ContainsKey(band), values(band) And &HFFFFFF, 0)
                payload.AddRange(New Byte() {CByte(power >> 16), CByte((power >> 8) And &HFF), CByte(power And &HFF)})
            Next
        End If
        Dim sum As Integer = payload.Sum(Function(b) CInt(b))
        Dim frame As New List(Of Byte) From {&HAA, &HAA, CByte(payload.Count)}
        frame.AddRange(payload)
        frame.Add(CByte((Not sum) And &HFF))
        Return frame.ToArray()
    End Function

End Module
