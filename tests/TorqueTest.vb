''' <summary>
''' Plays torque cycles through the PLC's memory file and checks how the form charts, judges,
''' counts, lists, saves and answers each one. Cycle raises M5 with one peak per station at D1500
''' and D4500, waits for a new grid row, then lowers M5.
''' </summary>
Public Class TorqueTest
    Inherits FormTest

    ''' <summary>
    ''' Asks the PLC for a cycle with one peak per curve, in raw counts (4000 = 1 N·M), lets the form
    ''' run it, then takes the request back and leaves the rest of the PLC's memory as it is.
    ''' </summary>
    Private Sub Cycle(peak1 As Integer, peak2 As Integer)
        Dim rows = Form.DataGridView1.Rows.Count
        ' Plc rewrites the whole file, so devices set earlier, such as D10, are gone.
        Plc("M5 1", "D1500 " & peak1, "D4500 " & peak2)
        Assert.True(Pump(Function() Form.DataGridView1.Rows.Count > rows))
        ' Only M5 changes; M6 and any other value the form wrote stay.
        Plc(File.ReadAllLines("plc0.txt").Select(Function(line) If(line = "M5 1", "M5 0", line)).ToArray())
    End Sub

    <Fact>
    Public Sub ACycleIsChartedJudgedCountedListedSavedAndAnswered()
        Plc("M5 0", "D1500 400", "D4500 520")
        ' With M5 at 0, no row appears within 1.5 s.
        Assert.False(Pump(Function() Form.DataGridView1.Rows.Count > 0, 1.5))

        ' 400 counts are 0.1 N·M, within the 0.12 tolerance, so station 1 passes; 520 counts are
        ' 0.13 N·M, above it, so station 2 fails; M6 is set to 1.
        Cycle(400, 520)
        Assert.Equal("1", Device("M6"))
        Assert.Equal("PASS", Form.Btn_Pass1.Text)
        Assert.Equal(Color.LimeGreen, Form.Chart1.Series(0).Color)
        Assert.Equal("FAILED", Form.Btn_Pass2.Text)
        Assert.Equal(Color.Red, Form.Btn_Pass2.BackColor)
        Assert.Equal(Color.Red, Form.Chart2.Series(0).Color)
        Assert.Equal("1", Form.LB_Good.Text)
        Assert.Equal("1", Form.LB_NG.Text)
        Dim row = Form.DataGridView1.Rows(0)
        Assert.Equal("0.10000", row.Cells(0).Value)
        Assert.Equal("0.13000", row.Cells(1).Value)
        Assert.True(DateTime.Parse(CStr(row.Cells(2).Value)) > DateTime.Now.AddMinutes(-1))
        ' Under Mono each C:\... path is one file name in the working directory.
        Dim day = DateTime.Now.ToString("yyyyMMdd")
        For Each station In {"1", "2"}
            ' Each station's PNG lands under its Image folder, part 63042 and the day, at Chart1's
            ' size.
            Dim image = Directory.GetFiles(".").Select(Function(file) Path.GetFileName(file)).Single(Function(file) file.StartsWith("C:\Image" & station & "\63042\" & day & "\"))
            Assert.EndsWith(".PNG", image)
            Using picture As New Bitmap(image)
                Assert.Equal(Form.Chart1.Size, picture.Size)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub TheToleranceGoesToThePlcAndJudgesAnEqualPeakPassAndAHigherOneFailed()
        Form.NumUD_Torque.Value = 0.05D
        Form.Btn_Setting.PerformClick()
        ' 0.05 N·M × 4000 = 200 counts, for both stations.
        Assert.Equal("200", Device("D10"))
        Assert.Equal("200", Device("D11"))

        ' 200 counts equal the tolerance and pass; 204 counts (0.051 N·M) fail.
        Cycle(200, 204)
        Assert.Equal("PASS", Form.Btn_Pass1.Text)
        Assert.Equal("FAILED", Form.Btn_Pass2.Text)
    End Sub

    <Fact>
    Public Sub TheStationOffsetIsTakenOffAndAReadingAtItCountsAsZero()
        For Each offset In {"Data_Offset1", "Data_Offset2"}
            GetType(Global.Alarm.Alarm).GetField(offset, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Form, 80)
        Next
        ' With offset 80, a reading of 80 gives 0 counts and 120 gives 40 counts, which is 0.01
        ' N·M.
        Cycle(80, 120)
        Dim row = Form.DataGridView1.Rows(0)
        Assert.Equal("0.00000", row.Cells(0).Value)
        Assert.Equal("0.01000", row.Cells(1).Value)
    End Sub

    <Fact>
    Public Sub ResetStartsOverAndTheNextCycleWorks()
        Cycle(520, 520)
        Assert.Equal("2", Form.LB_NG.Text)

        Form.Btn_Clear.PerformClick()
        ' Reset shows "Pass", not "PASS", and zeroes both counters and the grid.
        Assert.Equal("Pass", Form.Btn_Pass1.Text)
        Assert.Equal(Color.LimeGreen, Form.Btn_Pass2.BackColor)
        Assert.Equal("0", Form.LB_NG.Text)
        Assert.Equal("0", Form.LB_Good.Text)
        Assert.Equal(0, Form.DataGridView1.Rows.Count)

        ' Cycle's row wait still works because it counts from the emptied grid.
        Cycle(400, 400)
        Assert.Equal("2", Form.LB_Good.Text)
        Assert.Equal("0", Form.LB_NG.Text)
    End Sub
End Class
