Partial Class Alarm
    Inherits System.Windows.Forms.Form

    '注意：以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alarm))
        Me.Alarm_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.GetData_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_Clear = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LB_NG = New System.Windows.Forms.Label()
        Me.LB_Good = New System.Windows.Forms.Label()
        Me.GB_QC_Statistics = New System.Windows.Forms.GroupBox()
        Me.Lb_LongTime = New System.Windows.Forms.Label()
        Me.Btn_Pass1 = New System.Windows.Forms.Button()
        Me.Tab_Control = New System.Windows.Forms.TabControl()
        Me.Tab_Main = New System.Windows.Forms.TabPage()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GB_Tolerance = New System.Windows.Forms.GroupBox()
        Me.Btn_Setting = New System.Windows.Forms.Button()
        Me.NumUD_Torque = New System.Windows.Forms.NumericUpDown()
        Me.GB_OUT = New System.Windows.Forms.GroupBox()
        Me.Lb_Gap2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Lb_Gap1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Pass2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tab_Alarm = New System.Windows.Forms.TabPage()
        Me.Btn_UPDATE = New System.Windows.Forms.Button()
        Me.Lb_A21 = New System.Windows.Forms.Label()
        Me.LB_A20 = New System.Windows.Forms.Label()
        Me.LB_A17 = New System.Windows.Forms.Label()
        Me.LB_A16 = New System.Windows.Forms.Label()
        Me.LB_A18 = New System.Windows.Forms.Label()
        Me.LB_A19 = New System.Windows.Forms.Label()
        Me.LB_A15 = New System.Windows.Forms.Label()
        Me.LB_A14 = New System.Windows.Forms.Label()
        Me.LB_A13 = New System.Windows.Forms.Label()
        Me.LB_A12 = New System.Windows.Forms.Label()
        Me.LB_A11 = New System.Windows.Forms.Label()
        Me.LB_S2 = New System.Windows.Forms.Label()
        Me.LB_S1 = New System.Windows.Forms.Label()
        Me.LB_A5 = New System.Windows.Forms.Label()
        Me.LB_A4 = New System.Windows.Forms.Label()
        Me.LB_A3 = New System.Windows.Forms.Label()
        Me.LB_A2 = New System.Windows.Forms.Label()
        Me.LB_A1 = New System.Windows.Forms.Label()
        Me.LB_A7 = New System.Windows.Forms.Label()
        Me.LB_A6 = New System.Windows.Forms.Label()
        Me.LB_A8 = New System.Windows.Forms.Label()
        Me.LB_A10 = New System.Windows.Forms.Label()
        Me.LB_A9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab_SET = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TB_Speed20 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TB_Speed14 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TB_Speed15 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TB_Speed13 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TB_Speed23 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TB_Speed19 = New System.Windows.Forms.TextBox()
        Me.TB_Speed24 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TB_Speed21 = New System.Windows.Forms.TextBox()
        Me.TB_Speed22 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TB_Speed17 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TB_Speed16 = New System.Windows.Forms.TextBox()
        Me.TB_Speed18 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TB_Speed8 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TB_Speed2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_Speed3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TB_Speed1 = New System.Windows.Forms.TextBox()
        Me.TB_Time = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TB_Speed11 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB_Speed7 = New System.Windows.Forms.TextBox()
        Me.TB_Speed12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB_Speed9 = New System.Windows.Forms.TextBox()
        Me.TB_Speed10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TB_Speed5 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TB_Speed4 = New System.Windows.Forms.TextBox()
        Me.TB_Speed6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Btn_Speed = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CB_PartNumber = New System.Windows.Forms.ComboBox()
        Me.Btn_Login = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Refresh = New System.Windows.Forms.Button()
        Me.Timer_Login = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_UPDATE = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_QC_Statistics.SuspendLayout()
        Me.Tab_Control.SuspendLayout()
        Me.Tab_Main.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Tolerance.SuspendLayout()
        CType(Me.NumUD_Torque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_OUT.SuspendLayout()
        Me.Tab_Alarm.SuspendLayout()
        Me.Tab_SET.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Alarm_Timer
        '
        Me.Alarm_Timer.Interval = 1000
        '
        'GetData_Timer
        '
        Me.GetData_Timer.Interval = 5000
        '
        'Btn_Clear
        '
        Me.Btn_Clear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Clear.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Clear.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Btn_Clear.Location = New System.Drawing.Point(76, 401)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(230, 50)
        Me.Btn_Clear.TabIndex = 3
        Me.Btn_Clear.Text = "复位 / 清空"
        Me.Btn_Clear.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("等线", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("新宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView1.Location = New System.Drawing.Point(6, 68)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("新宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(363, 315)
        Me.DataGridView1.TabIndex = 2
        '
        'LB_NG
        '
        Me.LB_NG.AutoSize = True
        Me.LB_NG.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_NG.ForeColor = System.Drawing.Color.Red
        Me.LB_NG.Location = New System.Drawing.Point(261, 30)
        Me.LB_NG.Name = "LB_NG"
        Me.LB_NG.Size = New System.Drawing.Size(21, 21)
        Me.LB_NG.TabIndex = 1
        Me.LB_NG.Text = "0"
        '
        'LB_Good
        '
        Me.LB_Good.AutoSize = True
        Me.LB_Good.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_Good.ForeColor = System.Drawing.Color.LimeGreen
        Me.LB_Good.Location = New System.Drawing.Point(84, 30)
        Me.LB_Good.Name = "LB_Good"
        Me.LB_Good.Size = New System.Drawing.Size(21, 21)
        Me.LB_Good.TabIndex = 0
        Me.LB_Good.Text = "0"
        '
        'GB_QC_Statistics
        '
        Me.GB_QC_Statistics.Controls.Add(Me.Lb_LongTime)
        Me.GB_QC_Statistics.Controls.Add(Me.Btn_Clear)
        Me.GB_QC_Statistics.Controls.Add(Me.DataGridView1)
        Me.GB_QC_Statistics.Controls.Add(Me.LB_NG)
        Me.GB_QC_Statistics.Controls.Add(Me.LB_Good)
        Me.GB_QC_Statistics.Font = New System.Drawing.Font("新宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_QC_Statistics.Location = New System.Drawing.Point(1427, 294)
        Me.GB_QC_Statistics.Name = "GB_QC_Statistics"
        Me.GB_QC_Statistics.Size = New System.Drawing.Size(375, 506)
        Me.GB_QC_Statistics.TabIndex = 1
        Me.GB_QC_Statistics.TabStop = False
        Me.GB_QC_Statistics.Text = "质量统计"
        '
        'Lb_LongTime
        '
        Me.Lb_LongTime.BackColor = System.Drawing.SystemColors.Window
        Me.Lb_LongTime.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_LongTime.Location = New System.Drawing.Point(6, 463)
        Me.Lb_LongTime.Name = "Lb_LongTime"
        Me.Lb_LongTime.Size = New System.Drawing.Size(366, 34)
        Me.Lb_LongTime.TabIndex = 19
        Me.Lb_LongTime.Text = "设备历史总产量[Pcs]：0"
        Me.Lb_LongTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Pass1
        '
        Me.Btn_Pass1.BackColor = System.Drawing.Color.LimeGreen
        Me.Btn_Pass1.Enabled = False
        Me.Btn_Pass1.Font = New System.Drawing.Font("微软雅黑", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Pass1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Pass1.Location = New System.Drawing.Point(6, 26)
        Me.Btn_Pass1.Name = "Btn_Pass1"
        Me.Btn_Pass1.Size = New System.Drawing.Size(173, 139)
        Me.Btn_Pass1.TabIndex = 3
        Me.Btn_Pass1.Text = "Pass"
        Me.Btn_Pass1.UseVisualStyleBackColor = False
        '
        'Tab_Control
        '
        Me.Tab_Control.Controls.Add(Me.Tab_Main)
        Me.Tab_Control.Controls.Add(Me.Tab_Alarm)
        Me.Tab_Control.Controls.Add(Me.Tab_SET)
        Me.Tab_Control.Location = New System.Drawing.Point(11, 15)
        Me.Tab_Control.Name = "Tab_Control"
        Me.Tab_Control.SelectedIndex = 0
        Me.Tab_Control.Size = New System.Drawing.Size(1813, 931)
        Me.Tab_Control.TabIndex = 1
        '
        'Tab_Main
        '
        Me.Tab_Main.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Main.Controls.Add(Me.Chart2)
        Me.Tab_Main.Controls.Add(Me.Chart1)
        Me.Tab_Main.Controls.Add(Me.GB_Tolerance)
        Me.Tab_Main.Controls.Add(Me.GB_OUT)
        Me.Tab_Main.Controls.Add(Me.GB_QC_Statistics)
        Me.Tab_Main.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Main.Name = "Tab_Main"
        Me.Tab_Main.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Main.Size = New System.Drawing.Size(1805, 905)
        Me.Tab_Main.TabIndex = 0
        Me.Tab_Main.Text = "扭矩显示"
        '
        'Chart2
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(6, 460)
        Me.Chart2.Name = "Chart2"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Lime
        Series1.Legend = "Legend1"
        Series1.Name = "工位2测量扭矩"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Size = New System.Drawing.Size(1412, 439)
        Me.Chart2.TabIndex = 6
        Me.Chart2.Text = "Chart2"
        '
        'Chart1
        '
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(6, 6)
        Me.Chart1.Name = "Chart1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Lime
        Series2.Legend = "Legend1"
        Series2.Name = "工位1测量扭矩"
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(1412, 439)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'GB_Tolerance
        '
        Me.GB_Tolerance.Controls.Add(Me.Btn_Setting)
        Me.GB_Tolerance.Controls.Add(Me.NumUD_Torque)
        Me.GB_Tolerance.Font = New System.Drawing.Font("新宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_Tolerance.Location = New System.Drawing.Point(1427, 806)
        Me.GB_Tolerance.Name = "GB_Tolerance"
        Me.GB_Tolerance.Size = New System.Drawing.Size(375, 93)
        Me.GB_Tolerance.TabIndex = 2
        Me.GB_Tolerance.TabStop = False
        Me.GB_Tolerance.Text = "公差设定"
        '
        'Btn_Setting
        '
        Me.Btn_Setting.BackColor = System.Drawing.Color.LimeGreen
        Me.Btn_Setting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Setting.ForeColor = System.Drawing.Color.White
        Me.Btn_Setting.Location = New System.Drawing.Point(231, 37)
        Me.Btn_Setting.Name = "Btn_Setting"
        Me.Btn_Setting.Size = New System.Drawing.Size(75, 40)
        Me.Btn_Setting.TabIndex = 1
        Me.Btn_Setting.Text = "设定"
        Me.Btn_Setting.UseVisualStyleBackColor = False
        '
        'NumUD_Torque
        '
        Me.NumUD_Torque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumUD_Torque.DecimalPlaces = 2
        Me.NumUD_Torque.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumUD_Torque.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumUD_Torque.Location = New System.Drawing.Point(76, 41)
        Me.NumUD_Torque.Maximum = New Decimal(New Integer() {12, 0, 0, 131072})
        Me.NumUD_Torque.Minimum = New Decimal(New Integer() {4, 0, 0, 131072})
        Me.NumUD_Torque.Name = "NumUD_Torque"
        Me.NumUD_Torque.Size = New System.Drawing.Size(128, 33)
        Me.NumUD_Torque.TabIndex = 0
        Me.NumUD_Torque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumUD_Torque.Value = New Decimal(New Integer() {12, 0, 0, 131072})
        '
        'GB_OUT
        '
        Me.GB_OUT.Controls.Add(Me.Lb_Gap2)
        Me.GB_OUT.Controls.Add(Me.Label24)
        Me.GB_OUT.Controls.Add(Me.Lb_Gap1)
        Me.GB_OUT.Controls.Add(Me.Label22)
        Me.GB_OUT.Controls.Add(Me.Label3)
        Me.GB_OUT.Controls.Add(Me.Btn_Pass2)
        Me.GB_OUT.Controls.Add(Me.Label2)
        Me.GB_OUT.Controls.Add(Me.Btn_Pass1)
        Me.GB_OUT.Location = New System.Drawing.Point(1427, 3)
        Me.GB_OUT.Name = "GB_OUT"
        Me.GB_OUT.Size = New System.Drawing.Size(375, 285)
        Me.GB_OUT.TabIndex = 4
        Me.GB_OUT.TabStop = False
        Me.GB_OUT.Text = "检测结果"
        '
        'Lb_Gap2
        '
        Me.Lb_Gap2.BackColor = System.Drawing.SystemColors.Window
        Me.Lb_Gap2.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_Gap2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lb_Gap2.Location = New System.Drawing.Point(234, 240)
        Me.Lb_Gap2.Name = "Lb_Gap2"
        Me.Lb_Gap2.Size = New System.Drawing.Size(96, 21)
        Me.Lb_Gap2.TabIndex = 10
        Me.Lb_Gap2.Text = "0"
        Me.Lb_Gap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(217, 215)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(131, 12)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "工位2<咬合量>测量结果"
        '
        'Lb_Gap1
        '
        Me.Lb_Gap1.BackColor = System.Drawing.SystemColors.Window
        Me.Lb_Gap1.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_Gap1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lb_Gap1.Location = New System.Drawing.Point(44, 240)
        Me.Lb_Gap1.Name = "Lb_Gap1"
        Me.Lb_Gap1.Size = New System.Drawing.Size(96, 21)
        Me.Lb_Gap1.TabIndex = 8
        Me.Lb_Gap1.Text = "0"
        Me.Lb_Gap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(27, 215)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(131, 12)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "工位1<咬合量>测量结果"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(236, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "工位2扭矩结果"
        '
        'Btn_Pass2
        '
        Me.Btn_Pass2.BackColor = System.Drawing.Color.LimeGreen
        Me.Btn_Pass2.Enabled = False
        Me.Btn_Pass2.Font = New System.Drawing.Font("微软雅黑", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Pass2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Pass2.Location = New System.Drawing.Point(196, 26)
        Me.Btn_Pass2.Name = "Btn_Pass2"
        Me.Btn_Pass2.Size = New System.Drawing.Size(173, 139)
        Me.Btn_Pass2.TabIndex = 5
        Me.Btn_Pass2.Text = "Pass"
        Me.Btn_Pass2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(46, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "工位1扭矩结果"
        '
        'Tab_Alarm
        '
        Me.Tab_Alarm.BackgroundImage = My.Resources.Resources.DBEPB
        Me.Tab_Alarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tab_Alarm.Controls.Add(Me.Btn_UPDATE)
        Me.Tab_Alarm.Controls.Add(Me.Lb_A21)
        Me.Tab_Alarm.Controls.Add(Me.LB_A20)
        Me.Tab_Alarm.Controls.Add(Me.LB_A17)
        Me.Tab_Alarm.Controls.Add(Me.LB_A16)
        Me.Tab_Alarm.Controls.Add(Me.LB_A18)
        Me.Tab_Alarm.Controls.Add(Me.LB_A19)
        Me.Tab_Alarm.Controls.Add(Me.LB_A15)
        Me.Tab_Alarm.Controls.Add(Me.LB_A14)
        Me.Tab_Alarm.Controls.Add(Me.LB_A13)
        Me.Tab_Alarm.Controls.Add(Me.LB_A12)
        Me.Tab_Alarm.Controls.Add(Me.LB_A11)
        Me.Tab_Alarm.Controls.Add(Me.LB_S2)
        Me.Tab_Alarm.Controls.Add(Me.LB_S1)
        Me.Tab_Alarm.Controls.Add(Me.LB_A5)
        Me.Tab_Alarm.Controls.Add(Me.LB_A4)
        Me.Tab_Alarm.Controls.Add(Me.LB_A3)
        Me.Tab_Alarm.Controls.Add(Me.LB_A2)
        Me.Tab_Alarm.Controls.Add(Me.LB_A1)
        Me.Tab_Alarm.Controls.Add(Me.LB_A7)
        Me.Tab_Alarm.Controls.Add(Me.LB_A6)
        Me.Tab_Alarm.Controls.Add(Me.LB_A8)
        Me.Tab_Alarm.Controls.Add(Me.LB_A10)
        Me.Tab_Alarm.Controls.Add(Me.LB_A9)
        Me.Tab_Alarm.Controls.Add(Me.Label1)
        Me.Tab_Alarm.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Alarm.Name = "Tab_Alarm"
        Me.Tab_Alarm.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Alarm.Size = New System.Drawing.Size(1805, 905)
        Me.Tab_Alarm.TabIndex = 1
        Me.Tab_Alarm.Text = "报警信息"
        Me.Tab_Alarm.UseVisualStyleBackColor = True
        '
        'Btn_UPDATE
        '
        Me.Btn_UPDATE.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_UPDATE.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Btn_UPDATE.FlatAppearance.BorderSize = 3
        Me.Btn_UPDATE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Btn_UPDATE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Btn_UPDATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_UPDATE.Font = New System.Drawing.Font("宋体", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_UPDATE.Location = New System.Drawing.Point(1699, 854)
        Me.Btn_UPDATE.Name = "Btn_UPDATE"
        Me.Btn_UPDATE.Size = New System.Drawing.Size(100, 45)
        Me.Btn_UPDATE.TabIndex = 75
        Me.Btn_UPDATE.Text = "检查软件新版本"
        Me.Btn_UPDATE.UseVisualStyleBackColor = False
        '
        'Lb_A21
        '
        Me.Lb_A21.BackColor = System.Drawing.Color.Lime
        Me.Lb_A21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lb_A21.Enabled = False
        Me.Lb_A21.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_A21.Location = New System.Drawing.Point(1270, 672)
        Me.Lb_A21.Name = "Lb_A21"
        Me.Lb_A21.Size = New System.Drawing.Size(203, 59)
        Me.Lb_A21.TabIndex = 24
        Me.Lb_A21.Text = "螺母NG盘报警"
        Me.Lb_A21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A20
        '
        Me.LB_A20.BackColor = System.Drawing.Color.Lime
        Me.LB_A20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A20.Enabled = False
        Me.LB_A20.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A20.Location = New System.Drawing.Point(165, 672)
        Me.LB_A20.Name = "LB_A20"
        Me.LB_A20.Size = New System.Drawing.Size(203, 69)
        Me.LB_A20.TabIndex = 23
        Me.LB_A20.Text = "油桶液位报警"
        Me.LB_A20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A17
        '
        Me.LB_A17.BackColor = System.Drawing.Color.Lime
        Me.LB_A17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A17.Enabled = False
        Me.LB_A17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A17.Location = New System.Drawing.Point(1066, 714)
        Me.LB_A17.Name = "LB_A17"
        Me.LB_A17.Size = New System.Drawing.Size(97, 50)
        Me.LB_A17.TabIndex = 22
        Me.LB_A17.Text = "预组装" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成"
        Me.LB_A17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A16
        '
        Me.LB_A16.BackColor = System.Drawing.Color.Lime
        Me.LB_A16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A16.Enabled = False
        Me.LB_A16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A16.Location = New System.Drawing.Point(707, 714)
        Me.LB_A16.Name = "LB_A16"
        Me.LB_A16.Size = New System.Drawing.Size(97, 50)
        Me.LB_A16.TabIndex = 21
        Me.LB_A16.Text = "组装" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成"
        Me.LB_A16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A18
        '
        Me.LB_A18.BackColor = System.Drawing.Color.Lime
        Me.LB_A18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A18.Enabled = False
        Me.LB_A18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A18.Location = New System.Drawing.Point(1126, 551)
        Me.LB_A18.Name = "LB_A18"
        Me.LB_A18.Size = New System.Drawing.Size(97, 50)
        Me.LB_A18.TabIndex = 20
        Me.LB_A18.Text = "螺母进料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成"
        Me.LB_A18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A19
        '
        Me.LB_A19.BackColor = System.Drawing.Color.Lime
        Me.LB_A19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A19.Enabled = False
        Me.LB_A19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A19.Location = New System.Drawing.Point(869, 418)
        Me.LB_A19.Name = "LB_A19"
        Me.LB_A19.Size = New System.Drawing.Size(97, 50)
        Me.LB_A19.TabIndex = 19
        Me.LB_A19.Text = "螺杆上料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成"
        Me.LB_A19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A15
        '
        Me.LB_A15.BackColor = System.Drawing.Color.Lime
        Me.LB_A15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A15.Enabled = False
        Me.LB_A15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A15.Location = New System.Drawing.Point(636, 523)
        Me.LB_A15.Name = "LB_A15"
        Me.LB_A15.Size = New System.Drawing.Size(97, 50)
        Me.LB_A15.TabIndex = 18
        Me.LB_A15.Text = "成品取料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完成"
        Me.LB_A15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A14
        '
        Me.LB_A14.BackColor = System.Drawing.Color.Lime
        Me.LB_A14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A14.Enabled = False
        Me.LB_A14.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A14.Location = New System.Drawing.Point(636, 484)
        Me.LB_A14.Name = "LB_A14"
        Me.LB_A14.Size = New System.Drawing.Size(148, 37)
        Me.LB_A14.TabIndex = 17
        Me.LB_A14.Text = "组装品超长报警"
        Me.LB_A14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A13
        '
        Me.LB_A13.BackColor = System.Drawing.Color.Lime
        Me.LB_A13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A13.Enabled = False
        Me.LB_A13.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A13.Location = New System.Drawing.Point(636, 445)
        Me.LB_A13.Name = "LB_A13"
        Me.LB_A13.Size = New System.Drawing.Size(203, 37)
        Me.LB_A13.TabIndex = 16
        Me.LB_A13.Text = "机器人1取料残留报警"
        Me.LB_A13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A12
        '
        Me.LB_A12.BackColor = System.Drawing.Color.Lime
        Me.LB_A12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A12.Enabled = False
        Me.LB_A12.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A12.Location = New System.Drawing.Point(406, 782)
        Me.LB_A12.Name = "LB_A12"
        Me.LB_A12.Size = New System.Drawing.Size(203, 69)
        Me.LB_A12.TabIndex = 15
        Me.LB_A12.Text = "安全门报警"
        Me.LB_A12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A11
        '
        Me.LB_A11.BackColor = System.Drawing.Color.Lime
        Me.LB_A11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A11.Enabled = False
        Me.LB_A11.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A11.Location = New System.Drawing.Point(165, 782)
        Me.LB_A11.Name = "LB_A11"
        Me.LB_A11.Size = New System.Drawing.Size(203, 69)
        Me.LB_A11.TabIndex = 13
        Me.LB_A11.Text = "外部气压异常报警"
        Me.LB_A11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_S2
        '
        Me.LB_S2.BackColor = System.Drawing.Color.Lime
        Me.LB_S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_S2.Enabled = False
        Me.LB_S2.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_S2.Location = New System.Drawing.Point(54, 91)
        Me.LB_S2.Name = "LB_S2"
        Me.LB_S2.Size = New System.Drawing.Size(273, 38)
        Me.LB_S2.TabIndex = 12
        Me.LB_S2.Text = "PLC<B>(NET1)通讯正常"
        Me.LB_S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_S1
        '
        Me.LB_S1.BackColor = System.Drawing.Color.Lime
        Me.LB_S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_S1.Enabled = False
        Me.LB_S1.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_S1.Location = New System.Drawing.Point(54, 34)
        Me.LB_S1.Name = "LB_S1"
        Me.LB_S1.Size = New System.Drawing.Size(273, 38)
        Me.LB_S1.TabIndex = 11
        Me.LB_S1.Text = "PLC<A>(COM3)通讯正常"
        Me.LB_S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A5
        '
        Me.LB_A5.BackColor = System.Drawing.Color.Lime
        Me.LB_A5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A5.Enabled = False
        Me.LB_A5.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A5.Location = New System.Drawing.Point(598, 34)
        Me.LB_A5.Name = "LB_A5"
        Me.LB_A5.Size = New System.Drawing.Size(316, 69)
        Me.LB_A5.TabIndex = 10
        Me.LB_A5.Text = "料笼报警"
        Me.LB_A5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A4
        '
        Me.LB_A4.BackColor = System.Drawing.Color.Lime
        Me.LB_A4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A4.Enabled = False
        Me.LB_A4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A4.Location = New System.Drawing.Point(817, 346)
        Me.LB_A4.Name = "LB_A4"
        Me.LB_A4.Size = New System.Drawing.Size(203, 65)
        Me.LB_A4.TabIndex = 9
        Me.LB_A4.Text = "螺杆上料工位报警"
        Me.LB_A4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A3
        '
        Me.LB_A3.BackColor = System.Drawing.Color.Lime
        Me.LB_A3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A3.Enabled = False
        Me.LB_A3.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A3.Location = New System.Drawing.Point(1126, 490)
        Me.LB_A3.Name = "LB_A3"
        Me.LB_A3.Size = New System.Drawing.Size(203, 59)
        Me.LB_A3.TabIndex = 8
        Me.LB_A3.Text = "螺母上料工位报警"
        Me.LB_A3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A2
        '
        Me.LB_A2.BackColor = System.Drawing.Color.Lime
        Me.LB_A2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A2.Enabled = False
        Me.LB_A2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A2.Location = New System.Drawing.Point(1029, 647)
        Me.LB_A2.Name = "LB_A2"
        Me.LB_A2.Size = New System.Drawing.Size(134, 65)
        Me.LB_A2.TabIndex = 7
        Me.LB_A2.Text = "预组装工位报警"
        Me.LB_A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A1
        '
        Me.LB_A1.BackColor = System.Drawing.Color.Lime
        Me.LB_A1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A1.Enabled = False
        Me.LB_A1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A1.Location = New System.Drawing.Point(654, 647)
        Me.LB_A1.Name = "LB_A1"
        Me.LB_A1.Size = New System.Drawing.Size(150, 65)
        Me.LB_A1.TabIndex = 6
        Me.LB_A1.Text = "组装工位报警"
        Me.LB_A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A7
        '
        Me.LB_A7.BackColor = System.Drawing.Color.Lime
        Me.LB_A7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A7.Enabled = False
        Me.LB_A7.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A7.Location = New System.Drawing.Point(707, 167)
        Me.LB_A7.Name = "LB_A7"
        Me.LB_A7.Size = New System.Drawing.Size(269, 106)
        Me.LB_A7.TabIndex = 5
        Me.LB_A7.Text = "机器人2报警"
        Me.LB_A7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A6
        '
        Me.LB_A6.BackColor = System.Drawing.Color.Lime
        Me.LB_A6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A6.Enabled = False
        Me.LB_A6.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A6.Location = New System.Drawing.Point(298, 242)
        Me.LB_A6.Name = "LB_A6"
        Me.LB_A6.Size = New System.Drawing.Size(241, 104)
        Me.LB_A6.TabIndex = 4
        Me.LB_A6.Text = "机器人1报警"
        Me.LB_A6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A8
        '
        Me.LB_A8.BackColor = System.Drawing.Color.Lime
        Me.LB_A8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A8.Enabled = False
        Me.LB_A8.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A8.Location = New System.Drawing.Point(806, 545)
        Me.LB_A8.Name = "LB_A8"
        Me.LB_A8.Size = New System.Drawing.Size(203, 69)
        Me.LB_A8.TabIndex = 3
        Me.LB_A8.Text = "分度盘旋转超时报警"
        Me.LB_A8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A10
        '
        Me.LB_A10.BackColor = System.Drawing.Color.Lime
        Me.LB_A10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A10.Enabled = False
        Me.LB_A10.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A10.Location = New System.Drawing.Point(186, 512)
        Me.LB_A10.Name = "LB_A10"
        Me.LB_A10.Size = New System.Drawing.Size(203, 69)
        Me.LB_A10.TabIndex = 2
        Me.LB_A10.Text = "成品NG盘满料报警"
        Me.LB_A10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_A9
        '
        Me.LB_A9.BackColor = System.Drawing.Color.Lime
        Me.LB_A9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_A9.Enabled = False
        Me.LB_A9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_A9.Location = New System.Drawing.Point(1390, 76)
        Me.LB_A9.Name = "LB_A9"
        Me.LB_A9.Size = New System.Drawing.Size(203, 73)
        Me.LB_A9.TabIndex = 1
        Me.LB_A9.Text = "螺杆NG盘满料报警"
        Me.LB_A9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1359, 792)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Equipment Application：EPB_CA04" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Software Version：V4.9"
        '
        'Tab_SET
        '
        Me.Tab_SET.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tab_SET.Controls.Add(Me.GroupBox6)
        Me.Tab_SET.Controls.Add(Me.GroupBox3)
        Me.Tab_SET.Controls.Add(Me.Btn_Speed)
        Me.Tab_SET.Controls.Add(Me.Label21)
        Me.Tab_SET.Controls.Add(Me.CB_PartNumber)
        Me.Tab_SET.Controls.Add(Me.Btn_Login)
        Me.Tab_SET.Controls.Add(Me.Label19)
        Me.Tab_SET.Controls.Add(Me.Btn_Refresh)
        Me.Tab_SET.Location = New System.Drawing.Point(4, 22)
        Me.Tab_SET.Name = "Tab_SET"
        Me.Tab_SET.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_SET.Size = New System.Drawing.Size(1805, 905)
        Me.Tab_SET.TabIndex = 2
        Me.Tab_SET.Text = "参数设定"
        Me.Tab_SET.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.TB_Speed20)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.TB_Speed14)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.TB_Speed15)
        Me.GroupBox6.Controls.Add(Me.Label119)
        Me.GroupBox6.Controls.Add(Me.TB_Speed13)
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.TB_Speed23)
        Me.GroupBox6.Controls.Add(Me.Label122)
        Me.GroupBox6.Controls.Add(Me.TB_Speed19)
        Me.GroupBox6.Controls.Add(Me.TB_Speed24)
        Me.GroupBox6.Controls.Add(Me.Label123)
        Me.GroupBox6.Controls.Add(Me.Label124)
        Me.GroupBox6.Controls.Add(Me.TB_Speed21)
        Me.GroupBox6.Controls.Add(Me.TB_Speed22)
        Me.GroupBox6.Controls.Add(Me.Label125)
        Me.GroupBox6.Controls.Add(Me.Label126)
        Me.GroupBox6.Controls.Add(Me.TB_Speed17)
        Me.GroupBox6.Controls.Add(Me.Label127)
        Me.GroupBox6.Controls.Add(Me.Label128)
        Me.GroupBox6.Controls.Add(Me.TB_Speed16)
        Me.GroupBox6.Controls.Add(Me.TB_Speed18)
        Me.GroupBox6.Controls.Add(Me.Label129)
        Me.GroupBox6.Location = New System.Drawing.Point(22, 355)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1777, 328)
        Me.GroupBox6.TabIndex = 79
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "组装[2]"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.Label80)
        Me.GroupBox7.Location = New System.Drawing.Point(1516, 41)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox7.TabIndex = 80
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "料号(63656)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.Location = New System.Drawing.Point(12, 215)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(212, 16)
        Me.Label69.TabIndex = 85
        Me.Label69.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.LightBlue
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.Location = New System.Drawing.Point(12, 198)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(205, 16)
        Me.Label70.TabIndex = 84
        Me.Label70.Text = "组装低速拧到底丝杆速度：1500"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.Location = New System.Drawing.Point(12, 181)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(205, 16)
        Me.Label71.TabIndex = 83
        Me.Label71.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.LightBlue
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.Location = New System.Drawing.Point(12, 164)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(191, 16)
        Me.Label72.TabIndex = 82
        Me.Label72.Text = "组装高速测量丝杆距离：8000"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.LightBlue
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.Location = New System.Drawing.Point(12, 147)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(191, 16)
        Me.Label73.TabIndex = 81
        Me.Label73.Text = "组装高速测量丝杆速度：7500"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 130)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(198, 16)
        Me.Label74.TabIndex = 80
        Me.Label74.Text = "组装高速测量旋转速度：30000"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(12, 113)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(191, 16)
        Me.Label75.TabIndex = 79
        Me.Label75.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.LightBlue
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.Location = New System.Drawing.Point(12, 96)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(191, 16)
        Me.Label76.TabIndex = 78
        Me.Label76.Text = "组装低速耦合丝杆速度：1500"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.Location = New System.Drawing.Point(12, 79)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(198, 16)
        Me.Label77.TabIndex = 77
        Me.Label77.Text = "组装低速耦合旋转速度：10000"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.Location = New System.Drawing.Point(12, 28)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(163, 16)
        Me.Label78.TabIndex = 76
        Me.Label78.Text = "螺杆上升旋转速度：2000"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.Location = New System.Drawing.Point(12, 45)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(163, 16)
        Me.Label79.TabIndex = 66
        Me.Label79.Text = "螺杆上升丝杆速度：4000"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.LightBlue
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.Location = New System.Drawing.Point(12, 62)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(163, 16)
        Me.Label80.TabIndex = 75
        Me.Label80.Text = "螺杆上升丝杆距离：5500"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Controls.Add(Me.Label82)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Location = New System.Drawing.Point(1274, 41)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox8.TabIndex = 79
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "料号(63653)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.Location = New System.Drawing.Point(12, 215)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(212, 16)
        Me.Label81.TabIndex = 85
        Me.Label81.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.LightBlue
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.Location = New System.Drawing.Point(12, 198)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(205, 16)
        Me.Label82.TabIndex = 84
        Me.Label82.Text = "组装低速拧到底丝杆速度：2000"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.Location = New System.Drawing.Point(12, 181)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(205, 16)
        Me.Label83.TabIndex = 83
        Me.Label83.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.LightBlue
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.Location = New System.Drawing.Point(12, 164)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(191, 16)
        Me.Label84.TabIndex = 82
        Me.Label84.Text = "组装高速测量丝杆距离：8000"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.LightBlue
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.Location = New System.Drawing.Point(12, 147)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(191, 16)
        Me.Label85.TabIndex = 81
        Me.Label85.Text = "组装高速测量丝杆速度：7800"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.Location = New System.Drawing.Point(12, 130)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(198, 16)
        Me.Label86.TabIndex = 80
        Me.Label86.Text = "组装高速测量旋转速度：30000"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.Location = New System.Drawing.Point(12, 113)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(191, 16)
        Me.Label87.TabIndex = 79
        Me.Label87.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.LightBlue
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.Location = New System.Drawing.Point(12, 96)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(191, 16)
        Me.Label88.TabIndex = 78
        Me.Label88.Text = "组装低速耦合丝杆速度：1500"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.Location = New System.Drawing.Point(12, 79)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(198, 16)
        Me.Label89.TabIndex = 77
        Me.Label89.Text = "组装低速耦合旋转速度：10000"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label90.Location = New System.Drawing.Point(12, 28)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(163, 16)
        Me.Label90.TabIndex = 76
        Me.Label90.Text = "螺杆上升旋转速度：2000"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.Location = New System.Drawing.Point(12, 45)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(163, 16)
        Me.Label91.TabIndex = 66
        Me.Label91.Text = "螺杆上升丝杆速度：4000"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.LightBlue
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.Location = New System.Drawing.Point(12, 62)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(163, 16)
        Me.Label92.TabIndex = 75
        Me.Label92.Text = "螺杆上升丝杆距离：5500"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label93)
        Me.GroupBox9.Controls.Add(Me.Label94)
        Me.GroupBox9.Controls.Add(Me.Label95)
        Me.GroupBox9.Controls.Add(Me.Label96)
        Me.GroupBox9.Controls.Add(Me.Label97)
        Me.GroupBox9.Controls.Add(Me.Label98)
        Me.GroupBox9.Controls.Add(Me.Label99)
        Me.GroupBox9.Controls.Add(Me.Label100)
        Me.GroupBox9.Controls.Add(Me.Label101)
        Me.GroupBox9.Controls.Add(Me.Label102)
        Me.GroupBox9.Controls.Add(Me.Label103)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Location = New System.Drawing.Point(1032, 41)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox9.TabIndex = 78
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "料号(63355)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.Location = New System.Drawing.Point(12, 215)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(212, 16)
        Me.Label93.TabIndex = 85
        Me.Label93.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.LightBlue
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.Location = New System.Drawing.Point(12, 198)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(205, 16)
        Me.Label94.TabIndex = 84
        Me.Label94.Text = "组装低速拧到底丝杆速度：1000"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label95.Location = New System.Drawing.Point(12, 181)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(205, 16)
        Me.Label95.TabIndex = 83
        Me.Label95.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.LightBlue
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.Location = New System.Drawing.Point(12, 164)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(191, 16)
        Me.Label96.TabIndex = 82
        Me.Label96.Text = "组装高速测量丝杆距离：7500"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.LightBlue
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.Location = New System.Drawing.Point(12, 147)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(191, 16)
        Me.Label97.TabIndex = 81
        Me.Label97.Text = "组装高速测量丝杆速度：7800"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.Location = New System.Drawing.Point(12, 130)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(198, 16)
        Me.Label98.TabIndex = 80
        Me.Label98.Text = "组装高速测量旋转速度：30000"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label99.Location = New System.Drawing.Point(12, 113)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(191, 16)
        Me.Label99.TabIndex = 79
        Me.Label99.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.LightBlue
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label100.Location = New System.Drawing.Point(12, 96)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(191, 16)
        Me.Label100.TabIndex = 78
        Me.Label100.Text = "组装低速耦合丝杆速度：1500"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.Location = New System.Drawing.Point(12, 79)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(198, 16)
        Me.Label101.TabIndex = 77
        Me.Label101.Text = "组装低速耦合旋转速度：10000"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.Location = New System.Drawing.Point(12, 28)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(163, 16)
        Me.Label102.TabIndex = 76
        Me.Label102.Text = "螺杆上升旋转速度：2000"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.Location = New System.Drawing.Point(12, 45)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(163, 16)
        Me.Label103.TabIndex = 66
        Me.Label103.Text = "螺杆上升丝杆速度：4000"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.LightBlue
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label104.Location = New System.Drawing.Point(12, 62)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(163, 16)
        Me.Label104.TabIndex = 75
        Me.Label104.Text = "螺杆上升丝杆距离：7000"
        '
        'TB_Speed20
        '
        Me.TB_Speed20.BackColor = System.Drawing.Color.LightBlue
        Me.TB_Speed20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed20.Location = New System.Drawing.Point(208, 127)
        Me.TB_Speed20.Name = "TB_Speed20"
        Me.TB_Speed20.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed20.TabIndex = 57
        Me.TB_Speed20.Text = "10000"
        Me.TB_Speed20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.Label108)
        Me.GroupBox10.Controls.Add(Me.Label109)
        Me.GroupBox10.Controls.Add(Me.Label110)
        Me.GroupBox10.Controls.Add(Me.Label111)
        Me.GroupBox10.Controls.Add(Me.Label112)
        Me.GroupBox10.Controls.Add(Me.Label113)
        Me.GroupBox10.Controls.Add(Me.Label114)
        Me.GroupBox10.Controls.Add(Me.Label115)
        Me.GroupBox10.Controls.Add(Me.Label116)
        Me.GroupBox10.Location = New System.Drawing.Point(790, 41)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox10.TabIndex = 77
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "料号(63042)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.Location = New System.Drawing.Point(12, 215)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(212, 16)
        Me.Label105.TabIndex = 85
        Me.Label105.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.LightBlue
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label106.Location = New System.Drawing.Point(12, 198)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(205, 16)
        Me.Label106.TabIndex = 84
        Me.Label106.Text = "组装低速拧到底丝杆速度：1500"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.Location = New System.Drawing.Point(12, 181)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(205, 16)
        Me.Label107.TabIndex = 83
        Me.Label107.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.LightBlue
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label108.Location = New System.Drawing.Point(12, 164)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(191, 16)
        Me.Label108.TabIndex = 82
        Me.Label108.Text = "组装高速测量丝杆距离：6500"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.LightBlue
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.Location = New System.Drawing.Point(12, 147)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(198, 16)
        Me.Label109.TabIndex = 81
        Me.Label109.Text = "组装高速测量丝杆速度：10000"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.Location = New System.Drawing.Point(12, 130)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(198, 16)
        Me.Label110.TabIndex = 80
        Me.Label110.Text = "组装高速测量旋转速度：30000"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label111.Location = New System.Drawing.Point(12, 113)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(191, 16)
        Me.Label111.TabIndex = 79
        Me.Label111.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.LightBlue
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.Location = New System.Drawing.Point(12, 96)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(191, 16)
        Me.Label112.TabIndex = 78
        Me.Label112.Text = "组装低速耦合丝杆速度：1500"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.Location = New System.Drawing.Point(12, 79)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(198, 16)
        Me.Label113.TabIndex = 77
        Me.Label113.Text = "组装低速耦合旋转速度：10000"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.Location = New System.Drawing.Point(12, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(163, 16)
        Me.Label114.TabIndex = 76
        Me.Label114.Text = "螺杆上升旋转速度：2000"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.Location = New System.Drawing.Point(12, 45)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(163, 16)
        Me.Label115.TabIndex = 66
        Me.Label115.Text = "螺杆上升丝杆速度：4000"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.LightBlue
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.Location = New System.Drawing.Point(12, 62)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(163, 16)
        Me.Label116.TabIndex = 75
        Me.Label116.Text = "螺杆上升丝杆距离：8000"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.Location = New System.Drawing.Point(595, 96)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(189, 26)
        Me.Label117.TabIndex = 29
        Me.Label117.Text = "螺杆上升丝杆速度："
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed14
        '
        Me.TB_Speed14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed14.Location = New System.Drawing.Point(598, 127)
        Me.TB_Speed14.Name = "TB_Speed14"
        Me.TB_Speed14.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed14.TabIndex = 30
        Me.TB_Speed14.Text = "4000"
        Me.TB_Speed14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.LightBlue
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label118.Location = New System.Drawing.Point(595, 151)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(189, 26)
        Me.Label118.TabIndex = 32
        Me.Label118.Text = "螺杆上升丝杆距离："
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed15
        '
        Me.TB_Speed15.BackColor = System.Drawing.Color.LightBlue
        Me.TB_Speed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed15.Location = New System.Drawing.Point(598, 182)
        Me.TB_Speed15.Name = "TB_Speed15"
        Me.TB_Speed15.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed15.TabIndex = 33
        Me.TB_Speed15.Text = "8000"
        Me.TB_Speed15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.Location = New System.Drawing.Point(595, 41)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(189, 26)
        Me.Label119.TabIndex = 35
        Me.Label119.Text = "螺杆上升旋转速度："
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed13
        '
        Me.TB_Speed13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed13.Location = New System.Drawing.Point(598, 72)
        Me.TB_Speed13.Name = "TB_Speed13"
        Me.TB_Speed13.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed13.TabIndex = 36
        Me.TB_Speed13.Text = "2000"
        Me.TB_Speed13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.LightBlue
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.Location = New System.Drawing.Point(10, 96)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(189, 26)
        Me.Label120.TabIndex = 38
        Me.Label120.Text = "组装拧到底丝杆速度："
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed23
        '
        Me.TB_Speed23.BackColor = System.Drawing.Color.LightBlue
        Me.TB_Speed23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed23.Location = New System.Drawing.Point(13, 127)
        Me.TB_Speed23.Name = "TB_Speed23"
        Me.TB_Speed23.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed23.TabIndex = 39
        Me.TB_Speed23.Text = "1500"
        Me.TB_Speed23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.Location = New System.Drawing.Point(10, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(189, 26)
        Me.Label122.TabIndex = 41
        Me.Label122.Text = "组装拧到底丝杆距离："
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed19
        '
        Me.TB_Speed19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed19.Location = New System.Drawing.Point(208, 72)
        Me.TB_Speed19.Name = "TB_Speed19"
        Me.TB_Speed19.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed19.TabIndex = 63
        Me.TB_Speed19.Text = "30000"
        Me.TB_Speed19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed24
        '
        Me.TB_Speed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed24.Location = New System.Drawing.Point(13, 182)
        Me.TB_Speed24.Name = "TB_Speed24"
        Me.TB_Speed24.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed24.TabIndex = 42
        Me.TB_Speed24.Text = "10000"
        Me.TB_Speed24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.Location = New System.Drawing.Point(205, 41)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(189, 26)
        Me.Label123.TabIndex = 62
        Me.Label123.Text = "组装高速测量旋转速度："
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.White
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.Location = New System.Drawing.Point(10, 41)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(189, 26)
        Me.Label124.TabIndex = 44
        Me.Label124.Text = "组装拧到底旋转速度："
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed21
        '
        Me.TB_Speed21.BackColor = System.Drawing.Color.LightBlue
        Me.TB_Speed21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed21.Location = New System.Drawing.Point(208, 182)
        Me.TB_Speed21.Name = "TB_Speed21"
        Me.TB_Speed21.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed21.TabIndex = 60
        Me.TB_Speed21.Text = "6500"
        Me.TB_Speed21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed22
        '
        Me.TB_Speed22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed22.Location = New System.Drawing.Point(13, 72)
        Me.TB_Speed22.Name = "TB_Speed22"
        Me.TB_Speed22.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed22.TabIndex = 45
        Me.TB_Speed22.Text = "5000"
        Me.TB_Speed22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.LightBlue
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.Location = New System.Drawing.Point(205, 151)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(189, 26)
        Me.Label125.TabIndex = 59
        Me.Label125.Text = "组装高速测量丝杆距离："
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.LightBlue
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.Location = New System.Drawing.Point(400, 96)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(189, 26)
        Me.Label126.TabIndex = 47
        Me.Label126.Text = "组装低速耦合丝杆速度："
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed17
        '
        Me.TB_Speed17.BackColor = System.Drawing.Color.LightBlue
        Me.TB_Speed17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed17.Location = New System.Drawing.Point(403, 127)
        Me.TB_Speed17.Name = "TB_Speed17"
        Me.TB_Speed17.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed17.TabIndex = 48
        Me.TB_Speed17.Text = "1500"
        Me.TB_Speed17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.LightBlue
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.Location = New System.Drawing.Point(205, 96)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(189, 26)
        Me.Label127.TabIndex = 56
        Me.Label127.Text = "组装高速测量丝杆速度："
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.Location = New System.Drawing.Point(400, 151)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(189, 26)
        Me.Label128.TabIndex = 50
        Me.Label128.Text = "组装低速耦合丝杆距离："
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed16
        '
        Me.TB_Speed16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed16.Location = New System.Drawing.Point(403, 72)
        Me.TB_Speed16.Name = "TB_Speed16"
        Me.TB_Speed16.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed16.TabIndex = 54
        Me.TB_Speed16.Text = "10000"
        Me.TB_Speed16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed18
        '
        Me.TB_Speed18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed18.Location = New System.Drawing.Point(403, 182)
        Me.TB_Speed18.Name = "TB_Speed18"
        Me.TB_Speed18.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed18.TabIndex = 51
        Me.TB_Speed18.Text = "1000"
        Me.TB_Speed18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label129.Location = New System.Drawing.Point(400, 41)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(189, 26)
        Me.Label129.TabIndex = 53
        Me.Label129.Text = "组装低速耦合旋转速度："
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.TB_Speed8)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TB_Speed2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TB_Speed3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TB_Speed1)
        Me.GroupBox3.Controls.Add(Me.TB_Time)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TB_Speed11)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TB_Speed7)
        Me.GroupBox3.Controls.Add(Me.TB_Speed12)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TB_Speed9)
        Me.GroupBox3.Controls.Add(Me.TB_Speed10)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TB_Speed5)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TB_Speed4)
        Me.GroupBox3.Controls.Add(Me.TB_Speed6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1777, 328)
        Me.GroupBox3.TabIndex = 78
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "组装[1]"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Location = New System.Drawing.Point(1516, 41)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox5.TabIndex = 80
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "料号(63656)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.Location = New System.Drawing.Point(12, 215)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(212, 16)
        Me.Label57.TabIndex = 85
        Me.Label57.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.LimeGreen
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(12, 198)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(205, 16)
        Me.Label58.TabIndex = 84
        Me.Label58.Text = "组装低速拧到底丝杆速度：1500"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.Location = New System.Drawing.Point(12, 181)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(205, 16)
        Me.Label59.TabIndex = 83
        Me.Label59.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.LimeGreen
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(12, 164)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(191, 16)
        Me.Label60.TabIndex = 82
        Me.Label60.Text = "组装高速测量丝杆距离：8300"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.LimeGreen
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 147)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(191, 16)
        Me.Label61.TabIndex = 81
        Me.Label61.Text = "组装高速测量丝杆速度：8400"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.Location = New System.Drawing.Point(12, 130)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(198, 16)
        Me.Label62.TabIndex = 80
        Me.Label62.Text = "组装高速测量旋转速度：30000"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.Location = New System.Drawing.Point(12, 113)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(191, 16)
        Me.Label63.TabIndex = 79
        Me.Label63.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.LimeGreen
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.Location = New System.Drawing.Point(12, 96)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(191, 16)
        Me.Label64.TabIndex = 78
        Me.Label64.Text = "组装低速耦合丝杆速度：1500"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 79)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(198, 16)
        Me.Label65.TabIndex = 77
        Me.Label65.Text = "组装低速耦合旋转速度：10000"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.Location = New System.Drawing.Point(12, 28)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(163, 16)
        Me.Label66.TabIndex = 76
        Me.Label66.Text = "螺杆上升旋转速度：2000"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(12, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(163, 16)
        Me.Label67.TabIndex = 66
        Me.Label67.Text = "螺杆上升丝杆速度：4000"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.LimeGreen
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(12, 62)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(163, 16)
        Me.Label68.TabIndex = 75
        Me.Label68.Text = "螺杆上升丝杆距离：6000"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Location = New System.Drawing.Point(1274, 41)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox4.TabIndex = 79
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "料号(63653)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.Location = New System.Drawing.Point(12, 215)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(212, 16)
        Me.Label34.TabIndex = 85
        Me.Label34.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.LimeGreen
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(12, 198)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(205, 16)
        Me.Label46.TabIndex = 84
        Me.Label46.Text = "组装低速拧到底丝杆速度：2000"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(12, 181)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(205, 16)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.LimeGreen
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(12, 164)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(191, 16)
        Me.Label48.TabIndex = 82
        Me.Label48.Text = "组装高速测量丝杆距离：8500"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.LimeGreen
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(12, 147)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(191, 16)
        Me.Label49.TabIndex = 81
        Me.Label49.Text = "组装高速测量丝杆速度：8500"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 130)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(198, 16)
        Me.Label50.TabIndex = 80
        Me.Label50.Text = "组装高速测量旋转速度：30000"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(12, 113)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(191, 16)
        Me.Label51.TabIndex = 79
        Me.Label51.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.LimeGreen
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(12, 96)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(191, 16)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = "组装低速耦合丝杆速度：2000"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(12, 79)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(198, 16)
        Me.Label53.TabIndex = 77
        Me.Label53.Text = "组装低速耦合旋转速度：10000"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(12, 28)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(163, 16)
        Me.Label54.TabIndex = 76
        Me.Label54.Text = "螺杆上升旋转速度：2000"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.Location = New System.Drawing.Point(12, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(163, 16)
        Me.Label55.TabIndex = 66
        Me.Label55.Text = "螺杆上升丝杆速度：4000"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.LimeGreen
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.Location = New System.Drawing.Point(12, 62)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(163, 16)
        Me.Label56.TabIndex = 75
        Me.Label56.Text = "螺杆上升丝杆距离：6000"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Location = New System.Drawing.Point(1032, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "料号(63355)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 215)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(212, 16)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LimeGreen
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 198)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(205, 16)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "组装低速拧到底丝杆速度：2000"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 181)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(205, 16)
        Me.Label23.TabIndex = 83
        Me.Label23.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.LimeGreen
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(191, 16)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "组装高速测量丝杆距离：8000"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.LimeGreen
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 147)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(191, 16)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "组装高速测量丝杆速度：8500"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(198, 16)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "组装高速测量旋转速度：30000"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(191, 16)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.LimeGreen
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(191, 16)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "组装低速耦合丝杆速度：2000"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(198, 16)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "组装低速耦合旋转速度：10000"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(12, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(163, 16)
        Me.Label31.TabIndex = 76
        Me.Label31.Text = "螺杆上升旋转速度：2000"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.Location = New System.Drawing.Point(12, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(163, 16)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "螺杆上升丝杆速度：4000"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.LimeGreen
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.Location = New System.Drawing.Point(12, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(163, 16)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "螺杆上升丝杆距离：7000"
        '
        'TB_Speed8
        '
        Me.TB_Speed8.BackColor = System.Drawing.Color.LimeGreen
        Me.TB_Speed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed8.Location = New System.Drawing.Point(208, 127)
        Me.TB_Speed8.Name = "TB_Speed8"
        Me.TB_Speed8.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed8.TabIndex = 57
        Me.TB_Speed8.Text = "10000"
        Me.TB_Speed8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Location = New System.Drawing.Point(790, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 250)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "料号(63042)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 215)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(212, 16)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "组装低速拧到底丝杆距离：10000"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.LimeGreen
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 198)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(205, 16)
        Me.Label35.TabIndex = 84
        Me.Label35.Text = "组装低速拧到底丝杆速度：4000"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 181)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(205, 16)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "组装低速拧到底旋转速度：5000"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.LimeGreen
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.Location = New System.Drawing.Point(12, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(191, 16)
        Me.Label37.TabIndex = 82
        Me.Label37.Text = "组装高速测量丝杆距离：6800"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.LimeGreen
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.Location = New System.Drawing.Point(12, 147)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(198, 16)
        Me.Label38.TabIndex = 81
        Me.Label38.Text = "组装高速测量丝杆速度：10000"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 130)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(198, 16)
        Me.Label39.TabIndex = 80
        Me.Label39.Text = "组装高速测量旋转速度：30000"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 113)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(191, 16)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "组装低速耦合丝杆距离：1000"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.LimeGreen
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 96)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(191, 16)
        Me.Label41.TabIndex = 78
        Me.Label41.Text = "组装低速耦合丝杆速度：2000"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.Location = New System.Drawing.Point(12, 79)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(198, 16)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "组装低速耦合旋转速度：10000"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(12, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(163, 16)
        Me.Label43.TabIndex = 76
        Me.Label43.Text = "螺杆上升旋转速度：2000"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(163, 16)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "螺杆上升丝杆速度：4000"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.LimeGreen
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.Location = New System.Drawing.Point(12, 62)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(163, 16)
        Me.Label45.TabIndex = 75
        Me.Label45.Text = "螺杆上升丝杆距离：8000"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(595, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(189, 26)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "螺杆上升丝杆速度："
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed2
        '
        Me.TB_Speed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed2.Location = New System.Drawing.Point(598, 127)
        Me.TB_Speed2.Name = "TB_Speed2"
        Me.TB_Speed2.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed2.TabIndex = 30
        Me.TB_Speed2.Text = "4000"
        Me.TB_Speed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LimeGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(595, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(189, 26)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "螺杆上升丝杆距离："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed3
        '
        Me.TB_Speed3.BackColor = System.Drawing.Color.LimeGreen
        Me.TB_Speed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed3.Location = New System.Drawing.Point(598, 182)
        Me.TB_Speed3.Name = "TB_Speed3"
        Me.TB_Speed3.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed3.TabIndex = 33
        Me.TB_Speed3.Text = "8000"
        Me.TB_Speed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(595, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 26)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "螺杆上升旋转速度："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed1
        '
        Me.TB_Speed1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed1.Location = New System.Drawing.Point(598, 72)
        Me.TB_Speed1.Name = "TB_Speed1"
        Me.TB_Speed1.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed1.TabIndex = 36
        Me.TB_Speed1.Text = "2000"
        Me.TB_Speed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Time
        '
        Me.TB_Time.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Time.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Time.Location = New System.Drawing.Point(208, 237)
        Me.TB_Time.Name = "TB_Time"
        Me.TB_Time.Size = New System.Drawing.Size(123, 21)
        Me.TB_Time.TabIndex = 69
        Me.TB_Time.Text = "0"
        Me.TB_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LimeGreen
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(189, 26)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "组装拧到底丝杆速度："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(205, 206)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(189, 26)
        Me.Label20.TabIndex = 68
        Me.Label20.Text = "组装高速测量滤波时间："
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed11
        '
        Me.TB_Speed11.BackColor = System.Drawing.Color.LimeGreen
        Me.TB_Speed11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed11.Location = New System.Drawing.Point(13, 127)
        Me.TB_Speed11.Name = "TB_Speed11"
        Me.TB_Speed11.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed11.TabIndex = 39
        Me.TB_Speed11.Text = "4000"
        Me.TB_Speed11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(189, 26)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "组装拧到底丝杆距离："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed7
        '
        Me.TB_Speed7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed7.Location = New System.Drawing.Point(208, 72)
        Me.TB_Speed7.Name = "TB_Speed7"
        Me.TB_Speed7.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed7.TabIndex = 63
        Me.TB_Speed7.Text = "30000"
        Me.TB_Speed7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed12
        '
        Me.TB_Speed12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed12.Location = New System.Drawing.Point(13, 182)
        Me.TB_Speed12.Name = "TB_Speed12"
        Me.TB_Speed12.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed12.TabIndex = 42
        Me.TB_Speed12.Text = "10000"
        Me.TB_Speed12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(205, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(189, 26)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "组装高速测量旋转速度："
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 26)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "组装拧到底旋转速度："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed9
        '
        Me.TB_Speed9.BackColor = System.Drawing.Color.LimeGreen
        Me.TB_Speed9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed9.Location = New System.Drawing.Point(208, 182)
        Me.TB_Speed9.Name = "TB_Speed9"
        Me.TB_Speed9.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed9.TabIndex = 60
        Me.TB_Speed9.Text = "6800"
        Me.TB_Speed9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed10
        '
        Me.TB_Speed10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed10.Location = New System.Drawing.Point(13, 72)
        Me.TB_Speed10.Name = "TB_Speed10"
        Me.TB_Speed10.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed10.TabIndex = 45
        Me.TB_Speed10.Text = "5000"
        Me.TB_Speed10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LimeGreen
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(205, 151)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(189, 26)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "组装高速测量丝杆距离："
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LimeGreen
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(400, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 26)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "组装低速耦合丝杆速度："
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed5
        '
        Me.TB_Speed5.BackColor = System.Drawing.Color.LimeGreen
        Me.TB_Speed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed5.Location = New System.Drawing.Point(403, 127)
        Me.TB_Speed5.Name = "TB_Speed5"
        Me.TB_Speed5.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed5.TabIndex = 48
        Me.TB_Speed5.Text = "2000"
        Me.TB_Speed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LimeGreen
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(205, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(189, 26)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "组装高速测量丝杆速度："
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(400, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(189, 26)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "组装低速耦合丝杆距离："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Speed4
        '
        Me.TB_Speed4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed4.Location = New System.Drawing.Point(403, 72)
        Me.TB_Speed4.Name = "TB_Speed4"
        Me.TB_Speed4.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed4.TabIndex = 54
        Me.TB_Speed4.Text = "10000"
        Me.TB_Speed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Speed6
        '
        Me.TB_Speed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_Speed6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Speed6.Location = New System.Drawing.Point(403, 182)
        Me.TB_Speed6.Name = "TB_Speed6"
        Me.TB_Speed6.Size = New System.Drawing.Size(123, 21)
        Me.TB_Speed6.TabIndex = 51
        Me.TB_Speed6.Text = "1000"
        Me.TB_Speed6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(400, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(189, 26)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "组装低速耦合旋转速度："
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Speed
        '
        Me.Btn_Speed.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Speed.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Btn_Speed.FlatAppearance.BorderSize = 3
        Me.Btn_Speed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Btn_Speed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Btn_Speed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Speed.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Speed.Location = New System.Drawing.Point(1665, 758)
        Me.Btn_Speed.Name = "Btn_Speed"
        Me.Btn_Speed.Size = New System.Drawing.Size(90, 80)
        Me.Btn_Speed.TabIndex = 74
        Me.Btn_Speed.Text = "写入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "参数"
        Me.Btn_Speed.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LimeGreen
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(1546, 698)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 29)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "料号切换："
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_PartNumber
        '
        Me.CB_PartNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CB_PartNumber.BackColor = System.Drawing.Color.LimeGreen
        Me.CB_PartNumber.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_PartNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CB_PartNumber.FormattingEnabled = True
        Me.CB_PartNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CB_PartNumber.Items.AddRange(New Object() {"63042", "63355", "63356", "63653", "63656", "63833", "63845", "63888"})
        Me.CB_PartNumber.Location = New System.Drawing.Point(1643, 698)
        Me.CB_PartNumber.Name = "CB_PartNumber"
        Me.CB_PartNumber.Size = New System.Drawing.Size(112, 29)
        Me.CB_PartNumber.TabIndex = 72
        Me.CB_PartNumber.Text = "63042"
        '
        'Btn_Login
        '
        Me.Btn_Login.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Login.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Btn_Login.FlatAppearance.BorderSize = 2
        Me.Btn_Login.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Btn_Login.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Btn_Login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Login.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Login.Location = New System.Drawing.Point(1295, 758)
        Me.Btn_Login.Name = "Btn_Login"
        Me.Btn_Login.Size = New System.Drawing.Size(209, 81)
        Me.Btn_Login.TabIndex = 71
        Me.Btn_Login.Text = "管理员登录"
        Me.Btn_Login.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(1199, 873)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(600, 19)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "注：[料号切换]只能在设备""急停""状态下进行，否则会导致设备损坏！"
        '
        'Btn_Refresh
        '
        Me.Btn_Refresh.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Refresh.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Btn_Refresh.FlatAppearance.BorderSize = 2
        Me.Btn_Refresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Btn_Refresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Btn_Refresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Refresh.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Btn_Refresh.Location = New System.Drawing.Point(1548, 758)
        Me.Btn_Refresh.Name = "Btn_Refresh"
        Me.Btn_Refresh.Size = New System.Drawing.Size(90, 80)
        Me.Btn_Refresh.TabIndex = 24
        Me.Btn_Refresh.Text = "刷新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "参数"
        Me.Btn_Refresh.UseVisualStyleBackColor = False
        '
        'Timer_Login
        '
        Me.Timer_Login.Interval = 120000
        '
        'Timer_UPDATE
        '
        Me.Timer_UPDATE.Enabled = True
        Me.Timer_UPDATE.Interval = 21600000
        '
        'Alarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1834, 961)
        Me.Controls.Add(Me.Tab_Control)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Alarm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设备控制中心"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_QC_Statistics.ResumeLayout(False)
        Me.GB_QC_Statistics.PerformLayout()
        Me.Tab_Control.ResumeLayout(False)
        Me.Tab_Main.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Tolerance.ResumeLayout(False)
        CType(Me.NumUD_Torque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_OUT.ResumeLayout(False)
        Me.GB_OUT.PerformLayout()
        Me.Tab_Alarm.ResumeLayout(False)
        Me.Tab_Alarm.PerformLayout()
        Me.Tab_SET.ResumeLayout(False)
        Me.Tab_SET.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Alarm_Timer As System.Windows.Forms.Timer
    Public WithEvents GetData_Timer As System.Windows.Forms.Timer
    Public WithEvents LB_A17 As System.Windows.Forms.Label
    Public WithEvents Tab_Alarm As System.Windows.Forms.TabPage
    Public WithEvents LB_A16 As System.Windows.Forms.Label
    Public WithEvents LB_A18 As System.Windows.Forms.Label
    Public WithEvents LB_A19 As System.Windows.Forms.Label
    Public WithEvents LB_A15 As System.Windows.Forms.Label
    Public WithEvents LB_A14 As System.Windows.Forms.Label
    Public WithEvents LB_A13 As System.Windows.Forms.Label
    Public WithEvents LB_A12 As System.Windows.Forms.Label
    Public WithEvents LB_A11 As System.Windows.Forms.Label
    Public WithEvents LB_S2 As System.Windows.Forms.Label
    Public WithEvents LB_S1 As System.Windows.Forms.Label
    Public WithEvents LB_A5 As System.Windows.Forms.Label
    Public WithEvents LB_A4 As System.Windows.Forms.Label
    Public WithEvents LB_A3 As System.Windows.Forms.Label
    Public WithEvents LB_A2 As System.Windows.Forms.Label
    Public WithEvents LB_A1 As System.Windows.Forms.Label
    Public WithEvents LB_A7 As System.Windows.Forms.Label
    Public WithEvents LB_A6 As System.Windows.Forms.Label
    Public WithEvents LB_A8 As System.Windows.Forms.Label
    Public WithEvents LB_A10 As System.Windows.Forms.Label
    Public WithEvents LB_A9 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Btn_Clear As System.Windows.Forms.Button
    Public WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents LB_NG As System.Windows.Forms.Label
    Public WithEvents LB_Good As System.Windows.Forms.Label
    Public WithEvents GB_QC_Statistics As System.Windows.Forms.GroupBox
    Public WithEvents Btn_Pass1 As System.Windows.Forms.Button
    Public WithEvents Tab_Control As System.Windows.Forms.TabControl
    Public WithEvents Tab_Main As System.Windows.Forms.TabPage
    Friend WithEvents GB_Tolerance As System.Windows.Forms.GroupBox
    Public WithEvents Btn_Setting As System.Windows.Forms.Button
    Public WithEvents NumUD_Torque As System.Windows.Forms.NumericUpDown
    Public WithEvents GB_OUT As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Btn_Pass2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Tab_SET As System.Windows.Forms.TabPage
    Public WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents Btn_Refresh As System.Windows.Forms.Button
    Public WithEvents TB_Speed7 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents TB_Speed9 As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents TB_Speed8 As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents TB_Speed4 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TB_Speed6 As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents TB_Speed5 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents TB_Speed10 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents TB_Speed12 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TB_Speed11 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TB_Speed1 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TB_Speed3 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TB_Speed2 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents TB_Time As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Btn_Login As System.Windows.Forms.Button
    Public WithEvents Timer_Login As System.Windows.Forms.Timer
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents CB_PartNumber As System.Windows.Forms.ComboBox
    Public WithEvents LB_A20 As System.Windows.Forms.Label

    Public WithEvents Lb_Gap2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Lb_Gap1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Timer_UPDATE As System.Windows.Forms.Timer
    Public WithEvents Lb_A21 As System.Windows.Forms.Label
    Public WithEvents Btn_Speed As System.Windows.Forms.Button
    Public WithEvents Btn_UPDATE As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Lb_LongTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents TB_Speed20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label
    Public WithEvents TB_Speed14 As System.Windows.Forms.TextBox
    Public WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents TB_Speed15 As System.Windows.Forms.TextBox
    Public WithEvents Label119 As System.Windows.Forms.Label
    Public WithEvents TB_Speed13 As System.Windows.Forms.TextBox

    Private ShowGap1 As String
    Private ShowGap2 As String

    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents TB_Speed23 As System.Windows.Forms.TextBox
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents TB_Speed19 As System.Windows.Forms.TextBox
    Public WithEvents TB_Speed24 As System.Windows.Forms.TextBox
    Public WithEvents Label123 As System.Windows.Forms.Label
    Public WithEvents Label124 As System.Windows.Forms.Label
    Public WithEvents TB_Speed21 As System.Windows.Forms.TextBox
    Public WithEvents TB_Speed22 As System.Windows.Forms.TextBox
    Public WithEvents Label125 As System.Windows.Forms.Label
    Public WithEvents Label126 As System.Windows.Forms.Label
    Public WithEvents TB_Speed17 As System.Windows.Forms.TextBox
    Public WithEvents Label127 As System.Windows.Forms.Label
    Public WithEvents Label128 As System.Windows.Forms.Label
    Public WithEvents TB_Speed16 As System.Windows.Forms.TextBox
    Public WithEvents TB_Speed18 As System.Windows.Forms.TextBox
    Public WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class
