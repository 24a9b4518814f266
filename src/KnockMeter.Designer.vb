<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnockMeter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KnockMeter))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim GaugeCircularScale1 As DevComponents.Instrumentation.GaugeCircularScale = New DevComponents.Instrumentation.GaugeCircularScale()
        Dim GradientFillColor1 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GaugePointer1 As DevComponents.Instrumentation.GaugePointer = New DevComponents.Instrumentation.GaugePointer()
        Dim GaugeRange1 As DevComponents.Instrumentation.GaugeRange = New DevComponents.Instrumentation.GaugeRange()
        Dim GaugeSection1 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GaugeSection2 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GaugeSection3 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GradientFillColor4 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GradientFillColor5 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GaugeCircularScale2 As DevComponents.Instrumentation.GaugeCircularScale = New DevComponents.Instrumentation.GaugeCircularScale()
        Dim GaugePointer2 As DevComponents.Instrumentation.GaugePointer = New DevComponents.Instrumentation.GaugePointer()
        Dim GaugeRange2 As DevComponents.Instrumentation.GaugeRange = New DevComponents.Instrumentation.GaugeRange()
        Dim GaugeRange3 As DevComponents.Instrumentation.GaugeRange = New DevComponents.Instrumentation.GaugeRange()
        Dim GaugeSection4 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GradientFillColor3 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GradientFillColor6 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TBRpm = New System.Windows.Forms.TextBox()
        Me.TBKnock = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.BtnSend = New System.Windows.Forms.Button()
        Me.CTfreq = New System.Windows.Forms.Label()
        Me.CTgain = New System.Windows.Forms.Label()
        Me.CTtime = New System.Windows.Forms.Label()
        Me.CTthreshold = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.CTcyl = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.CTsensor = New System.Windows.Forms.Label()
        Me.Sensor = New System.Windows.Forms.Label()
        Me.Freq = New System.Windows.Forms.Label()
        Me.Gain = New System.Windows.Forms.Label()
        Me.Time = New System.Windows.Forms.Label()
        Me.Threshold = New System.Windows.Forms.Label()
        Me.CYL = New System.Windows.Forms.Label()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.BtnDisconnect = New System.Windows.Forms.Button()
        Me.cmbPort = New System.Windows.Forms.ComboBox()
        Me.About = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CmbCRNTFreq = New System.Windows.Forms.ComboBox()
        Me.CmbCRNTSensor = New System.Windows.Forms.ComboBox()
        Me.CmbBRNTTime = New System.Windows.Forms.ComboBox()
        Me.CmbCRNTGain = New System.Windows.Forms.ComboBox()
        Me.CmbCRNTThresh = New System.Windows.Forms.ComboBox()
        Me.CmbCRNTCyl = New System.Windows.Forms.ComboBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.MyApplicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Print_OUT_BOX = New System.Windows.Forms.RichTextBox()
        Me.GaugeControl1 = New DevComponents.Instrumentation.GaugeControl()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GaugeControl2 = New DevComponents.Instrumentation.GaugeControl()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DelayTimeBox = New System.Windows.Forms.RichTextBox()
        Me.DelayTime = New System.Windows.Forms.Label()
        Me.ToolTipDelayBox = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipDelayup = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ToolTipDelayDown = New System.Windows.Forms.ToolTip(Me.components)
        Me.ENTER = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1forINT_Toggle = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2_currentINT = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3_enterINT = New System.Windows.Forms.ToolTip(Me.components)
        Me.TBknock2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RPM = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM6"
        Me.SerialPort1.ReadBufferSize = 2048
        '
        'TBRpm
        '
        Me.TBRpm.BackColor = System.Drawing.Color.Black
        Me.TBRpm.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TBRpm, "TBRpm")
        Me.TBRpm.ForeColor = System.Drawing.Color.White
        Me.TBRpm.Name = "TBRpm"
        Me.TBRpm.ReadOnly = True
        '
        'TBKnock
        '
        Me.TBKnock.BackColor = System.Drawing.Color.Black
        Me.TBKnock.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TBKnock, "TBKnock")
        Me.TBKnock.ForeColor = System.Drawing.Color.White
        Me.TBKnock.Name = "TBKnock"
        Me.TBKnock.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11"), resources.GetString("ComboBox1.Items12"), resources.GetString("ComboBox1.Items13"), resources.GetString("ComboBox1.Items14"), resources.GetString("ComboBox1.Items15"), resources.GetString("ComboBox1.Items16"), resources.GetString("ComboBox1.Items17"), resources.GetString("ComboBox1.Items18"), resources.GetString("ComboBox1.Items19"), resources.GetString("ComboBox1.Items20"), resources.GetString("ComboBox1.Items21"), resources.GetString("ComboBox1.Items22"), resources.GetString("ComboBox1.Items23"), resources.GetString("ComboBox1.Items24"), resources.GetString("ComboBox1.Items25"), resources.GetString("ComboBox1.Items26"), resources.GetString("ComboBox1.Items27"), resources.GetString("ComboBox1.Items28"), resources.GetString("ComboBox1.Items29"), resources.GetString("ComboBox1.Items30"), resources.GetString("ComboBox1.Items31"), resources.GetString("ComboBox1.Items32"), resources.GetString("ComboBox1.Items33"), resources.GetString("ComboBox1.Items34"), resources.GetString("ComboBox1.Items35"), resources.GetString("ComboBox1.Items36"), resources.GetString("ComboBox1.Items37"), resources.GetString("ComboBox1.Items38"), resources.GetString("ComboBox1.Items39"), resources.GetString("ComboBox1.Items40"), resources.GetString("ComboBox1.Items41"), resources.GetString("ComboBox1.Items42"), resources.GetString("ComboBox1.Items43"), resources.GetString("ComboBox1.Items44"), resources.GetString("ComboBox1.Items45"), resources.GetString("ComboBox1.Items46"), resources.GetString("ComboBox1.Items47"), resources.GetString("ComboBox1.Items48"), resources.GetString("ComboBox1.Items49"), resources.GetString("ComboBox1.Items50"), resources.GetString("ComboBox1.Items51"), resources.GetString("ComboBox1.Items52"), resources.GetString("ComboBox1.Items53"), resources.GetString("ComboBox1.Items54"), resources.GetString("ComboBox1.Items55"), resources.GetString("ComboBox1.Items56"), resources.GetString("ComboBox1.Items57"), resources.GetString("ComboBox1.Items58"), resources.GetString("ComboBox1.Items59"), resources.GetString("ComboBox1.Items60"), resources.GetString("ComboBox1.Items61"), resources.GetString("ComboBox1.Items62"), resources.GetString("ComboBox1.Items63")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "125"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4"), resources.GetString("ComboBox2.Items5"), resources.GetString("ComboBox2.Items6"), resources.GetString("ComboBox2.Items7"), resources.GetString("ComboBox2.Items8"), resources.GetString("ComboBox2.Items9"), resources.GetString("ComboBox2.Items10"), resources.GetString("ComboBox2.Items11"), resources.GetString("ComboBox2.Items12"), resources.GetString("ComboBox2.Items13"), resources.GetString("ComboBox2.Items14"), resources.GetString("ComboBox2.Items15"), resources.GetString("ComboBox2.Items16"), resources.GetString("ComboBox2.Items17"), resources.GetString("ComboBox2.Items18"), resources.GetString("ComboBox2.Items19"), resources.GetString("ComboBox2.Items20"), resources.GetString("ComboBox2.Items21"), resources.GetString("ComboBox2.Items22"), resources.GetString("ComboBox2.Items23"), resources.GetString("ComboBox2.Items24"), resources.GetString("ComboBox2.Items25"), resources.GetString("ComboBox2.Items26"), resources.GetString("ComboBox2.Items27"), resources.GetString("ComboBox2.Items28"), resources.GetString("ComboBox2.Items29"), resources.GetString("ComboBox2.Items30"), resources.GetString("ComboBox2.Items31"), resources.GetString("ComboBox2.Items32"), resources.GetString("ComboBox2.Items33"), resources.GetString("ComboBox2.Items34"), resources.GetString("ComboBox2.Items35"), resources.GetString("ComboBox2.Items36"), resources.GetString("ComboBox2.Items37"), resources.GetString("ComboBox2.Items38"), resources.GetString("ComboBox2.Items39"), resources.GetString("ComboBox2.Items40"), resources.GetString("ComboBox2.Items41"), resources.GetString("ComboBox2.Items42"), resources.GetString("ComboBox2.Items43"), resources.GetString("ComboBox2.Items44"), resources.GetString("ComboBox2.Items45"), resources.GetString("ComboBox2.Items46"), resources.GetString("ComboBox2.Items47"), resources.GetString("ComboBox2.Items48"), resources.GetString("ComboBox2.Items49"), resources.GetString("ComboBox2.Items50"), resources.GetString("ComboBox2.Items51"), resources.GetString("ComboBox2.Items52"), resources.GetString("ComboBox2.Items53"), resources.GetString("ComboBox2.Items54"), resources.GetString("ComboBox2.Items55"), resources.GetString("ComboBox2.Items56"), resources.GetString("ComboBox2.Items57"), resources.GetString("ComboBox2.Items58"), resources.GetString("ComboBox2.Items59"), resources.GetString("ComboBox2.Items60"), resources.GetString("ComboBox2.Items61"), resources.GetString("ComboBox2.Items62"), resources.GetString("ComboBox2.Items63")})
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.ValueMember = "4"
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "123"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4"), resources.GetString("ComboBox3.Items5"), resources.GetString("ComboBox3.Items6"), resources.GetString("ComboBox3.Items7"), resources.GetString("ComboBox3.Items8"), resources.GetString("ComboBox3.Items9"), resources.GetString("ComboBox3.Items10"), resources.GetString("ComboBox3.Items11"), resources.GetString("ComboBox3.Items12"), resources.GetString("ComboBox3.Items13"), resources.GetString("ComboBox3.Items14"), resources.GetString("ComboBox3.Items15"), resources.GetString("ComboBox3.Items16"), resources.GetString("ComboBox3.Items17"), resources.GetString("ComboBox3.Items18"), resources.GetString("ComboBox3.Items19"), resources.GetString("ComboBox3.Items20"), resources.GetString("ComboBox3.Items21"), resources.GetString("ComboBox3.Items22"), resources.GetString("ComboBox3.Items23"), resources.GetString("ComboBox3.Items24"), resources.GetString("ComboBox3.Items25"), resources.GetString("ComboBox3.Items26"), resources.GetString("ComboBox3.Items27"), resources.GetString("ComboBox3.Items28"), resources.GetString("ComboBox3.Items29"), resources.GetString("ComboBox3.Items30"), resources.GetString("ComboBox3.Items31")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.ValueMember = "01"
        '
        'BtnSend
        '
        Me.BtnSend.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.BtnSend, "BtnSend")
        Me.BtnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.BtnSend.ForeColor = System.Drawing.Color.Gold
        Me.BtnSend.Image = My.Resources.Resources.wallpaper_cf2
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.UseVisualStyleBackColor = False
        '
        'CTfreq
        '
        resources.ApplyResources(Me.CTfreq, "CTfreq")
        Me.CTfreq.BackColor = System.Drawing.Color.Transparent
        Me.CTfreq.ForeColor = System.Drawing.Color.Transparent
        Me.CTfreq.Name = "CTfreq"
        '
        'CTgain
        '
        resources.ApplyResources(Me.CTgain, "CTgain")
        Me.CTgain.BackColor = System.Drawing.Color.Transparent
        Me.CTgain.ForeColor = System.Drawing.Color.White
        Me.CTgain.Name = "CTgain"
        '
        'CTtime
        '
        resources.ApplyResources(Me.CTtime, "CTtime")
        Me.CTtime.BackColor = System.Drawing.Color.Transparent
        Me.CTtime.ForeColor = System.Drawing.Color.White
        Me.CTtime.Name = "CTtime"
        '
        'CTthreshold
        '
        resources.ApplyResources(Me.CTthreshold, "CTthreshold")
        Me.CTthreshold.BackColor = System.Drawing.Color.Transparent
        Me.CTthreshold.ForeColor = System.Drawing.Color.White
        Me.CTthreshold.Name = "CTthreshold"
        '
        'ComboBox4
        '
        Me.ComboBox4.DisplayMember = "12"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5"), resources.GetString("ComboBox4.Items6"), resources.GetString("ComboBox4.Items7"), resources.GetString("ComboBox4.Items8"), resources.GetString("ComboBox4.Items9"), resources.GetString("ComboBox4.Items10"), resources.GetString("ComboBox4.Items11"), resources.GetString("ComboBox4.Items12"), resources.GetString("ComboBox4.Items13"), resources.GetString("ComboBox4.Items14"), resources.GetString("ComboBox4.Items15"), resources.GetString("ComboBox4.Items16"), resources.GetString("ComboBox4.Items17"), resources.GetString("ComboBox4.Items18"), resources.GetString("ComboBox4.Items19"), resources.GetString("ComboBox4.Items20"), resources.GetString("ComboBox4.Items21"), resources.GetString("ComboBox4.Items22"), resources.GetString("ComboBox4.Items23"), resources.GetString("ComboBox4.Items24"), resources.GetString("ComboBox4.Items25"), resources.GetString("ComboBox4.Items26"), resources.GetString("ComboBox4.Items27"), resources.GetString("ComboBox4.Items28"), resources.GetString("ComboBox4.Items29"), resources.GetString("ComboBox4.Items30"), resources.GetString("ComboBox4.Items31"), resources.GetString("ComboBox4.Items32"), resources.GetString("ComboBox4.Items33"), resources.GetString("ComboBox4.Items34"), resources.GetString("ComboBox4.Items35"), resources.GetString("ComboBox4.Items36"), resources.GetString("ComboBox4.Items37"), resources.GetString("ComboBox4.Items38"), resources.GetString("ComboBox4.Items39"), resources.GetString("ComboBox4.Items40"), resources.GetString("ComboBox4.Items41"), resources.GetString("ComboBox4.Items42"), resources.GetString("ComboBox4.Items43"), resources.GetString("ComboBox4.Items44"), resources.GetString("ComboBox4.Items45"), resources.GetString("ComboBox4.Items46"), resources.GetString("ComboBox4.Items47"), resources.GetString("ComboBox4.Items48"), resources.GetString("ComboBox4.Items49"), resources.GetString("ComboBox4.Items50")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4"), resources.GetString("ComboBox5.Items5"), resources.GetString("ComboBox5.Items6"), resources.GetString("ComboBox5.Items7")})
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        '
        'CTcyl
        '
        resources.ApplyResources(Me.CTcyl, "CTcyl")
        Me.CTcyl.BackColor = System.Drawing.Color.Transparent
        Me.CTcyl.ForeColor = System.Drawing.Color.White
        Me.CTcyl.Name = "CTcyl"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        '
        'CTsensor
        '
        resources.ApplyResources(Me.CTsensor, "CTsensor")
        Me.CTsensor.BackColor = System.Drawing.Color.Transparent
        Me.CTsensor.ForeColor = System.Drawing.Color.White
        Me.CTsensor.Name = "CTsensor"
        '
        'Sensor
        '
        resources.ApplyResources(Me.Sensor, "Sensor")
        Me.Sensor.BackColor = System.Drawing.Color.Transparent
        Me.Sensor.ForeColor = System.Drawing.Color.Red
        Me.Sensor.Name = "Sensor"
        '
        'Freq
        '
        resources.ApplyResources(Me.Freq, "Freq")
        Me.Freq.BackColor = System.Drawing.Color.Transparent
        Me.Freq.ForeColor = System.Drawing.Color.Red
        Me.Freq.Name = "Freq"
        '
        'Gain
        '
        resources.ApplyResources(Me.Gain, "Gain")
        Me.Gain.BackColor = System.Drawing.Color.Transparent
        Me.Gain.ForeColor = System.Drawing.Color.Red
        Me.Gain.Name = "Gain"
        '
        'Time
        '
        resources.ApplyResources(Me.Time, "Time")
        Me.Time.BackColor = System.Drawing.Color.Transparent
        Me.Time.ForeColor = System.Drawing.Color.Red
        Me.Time.Name = "Time"
        '
        'Threshold
        '
        resources.ApplyResources(Me.Threshold, "Threshold")
        Me.Threshold.BackColor = System.Drawing.Color.Transparent
        Me.Threshold.ForeColor = System.Drawing.Color.Red
        Me.Threshold.Name = "Threshold"
        '
        'CYL
        '
        resources.ApplyResources(Me.CYL, "CYL")
        Me.CYL.BackColor = System.Drawing.Color.Transparent
        Me.CYL.Name = "CYL"
        '
        'BtnConnect
        '
        resources.ApplyResources(Me.BtnConnect, "BtnConnect")
        Me.BtnConnect.ForeColor = System.Drawing.Color.Gold
        Me.BtnConnect.Image = My.Resources.Resources.wallpaper_cf2
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.UseVisualStyleBackColor = True
        '
        'BtnDisconnect
        '
        Me.BtnDisconnect.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.BtnDisconnect, "BtnDisconnect")
        Me.BtnDisconnect.ForeColor = System.Drawing.Color.Gold
        Me.BtnDisconnect.Image = My.Resources.Resources.wallpaper_cf2
        Me.BtnDisconnect.Name = "BtnDisconnect"
        Me.BtnDisconnect.UseVisualStyleBackColor = False
        '
        'cmbPort
        '
        Me.cmbPort.BackColor = System.Drawing.Color.White
        Me.cmbPort.FormattingEnabled = True
        resources.ApplyResources(Me.cmbPort, "cmbPort")
        Me.cmbPort.Name = "cmbPort"
        '
        'About
        '
        Me.About.BackgroundImage = My.Resources.Resources.steelimage
        resources.ApplyResources(Me.About, "About")
        Me.About.ForeColor = System.Drawing.Color.Blue
        Me.About.Image = My.Resources.Resources.wallpaper_cf2
        Me.About.Name = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'CmbCRNTFreq
        '
        Me.CmbCRNTFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbCRNTFreq, "CmbCRNTFreq")
        Me.CmbCRNTFreq.FormattingEnabled = True
        Me.CmbCRNTFreq.Items.AddRange(New Object() {resources.GetString("CmbCRNTFreq.Items"), resources.GetString("CmbCRNTFreq.Items1"), resources.GetString("CmbCRNTFreq.Items2"), resources.GetString("CmbCRNTFreq.Items3"), resources.GetString("CmbCRNTFreq.Items4"), resources.GetString("CmbCRNTFreq.Items5"), resources.GetString("CmbCRNTFreq.Items6"), resources.GetString("CmbCRNTFreq.Items7"), resources.GetString("CmbCRNTFreq.Items8"), resources.GetString("CmbCRNTFreq.Items9"), resources.GetString("CmbCRNTFreq.Items10"), resources.GetString("CmbCRNTFreq.Items11"), resources.GetString("CmbCRNTFreq.Items12"), resources.GetString("CmbCRNTFreq.Items13"), resources.GetString("CmbCRNTFreq.Items14"), resources.GetString("CmbCRNTFreq.Items15"), resources.GetString("CmbCRNTFreq.Items16"), resources.GetString("CmbCRNTFreq.Items17"), resources.GetString("CmbCRNTFreq.Items18"), resources.GetString("CmbCRNTFreq.Items19"), resources.GetString("CmbCRNTFreq.Items20"), resources.GetString("CmbCRNTFreq.Items21"), resources.GetString("CmbCRNTFreq.Items22"), resources.GetString("CmbCRNTFreq.Items23"), resources.GetString("CmbCRNTFreq.Items24"), resources.GetString("CmbCRNTFreq.Items25"), resources.GetString("CmbCRNTFreq.Items26"), resources.GetString("CmbCRNTFreq.Items27"), resources.GetString("CmbCRNTFreq.Items28"), resources.GetString("CmbCRNTFreq.Items29"), resources.GetString("CmbCRNTFreq.Items30"), resources.GetString("CmbCRNTFreq.Items31"), resources.GetString("CmbCRNTFreq.Items32"), resources.GetString("CmbCRNTFreq.Items33"), resources.GetString("CmbCRNTFreq.Items34"), resources.GetString("CmbCRNTFreq.Items35"), resources.GetString("CmbCRNTFreq.Items36"), resources.GetString("CmbCRNTFreq.Items37"), resources.GetString("CmbCRNTFreq.Items38"), resources.GetString("CmbCRNTFreq.Items39"), resources.GetString("CmbCRNTFreq.Items40"), resources.GetString("CmbCRNTFreq.Items41"), resources.GetString("CmbCRNTFreq.Items42"), resources.GetString("CmbCRNTFreq.Items43"), resources.GetString("CmbCRNTFreq.Items44"), resources.GetString("CmbCRNTFreq.Items45"), resources.GetString("CmbCRNTFreq.Items46"), resources.GetString("CmbCRNTFreq.Items47"), resources.GetString("CmbCRNTFreq.Items48"), resources.GetString("CmbCRNTFreq.Items49"), resources.GetString("CmbCRNTFreq.Items50"), resources.GetString("CmbCRNTFreq.Items51"), resources.GetString("CmbCRNTFreq.Items52"), resources.GetString("CmbCRNTFreq.Items53"), resources.GetString("CmbCRNTFreq.Items54"), resources.GetString("CmbCRNTFreq.Items55"), resources.GetString("CmbCRNTFreq.Items56"), resources.GetString("CmbCRNTFreq.Items57"), resources.GetString("CmbCRNTFreq.Items58"), resources.GetString("CmbCRNTFreq.Items59"), resources.GetString("CmbCRNTFreq.Items60"), resources.GetString("CmbCRNTFreq.Items61"), resources.GetString("CmbCRNTFreq.Items62"), resources.GetString("CmbCRNTFreq.Items63")})
        Me.CmbCRNTFreq.Name = "CmbCRNTFreq"
        '
        'CmbCRNTSensor
        '
        Me.CmbCRNTSensor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbCRNTSensor, "CmbCRNTSensor")
        Me.CmbCRNTSensor.FormattingEnabled = True
        Me.CmbCRNTSensor.Items.AddRange(New Object() {resources.GetString("CmbCRNTSensor.Items"), resources.GetString("CmbCRNTSensor.Items1")})
        Me.CmbCRNTSensor.Name = "CmbCRNTSensor"
        '
        'CmbBRNTTime
        '
        Me.CmbBRNTTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbBRNTTime, "CmbBRNTTime")
        Me.CmbBRNTTime.FormattingEnabled = True
        Me.CmbBRNTTime.Items.AddRange(New Object() {resources.GetString("CmbBRNTTime.Items"), resources.GetString("CmbBRNTTime.Items1"), resources.GetString("CmbBRNTTime.Items2"), resources.GetString("CmbBRNTTime.Items3"), resources.GetString("CmbBRNTTime.Items4"), resources.GetString("CmbBRNTTime.Items5"), resources.GetString("CmbBRNTTime.Items6"), resources.GetString("CmbBRNTTime.Items7"), resources.GetString("CmbBRNTTime.Items8"), resources.GetString("CmbBRNTTime.Items9"), resources.GetString("CmbBRNTTime.Items10"), resources.GetString("CmbBRNTTime.Items11"), resources.GetString("CmbBRNTTime.Items12"), resources.GetString("CmbBRNTTime.Items13"), resources.GetString("CmbBRNTTime.Items14"), resources.GetString("CmbBRNTTime.Items15"), resources.GetString("CmbBRNTTime.Items16"), resources.GetString("CmbBRNTTime.Items17"), resources.GetString("CmbBRNTTime.Items18"), resources.GetString("CmbBRNTTime.Items19"), resources.GetString("CmbBRNTTime.Items20"), resources.GetString("CmbBRNTTime.Items21"), resources.GetString("CmbBRNTTime.Items22"), resources.GetString("CmbBRNTTime.Items23"), resources.GetString("CmbBRNTTime.Items24"), resources.GetString("CmbBRNTTime.Items25"), resources.GetString("CmbBRNTTime.Items26"), resources.GetString("CmbBRNTTime.Items27"), resources.GetString("CmbBRNTTime.Items28"), resources.GetString("CmbBRNTTime.Items29"), resources.GetString("CmbBRNTTime.Items30"), resources.GetString("CmbBRNTTime.Items31")})
        Me.CmbBRNTTime.Name = "CmbBRNTTime"
        '
        'CmbCRNTGain
        '
        Me.CmbCRNTGain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbCRNTGain, "CmbCRNTGain")
        Me.CmbCRNTGain.FormattingEnabled = True
        Me.CmbCRNTGain.Items.AddRange(New Object() {resources.GetString("CmbCRNTGain.Items"), resources.GetString("CmbCRNTGain.Items1"), resources.GetString("CmbCRNTGain.Items2"), resources.GetString("CmbCRNTGain.Items3"), resources.GetString("CmbCRNTGain.Items4"), resources.GetString("CmbCRNTGain.Items5"), resources.GetString("CmbCRNTGain.Items6"), resources.GetString("CmbCRNTGain.Items7"), resources.GetString("CmbCRNTGain.Items8"), resources.GetString("CmbCRNTGain.Items9"), resources.GetString("CmbCRNTGain.Items10"), resources.GetString("CmbCRNTGain.Items11"), resources.GetString("CmbCRNTGain.Items12"), resources.GetString("CmbCRNTGain.Items13"), resources.GetString("CmbCRNTGain.Items14"), resources.GetString("CmbCRNTGain.Items15"), resources.GetString("CmbCRNTGain.Items16"), resources.GetString("CmbCRNTGain.Items17"), resources.GetString("CmbCRNTGain.Items18"), resources.GetString("CmbCRNTGain.Items19"), resources.GetString("CmbCRNTGain.Items20"), resources.GetString("CmbCRNTGain.Items21"), resources.GetString("CmbCRNTGain.Items22"), resources.GetString("CmbCRNTGain.Items23"), resources.GetString("CmbCRNTGain.Items24"), resources.GetString("CmbCRNTGain.Items25"), resources.GetString("CmbCRNTGain.Items26"), resources.GetString("CmbCRNTGain.Items27"), resources.GetString("CmbCRNTGain.Items28"), resources.GetString("CmbCRNTGain.Items29"), resources.GetString("CmbCRNTGain.Items30"), resources.GetString("CmbCRNTGain.Items31"), resources.GetString("CmbCRNTGain.Items32"), resources.GetString("CmbCRNTGain.Items33"), resources.GetString("CmbCRNTGain.Items34"), resources.GetString("CmbCRNTGain.Items35"), resources.GetString("CmbCRNTGain.Items36"), resources.GetString("CmbCRNTGain.Items37"), resources.GetString("CmbCRNTGain.Items38"), resources.GetString("CmbCRNTGain.Items39"), resources.GetString("CmbCRNTGain.Items40"), resources.GetString("CmbCRNTGain.Items41"), resources.GetString("CmbCRNTGain.Items42"), resources.GetString("CmbCRNTGain.Items43"), resources.GetString("CmbCRNTGain.Items44"), resources.GetString("CmbCRNTGain.Items45"), resources.GetString("CmbCRNTGain.Items46"), resources.GetString("CmbCRNTGain.Items47"), resources.GetString("CmbCRNTGain.Items48"), resources.GetString("CmbCRNTGain.Items49"), resources.GetString("CmbCRNTGain.Items50"), resources.GetString("CmbCRNTGain.Items51"), resources.GetString("CmbCRNTGain.Items52"), resources.GetString("CmbCRNTGain.Items53"), resources.GetString("CmbCRNTGain.Items54"), resources.GetString("CmbCRNTGain.Items55"), resources.GetString("CmbCRNTGain.Items56"), resources.GetString("CmbCRNTGain.Items57"), resources.GetString("CmbCRNTGain.Items58"), resources.GetString("CmbCRNTGain.Items59"), resources.GetString("CmbCRNTGain.Items60"), resources.GetString("CmbCRNTGain.Items61"), resources.GetString("CmbCRNTGain.Items62"), resources.GetString("CmbCRNTGain.Items63")})
        Me.CmbCRNTGain.Name = "CmbCRNTGain"
        '
        'CmbCRNTThresh
        '
        Me.CmbCRNTThresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbCRNTThresh, "CmbCRNTThresh")
        Me.CmbCRNTThresh.FormattingEnabled = True
        Me.CmbCRNTThresh.Items.AddRange(New Object() {resources.GetString("CmbCRNTThresh.Items"), resources.GetString("CmbCRNTThresh.Items1"), resources.GetString("CmbCRNTThresh.Items2"), resources.GetString("CmbCRNTThresh.Items3"), resources.GetString("CmbCRNTThresh.Items4"), resources.GetString("CmbCRNTThresh.Items5"), resources.GetString("CmbCRNTThresh.Items6"), resources.GetString("CmbCRNTThresh.Items7"), resources.GetString("CmbCRNTThresh.Items8"), resources.GetString("CmbCRNTThresh.Items9"), resources.GetString("CmbCRNTThresh.Items10"), resources.GetString("CmbCRNTThresh.Items11"), resources.GetString("CmbCRNTThresh.Items12"), resources.GetString("CmbCRNTThresh.Items13"), resources.GetString("CmbCRNTThresh.Items14"), resources.GetString("CmbCRNTThresh.Items15"), resources.GetString("CmbCRNTThresh.Items16"), resources.GetString("CmbCRNTThresh.Items17"), resources.GetString("CmbCRNTThresh.Items18"), resources.GetString("CmbCRNTThresh.Items19"), resources.GetString("CmbCRNTThresh.Items20"), resources.GetString("CmbCRNTThresh.Items21"), resources.GetString("CmbCRNTThresh.Items22"), resources.GetString("CmbCRNTThresh.Items23"), resources.GetString("CmbCRNTThresh.Items24"), resources.GetString("CmbCRNTThresh.Items25"), resources.GetString("CmbCRNTThresh.Items26"), resources.GetString("CmbCRNTThresh.Items27"), resources.GetString("CmbCRNTThresh.Items28"), resources.GetString("CmbCRNTThresh.Items29"), resources.GetString("CmbCRNTThresh.Items30"), resources.GetString("CmbCRNTThresh.Items31"), resources.GetString("CmbCRNTThresh.Items32"), resources.GetString("CmbCRNTThresh.Items33"), resources.GetString("CmbCRNTThresh.Items34"), resources.GetString("CmbCRNTThresh.Items35"), resources.GetString("CmbCRNTThresh.Items36"), resources.GetString("CmbCRNTThresh.Items37"), resources.GetString("CmbCRNTThresh.Items38"), resources.GetString("CmbCRNTThresh.Items39"), resources.GetString("CmbCRNTThresh.Items40"), resources.GetString("CmbCRNTThresh.Items41"), resources.GetString("CmbCRNTThresh.Items42"), resources.GetString("CmbCRNTThresh.Items43"), resources.GetString("CmbCRNTThresh.Items44"), resources.GetString("CmbCRNTThresh.Items45"), resources.GetString("CmbCRNTThresh.Items46"), resources.GetString("CmbCRNTThresh.Items47"), resources.GetString("CmbCRNTThresh.Items48"), resources.GetString("CmbCRNTThresh.Items49"), resources.GetString("CmbCRNTThresh.Items50")})
        Me.CmbCRNTThresh.Name = "CmbCRNTThresh"
        '
        'CmbCRNTCyl
        '
        Me.CmbCRNTCyl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CmbCRNTCyl, "CmbCRNTCyl")
        Me.CmbCRNTCyl.FormattingEnabled = True
        Me.CmbCRNTCyl.Items.AddRange(New Object() {resources.GetString("CmbCRNTCyl.Items"), resources.GetString("CmbCRNTCyl.Items1"), resources.GetString("CmbCRNTCyl.Items2"), resources.GetString("CmbCRNTCyl.Items3"), resources.GetString("CmbCRNTCyl.Items4"), resources.GetString("CmbCRNTCyl.Items5"), resources.GetString("CmbCRNTCyl.Items6"), resources.GetString("CmbCRNTCyl.Items7")})
        Me.CmbCRNTCyl.Name = "CmbCRNTCyl"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5
        '
        'Chart1
        '
        Me.Chart1.AllowDrop = True
        Me.Chart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Chart1.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderlineColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderSkin.BackColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderSkin.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Me.Chart1.BorderSkin.BackImage = ""
        Me.Chart1.BorderSkin.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.DataSource = Me.MyApplicationBindingSource
        Me.Chart1.IsSoftShadows = False
        Legend2.ForeColor = System.Drawing.Color.Blue
        Legend2.HeaderSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.ThickGradientLine
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        resources.ApplyResources(Me.Chart1, "Chart1")
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Knock"
        DataPoint3.IsValueShownAsLabel = False
        DataPoint3.MarkerSize = 1
        Series3.Points.Add(DataPoint3)
        Series3.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series4.Legend = "Legend1"
        Series4.Name = "Knock2"
        Series4.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.TabStop = False
        Me.Chart1.TextAntiAliasingQuality = System.Windows.Forms.DataVisualization.Charting.TextAntiAliasingQuality.Normal
        '
        'MyApplicationBindingSource
        '
        Me.MyApplicationBindingSource.DataSource = GetType(My.MyApplication)
        '
        'Print_OUT_BOX
        '
        Me.Print_OUT_BOX.EnableAutoDragDrop = True
        resources.ApplyResources(Me.Print_OUT_BOX, "Print_OUT_BOX")
        Me.Print_OUT_BOX.Name = "Print_OUT_BOX"
        '
        'GaugeControl1
        '
        Me.GaugeControl1.BackColor = System.Drawing.Color.Transparent
        GaugeCircularScale1.Labels.Layout.ForeColor = System.Drawing.Color.White
        GaugeCircularScale1.MajorTickMarks.Interval = 100.0R
        GradientFillColor1.BorderColor = System.Drawing.Color.DarkRed
        GradientFillColor1.BorderWidth = 1
        GradientFillColor1.Color1 = System.Drawing.Color.OrangeRed
        GradientFillColor1.Color2 = System.Drawing.Color.Black
        GaugeCircularScale1.MajorTickMarks.Layout.FillColor = GradientFillColor1
        GaugeCircularScale1.MaxPin.Label.Layout.AdaptiveLabel = True
        GaugeCircularScale1.MaxPin.Label.Layout.ForeColor = System.Drawing.Color.White
        GaugeCircularScale1.MaxPin.Label.Name = ""
        GaugeCircularScale1.MaxPin.Name = "MaxPin"
        GaugeCircularScale1.MaxValue = 1000.0R
        GaugeCircularScale1.MinorTickMarks.Interval = 50.0R
        GaugeCircularScale1.MinPin.EndOffset = 0.0!
        GaugeCircularScale1.MinPin.Name = "MinPin"
        GaugeCircularScale1.MinPin.Placement = DevComponents.Instrumentation.DisplayPlacement.Both
        GaugeCircularScale1.MinPin.ScaleOffset = 0.002!
        GaugeCircularScale1.Name = "Scale1"
        GaugePointer1.BarStyle = DevComponents.Instrumentation.BarPointerStyle.Both
        GaugePointer1.CapFillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer1.CapFillColor.BorderWidth = 1
        GaugePointer1.CapFillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer1.CapFillColor.Color2 = System.Drawing.Color.DimGray
        GaugePointer1.CapStyle = DevComponents.Instrumentation.NeedlePointerCapStyle.Cone
        GaugePointer1.DampeningSweepTime = 0.1R
        GaugePointer1.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer1.FillColor.BorderWidth = 1
        GaugePointer1.FillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer1.FillColor.Color2 = System.Drawing.Color.Blue
        GaugePointer1.Length = 0.358!
        GaugePointer1.MarkerStyle = DevComponents.Instrumentation.GaugeMarkerStyle.None
        GaugePointer1.Name = "Pointer1"
        GaugePointer1.NeedleStyle = DevComponents.Instrumentation.NeedlePointerStyle.Draw
        GaugePointer1.Style = DevComponents.Instrumentation.PointerStyle.Bar
        GaugeCircularScale1.Pointers.AddRange(New DevComponents.Instrumentation.GaugePointer() {GaugePointer1})
        GaugeRange1.EndValue = 1000.0R
        GaugeRange1.EndWidth = 0.163!
        GaugeRange1.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugeRange1.FillColor.BorderWidth = 1
        GaugeRange1.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeRange1.FillColor.Color2 = System.Drawing.Color.Red
        GaugeRange1.Name = "Range1"
        GaugeRange1.ScaleOffset = 0.28!
        GaugeRange1.StartValue = 250.0R
        GaugeRange1.StartWidth = 0.016!
        GaugeCircularScale1.Ranges.AddRange(New DevComponents.Instrumentation.GaugeRange() {GaugeRange1})
        GaugeSection1.EndValue = 249.0R
        GaugeSection1.FillColor.Color1 = System.Drawing.Color.CornflowerBlue
        GaugeSection1.FillColor.Color2 = System.Drawing.Color.Lime
        GaugeSection1.Name = "Section1"
        GaugeSection1.StartValue = 0.0R
        GaugeSection1.Width = 0.09!
        GaugeSection2.EndValue = 350.0R
        GaugeSection2.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeSection2.Name = "Section2"
        GaugeSection2.StartValue = 250.0R
        GaugeSection2.Width = 0.099!
        GaugeSection3.EndValue = 1000.0R
        GaugeSection3.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeSection3.FillColor.Color2 = System.Drawing.Color.Red
        GaugeSection3.Name = "Section3"
        GaugeSection3.ScaleOffset = 0.006!
        GaugeSection3.StartValue = 250.0R
        GaugeSection3.Width = 0.09!
        GaugeCircularScale1.Sections.AddRange(New DevComponents.Instrumentation.GaugeSection() {GaugeSection1, GaugeSection2, GaugeSection3})
        GaugeCircularScale1.Width = 0.034!
        Me.GaugeControl1.CircularScales.AddRange(New DevComponents.Instrumentation.GaugeCircularScale() {GaugeCircularScale1})
        Me.GaugeControl1.ForeColor = System.Drawing.Color.Blue
        GradientFillColor4.BorderColor = System.Drawing.Color.White
        GradientFillColor4.Color1 = System.Drawing.Color.DimGray
        GradientFillColor4.Color2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GaugeControl1.Frame.BackColor = GradientFillColor4
        GradientFillColor5.BorderColor = System.Drawing.Color.Black
        GradientFillColor5.BorderWidth = 1
        GradientFillColor5.Color1 = System.Drawing.Color.Snow
        GradientFillColor5.Color2 = System.Drawing.Color.DimGray
        Me.GaugeControl1.Frame.FrameColor = GradientFillColor5
        resources.ApplyResources(Me.GaugeControl1, "GaugeControl1")
        Me.GaugeControl1.Name = "GaugeControl1"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        resources.ApplyResources(Me.LineShape1, "LineShape1")
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTipDelayup.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTipDelayDown.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GaugeControl2
        '
        Me.GaugeControl2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.GaugeControl2, "GaugeControl2")
        GaugeCircularScale2.MajorTickMarks.Interval = 1000.0R
        GaugeCircularScale2.MaxPin.Name = "MaxPin"
        GaugeCircularScale2.MaxValue = 10000.0R
        GaugeCircularScale2.MinorTickMarks.Interval = 500.0R
        GaugeCircularScale2.MinPin.Name = "MinPin"
        GaugeCircularScale2.Name = "Scale1"
        GaugePointer2.CapFillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer2.CapFillColor.BorderWidth = 1
        GaugePointer2.CapFillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer2.CapFillColor.Color2 = System.Drawing.Color.DimGray
        GaugePointer2.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer2.FillColor.BorderWidth = 1
        GaugePointer2.FillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer2.FillColor.Color2 = System.Drawing.Color.Red
        GaugePointer2.Length = 0.358!
        GaugePointer2.Name = "Pointer1"
        GaugePointer2.Style = DevComponents.Instrumentation.PointerStyle.Bar
        GaugeCircularScale2.Pointers.AddRange(New DevComponents.Instrumentation.GaugePointer() {GaugePointer2})
        GaugeRange2.CapFillColor.BorderColor = System.Drawing.Color.Red
        GaugeRange2.CapFillColor.Color1 = System.Drawing.Color.Red
        GaugeRange2.CapFillColor.Color2 = System.Drawing.Color.Red
        GaugeRange2.CapFillColor.GradientFillType = DevComponents.Instrumentation.GradientFillType.None
        GaugeRange2.EndWidth = 0.158!
        GaugeRange2.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugeRange2.FillColor.BorderWidth = 1
        GaugeRange2.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeRange2.FillColor.Color2 = System.Drawing.Color.Red
        GaugeRange2.MajorTickMarkFillColor.Color1 = System.Drawing.Color.Red
        GaugeRange2.MajorTickMarkFillColor.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        GaugeRange2.MinorTickMarkFillColor.Color1 = System.Drawing.Color.Black
        GaugeRange2.MinorTickMarkFillColor.Color2 = System.Drawing.Color.Red
        GaugeRange2.Name = "Range1"
        GaugeRange2.PointerFillColor.Color1 = System.Drawing.Color.Black
        GaugeRange2.PointerFillColor.Color2 = System.Drawing.Color.Red
        GaugeRange2.ScaleOffset = 0.218!
        GaugeRange2.StartValue = 5000.0R
        GaugeRange2.StartWidth = 0.042!
        GaugeRange3.EndValue = 5000.0R
        GaugeRange3.FillColor.BorderColor = System.Drawing.Color.Transparent
        GaugeRange3.FillColor.BorderWidth = 1
        GaugeRange3.FillColor.Color1 = System.Drawing.Color.Transparent
        GaugeRange3.FillColor.Color2 = System.Drawing.Color.Transparent
        GaugeRange3.MajorTickMarkFillColor.Color1 = System.Drawing.Color.Red
        GaugeRange3.MinorTickMarkFillColor.Color1 = System.Drawing.Color.Red
        GaugeRange3.Name = "Range2"
        GaugeRange3.StartValue = 0.0R
        GaugeCircularScale2.Ranges.AddRange(New DevComponents.Instrumentation.GaugeRange() {GaugeRange2, GaugeRange3})
        GaugeSection4.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeSection4.FillColor.Color2 = System.Drawing.Color.Red
        GaugeSection4.LabelColor = System.Drawing.Color.White
        GaugeSection4.Name = "Section1"
        GaugeCircularScale2.Sections.AddRange(New DevComponents.Instrumentation.GaugeSection() {GaugeSection4})
        Me.GaugeControl2.CircularScales.AddRange(New DevComponents.Instrumentation.GaugeCircularScale() {GaugeCircularScale2})
        GradientFillColor3.Color1 = System.Drawing.Color.Transparent
        GradientFillColor3.Color2 = System.Drawing.Color.Transparent
        Me.GaugeControl2.Frame.BackColor = GradientFillColor3
        Me.GaugeControl2.Frame.ClipOuterFrame = True
        GradientFillColor6.BorderColor = System.Drawing.Color.Transparent
        GradientFillColor6.BorderWidth = 1
        GradientFillColor6.Color1 = System.Drawing.Color.Transparent
        GradientFillColor6.Color2 = System.Drawing.Color.Transparent
        Me.GaugeControl2.Frame.FrameColor = GradientFillColor6
        Me.GaugeControl2.Name = "GaugeControl2"
        '
        'Chart2
        '
        Me.Chart2.AllowDrop = True
        Me.Chart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Chart2.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.Chart2.BorderlineColor = System.Drawing.Color.Transparent
        Me.Chart2.BorderSkin.BackColor = System.Drawing.Color.Transparent
        Me.Chart2.BorderSkin.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Me.Chart2.BorderSkin.BackImage = ""
        Me.Chart2.BorderSkin.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
        Me.Chart2.BorderSkin.PageColor = System.Drawing.Color.Transparent
        Me.Chart2.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Sunken
        ChartArea1.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Me.Chart2.DataSource = Me.MyApplicationBindingSource
        Legend1.ForeColor = System.Drawing.Color.Red
        Legend1.HeaderSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.ThickGradientLine
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        resources.ApplyResources(Me.Chart2, "Chart2")
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1.Color = System.Drawing.Color.Red
        Series1.IsXValueIndexed = True
        Series1.Legend = "Legend1"
        Series1.Name = "RPM"
        DataPoint1.IsValueShownAsLabel = False
        DataPoint1.MarkerSize = 1
        Series1.Points.Add(DataPoint1)
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.UInt32
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.TabStop = False
        Me.Chart2.TextAntiAliasingQuality = System.Windows.Forms.DataVisualization.Charting.TextAntiAliasingQuality.SystemDefault
        '
        'DelayTimeBox
        '
        resources.ApplyResources(Me.DelayTimeBox, "DelayTimeBox")
        Me.DelayTimeBox.Name = "DelayTimeBox"
        '
        'DelayTime
        '
        resources.ApplyResources(Me.DelayTime, "DelayTime")
        Me.DelayTime.BackColor = System.Drawing.Color.Transparent
        Me.DelayTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelayTime.ForeColor = System.Drawing.Color.Gold
        Me.DelayTime.Name = "DelayTime"
        Me.ToolTipDelayBox.SetToolTip(Me.DelayTime, resources.GetString("DelayTime.ToolTip"))
        '
        'ToolTipDelayBox
        '
        Me.ToolTipDelayBox.AutoPopDelay = 20000
        Me.ToolTipDelayBox.InitialDelay = 500
        Me.ToolTipDelayBox.IsBalloon = True
        Me.ToolTipDelayBox.ReshowDelay = 100
        Me.ToolTipDelayBox.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ToolTipDelayup
        '
        Me.ToolTipDelayup.AutoPopDelay = 20000
        Me.ToolTipDelayup.InitialDelay = 500
        Me.ToolTipDelayup.IsBalloon = True
        Me.ToolTipDelayup.ReshowDelay = 100
        Me.ToolTipDelayup.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ComboBox7
        '
        Me.ComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.MyApplicationBindingSource, "UICulture", True))
        Me.ComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MyApplicationBindingSource, "UICulture", True))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1")})
        Me.ComboBox7.Name = "ComboBox7"
        Me.ToolTipDelayup.SetToolTip(Me.ComboBox7, resources.GetString("ComboBox7.ToolTip"))
        Me.ToolTip1forINT_Toggle.SetToolTip(Me.ComboBox7, resources.GetString("ComboBox7.ToolTip1"))
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip3_enterINT.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        Me.ToolTipDelayup.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip1"))
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.ToolTipDelayup.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        Me.ToolTip2_currentINT.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip1"))
        '
        'ComboBox8
        '
        Me.ComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.MyApplicationBindingSource, "UICulture", True))
        Me.ComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MyApplicationBindingSource, "UICulture", True))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2")})
        Me.ComboBox8.Name = "ComboBox8"
        Me.ToolTipDelayup.SetToolTip(Me.ComboBox8, resources.GetString("ComboBox8.ToolTip"))
        Me.ToolTip1forINT_Toggle.SetToolTip(Me.ComboBox8, resources.GetString("ComboBox8.ToolTip1"))
        '
        'ToolTipDelayDown
        '
        Me.ToolTipDelayDown.AutoPopDelay = 20000
        Me.ToolTipDelayDown.InitialDelay = 500
        Me.ToolTipDelayDown.IsBalloon = True
        Me.ToolTipDelayDown.ReshowDelay = 100
        Me.ToolTipDelayDown.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ENTER
        '
        resources.ApplyResources(Me.ENTER, "ENTER")
        Me.ENTER.Name = "ENTER"
        Me.ENTER.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Name = "Label4"
        '
        'ToolTip1forINT_Toggle
        '
        Me.ToolTip1forINT_Toggle.IsBalloon = True
        Me.ToolTip1forINT_Toggle.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1forINT_Toggle.ToolTipTitle = "Integration Toggle"
        '
        'ToolTip2_currentINT
        '
        Me.ToolTip2_currentINT.IsBalloon = True
        Me.ToolTip2_currentINT.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2_currentINT.ToolTipTitle = "Current INT time"
        '
        'ToolTip3_enterINT
        '
        Me.ToolTip3_enterINT.IsBalloon = True
        Me.ToolTip3_enterINT.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3_enterINT.ToolTipTitle = "ENTER New INT Time"
        '
        'TBknock2
        '
        Me.TBknock2.BackColor = System.Drawing.Color.Black
        Me.TBknock2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TBknock2, "TBknock2")
        Me.TBknock2.ForeColor = System.Drawing.Color.White
        Me.TBknock2.Name = "TBknock2"
        Me.TBknock2.ReadOnly = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Gold
        Me.Label6.Name = "Label6"
        '
        'RPM
        '
        resources.ApplyResources(Me.RPM, "RPM")
        Me.RPM.Name = "RPM"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'KnockMeter
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackgroundImage = My.Resources.Resources.wallpaper_cf2
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RPM)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.GaugeControl1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TBknock2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ENTER)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.DelayTime)
        Me.Controls.Add(Me.DelayTimeBox)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.GaugeControl2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Print_OUT_BOX)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.CmbCRNTCyl)
        Me.Controls.Add(Me.CmbCRNTThresh)
        Me.Controls.Add(Me.CmbCRNTGain)
        Me.Controls.Add(Me.CmbBRNTTime)
        Me.Controls.Add(Me.CmbCRNTSensor)
        Me.Controls.Add(Me.CmbCRNTFreq)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.cmbPort)
        Me.Controls.Add(Me.BtnDisconnect)
        Me.Controls.Add(Me.BtnConnect)
        Me.Controls.Add(Me.CYL)
        Me.Controls.Add(Me.Threshold)
        Me.Controls.Add(Me.Time)
        Me.Controls.Add(Me.Gain)
        Me.Controls.Add(Me.Freq)
        Me.Controls.Add(Me.Sensor)
        Me.Controls.Add(Me.CTsensor)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.CTcyl)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.CTthreshold)
        Me.Controls.Add(Me.CTtime)
        Me.Controls.Add(Me.CTgain)
        Me.Controls.Add(Me.CTfreq)
        Me.Controls.Add(Me.BtnSend)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TBKnock)
        Me.Controls.Add(Me.TBRpm)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Red
        Me.HelpButton = True
        Me.Name = "KnockMeter"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.TransparencyKey = System.Drawing.Color.Aqua
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents TBRpm As System.Windows.Forms.TextBox
    Friend WithEvents TBKnock As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents CTfreq As System.Windows.Forms.Label
    Friend WithEvents CTgain As System.Windows.Forms.Label
    Friend WithEvents CTtime As System.Windows.Forms.Label
    Friend WithEvents CTthreshold As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents CTcyl As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents CTsensor As System.Windows.Forms.Label
    Friend WithEvents Sensor As System.Windows.Forms.Label
    Friend WithEvents Freq As System.Windows.Forms.Label
    Friend WithEvents Gain As System.Windows.Forms.Label
    Friend WithEvents Time As System.Windows.Forms.Label
    Friend WithEvents Threshold As System.Windows.Forms.Label
    Friend WithEvents CYL As System.Windows.Forms.Label
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents BtnDisconnect As System.Windows.Forms.Button
    Friend WithEvents cmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents About As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CmbCRNTFreq As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCRNTSensor As System.Windows.Forms.ComboBox
    Friend WithEvents CmbBRNTTime As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCRNTGain As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCRNTThresh As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCRNTCyl As System.Windows.Forms.ComboBox
    Friend WithEvents Print_OUT_BOX As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents GaugeControl1 As DevComponents.Instrumentation.GaugeControl
    Friend WithEvents MyApplicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GaugeControl2 As DevComponents.Instrumentation.GaugeControl
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DelayTimeBox As System.Windows.Forms.RichTextBox
    Friend WithEvents DelayTime As System.Windows.Forms.Label
    Friend WithEvents ToolTipDelayBox As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipDelayup As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipDelayDown As System.Windows.Forms.ToolTip
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ENTER As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1forINT_Toggle As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip2_currentINT As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3_enterINT As System.Windows.Forms.ToolTip
    Friend WithEvents TBknock2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RPM As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
