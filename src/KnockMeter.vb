' Opens a user-chosen serial port to the board, sends it short text commands, and parses the
' comma-separated lines it sends back, each ending in a carriage return. objSerial_DataReceived
' runs on the serial port's own thread. It stores parsed numbers in shared fields and passes text
' to controls through BeginInvoke, using the delegates declared at the end of the class. Timers on
' the UI thread read those same fields: Timer2 adds chart points, Timer3 moves the gauge pointers,
' and Timer1 blinks the connect button. The Connect handler must run first, because it opens the
' port and enables the controls that write to it; Disconnect reverses this.
Imports System.Threading
Imports DevComponents.Instrumentation
Imports DevComponents.Instrumentation.Gauge


Public Class KnockMeter
    'Dim delegate to invoke in different thread'
    Dim myPort As Array ' COM Ports detected on system 
    ''' <summary>
    ''' The name given here is replaced with cmbPort.Text before Open is called. WithEvents routes
    ''' this port's DataReceived event to objSerial_DataReceived.
    ''' </summary>
    Private WithEvents objSerial As New System.IO.Ports.SerialPort(" ")
    Dim Settingout(6) As Decimal
    Delegate Sub SetTextCallback(ByVal text As String)

    Dim CurrentSensor As UInteger
    Dim CurrentFreq As UInteger
    Dim CurrentGain As UInteger
    Dim CurrentTime As UInteger
    Dim CurrentThreshold As UInteger
    Dim CurrentCylinder As UInteger

    ''' <summary>
    ''' Counts Timer2 ticks while the port is open.
    ''' </summary>
    Dim LineTime As UInteger
    Dim a As Integer

    Dim GoFlag As Boolean

    ''' <summary>
    ''' Written on the serial thread and read by Timer2 and Timer3 on the UI thread. Each keeps its
    ''' last parsed value until a new line replaces it, so the charts repeat that value while no
    ''' data arrives.
    ''' </summary>
    Dim CurrentRPM As UInteger
    Dim CurrentKnock As UInteger
    Dim CurrentKnock2 As UInteger

    Dim CurrentDelay As String
    Dim SettingsMessage As String
    Dim screwdriver As System.Drawing.Icon
    Dim m1 As String
    Dim TimeText As String
    ''' <summary>
    ''' Changed only by SET_Gauge, in steps of 10 starting from 0.
    ''' </summary>
    Dim GKNOCK As UInteger
    Dim ToTaltime As String
    Dim ind As UInteger
    ''' <summary>
    ''' Holds the last line read by ReadTo, which objSerial_DataReceived then parses.
    ''' </summary>
    Dim BoardLine As String
    Dim g As Array
    Dim g2 As UInteger
    Dim h As UInteger


    ''' <summary>
    ''' Sets the resource icon as the form cursor and lists the system's port names in cmbPort. With
    ''' no ports, GetPortNames returns an empty array, UBound gives -1 and the loop is skipped;
    ''' Items(0) then throws, and the catch shows the message instead.
    ''' </summary>
    Private Sub KnockMeter_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        screwdriver = My.Resources.Screwdriver_Pointer1
        DoubleBuffered = True
        g2 = 0
        h = 0
        Cursor = New Cursor(screwdriver.Handle)

        Try
            Dim i As Integer
            myPort = System.IO.Ports.SerialPort.GetPortNames() ' Get the list of COM Ports detected on the system.
            For i = 0 To UBound(myPort, 1) ' Print each port name to the CooBox Comport.
                cmbPort.Items.Add(myPort(i))
            Next i
            ' Setting Text to an existing item selects that item, which raises
            ' cmbPort_SelectedIndexChanged and copies the name into objSerial.PortName.
            cmbPort.Text = cmbPort.Items(0) 'set default port selection to first port in combobox
        Catch ex As Exception
            MessageBox.Show("Nothing connected ")
        End Try

    End Sub

    Private Sub objSerial_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles objSerial.DataReceived
        Dim line As String()


        Try 'Normal tasks~~~~~~~~~~~
            ' ReadTo blocks until a carriage return arrives and returns the text before it, so
            ' each call yields one board line without the terminator.
            BoardLine = objSerial.ReadTo(vbCr)


        Catch ex As System.IO.IOException
            MessageBox.Show("Comms interrupted")
            Exit Sub
        End Try
            'This Will send all information from PiC to PC
            Print_OUT_BOX.BeginInvoke(New UpdatePrintBoxDelegate(AddressOf UpdatePrint), New Object() {BoardLine})
            ' Empty fields pad a line shorter than 17 fields, as from an older board.
            line = (BoardLine & New String(","c, 16)).Split(",")

            ' Only lines whose first field contains "RPM:" are parsed, and fields 2 onward are
            ' read only if field 1 contains "KnockValue:". Example: "RPM:3000,KnockValue:120,…"
            ' loses both prefixes, so CurrentRPM becomes 3000 and CurrentKnock becomes 120.
            If line(0).Contains("RPM:") Then
                line(0) = line(0).Replace("RPM:", "")
                If IsNumeric(line(0)) Then
                    CurrentRPM = CInt(line(0))
                    TBRpm.BeginInvoke(New UpdateRPMBoxDelegate(AddressOf UpdateRPM), New Object() {CurrentRPM.ToString})
                End If
                If line(1).Contains("KnockValue:") Then
                    line(1) = line(1).Replace("KnockValue:", "")
                    If IsNumeric(line(1)) Then
                        CurrentKnock = CInt(line(1))
                        TBKnock.BeginInvoke(New UpdateKnockBoxDelegate(AddressOf UpdateKnock), New Object() {CurrentKnock.ToString})

                    End If
                    ' Fields 2 to 5 hold sensor, frequency, gain and time. UpdateSensor,
                    ' UpdateFreq, UpdateGain and UpdateTime use them as list positions, so each
                    ' must fit the item counts loaded into the display combos: 0–1 for sensor,
                    ' 0–63 for frequency and gain, 0–31 for time.
                    If IsNumeric(line(2)) Then
                        CurrentSensor = CUInt(line(2))
                        CmbCRNTSensor.BeginInvoke(New UpdateSensorBoxDelegate(AddressOf UpdateSensor), New Object() {CurrentSensor.ToString})


                    End If
                    If IsNumeric(line(3)) Then
                        CurrentFreq = CUInt(line(3))
                        CmbCRNTFreq.BeginInvoke(New UpdateFreqBoxDelegate(AddressOf UpdateFreq), New Object() {CurrentFreq.ToString})


                    End If
                    If IsNumeric(line(4)) Then
                        CurrentGain = CUInt(line(4))
                        CmbCRNTGain.BeginInvoke(New UpdateGainBoxDelegate(AddressOf UpdateGain), New Object() {CurrentGain.ToString})


                    End If
                    If IsNumeric(line(5)) Then
                        CurrentTime = CUInt(line(5))
                        CmbBRNTTime.BeginInvoke(New UpdateTimeBoxDelegate(AddressOf UpdateTime), New Object() {CurrentTime.ToString})

                    End If
                    If IsNumeric(line(6)) Then
                        ' Threshold, and cylinder below, are shown as text rather than by
                        ' position, so any number appears as sent.
                        CurrentThreshold = CInt(line(6))
                        CmbCRNTThresh.BeginInvoke(New UpdateThreshBoxDelegate(AddressOf UpdateThresh), New Object() {CurrentThreshold.ToString})


                    End If
                    ' TimeText is a String, so the number goes through CInt and back to text. For
                    ' example, "0042" is shown as "42". Field 15 is the delay time and field 12
                    ' the integration time.
                    If IsNumeric(line(15)) Then               'Delay Time

                        TimeText = CInt(line(15))
                        DelayTimeBox.BeginInvoke(New UpdateDelayTimeBox(AddressOf UpdateDelay), New Object() {TimeText})
                    End If
                    If IsNumeric(line(12)) Then          'integration time
                        TimeText = CInt(line(12))
                        TextBox2.BeginInvoke(New UpdateIntegrationTimeBox(AddressOf UpdateIntegration), New Object() {TimeText})
                    End If
                    ' A non-numeric field 7 is treated as a line from an older board. The modal
                    ' message box is shown on this serial thread and holds up further reads until
                    ' it is closed.
                    If IsNumeric(line(7)) Then
                        CurrentCylinder = CInt(line(7))
                        CmbCRNTCyl.BeginInvoke(New UpdateCylBoxDelegate(AddressOf Updatecyl), New Object() {CurrentCylinder.ToString})
                    Else
                        MessageBox.Show("Older board detected.Press Enter to continue")


                    End If
                    ' Field 16 carries the second knock channel, with its prefix stripped in the
                    ' same way as field 1.
                    If line(16).Contains("KnockValue2:") Then
                        line(16) = line(16).Replace("KnockValue2:", "")
                        If IsNumeric(line(16)) Then
                            CurrentKnock2 = CInt(line(16))
                            TBknock2.BeginInvoke(New UpdateKnockBoxDelegate2(AddressOf UpdateKnock2), New Object() {CurrentKnock2.ToString})

                        End If

                    End If

                End If
            End If
    End Sub

    ''' <summary>
    ''' Each Update method is the UI-thread target of one delegate below and changes one control
    ''' only.
    ''' </summary>
    Public Sub UpdateIntegration(ByVal I As String)
        TextBox2.Text = I
    End Sub

    Public Sub UpdateDelay(ByVal d As String)
        DelayTimeBox.Text = d

    End Sub

    Public Sub UpdatePrint(ByVal p As String)
        Print_OUT_BOX.Text = p
    End Sub
    ''' <summary>
    ''' Setting SelectedIndex means the board's number picks a position in the resource-loaded list,
    ''' not a matching text.
    ''' </summary>
    Public Sub UpdateSensor(ByVal s As String)
        CmbCRNTSensor.SelectedIndex = CInt(s)
    End Sub
    Public Sub UpdateFreq(ByVal f As String)
        CmbCRNTFreq.SelectedIndex = CInt(f)
    End Sub
    Public Sub UpdateGain(ByVal g As String)
        CmbCRNTGain.SelectedIndex = CInt(g)
    End Sub
    Public Sub UpdateTime(ByVal t As String)
        CmbBRNTTime.SelectedIndex = CInt(t)
    End Sub

    ''' <summary>
    ''' Uses Text, so the value is displayed even when no list item matches it.
    ''' </summary>
    Public Sub UpdateThresh(ByVal th As String)
        CmbCRNTThresh.Text = th
    End Sub
    Public Sub UpdateRPM(ByVal r As String)

        TBRpm.Text = r
    End Sub
    Public Sub UpdateKnock(ByVal u As String)
        TBKnock.Text = u

    End Sub
    Public Sub UpdateKnock2(ByVal uu As String)
        TBknock2.Text = uu
    End Sub
    Public Sub Updatecyl(ByVal c As String)
        CmbCRNTCyl.Text = c
    End Sub

    ''' <summary>
    ''' GoFlag becomes True only when all six setting combos have a selection. ComboBox6 is sensor,
    ''' 1 frequency, 2 gain, 3 time, 4 threshold and 5 cylinder, as their SelectedIndexChanged
    ''' handlers below show.
    ''' </summary>
    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        If ComboBox1.SelectedIndex <> -1 Then


            If ComboBox2.SelectedIndex = -1 Then
                GoFlag = False
            Else
                If ComboBox3.SelectedIndex = -1 Then
                    GoFlag = False
                Else

                    If ComboBox4.SelectedIndex = -1 Then
                        GoFlag = False
                    Else
                        If ComboBox5.SelectedIndex = -1 Then
                            GoFlag = False
                        Else
                            If ComboBox6.SelectedIndex = -1 Then
                                GoFlag = False
                            Else
                                GoFlag = True
                            End If
                        End If
                    End If
                End If
            End If
        Else
            GoFlag = False
        End If


        If GoFlag = False Then
            MessageBox.Show("Please input all settings, Use the ones from current settings to get started")
        ElseIf GoFlag = True Then
            ' Sensor, frequency, gain and time are sent as list indices separated by carriage
            ' returns; threshold and cylinder are sent as item text with no separator between
            ' them. The whole message is framed by "y". Example: indices 1, 10, 20, 5 with items
            ' "300" and "4" give "y1␍10␍20␍5␍3004y".
            SettingsMessage = "y" &
                 ComboBox6.SelectedIndex &
                 vbCr &
                 ComboBox1.SelectedIndex &
                 vbCr &
                 ComboBox2.SelectedIndex &
                 vbCr &
                 ComboBox3.SelectedIndex &
                 vbCr &
                 ComboBox4.SelectedItem.ToString &
                 ComboBox5.SelectedItem.ToString &
                 "y"

            If objSerial.IsOpen = True Then
                objSerial.Write(SettingsMessage)


            ElseIf objSerial.IsOpen = False Then
                MessageBox.Show("NOT Connected!!")
            End If
        End If




    End Sub


    ''' <summary>
    ''' Each setting combo makes its matching label visible once an item is chosen. Connect and
    ''' Disconnect recolour those labels lime or red.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Freq.Visible = True
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Gain.Visible = True
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Time.Visible = True
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Threshold.Visible = True
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        CYL.Visible = True
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Sensor.Visible = True
    End Sub

    ''' <summary>
    ''' With no port selected, ports are listed again so a device plugged in later can be chosen.
    ''' Items.Add appends, so ports already listed appear a second time.
    ''' </summary>
    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click

        Dim i As Integer

        If cmbPort.SelectedIndex = -1 Then
            MessageBox.Show("PORT NOT SELECTED")
            'Repopulate cmbPort in case USB cable was connected after program was started
            Try
                myPort = System.IO.Ports.SerialPort.GetPortNames() ' Get the list of COM Ports detected on the system.
                For i = 0 To UBound(myPort, 1) ' Print each port name to the CooBox Comport.
                    cmbPort.Items.Add(myPort(i))
                Next i
                cmbPort.Text = cmbPort.Items(0) 'set default port selection to first port in combobox
            Catch ex As Exception
                MessageBox.Show("Nothing connected to port ")
            End Try
        Else
            If objSerial.IsOpen = False Then
                ' Uses 115200 baud, 8 data bits, no parity and one stop bit. DiscardInBuffer drops
                ' any bytes that were waiting before this connection.
                objSerial.PortName = cmbPort.Text
                objSerial.BaudRate = 115200
                objSerial.Parity = System.IO.Ports.Parity.None
                objSerial.StopBits = System.IO.Ports.StopBits.One
                objSerial.DataBits = 8
                Try
                    objSerial.Open()
                Catch ex As Exception
                    MessageBox.Show("Cannot open " & cmbPort.Text & ": " & ex.Message)
                    Exit Sub
                End Try
                objSerial.DiscardInBuffer()

                BtnSend.Enabled = True
                BtnConnect.Enabled = False
                BtnDisconnect.Enabled = True
                BtnDisconnect.BackgroundImage = My.Resources.steelimage
                BtnConnect.BackColor = Color.Yellow
                BtnConnect.Text = "Connected"
                BtnConnect.ForeColor = Color.Red
                cmbPort.Enabled = False

                Freq.ForeColor = Color.Lime
                Gain.ForeColor = Color.Lime
                Sensor.ForeColor = Color.Lime
                CYL.ForeColor = Color.Lime
                Threshold.ForeColor = Color.Lime
                Time.ForeColor = Color.Lime
                Timer1.Start()
                Timer2.Start()
                ' Written after DiscardInBuffer, so the board's reply to this request is not
                ' discarded with the old input.
                objSerial.Write("G")          'Current Settings
                Timer3.Start()

                ComboBox7.Enabled = True
                ComboBox8.Enabled = True
                Button1.Enabled = True
                Button2.Enabled = True
                ENTER.Enabled = True
                TextBox1.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends "S" while the port is still open, then discards pending input and closes the port.
    ''' Timer3 is not stopped and does not check the port, so the gauges keep showing the last
    ''' values.
    ''' </summary>
    Private Sub BtnDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDisconnect.Click
        If objSerial.IsOpen = True Then
            objSerial.Write("S")
            BtnConnect.BackgroundImage = My.Resources.steelimage
            BtnConnect.Image = My.Resources.wallpaper_cf2
            Timer1.Stop()
            Timer2.Stop()
            BtnSend.Enabled = False


            BtnConnect.Enabled = True
            BtnDisconnect.Enabled = False
            cmbPort.Enabled = True

            BtnConnect.Text = "Connect"
            BtnConnect.ForeColor = Color.Yellow
            BtnConnect.BackColor = SystemColors.Control
            objSerial.DiscardInBuffer()
            BtnDisconnect.BackgroundImage = Nothing
            objSerial.Close()            'Close only after all other actions are completed.

            Freq.ForeColor = Color.Red
            Gain.ForeColor = Color.Red
            Sensor.ForeColor = Color.Red
            CYL.ForeColor = Color.Red
            Threshold.ForeColor = Color.Red
            Time.ForeColor = Color.Red

            'Disable all user input
            ComboBox7.Enabled = False
            ComboBox8.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = False
            ENTER.Enabled = False
            TextBox1.Enabled = False
        End If
    End Sub

    Private Sub cmbPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPort.SelectedIndexChanged
        ' A SerialPort's name cannot be changed while it is open, so the name is copied only when
        ' the port is closed.
        If objSerial.IsOpen = False Then
            objSerial.PortName = cmbPort.Text
        Else
            MsgBox("Valid only if port is Closed", vbCritical)
        End If
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        MessageBox.Show("LilKnockMeterGUI Copyright 2017 Jordan Reed")
        ' Besides showing the text, this click turns on RTS for the port.
        objSerial.RtsEnable = True

    End Sub

    ''' <summary>
    ''' Runs every 1000 ms and swaps the connect button between LawnGreen and Transparent. The first
    ''' tick after connecting sees Yellow, which is not LawnGreen, so it sets LawnGreen; the next
    ''' tick sets Transparent, giving a two-second blink cycle.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If objSerial.IsOpen = True Then
            BtnConnect.BackgroundImage = Nothing
            BtnConnect.Image = Nothing
            If BtnConnect.BackColor = Color.LawnGreen Then
                BtnConnect.BackColor = Color.Transparent
            Else
                BtnConnect.BackColor = Color.LawnGreen
            End If

        End If
    End Sub

    ''' <summary>
    ''' Set to 5 ms in the designer. Each tick while the port is open adds the latest stored values
    ''' as new points; AddY numbers the points in order. Shown code never removes points, so the
    ''' series grow for as long as the port stays open.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If objSerial.IsOpen = True Then
            LineTime = LineTime + 1


            'Add new data to existing code
            Chart1.AntiAliasing = DataVisualization.Charting.AntiAliasingStyles.None
            Chart2.AntiAliasing = DataVisualization.Charting.AntiAliasingStyles.None

            Chart1.Series("Knock").Points.AddY(CurrentKnock) 'Knock Data
            Chart1.Series("Knock2").Points.AddY(CurrentKnock2)
            Chart2.Series("RPM").Points.AddY(CurrentRPM)  'RPM Data


        End If

    End Sub

    ''' <summary>
    ''' The designer enables Timer3 without setting an interval, so it ticks at the default 100 ms.
    ''' Both gauges name their pointer "Pointer1".
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        GaugeControl1.SetPointerValue("Pointer1", CurrentKnock, False)
        GaugeControl2.SetPointerValue("Pointer1", CurrentRPM, False)
    End Sub

    ''' <summary>
    ''' Moves GKNOCK 10 toward CurrentKnock; when the two are equal, the first branch adds 10.
    ''' Example: from 0 with a knock of 25, it steps 10, 20, 30 and then back to 20. Subtraction
    ''' happens only when GKNOCK is above CurrentKnock, which is at least 0, so GKNOCK is at least
    ''' 10 then and the unsigned value never goes below zero.
    ''' </summary>
    Sub SET_Gauge()
        If CurrentKnock >= GKNOCK Then
            GKNOCK = GKNOCK + 10
        ElseIf CurrentKnock <= GKNOCK Then
            GKNOCK = GKNOCK - 10
        End If

    End Sub

    Private Sub GaugeControl1_PointerValueChanged(ByVal sender As Object, ByVal e As DevComponents.Instrumentation.PointerChangedEventArgs) Handles GaugeControl1.PointerValueChanged

    End Sub


    ''' <summary>
    ''' Button1 carries the ToolTipDelayup tip and Button2 the ToolTipDelayDown tip. Each writes one
    ''' letter with no terminator, and both are enabled by Connect and disabled by Disconnect.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        objSerial.Write("Q")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        objSerial.Write("W")
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' Sends "I1" for ON and "I0" for OFF; any other item sends nothing.
        If ComboBox7.SelectedItem = "ON" Then
            objSerial.Write("I1")
        ElseIf ComboBox7.SelectedItem = "OFF" Then
            objSerial.Write("I0")
        End If
    End Sub

    Private Sub ENTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ENTER.Click
        ' IsNumeric also accepts decimal text, so "12.5" passes and is sent as typed, giving
        ' "E12.5N".
        If IsNumeric(TextBox1.Text) Then
            objSerial.Write("E" & TextBox1.Text & "N")
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Sends "D0", "D1" or "D2" for the three display items; any other item sends nothing.
        If ComboBox8.SelectedItem = "Original" Then
            objSerial.Write("D0")

        ElseIf ComboBox8.SelectedItem = "Bar" Then
            objSerial.Write("D1")

        ElseIf ComboBox8.SelectedItem = "Single LED" Then
            objSerial.Write("D2")

        End If
    End Sub

    'Delegates 
    Public Delegate Sub UpdatePrintBoxDelegate(ByVal p As String) 'Data stream Box anyy text of the data retrieved from PiC
    ''' <summary>
    ''' These delegates, with UpdatePrintBoxDelegate above, match the single String parameter of the
    ''' Update methods. The serial thread passes them to BeginInvoke together with a one-element
    ''' Object array.
    ''' </summary>
    Public Delegate Sub UpdateRPMBoxDelegate(ByVal r As String) 'RPM
    Public Delegate Sub UpdateKnockBoxDelegate(ByVal u As String) 'Current Knock
    Public Delegate Sub UpdateKnockBoxDelegate2(ByVal uu As String)
    Public Delegate Sub UpdateSensorBoxDelegate(ByVal s As String)
    Public Delegate Sub UpdateFreqBoxDelegate(ByVal f As String)
    Public Delegate Sub UpdateGainBoxDelegate(ByVal g As String)
    Public Delegate Sub UpdateTimeBoxDelegate(ByVal t As String)
    Public Delegate Sub UpdateThreshBoxDelegate(ByVal th As String)
    Public Delegate Sub UpdateDelayTimeBox(ByVal d As String)
    Public Delegate Sub UpdateIntegrationTimeBox(ByVal I As String)

    Public Delegate Sub UpdateCylBoxDelegate(ByVal c As String)

End Class
