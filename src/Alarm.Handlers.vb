' Handlers of the alarm form that talk to a PLC, chart two torque curves, grade each curve against
' a limit and log the results. GetData reads two blocks of samples and rescales them into yPoints1
' and yPoints2. SetChartOne then binds them to the charts, DataHandler grades each curve by its
' peak against maxTol and updates the pass and fail counters, and both charts are saved as PNG
' images. The limit comes from NumUD_Torque: addrefline draws it on both charts and DataSend
' writes it back to the PLC in raw units. Button handlers read and write speed and part settings
' in D registers, reset counters, switch admin editing and launch external programs, while
' SaveTore and SaveData append text lines through Handle_File.
Imports Dispose_File
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Alarm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one measurement cycle for both stations. Both curves are cleared first. When either
    ''' block read returns a nonzero code, the sub exits before plotting, grading or saving, so the
    ''' charts, counters and images keep their previous state.
    ''' </summary>
    Public Sub GetData()

        Dim ReturnCode1, ReturnCode2 As Integer
        Dim Position1, Position2 As Integer
        Dim Len As Integer = 0
        Dim Raw1(1000) As Short
        Dim Raw2(1000) As Short
        yPoints1.Clear()
        yPoints2.Clear()
        If PLC_B_Connected = True Then
            Len = 1000
            Raw1(Len) = 0
            Raw2(Len) = 0
            ' Len words are requested starting at D1002 for station 1 and at D4002 for station 2;
            ' 0 is the success code checked below.
            ReturnCode1 = PLC_B.ReadDeviceBlock2("D1002", Len, Raw1(0))
            ReturnCode2 = PLC_B.ReadDeviceBlock2("D4002", Len, Raw2(0))
            If ReturnCode1 = 0 Then
                FlgShow1 = True
            Else
                Exit Sub
            End If
            If ReturnCode2 = 0 Then
                FlgShow2 = True
            Else
                Exit Sub
            End If
        End If
        If FlgShow1 = True Then
            For Position1 = 0 To Len
                ' Only readings above the offset are reduced, so the subtraction never makes a
                ' value negative. A reading at or below the offset counts as zero.
                If Raw1(Position1) > Data_Offset1 Then
                    Raw1(Position1) = Raw1(Position1) - Data_Offset1
                Else
                    Raw1(Position1) = 0
                End If
                ' Worked example: a raw reading of 500 with Data_Offset1 = 100 becomes 400 and is
                ' plotted as 400 / 4000 = 0.1. DataSend applies the inverse of this scaling to the
                ' limit.
                yPoints1.Add(Convert.ToDouble(Raw1(Position1)) / 4000)
            Next
        End If

        If FlgShow2 = True Then
            For Position2 = 0 To Len
                ' Same clamp and scaling as station 1, using Data_Offset2.
                If Raw2(Position2) > Data_Offset2 Then
                    Raw2(Position2) = Raw2(Position2) - Data_Offset2
                Else
                    Raw2(Position2) = 0
                End If
                yPoints2.Add(Convert.ToDouble(Raw2(Position2)) / 4000)
            Next
        End If

        ' The charts are bound and graded before the images are saved, so each PNG shows the new
        ' curve in its pass or fail colour.
        SetChartOne()

        DataHandler()
        Try
            ' Images go into one folder per part number and day, for example
            ' C:\Image1\63042\<yyyyMMdd>, and each file is named by the time to the second. Any
            ' error while creating folders or saving is caught and ignored, so the cycle still
            ' completes.
            Dim folder1 As String = "C:\Image1\" & CB_PartNumber.Text & "\" & DateTime.Now.ToString("yyyyMMdd")
            Dim folder2 As String = "C:\Image2\" & CB_PartNumber.Text & "\" & DateTime.Now.ToString("yyyyMMdd")
            If Not Directory.Exists(folder1) Then
                Directory.CreateDirectory(folder1)
            End If
            If Not Directory.Exists(folder2) Then
                Directory.CreateDirectory(folder2)
            End If

            Chart1.SaveImage(folder1 & "\" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".PNG", ChartImageFormat.Png)
            Chart2.SaveImage(folder2 & "\" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".PNG", ChartImageFormat.Png)
        Catch ex As Exception

        End Try

    End Sub

    'max1   咬合机1的最大torque
    'max2   咬合机2的最大torque
    'gap1   咬合机1的咬合量
    'gap2   咬合机2的咬合量
    Public Sub SaveTore(ByVal max1 As Double, ByVal max2 As Double, ByVal gap1 As String, ByVal gap2 As String)
        ' Appends one line per call to a file named after the current day,
        ' C:\SaveData\<yyyy>-<MM>-<dd>.txt. The line holds both torques to five decimals, both gap
        ' strings and the local time. The folder is created on first use.
        If Not Directory.Exists("C:\SaveData") Then
            Directory.CreateDirectory("C:\SaveData")
        End If
        Dim fileName As String = "C:\SaveData\" & DateTime.Now.ToString("yyyy") & "-" & DateTime.Now.ToString("MM") & "-" & DateTime.Now.ToString("dd") & ".txt"
        Dim Time As String = DateTime.Now.ToString()

        Dim data As String = "扭矩1:（" & max1.ToString("#0.00000") & " N·M）,扭矩2:（" & max2.ToString("#0.00000") & " N·M）" & _
                             "咬合量1:（" & gap1.ToString() & " MM）,咬合量2:（" & gap2.ToString() & " MM）"

        Handle_File.SaveDataLine(Password, fileName, data & "  " & Time, False)
    End Sub

    ''' <summary>
    ''' Appends an event text and the local time to C:\MINEZA.log. The login and parameter-write
    ''' handlers call it to record those actions.
    ''' </summary>
    Public Sub SaveData(ByVal Value As String)
        Dim fileName As String = "C:\MINEZA.log"
        Dim Time As String = DateTime.Now.ToString()
        Handle_File.SaveDataLine(Password, fileName, Value & "  " & Time, False)
    End Sub

    ''' <summary>
    ''' Fills the three ByRef values from C:\license.key. If the file is missing, its first line is
    ''' not the expected header, or no [license] marker is found, the caller's values are left
    ''' unchanged. The file is read twice, first with the last argument False to check the header
    ''' and then with True before searching. The three lines after the marker are taken as ID,
    ''' password and license.
    ''' </summary>
    Private Sub LoadLicense(ByRef ID As String, ByRef IDPassword As String, ByRef license As String)
        Dim LengthCollection As Integer = 0
        Dim User(128) As String
        If Not File.Exists("C:\license.key") Then Return
        Handle_File.LoadDataAllLine(Password, "C:\license.key", User, LengthCollection, False)
        If User(0) = "[TORRERIO LICENSE]" Then
            Handle_File.LoadDataAllLine(Password, "C:\license.key", User, LengthCollection, True)
            For i As Integer = 0 To LengthCollection - 1
                If User(i) = "[license]" Then
                    ID = User(i + 1)
                    IDPassword = User(i + 2)
                    license = User(i + 3)
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when reading M5 succeeds with code 0 and its value is 1. A thrown error or
    ''' a nonzero code gives False. Because Len is used as the upper bound, Flags and FlagText have
    ''' two elements.
    ''' </summary>
    Public Function GetFlg()
        Dim ReturnCode, Position As Integer
        Dim Len As Integer = 1
        Dim Flags(Len) As Short
        Dim FlagText(Len) As String
        Try
            ReturnCode = PLC_B.ReadDeviceRandom2("M5", Len, Flags(0))
        Catch ex As Exception
            Return False
        End Try
        If ReturnCode = 0 Then
            For Position = 0 To Len
                FlagText(Position) = Flags(Position).ToString
            Next
            If FlagText(0) = "1" Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Flags(0) holds the value 1 that is sent to M6. The array has two elements because Len is
    ''' used as its upper bound.
    ''' </summary>
    Public Function SetFlg()
        Dim ReturnCode As Integer
        Dim Len As Integer = 1
        Dim Flags(Len) As Short
        Flags(Len) = 0
        Flags(0) = 1

        Try
            ' This writes 1 to M6. True only means the call did not throw; ReturnCode is not
            ' inspected.
            ReturnCode = PLC_B.WriteDeviceRandom2("M6", Len, Flags(0))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fixes both charts at a maximum of 700 on X and 0.12 on Y. It then draws the limit line,
    ''' which also loads maxTol from NumUD_Torque.
    ''' </summary>
    Public Sub InitChart()
        Chart1.ChartAreas(0).AxisX.Title = "Amount"
        Chart1.ChartAreas(0).AxisY.Title = "Torque"
        Chart1.ChartAreas(0).AxisX.Maximum = 700
        Chart1.ChartAreas(0).AxisY.Maximum = 0.12

        Chart2.ChartAreas(0).AxisX.Title = "Amount"
        Chart2.ChartAreas(0).AxisY.Title = "Torque"
        Chart2.ChartAreas(0).AxisX.Maximum = 700
        Chart2.ChartAreas(0).AxisY.Maximum = 0.12
        addrefline()

    End Sub

    ''' <summary>
    ''' Builds the 201-entry histogram lists: x runs 0.01, 0.02 … 2.01 and every y starts at 0.
    ''' DataHandler increments index 99 of both y lists, so this must run before the first cycle and
    ''' again after the lists are cleared, as Btn_Clear_Click does.
    ''' </summary>
    Public Sub InitData()
        For Index = 0 To 200
            xPointsAll1.Add(0.01 * (Index + 1))
            yPointsAll1.Add(0)

            xPointsAll2.Add(0.01 * (Index + 1))
            yPointsAll2.Add(0)
        Next

    End Sub

    ''' <summary>
    ''' Creates three columns for the two stations' peaks and a time, matching the three strings
    ''' DataHandler places in row. The style is assigned as DefaultCellStyle, so the font applies to
    ''' the grid's cells.
    ''' </summary>
    Public Sub InitGrid()
        DataGridView1.ColumnCount = 3
        DataGridView1.ColumnHeadersHeight = 20
        DataGridView1.ColumnHeadersVisible = True
        Dim headerCellStyle As New DataGridViewCellStyle()
        headerCellStyle.Font = New Font("等线", 12, FontStyle.Regular)
        DataGridView1.DefaultCellStyle = headerCellStyle
        DataGridView1.Columns(0).Name = "工位[1]"
        DataGridView1.Columns(1).Name = "工位[2]"
        DataGridView1.Columns(2).Name = "日期"
    End Sub

    ''' <summary>
    ''' Reloads maxTol from NumUD_Torque and redraws the limit on the Y axis of both charts. The
    ''' strip lines are cleared first so that repeated calls do not stack lines. With no width set,
    ''' the red StripLine shows as a single line at maxTol.
    ''' </summary>
    Public Sub addrefline()
        maxTol = NumUD_Torque.Value
        Chart1.ChartAreas(0).AxisY.StripLines.Clear()
        Chart2.ChartAreas(0).AxisY.StripLines.Clear()
        Dim line1 As New StripLine()
        line1.IntervalOffset = maxTol
        line1.BorderColor = Color.Red
        line1.BorderDashStyle = ChartDashStyle.Solid
        Chart1.ChartAreas(0).AxisY.StripLines.Add(line1)

        Chart2.ChartAreas(0).AxisY.StripLines.Add(line1)

        Dim line2 As New StripLine()
        line2.IntervalOffset = maxTol
        line2.BorderColor = Color.Red
        line2.BorderDashStyle = ChartDashStyle.Solid
        Chart1.ChartAreas(0).AxisX.StripLines.Add(line2)
        Chart1.ChartAreas(0).AxisX.StripLines.Clear()

        Chart2.ChartAreas(0).AxisX.StripLines.Add(line2)
        Chart2.ChartAreas(0).AxisX.StripLines.Clear()
    End Sub

    ''' <summary>
    ''' Returns the peak of the station 1 curve. Max needs at least one point, which GetData
    ''' supplies after a successful read.
    ''' </summary>
    Public Function FindMax1()

        Return (yPoints1.Max)
    End Function

    Public Function FindMax2()
        Return (yPoints2.Max)
    End Function


    ''' <summary>
    ''' Grades the cycle by comparing each station's peak with maxTol. Only a value strictly above
    ''' the limit fails, so a peak equal to it passes. Each station adds one to either ng or good,
    ''' so one cycle adds two to the combined count. For example, with maxTol 0.1 and peaks 0.12 and
    ''' 0.1, station 1 turns red with a thicker line and station 2 passes.
    ''' </summary>
    Public Sub DataHandler()
        ShowTor1 = FindMax1()
        ShowTor2 = FindMax2()
        ' row holds both peaks to five decimals and the time, in the grid's column order.
        row = {(ShowTor1).ToString("#0.00000"), (ShowTor2).ToString("#0.00000"), DateTime.Now.ToString}

        If (ShowTor1 > maxTol) Then
            Btn_Pass1.BackColor = Color.Red
            Btn_Pass1.Text = "FAILED"
            Chart1.Series(0).Color = Color.Red
            Chart1.Series(0).BorderWidth = 2
            ng += 1
            LB_NG.Text = ng.ToString
        Else
            Btn_Pass1.BackColor = Color.LimeGreen
            Btn_Pass1.Text = "PASS"
            Chart1.Series(0).Color = Color.LimeGreen
            Chart1.Series(0).BorderWidth = 1
            good += 1
            LB_Good.Text = good.ToString
        End If
        If (ShowTor2 > maxTol) Then
            Btn_Pass2.BackColor = Color.Red
            Btn_Pass2.Text = "FAILED"
            Chart2.Series(0).Color = Color.Red
            Chart2.Series(0).BorderWidth = 2
            ng += 1
            LB_NG.Text = ng.ToString
        Else
            Btn_Pass2.BackColor = Color.LimeGreen
            Btn_Pass2.Text = "PASS"
            Chart2.Series(0).Color = Color.LimeGreen
            Chart2.Series(0).BorderWidth = 1
            good += 1
            LB_Good.Text = good.ToString
        End If

        ' Increments the entry at index 99 of both histogram lists, an entry InitData creates.
        ' FlgSaveData is then raised.
        Dim xPoint As Integer = 100
        yPointsAll1(xPoint - 1) += 1
        yPointsAll2(xPoint - 1) += 1

        FlgSaveData = True
    End Sub

    ''' <summary>
    ''' DataBindY plots each list by point position, without X values.
    ''' </summary>
    Public Sub SetChartOne()
        Chart1.Series(0).Points.DataBindY(yPoints1)
        Chart2.Series(0).Points.DataBindY(yPoints2)
    End Sub

    ''' <summary>
    ''' Writes the limit to D10 and D11 in raw PLC units, reversing GetData's scaling. For example,
    ''' a limit of 0.1 with offset 100 gives 0.1 × 4000 + 100 = 500. Nothing is written when the PLC
    ''' is not connected, and True is returned in both cases.
    ''' </summary>
    Public Function DataSend()
        If PLC_B_Connected = True Then
            Dim rawLimit1 As Integer = Convert.ToInt32(NumUD_Torque.Value * 4000) + Data_Offset1
            Dim rawLimit2 As Integer = Convert.ToInt32(NumUD_Torque.Value * 4000) + Data_Offset2
            PLC_B.WriteDeviceBlock("D10", 1, rawLimit1)
            PLC_B.WriteDeviceBlock("D11", 1, rawLimit2)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets both stations' status, the counters and the grid, then rebuilds the histogram lists.
    ''' They are cleared before InitData so they return to 201 entries instead of growing.
    ''' </summary>
    Public Sub Btn_Clear_Click(sender As Object, e As EventArgs) Handles Btn_Clear.Click

        Btn_Pass1.Text = "Pass"
        Btn_Pass2.Text = "Pass"
        Btn_Pass1.BackColor = Color.LimeGreen
        Btn_Pass2.BackColor = Color.LimeGreen
        LB_Good.Text = "0"
        LB_NG.Text = "0"
        ng = 0
        good = 0
        DataGridView1.Rows.Clear()
        xPointsAll1.Clear()
        xPointsAll2.Clear()
        yPointsAll1.Clear()
        yPointsAll2.Clear()
        InitData()
        addrefline()

    End Sub

    ''' <summary>
    ''' Applies the current NumUD_Torque value on the form, by redrawing the limit line, and on the
    ''' PLC through DataSend.
    ''' </summary>
    Public Sub Btn_Setting_Click(sender As Object, e As EventArgs) Handles Btn_Setting.Click
        maxTol = NumUD_Torque.Value
        addrefline()
        DataSend()
    End Sub

    ''' <summary>
    ''' The button caption selects the mode. With the login caption, the event is logged, the login
    ''' dialog is shown modally and Timer_Login starts. With any other caption, the timer stops, the
    ''' login caption is restored and the speed, time and part-number fields are locked.
    ''' </summary>
    Private Sub Btn_Login_Click(sender As Object, e As EventArgs) Handles Btn_Login.Click
        Dim LoginForm As New Form_Login
        If Btn_Login.Text = "管理员登录" Then
            SaveData("管理员登录")
            LoginForm.ShowDialog()
            LoginForm.Dispose()
            Timer_Login.Start()
        Else
            Timer_Login.Stop()
            Btn_Login.Text = "管理员登录"
            TB_Speed1.Enabled = False
            TB_Speed2.Enabled = False
            TB_Speed3.Enabled = False
            TB_Speed4.Enabled = False
            TB_Speed5.Enabled = False
            TB_Speed6.Enabled = False
            TB_Speed7.Enabled = False
            TB_Speed8.Enabled = False
            TB_Speed9.Enabled = False
            TB_Speed10.Enabled = False
            TB_Speed11.Enabled = False
            TB_Speed12.Enabled = False
            TB_Time.Enabled = False
            Btn_Speed.Enabled = False
            CB_PartNumber.Enabled = False
        End If
    End Sub

    'Get Data Of Speed
    Private Sub Btn_Refresh_Click(sender As Object, e As EventArgs) Handles Btn_Refresh.Click
        ' The settings sit in every second D register: speeds 1–12 at D20–D42, the time at D44,
        ' the part code at D50 and speeds 13–24 at D60–D82. Btn_Speed_Click writes to the same
        ' addresses.
        Dim speed1 As Integer
        PLC_B.ReadDeviceBlock("D20", 1, speed1)
        TB_Speed1.Text = Convert.ToString(speed1)
        Dim speed2 As Integer
        PLC_B.ReadDeviceBlock("D22", 1, speed2)
        TB_Speed2.Text = Convert.ToString(speed2)
        Dim speed3 As Integer
        PLC_B.ReadDeviceBlock("D24", 1, speed3)
        TB_Speed3.Text = Convert.ToString(speed3)
        Dim speed4 As Integer
        PLC_B.ReadDeviceBlock("D26", 1, speed4)
        TB_Speed4.Text = Convert.ToString(speed4)
        Dim speed5 As Integer
        PLC_B.ReadDeviceBlock("D28", 1, speed5)
        TB_Speed5.Text = Convert.ToString(speed5)
        Dim speed6 As Integer
        PLC_B.ReadDeviceBlock("D30", 1, speed6)
        TB_Speed6.Text = Convert.ToString(speed6)
        Dim speed7 As Integer
        PLC_B.ReadDeviceBlock("D32", 1, speed7)
        TB_Speed7.Text = Convert.ToString(speed7)
        Dim speed8 As Integer
        PLC_B.ReadDeviceBlock("D34", 1, speed8)
        TB_Speed8.Text = Convert.ToString(speed8)
        Dim speed9 As Integer
        PLC_B.ReadDeviceBlock("D36", 1, speed9)
        TB_Speed9.Text = Convert.ToString(speed9)
        Dim speed10 As Integer
        PLC_B.ReadDeviceBlock("D38", 1, speed10)
        TB_Speed10.Text = Convert.ToString(speed10)
        Dim speed11 As Integer
        PLC_B.ReadDeviceBlock("D40", 1, speed11)
        TB_Speed11.Text = Convert.ToString(speed11)
        Dim speed12 As Integer
        PLC_B.ReadDeviceBlock("D42", 1, speed12)
        TB_Speed12.Text = Convert.ToString(speed12)

        Dim time As Integer
        PLC_B.ReadDeviceBlock("D44", 1, time)
        TB_Time.Text = Convert.ToString(time)

        Dim partCode As Integer
        PLC_B.ReadDeviceBlock("D50", 1, partCode)

        Dim speed13 As Integer
        PLC_B.ReadDeviceBlock("D60", 1, speed13)
        TB_Speed13.Text = Convert.ToString(speed13)
        Dim speed14 As Integer
        PLC_B.ReadDeviceBlock("D62", 1, speed14)
        TB_Speed14.Text = Convert.ToString(speed14)
        Dim speed15 As Integer
        PLC_B.ReadDeviceBlock("D64", 1, speed15)
        TB_Speed15.Text = Convert.ToString(speed15)
        Dim speed16 As Integer
        PLC_B.ReadDeviceBlock("D66", 1, speed16)
        TB_Speed16.Text = Convert.ToString(speed16)
        Dim speed17 As Integer
        PLC_B.ReadDeviceBlock("D68", 1, speed17)
        TB_Speed17.Text = Convert.ToString(speed17)
        Dim speed18 As Integer
        PLC_B.ReadDeviceBlock("D70", 1, speed18)
        TB_Speed18.Text = Convert.ToString(speed18)
        Dim speed19 As Integer
        PLC_B.ReadDeviceBlock("D72", 1, speed19)
        TB_Speed19.Text = Convert.ToString(speed19)
        Dim speed20 As Integer
        PLC_B.ReadDeviceBlock("D74", 1, speed20)
        TB_Speed20.Text = Convert.ToString(speed20)
        Dim speed21 As Integer
        PLC_B.ReadDeviceBlock("D76", 1, speed21)
        TB_Speed21.Text = Convert.ToString(speed21)
        Dim speed22 As Integer
        PLC_B.ReadDeviceBlock("D78", 1, speed22)
        TB_Speed22.Text = Convert.ToString(speed22)
        Dim speed23 As Integer
        PLC_B.ReadDeviceBlock("D80", 1, speed23)
        TB_Speed23.Text = Convert.ToString(speed23)
        Dim speed24 As Integer
        PLC_B.ReadDeviceBlock("D82", 1, speed24)
        TB_Speed24.Text = Convert.ToString(speed24)
        ' The PLC holds part codes without the leading 6. Known codes are shown as the full part
        ' number, for example 3042 as 63042, and any other value is shown as read.
        If partCode = 3042 Then
            partCode = 63042
        ElseIf partCode = 3355 Then
            partCode = 63355
        ElseIf partCode = 3356 Then
            partCode = 63356
        ElseIf partCode = 3653 Then
            partCode = 63653
        ElseIf partCode = 3656 Then
            partCode = 63656
        ElseIf partCode = 3833 Then
            partCode = 63833
        ElseIf partCode = 3845 Then
            partCode = 63845
        ElseIf partCode = 3888 Then
            partCode = 63888
        End If
        CB_PartNumber.Text = Convert.ToString(partCode)
    End Sub

    Private Sub Btn_Speed_Click(sender As Object, e As EventArgs) Handles Btn_Speed.Click

        ' Every text box is converted before the first write. Non-numeric text, or a value outside
        ' −32768 to 32767, makes Convert.ToInt16 throw before anything reaches the PLC.
        Dim speed1 As Int16 = Convert.ToInt16(TB_Speed1.Text)
        Dim speed2 As Int16 = Convert.ToInt16(TB_Speed2.Text)
        Dim speed3 As Int16 = Convert.ToInt16(TB_Speed3.Text)
        Dim speed4 As Int16 = Convert.ToInt16(TB_Speed4.Text)
        Dim speed5 As Int16 = Convert.ToInt16(TB_Speed5.Text)
        Dim speed6 As Int16 = Convert.ToInt16(TB_Speed6.Text)
        Dim speed7 As Int16 = Convert.ToInt16(TB_Speed7.Text)
        Dim speed8 As Int16 = Convert.ToInt16(TB_Speed8.Text)
        Dim speed9 As Int16 = Convert.ToInt16(TB_Speed9.Text)
        Dim speed10 As Int16 = Convert.ToInt16(TB_Speed10.Text)
        Dim speed11 As Int16 = Convert.ToInt16(TB_Speed11.Text)
        Dim speed12 As Int16 = Convert.ToInt16(TB_Speed12.Text)
        Dim time As Int16 = Convert.ToInt16(TB_Time.Text)
        ' A part number not in the list leaves partCode at 0, and D50 then keeps the PLC's part code.
        Dim partCode As Int16
        ' Reverses the mapping in Btn_Refresh_Click: 63042 is written as 3042.
        If CB_PartNumber.Text = "63042" Then
            partCode = 3042
        ElseIf CB_PartNumber.Text = "63355" Then
            partCode = 3355
        ElseIf CB_PartNumber.Text = "63356" Then
            partCode = 3356
        ElseIf CB_PartNumber.Text = "63653" Then
            partCode = 3653
        ElseIf CB_PartNumber.Text = "63656" Then
            partCode = 3656
        ElseIf CB_PartNumber.Text = "63833" Then
            partCode = 3833
        ElseIf CB_PartNumber.Text = "63845" Then
            partCode = 3845
        ElseIf CB_PartNumber.Text = "63888" Then
            partCode = 3888
        End If

        Dim speed13 As Int16 = Convert.ToInt16(TB_Speed13.Text)
        Dim speed14 As Int16 = Convert.ToInt16(TB_Speed14.Text)
        Dim speed15 As Int16 = Convert.ToInt16(TB_Speed15.Text)
        Dim speed16 As Int16 = Convert.ToInt16(TB_Speed16.Text)
        Dim speed17 As Int16 = Convert.ToInt16(TB_Speed17.Text)
        Dim speed18 As Int16 = Convert.ToInt16(TB_Speed18.Text)
        Dim speed19 As Int16 = Convert.ToInt16(TB_Speed19.Text)
        Dim speed20 As Int16 = Convert.ToInt16(TB_Speed20.Text)
        Dim speed21 As Int16 = Convert.ToInt16(TB_Speed21.Text)
        Dim speed22 As Int16 = Convert.ToInt16(TB_Speed22.Text)
        Dim speed23 As Int16 = Convert.ToInt16(TB_Speed23.Text)
        Dim speed24 As Int16 = Convert.ToInt16(TB_Speed24.Text)

        ' The addresses match Btn_Refresh_Click, so a refresh after writing reads back the values
        ' just sent.
        PLC_B.WriteDeviceBlock2("D20", 1, speed1)
        PLC_B.WriteDeviceBlock2("D22", 1, speed2)
        PLC_B.WriteDeviceBlock2("D24", 1, speed3)
        PLC_B.WriteDeviceBlock2("D26", 1, speed4)
        PLC_B.WriteDeviceBlock2("D28", 1, speed5)
        PLC_B.WriteDeviceBlock2("D30", 1, speed6)
        PLC_B.WriteDeviceBlock2("D32", 1, speed7)
        PLC_B.WriteDeviceBlock2("D34", 1, speed8)
        PLC_B.WriteDeviceBlock2("D36", 1, speed9)
        PLC_B.WriteDeviceBlock2("D38", 1, speed10)
        PLC_B.WriteDeviceBlock2("D40", 1, speed11)
        PLC_B.WriteDeviceBlock2("D42", 1, speed12)
        PLC_B.WriteDeviceBlock2("D44", 1, time)
        If partCode <> 0 Then PLC_B.WriteDeviceBlock2("D50", 1, partCode)
        PLC_B.WriteDeviceBlock2("D60", 1, speed13)
        PLC_B.WriteDeviceBlock2("D62", 1, speed14)
        PLC_B.WriteDeviceBlock2("D64", 1, speed15)
        PLC_B.WriteDeviceBlock2("D66", 1, speed16)
        PLC_B.WriteDeviceBlock2("D68", 1, speed17)
        PLC_B.WriteDeviceBlock2("D70", 1, speed18)
        PLC_B.WriteDeviceBlock2("D72", 1, speed19)
        PLC_B.WriteDeviceBlock2("D74", 1, speed20)
        PLC_B.WriteDeviceBlock2("D76", 1, speed21)
        PLC_B.WriteDeviceBlock2("D78", 1, speed22)
        PLC_B.WriteDeviceBlock2("D80", 1, speed23)
        PLC_B.WriteDeviceBlock2("D82", 1, speed24)
        ' The change is logged only after every write call has returned.
        SaveData("修改组装参数")
    End Sub

    ''' <summary>
    ''' Starts UPDATE.exe and then UPLOAD.exe from the application's own folder.
    ''' </summary>
    Private Sub Btn_UPDATE_Click(sender As Object, e As EventArgs) Handles Btn_UPDATE.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\UPDATE.exe")
            ' This waits one second on the UI thread between the two launches. If UPDATE.exe fails
            ' to start, UPLOAD.exe is not started either, and the error is shown.
            Thread.Sleep(1000)
            System.Diagnostics.Process.Start(Application.StartupPath & "\UPLOAD.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "系统提示")
        End Try
    End Sub

End Class
