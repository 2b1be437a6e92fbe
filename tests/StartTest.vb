''' <summary>
''' Checks the main window just after it is shown: its title, both charts' axis maxima and titles,
''' the grid's three columns, the private tolerance maxTol, and both timers running.
''' </summary>
Public Class StartTest
    Inherits FormTest

    <Fact>
    Public Sub TheMainWindowOpensWithChartsGridToleranceAndTimers()
        Assert.Equal("设备控制中心", Form.Text)
        Assert.True(Form.Visible)
        For Each chart In {Form.Chart1, Form.Chart2}
            Assert.Equal(700.0, chart.ChartAreas(0).AxisX.Maximum)
            Assert.Equal(0.12, chart.ChartAreas(0).AxisY.Maximum)
            Assert.Equal("Amount", chart.ChartAreas(0).AxisX.Title)
            Assert.Equal("Torque", chart.ChartAreas(0).AxisY.Title)
        Next
        Assert.Equal({"工位[1]", "工位[2]", "日期"}, Form.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(column) column.Name))
        ' maxTol is private, so reflection reads it; it matches the charts' 0.12 Y maximum.
        Dim maxTol = GetType(Global.Alarm.Alarm).GetField("maxTol", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Equal(0.12, CDbl(maxTol.GetValue(Form)))
        Assert.True(Form.Alarm_Timer.Enabled)
        Assert.True(Form.GetData_Timer.Enabled)
    End Sub
End Class
