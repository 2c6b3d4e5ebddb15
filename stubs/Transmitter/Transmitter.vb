' Stands in for the measuring transmitter, which these machines do not have. It reads the
' program's commands (id:value:126:) on standard input and writes the transmitter's frames on
' standard output; socat joins both to a pseudo-terminal (see stubs/start). Its one argument is
' the raw reading in AU that its measuring frames are computed from (default 0.25); a second
' argument imitates a fault of the line: "split" sends the 94 frame in two parts 0.12 s apart,
' "garbled" ends it with 0 in place of 126. Each command taken and each frame sent is logged on
' standard error.
Module Transmitter

    ''' <summary>
    ''' Each stored field by the id of the command that sets it, at its default, in the frame's
    ''' units: 1-4 unit letters, 6 maximum range x10, 7 damping, 8 (offset + 50) x100, 9 gain x1000,
    ''' 10 setpoint x10, 11 hysteresis x100, 12-15 samples x1000, 16 lamp, 17-18 channel gains,
    ''' 19 AO span x1000, 20 AO zero + 127, 21 AO range, 22 AO on error, 23 AU/transmission,
    ''' 24-27 concentrations x10, 28 range x10, 29 measuring mode, 32 maximum range x1000 AU,
    ''' 34-35 ref./meas. zero signal, 36-37 ref./meas. dark current, 39 relay 2, 40-42 cleaning.
    ''' </summary>
    ReadOnly Defaults As New Dictionary(Of Integer, Integer) From {
        {1, Asc("N")}, {2, Asc("T")}, {3, Asc("U")}, {4, Asc(" ")}, {6, 2000}, {7, 5}, {8, 5000},
        {9, 1000}, {10, 500}, {11, 100}, {12, 100}, {13, 200}, {14, 300}, {15, 400}, {16, 500},
        {17, 10}, {18, 12}, {19, 1000}, {20, 127}, {21, 4}, {22, 22}, {23, 0}, {24, 500},
        {25, 1200}, {26, 1700}, {27, 2000}, {28, 1000}, {29, 2}, {32, 2500}, {34, 3900},
        {35, 3950}, {36, 20}, {37, 25}, {39, 0}, {40, 60}, {41, 10}, {42, 30}}

    ''' <summary>
    ''' The 94 frame between its first and last byte: the id of each field and its width in
    ''' bytes, low byte first.
    ''' </summary>
    ReadOnly SettingsLayout As Integer(,) = {
        {28, 2}, {1, 1}, {2, 1}, {3, 1}, {4, 1}, {7, 1}, {8, 2}, {9, 2}, {10, 2}, {11, 2}, {6, 2},
        {12, 2}, {13, 2}, {14, 2}, {15, 2}, {24, 2}, {25, 2}, {26, 2}, {27, 2}, {23, 1}, {29, 1},
        {17, 1}, {18, 1}, {16, 2}, {20, 1}, {19, 2}, {21, 1}, {22, 1}, {34, 2}, {35, 2}, {36, 2},
        {37, 2}, {32, 2}, {39, 1}, {40, 2}, {41, 2}, {42, 2}}

    Dim Values As New Dictionary(Of Integer, Integer)(Defaults)
    Dim Raw As Decimal = 0.25D
    Dim Fault As String = ""
    ReadOnly Gate As New Object()
    Dim LastFrame As DateTime = DateTime.MinValue
    ReadOnly Output As Stream = Console.OpenStandardOutput()

    Sub Main(args As String())
        If args.Length > 0 Then Raw = Decimal.Parse(args(0), CultureInfo.InvariantCulture)
        If args.Length > 1 Then Fault = args(1)
        Dim Reader As New Thread(AddressOf ReadCommands) With {.IsBackground = True}
        Reader.Start()
        While Reader.IsAlive
            Thread.Sleep(1000)
            Send(AddressOf MeasuringFrame, "measuring")
        End While
    End Sub

    ''' <summary>
    ''' Reads the commands as one stream until standard input ends: a command may come split over
    ''' two reads, or several in one.
    ''' </summary>
    Sub ReadCommands()
        Dim Input = Console.OpenStandardInput()
        Dim Buffer(255) As Byte
        Dim Pending = ""
        Do
            Dim Count = Input.Read(Buffer, 0, Buffer.Length)
            If Count <= 0 Then Exit Do
            Dim Parts = (Pending & Encoding.ASCII.GetString(Buffer, 0, Count)).Split(":"c)
            Dim Index = 0
            While Parts.Length - Index > 3
                If Parts(Index + 2) = "126" Then
                    Take(Parts(Index), Parts(Index + 1))
                    Index += 3
                Else
                    Index += 1
                End If
            End While
            Pending = String.Join(":", Parts, Index, Parts.Length - Index)
        Loop
    End Sub

    Sub Take(Id As String, Value As String)
        Console.Error.WriteLine("got " & Id & ":" & Value & ":126:")
        Dim Key As Integer
        Dim Number As Decimal
        If Not Integer.TryParse(Id, Key) OrElse Not Decimal.TryParse(Value.Replace(","c, "."c),
                NumberStyles.Float, CultureInfo.InvariantCulture, Number) Then Return
        SyncLock Gate
            Select Case Key
                Case 30 : Send(AddressOf SettingsFrame, "94")
                Case 5 : Send(AddressOf ZeroSampleFrame, "35")
                Case 44 : Values = New Dictionary(Of Integer, Integer)(Defaults)
                Case Else
                    ' Command 32 carries the maximum range in AU, which the frame holds x1000.
                    If Values.ContainsKey(Key) Then Values(Key) = CInt(Math.Round(Number * If(Key = 32, 1000, 1)))
            End Select
        End SyncLock
    End Sub

    ''' <summary>
    ''' Writes a frame no sooner than 0.3 s after the one before, so that the program reads each
    ''' frame alone.
    ''' </summary>
    Sub Send(Frame As Func(Of Byte()), Name As String)
        SyncLock Gate
            Dim Wait = LastFrame.AddSeconds(0.3) - DateTime.UtcNow
            If Wait > TimeSpan.Zero Then Thread.Sleep(Wait)
            Dim Bytes = Frame()
            Dim Part = If(Name = "94" AndAlso Fault = "split", Bytes.Length \ 2, Bytes.Length)
            Output.Write(Bytes, 0, Part)
            Output.Flush()
            If Part < Bytes.Length Then
                Thread.Sleep(120)
                Output.Write(Bytes, Part, Bytes.Length - Part)
                Output.Flush()
            End If
            LastFrame = DateTime.UtcNow
            Console.Error.WriteLine("sent " & Name)
        End SyncLock
    End Sub

    Function SettingsFrame() As Byte()
        Dim Frame As New List(Of Byte) From {94}
        For Field = 0 To SettingsLayout.GetLength(0) - 1
            For Part = 0 To SettingsLayout(Field, 1) - 1
                Frame.Add(CByte((Values(SettingsLayout(Field, 0)) >> (8 * Part)) And &HFF))
            Next
        Next
        Frame.Add(If(Fault = "garbled", CByte(0), CByte(126)))
        Return Frame.ToArray()
    End Function

    ''' <summary>
    ''' The answer to Read Zero Sample: zero signals, dark currents and maximum range in AU, high
    ''' byte first, then 1.
    ''' </summary>
    Function ZeroSampleFrame() As Byte()
        Dim Frame As New List(Of Byte) From {35}
        For Each Id In {34, 35, 36, 37, 32}
            Frame.Add(CByte((Values(Id) >> 8) And &HFF))
            Frame.Add(CByte(Values(Id) And &HFF))
        Next
        Frame.Add(1)
        Return Frame.ToArray()
    End Function

    ''' <summary>
    ''' Measured value x100 (four bytes), raw reading x1000, channel 1 and 2 signals and lamp output
    ''' x100, low byte first.
    ''' </summary>
    Function MeasuringFrame() As Byte()
        Dim Measured = Raw / (Values(32) / 1000D) * (Values(6) / 10D) * (Values(9) / 1000D) + (Values(8) / 100D - 50)
        Dim Frame As New List(Of Byte) From {1}
        Frame.AddRange(BitConverter.GetBytes(CInt(Math.Round(Measured * 100))))
        For Each Value In {CInt(Math.Round(Raw * 1000)), CInt(Math.Round(Values(35) * Math.Pow(10, -Raw))), Values(34), Values(16) * 100}
            Frame.Add(CByte(Value And &HFF))
            Frame.Add(CByte((Value >> 8) And &HFF))
        Next
        Return Frame.ToArray()
    End Function

End Module
