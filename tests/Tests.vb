' Runs each job of KnockMeter on the form the program starts with, under Xvfb, and prints
' "N passed, N failed". Message boxes are closed by a timer and their text is recorded. The board
' stand-in answers on /dev/ttyUSB9; on /dev/ttyUSB8 the tests write board lines themselves.
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports WindowsApplication2

Module Tests
    Const BoardPort = "/dev/ttyUSB9", LinePort = "/dev/ttyUSB8"
    ''' <summary>
    ''' shown holds the message box texts and commands holds the board's "command ..." log lines.
    ''' Run empties both before each test; commands is filled from a process event thread, so every
    ''' access locks it.
    ''' </summary>
    Dim passed, failed As Integer
    ReadOnly shown As New List(Of String)
    ReadOnly commands As New List(Of String)
    Dim lineIn As FileStream

    Function Main() As Integer
        ' This is a Windows Forms timer, so Tick fires only while messages are pumped. That
        ' includes the modal loop of a message box, so a box opened by PerformClick gets closed
        ' and the click returns instead of blocking the test.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
        Dim board = StartBoard()
        Dim line = Process.Start("socat", $"pty,raw,echo=0,link={LinePort} pty,raw,echo=0,link={LinePort}.in")
        ' The links appear only once each socat has started, and opening a link before then would
        ' fail.
        WaitFor(Function() File.Exists(BoardPort) AndAlso File.Exists(LinePort & ".in"))
        ' Holding LinePort open for reading keeps that pty alive while each test's meter closes
        ' and reopens it. Nothing reads the bytes the meter sends there.
        Dim holder As New FileStream(LinePort, FileMode.Open, FileAccess.Read)
        lineIn = New FileStream(LinePort & ".in", FileMode.Open, FileAccess.Write)

        ' One board process serves every test, so settings such as the delay carry over from one
        ' test to the next. The tests read the board's current values rather than assume its
        ' starting ones.
        Run("send settings asks for all settings", AddressOf SendNeedsAllSettings)
        Run("send settings needs a connection", AddressOf SendNeedsConnection)
        Run("connect needs a selected port", AddressOf ConnectNeedsPort)
        Run("connect asks the board for its settings", AddressOf ConnectAsksForSettings)
        Run("connect to a port that cannot open shows why", AddressOf ConnectFails)
        Run("a board line fills the display, charts and gauges", AddressOf BoardLineIsShown)
        Run("send settings reaches the board", AddressOf SendSettings)
        Run("Q and W move the delay", AddressOf DelayUpAndDown)
        Run("integration toggle sends I1 and I0", AddressOf IntegrationToggle)
        Run("enter sends a numeric integration time only", AddressOf IntegrationTime)
        Run("display choice sends D0 to D2", AddressOf DisplayChoice)
        Run("disconnect stops the board and closes the port", AddressOf Disconnect)
        Run("lines without RPM: are only printed", AddressOf LineWithoutRpm)
        Run("fields that are not numbers keep their old values", AddressOf FieldsNotNumbers)
        Run("a second field without KnockValue: ends the parse", AddressOf NoKnockValue)
        Run("a non-numeric cylinder field means an older board", AddressOf OlderBoard)

        board.Kill()
        line.Kill()
        ' Removing the links means the next run's WaitFor cannot be satisfied by stale links
        ' before its socat processes have made new ones.
        For Each link In {BoardPort, LinePort, LinePort & ".in"}
            File.Delete(link)
        Next
        Console.WriteLine($"{passed} passed, {failed} failed")
        ' A nonzero exit code signals that at least one test failed.
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>Runs the board stand-in under socat, as the README does, and records its log.</summary>
    Function StartBoard() As Process
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Board.exe")
        Dim info As New ProcessStartInfo("socat", $"pty,raw,echo=0,link={BoardPort} ""EXEC:mono {exe} {BoardPort}""") With {
            .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        Dim board = Process.Start(info)
        ' The handler runs on a thread other than the UI thread, hence the lock. e.Data is Nothing
        ' once the stream ends.
        AddHandler board.ErrorDataReceived, Sub(sender, e)
                                                 SyncLock commands
                                                     If e.Data IsNot Nothing Then commands.Add(e.Data)
                                                 End SyncLock
                                             End Sub
        board.BeginErrorReadLine()
        Return board
    End Function

    Sub Run(name As String, test As Action)
        shown.Clear()
        SyncLock commands
            commands.Clear()
        End SyncLock
        Try
            ' Expect and WaitFor report a failure by throwing, and the exception's message becomes
            ' the reason printed after FAIL.
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>Mono's message box is a form; its text lies in a private field.</summary>
    Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        ' The boxes are copied with ToList first, because closing one removes it from OpenForms
        ' while it would still be enumerated.
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            SyncLock shown
                shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            End SyncLock
            box.Close()
        Next
    End Sub

    Function NewMeter() As KnockMeter
        Dim meter As New KnockMeter
        ' Pump runs before Show so that, under Mono, the meter's SerialPort fields get watcher
        ' threads that raise DataReceived. Each call starts new threads for that meter's ports.
        SerialEvents.Pump(meter)
        meter.Show()
        Application.DoEvents()
        Return meter
    End Function

    ''' <summary>Connects a new meter to the port, runs the test, then disconnects and closes it.</summary>
    Sub Connected(port As String, test As Action(Of KnockMeter))
        Using meter = NewMeter()
            ' The port name is set as Text rather than chosen from the list, so a port name the
            ' list does not offer can still be used.
            meter.cmbPort.Text = port
            meter.BtnConnect.PerformClick()
            ' The Finally block disconnects even when the test throws, so the port is closed and
            ' the board told to stop before the next test opens it.
            Try
                test(meter)
            Finally
                meter.BtnDisconnect.PerformClick()
            End Try
        End Using
    End Sub

    Sub WaitFor(condition As Func(Of Boolean), Optional what As String = "condition")
        ' Each wait gives up after five seconds. It pumps messages on every pass so that UI
        ' updates from received lines and the message box timer can run meanwhile.
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until condition()
            If DateTime.Now > until Then Throw New Exception("timed out waiting for " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Sub WaitForCommand(command As String)
        WaitFor(Function()
                    SyncLock commands
                        ' The board logs "command " followed by the command with each carriage
                        ' return written as \r, so expected commands spell CR as a literal \r.
                        Return commands.Contains("command " & command)
                    End SyncLock
                End Function, "board command " & command)
    End Sub

    Sub WaitForText(control As Control, text As String)
        WaitFor(Function() control.Text = text, $"{control.Name} to show ""{text}"" (it shows ""{control.Text}"")")
    End Sub

    Sub WaitForShown(message As String)
        WaitFor(Function()
                    SyncLock shown
                        Return shown.Contains(message)
                    End SyncLock
                End Function, "the message " & message)
    End Sub

    Sub Expect(expected As Object, actual As Object)
        ' Shared Equals compares strings and boxed numbers by value, but an Integer never equals a
        ' String. That is why numbers read from text are compared as strings.
        If Not Equals(expected, actual) Then Throw New Exception($"expected <{expected}> but got <{actual}>")
    End Sub

    Sub WriteLine(text As String)
        Dim bytes = Encoding.ASCII.GetBytes(text & vbCr)
        lineIn.Write(bytes, 0, bytes.Length)
        lineIn.Flush()
    End Sub

    Sub ChooseAllSettings(meter As KnockMeter)
        For Each combo In {meter.ComboBox1, meter.ComboBox2, meter.ComboBox3, meter.ComboBox4, meter.ComboBox5, meter.ComboBox6}
            ' Index 1 of each of the six setting combos is chosen, so that none of them is left
            ' empty.
            combo.SelectedIndex = 1
        Next
    End Sub

    Sub SendNeedsAllSettings()
        Using meter = NewMeter()
            meter.ComboBox1.SelectedIndex = 3
            ' Send is disabled until a connection is made, so it is enabled by hand to reach the
            ' check for missing settings. Here only ComboBox1 has a choice.
            meter.BtnSend.Enabled = True
            meter.BtnSend.PerformClick()
            Expect("Please input all settings, Use the ones from current settings to get started", shown.LastOrDefault())
        End Using
    End Sub

    Sub SendNeedsConnection()
        Using meter = NewMeter()
            ChooseAllSettings(meter)
            Expect(True, meter.Freq.Visible)
            meter.BtnSend.Enabled = True
            meter.BtnSend.PerformClick()
            Expect("NOT Connected!!", shown.LastOrDefault())
        End Using
    End Sub

    Sub ConnectNeedsPort()
        Using meter = NewMeter()
            ' Clearing the choice hands an empty name to the closed port, which refuses it.
            Try
                meter.cmbPort.SelectedIndex = -1
            Catch ex As ArgumentException
            End Try
            meter.BtnConnect.PerformClick()
            ' FirstOrDefault is used because the port check must be the first message shown.
            Expect("PORT NOT SELECTED", shown.FirstOrDefault())
        End Using
    End Sub

    Sub ConnectAsksForSettings()
        Connected(BoardPort, Sub(meter)
                                 ' The "G" arriving at the board shows that connecting asked it to
                                 ' start streaming.
                                 WaitForCommand("G")
                                 Expect("Connected", meter.BtnConnect.Text)
                                 Expect(True, meter.BtnSend.Enabled AndAlso meter.ENTER.Enabled AndAlso meter.ComboBox7.Enabled)
                                 Expect(False, meter.cmbPort.Enabled)
                             End Sub)
    End Sub

    Sub ConnectFails()
        Using meter = NewMeter()
            ' This test relies on /dev/ttyUSB7 not existing, so Open fails. Exactly one message
            ' box is expected, and the buttons must stay in their disconnected state.
            meter.cmbPort.Items.Add("/dev/ttyUSB7")
            meter.cmbPort.Text = "/dev/ttyUSB7"
            meter.BtnConnect.PerformClick()
            Expect(1, shown.Count)
            Expect("Connect", meter.BtnConnect.Text)
            Expect(False, meter.BtnSend.Enabled)
        End Using
    End Sub

    Sub BoardLineIsShown()
        Connected(BoardPort, Sub(meter)
                                 ' TBknock2 comes from the last field, so once it is non-empty a
                                 ' whole board line has been parsed.
                                 WaitFor(Function() meter.TBknock2.Text <> "", "a board line")
                                 Dim fields = meter.Print_OUT_BOX.Text.Split(","c)
                                 Expect(17, fields.Length)
                                 Expect(fields(3), meter.CmbCRNTFreq.SelectedIndex.ToString())
                                 Expect(fields(6), meter.CmbCRNTThresh.Text)
                                 Expect(fields(7), meter.CmbCRNTCyl.Text)
                                 Expect(fields(12), meter.TextBox2.Text)
                                 Expect(fields(15), meter.DelayTimeBox.Text)
                                 Expect(True, CInt(meter.TBRpm.Text) >= 800)
                                 WaitFor(Function() meter.Chart2.Series("RPM").Points.Any(Function(p) p.YValues(0) >= 800), "RPM chart points")
                             End Sub)
    End Sub

    Sub SendSettings()
        Connected(BoardPort, Sub(meter)
                                 meter.ComboBox6.SelectedIndex = 1
                                 meter.ComboBox1.SelectedIndex = 12
                                 meter.ComboBox2.SelectedIndex = 30
                                 meter.ComboBox3.SelectedIndex = 7
                                 meter.ComboBox4.SelectedIndex = 5
                                 meter.ComboBox5.SelectedIndex = 5
                                 meter.BtnSend.PerformClick()
                                 ' The board receives sensor, frequency, gain and time, then the
                                 ' threshold "100" and the one-digit cylinder "6" joined as
                                 ' "1006". The board splits them apart again, and its next
                                 ' streamed lines bring them back to CmbCRNTThresh and CmbCRNTCyl.
                                 WaitForCommand("y1\r12\r30\r7\r1006y")
                                 WaitForText(meter.CmbCRNTThresh, "100")
                                 WaitForText(meter.CmbCRNTCyl, "6")
                                 Expect(12, meter.CmbCRNTFreq.SelectedIndex)
                                 Expect(1, meter.CmbCRNTSensor.SelectedIndex)
                             End Sub)
    End Sub

    Sub DelayUpAndDown()
        Connected(BoardPort, Sub(meter)
                                 ' The delay is read from the board rather than assumed, because
                                 ' earlier tests may have changed it. Q then W comes back to the
                                 ' same value, since W only clamps at 0 and the value after Q is
                                 ' at least 1.
                                 WaitFor(Function() meter.DelayTimeBox.Text <> "", "the delay")
                                 Dim delay = CInt(meter.DelayTimeBox.Text)
                                 meter.Button1.PerformClick()
                                 WaitForCommand("Q")
                                 WaitForText(meter.DelayTimeBox, (delay + 1).ToString())
                                 meter.Button2.PerformClick()
                                 WaitForCommand("W")
                                 WaitForText(meter.DelayTimeBox, delay.ToString())
                             End Sub)
    End Sub

    Sub IntegrationToggle()
        Connected(BoardPort, Sub(meter)
                                 ' Choosing ON or OFF is enough to send the command, with no
                                 ' button press.
                                 meter.ComboBox7.SelectedItem = "ON"
                                 WaitForCommand("I1")
                                 meter.ComboBox7.SelectedItem = "OFF"
                                 WaitForCommand("I0")
                             End Sub)
    End Sub

    Sub IntegrationTime()
        Connected(BoardPort, Sub(meter)
                                 ' "abc" must send nothing, while "12.5" is sent as E12.5N. The
                                 ' board streams back 12.5, and the meter shows it as 12.
                                 meter.TextBox1.Text = "abc"
                                 meter.ENTER.PerformClick()
                                 meter.TextBox1.Text = "12.5"
                                 meter.ENTER.PerformClick()
                                 WaitForCommand("E12.5N")
                                 WaitForText(meter.TextBox2, "12")
                                 SyncLock commands
                                     Expect(False, commands.Any(Function(c) c.Contains("abc")))
                                 End SyncLock
                             End Sub)
    End Sub

    Sub DisplayChoice()
        Connected(BoardPort, Sub(meter)
                                 ' All three choices are made before any wait, because the log
                                 ' keeps every command and each one can be found afterwards: Bar
                                 ' gives D1, Single LED gives D2 and Original gives D0.
                                 For Each choice In {"Bar", "Single LED", "Original"}
                                     meter.ComboBox8.SelectedItem = choice
                                 Next
                                 WaitForCommand("D1")
                                 WaitForCommand("D2")
                                 WaitForCommand("D0")
                             End Sub)
    End Sub

    Sub Disconnect()
        Connected(BoardPort, Sub(meter)
                                 ' Waiting for G first makes sure streaming had begun before S is
                                 ' expected.
                                 WaitForCommand("G")
                                 meter.BtnDisconnect.PerformClick()
                                 WaitForCommand("S")
                                 Expect("Connect", meter.BtnConnect.Text)
                                 Expect(False, meter.BtnSend.Enabled OrElse meter.ENTER.Enabled OrElse meter.ComboBox7.Enabled)
                                 meter.BtnSend.Enabled = True
                                 ChooseAllSettings(meter)
                                 ' With Send enabled by hand and all settings chosen, the only
                                 ' remaining check is the connection.
                                 meter.BtnSend.PerformClick()
                                 Expect("NOT Connected!!", shown.LastOrDefault())
                             End Sub)
    End Sub

    Sub LineWithoutRpm()
        Connected(LinePort, Sub(meter)
                                ' On LinePort, the test itself plays the board. A line without
                                ' "RPM:" is printed as it is but fills no fields.
                                WriteLine("hello,KnockValue:5")
                                WaitForText(meter.Print_OUT_BOX, "hello,KnockValue:5")
                                Expect("", meter.TBKnock.Text)
                            End Sub)
    End Sub

    Sub FieldsNotNumbers()
        Connected(LinePort, Sub(meter)
                                ' The first line sets known values. In the second, only the delay
                                ' field "0042" is numeric, and it shows as "42". Every other
                                ' non-numeric field leaves the value from the first line.
                                WriteLine("RPM:1200,KnockValue:7,1,2,3,4,500,3,0,0,0,0,8,0,0,9,KnockValue2:1")
                                WaitForText(meter.TBknock2, "1")
                                WriteLine("RPM:x,KnockValue:y,a,b,c,d,e,3,,,,,f,,,0042,KnockValue2:9")
                                WaitForText(meter.TBknock2, "9")
                                Expect("42", meter.DelayTimeBox.Text)
                                Expect("1200", meter.TBRpm.Text)
                                Expect("7", meter.TBKnock.Text)
                                Expect("8", meter.TextBox2.Text)
                                Expect("500", meter.CmbCRNTThresh.Text)
                                Expect(2, meter.CmbCRNTFreq.SelectedIndex)
                            End Sub)
    End Sub

    Sub NoKnockValue()
        Connected(LinePort, Sub(meter)
                                ' The second field is not "KnockValue:", so parsing stops after
                                ' RPM: TBRpm shows 1500, but neither knock box is filled. DoEvents
                                ' lets any remaining updates run before the check.
                                WriteLine("RPM:1500,Other:5,1,2,3,4,500,3,0,0,0,0,8,0,0,9,KnockValue2:1")
                                WaitForText(meter.TBRpm, "1500")
                                Application.DoEvents()
                                Expect("", meter.TBKnock.Text)
                                Expect("", meter.TBknock2.Text)
                            End Sub)
    End Sub

    Sub OlderBoard()
        Connected(LinePort, Sub(meter)
                                ' The cylinder field "x" raises the older-board message, but
                                ' parsing still reaches KnockValue2. The next line has only seven
                                ' fields and no cylinder field, yet it still shows the message and
                                ' sets the knock value. shown is cleared in between, so the second
                                ' wait needs a fresh message.
                                WriteLine("RPM:1500,KnockValue:5,1,2,3,4,500,x,0,0,0,0,8,0,0,9,KnockValue2:6")
                                WaitForShown("Older board detected.Press Enter to continue")
                                WaitForText(meter.TBknock2, "6")
                                shown.Clear()
                                WriteLine("RPM:900,KnockValue:4,1,2,3,4,500")
                                WaitForShown("Older board detected.Press Enter to continue")
                                Expect("4", meter.TBKnock.Text)
                            End Sub)
    End Sub
End Module
