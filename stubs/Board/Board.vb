' Stand-in for the knock-sensor board, which cannot be had here. socat runs it on one end of a
' virtual serial line, with its standard input and output as that line:
'     socat pty,raw,echo=0,link=/dev/ttyUSB9 'EXEC:mono Board.exe /dev/ttyUSB9'
' It keeps the settings that the commands change, and after "G" it sends a line every 100 ms, of
' the form "RPM:x,KnockValue:y,sensor,freq,gain,time,thresh,cyl,integration on,display,0,0,
' integration time,0,0,delay,KnockValue2:z" ending in a carriage return, until "S" stops it.
' Commands: "y" sensor CR freq CR gain CR time CR threshold and cylinder "y", Q and W (delay up and
' down), I0 and I1 (integration off and on), E time N (integration time), D0 to D2 (display).
' Each command is logged on standard error.
Imports System.IO
Imports System.Text
Imports System.Threading

Module Board
    ReadOnly line As Stream = Console.OpenStandardOutput()
    ReadOnly gate As New Object
    Dim streaming As Boolean
    Dim tick As Integer
    Dim sensor As Integer = 0, freq As Integer = 10, gain As Integer = 20, time As Integer = 5
    Dim threshold As String = "300", cylinder As String = "4"
    Dim integrationOn As Integer = 0, display As Integer = 0, delay As Integer = 10
    Dim integrationTime As String = "10"

    Sub Main(args As String())
        ' Holding the program's end of the line open keeps it alive while the program closes and
        ' opens its port again.
        Dim holder = If(args.Length > 0, New FileStream(args(0), FileMode.Open, FileAccess.Read), Nothing)
        Dim sender As New Thread(AddressOf Stream) With {.IsBackground = True}
        sender.Start()
        Dim input = Console.OpenStandardInput()
        Do
            Dim command = ReadCommand(input)
            If command Is Nothing Then Exit Do
            Console.Error.WriteLine("command " & command.Replace(vbCr, "\r"))
            SyncLock gate
                Apply(command)
            End SyncLock
        Loop
    End Sub

    ''' <summary>Reads one whole command, or returns Nothing when the line closes.</summary>
    Function ReadCommand(input As Stream) As String
        Dim first = input.ReadByte()
        If first < 0 Then Return Nothing
        Dim command As New StringBuilder(ChrW(first))
        Select Case ChrW(first)
            Case "I"c, "D"c
                command.Append(ChrW(input.ReadByte()))
            Case "E"c, "y"c
                Dim last = If(first = AscW("E"c), "N"c, "y"c)
                Do
                    Dim b = input.ReadByte()
                    If b < 0 Then Return Nothing
                    command.Append(ChrW(b))
                    If ChrW(b) = last Then Exit Do
                Loop
        End Select
        Return command.ToString()
    End Function

    Sub Apply(command As String)
        Select Case command(0)
            Case "G"c
                streaming = True
                Send()
            Case "S"c
                streaming = False
            Case "Q"c
                delay += 1
            Case "W"c
                delay = Math.Max(0, delay - 1)
            Case "I"c
                integrationOn = Val(command.Substring(1))
            Case "D"c
                display = Val(command.Substring(1))
            Case "E"c
                integrationTime = command.Substring(1, command.Length - 2)
            Case "y"c
                ' The last field is the threshold followed by the one-digit cylinder count.
                Dim fields = command.Trim("y"c).Split(vbCr)
                sensor = Val(fields(0))
                freq = Val(fields(1))
                gain = Val(fields(2))
                time = Val(fields(3))
                threshold = fields(4).Substring(0, fields(4).Length - 1)
                cylinder = fields(4).Substring(fields(4).Length - 1)
        End Select
    End Sub

    Sub Stream()
        Do
            Thread.Sleep(100)
            SyncLock gate
                If streaming Then Send()
            End SyncLock
        Loop
    End Sub

    ''' <summary>Sends one line; RPM and the knock values change with every line.</summary>
    Sub Send()
        tick += 1
        Dim rpm = 800 + (tick * 37) Mod 5200
        Dim text = $"RPM:{rpm},KnockValue:{(tick * 53) Mod 400},{sensor},{freq},{gain},{time},{threshold},{cylinder}," &
                   $"{integrationOn},{display},0,0,{integrationTime},0,0,{delay},KnockValue2:{(tick * 29) Mod 400}" & vbCr
        Dim bytes = Encoding.ASCII.GetBytes(text)
        line.Write(bytes, 0, bytes.Length)
        line.Flush()
    End Sub
End Module
