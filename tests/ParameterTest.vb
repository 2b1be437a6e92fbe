''' <summary>
''' Drives the settings tab through the PLC's memory file and C:\MINEZA.log: administrator login,
''' logout and the automatic logout by Timer_Login, the LoginPassword setting, part-number presets,
''' Btn_Refresh reading the parameters and part code, Btn_Speed writing them, and the polling timer.
''' Login is the shared helper for every test that needs the modal login dialog.
''' </summary>
Public Class ParameterTest
    Inherits FormTest

    ''' <summary>
    ''' Clicks 管理员登录 and, inside the modal login dialog, clicks the given button after typing the
    ''' password; when that leaves a message box or the dialog open, closes them; returns the dialog.
    ''' </summary>
    Private Function Login(password As String, answer As Func(Of Global.Alarm.Form_Login, Button)) As Global.Alarm.Form_Login
        ' Btn_Login.PerformClick blocks in the dialog's modal loop, so the dialog is answered from
        ' a timer whose ticks still run inside that loop.
        Dim driver As New Timer With {.Interval = 100}
        Dim dialog As Global.Alarm.Form_Login = Nothing
        AddHandler driver.Tick,
            Sub()
                ' After the answer, each tick closes the last open form, one per tick, until the
                ' modal call returns.
                If dialog IsNot Nothing Then
                    Application.OpenForms.Cast(Of Form).Last().Close()
                    Return
                End If
                dialog = Application.OpenForms.OfType(Of Global.Alarm.Form_Login).FirstOrDefault()
                If dialog Is Nothing Then Return
                dialog.TB_Password.Text = password
                ' BeginInvoke queues the click so that it runs after this tick returns; a message
                ' box it opens is then closed by later ticks.
                dialog.BeginInvoke(Sub() answer(dialog).PerformClick())
            End Sub
        driver.Start()
        Form.Tab_Control.SelectedTab = Form.Tab_SET
        Form.Btn_Login.PerformClick()
        driver.Dispose()
        Return dialog
    End Function

    <Fact>
    Public Sub TheAdministratorLogsInAndIsLockedOutByLogoutOrTimer()
        Assert.True(Login("CA04", Function(dialog) dialog.Btn_Accept).IsDisposed)
        Assert.Matches("^管理员登录  \S", Lines("C:\MINEZA.log").Single())
        Assert.Equal("登出", Form.Btn_Login.Text)
        Assert.True(Form.TB_Speed1.Enabled And Form.TB_Time.Enabled And Form.Btn_Speed.Enabled And Form.CB_PartNumber.Enabled)

        Form.Btn_Login.PerformClick()
        Assert.Equal("管理员登录", Form.Btn_Login.Text)
        Assert.False(Form.TB_Speed1.Enabled Or Form.TB_Time.Enabled Or Form.Btn_Speed.Enabled Or Form.CB_PartNumber.Enabled)

        ' The password is also accepted in lower case.
        Login("ca04", Function(dialog) dialog.Btn_Accept)
        Assert.True(Form.Btn_Speed.Enabled)
        ' A 100 ms Timer_Login makes the automatic logout fall within the 2-second wait.
        Form.Timer_Login.Interval = 100
        Assert.True(Pump(Function() Form.Btn_Login.Text = "管理员登录", 2))
        Assert.False(Form.Btn_Speed.Enabled Or Form.TB_Speed12.Enabled)
    End Sub

    <Fact>
    Public Sub TheLoginPasswordIsTheSettingAndAnyOtherIsRefused()
        Global.Alarm.My.MySettings.Default("LoginPassword") = "B7"
        Try
            Login("CA04", Function(dialog) dialog.Btn_Accept)
            Assert.Equal("管理员登录", Form.Btn_Login.Text)
            Login("b7", Function(dialog) dialog.Btn_Accept)
            Assert.Equal("登出", Form.Btn_Login.Text)
        Finally
            ' Reload restores the stored settings so that the changed password does not reach
            ' later tests.
            Global.Alarm.My.MySettings.Default.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub CancelClosesTheLoginWithoutUnlocking()
        Login("CA04", Function(dialog) dialog.Btn_Cancel)
        Assert.Empty(Application.OpenForms.OfType(Of Global.Alarm.Form_Login))
        Assert.Equal("管理员登录", Form.Btn_Login.Text)
        ' One line is logged even though the login was cancelled.
        Assert.Single(Lines("C:\MINEZA.log"))
    End Sub

    <Fact>
    Public Sub AKnownPartNumberFillsThePresets()
        Form.CB_PartNumber.Text = "63355"
        Assert.Equal("7000", Form.TB_Speed3.Text)
        Assert.Equal("8500", Form.TB_Speed8.Text)
        Assert.Equal("7800", Form.TB_Speed20.Text)
        Assert.Equal("1000", Form.TB_Speed23.Text)
    End Sub

    <Fact>
    Public Sub RefreshReadsTheParametersAndThePartCode()
        ' As the assertions pair them, box TB_Speed n reads D(18+2n) for n up to 12 and D(34+2n)
        ' from 13 on: TB_Speed12 is D42 and TB_Speed24 is D82. D44 is TB_Time, D50 is the part
        ' code, and an unset D22 shows 0.
        Plc("D20 2100", "D42 9100", "D44 15", "D50 3042", "D60 2200", "D82 9000")
        Form.Tab_Control.SelectedTab = Form.Tab_SET
        Form.Btn_Refresh.PerformClick()
        Assert.Equal("2100", Form.TB_Speed1.Text)
        Assert.Equal("9100", Form.TB_Speed12.Text)
        Assert.Equal("15", Form.TB_Time.Text)
        Assert.Equal("2200", Form.TB_Speed13.Text)
        Assert.Equal("9000", Form.TB_Speed24.Text)
        Assert.Equal("0", Form.TB_Speed2.Text)
        ' D50 3042 is shown as 63042, while 1234 below comes back unchanged.
        Assert.Equal("63042", Form.CB_PartNumber.Text)

        Plc("D50 1234")
        Form.Btn_Refresh.PerformClick()
        Assert.Equal("1234", Form.CB_PartNumber.Text)
    End Sub

    <Fact>
    Public Sub WriteSendsTheParametersAndThePartCodeThenLogs()
        Form.Tab_Control.SelectedTab = Form.Tab_SET
        Form.CB_PartNumber.Text = "63355"
        Form.TB_Speed1.Text = "2100"
        Form.TB_Time.Text = "15"
        Form.Btn_Speed.PerformClick()
        Assert.Equal("2100", Device("D20"))
        Assert.Equal("7000", Device("D24"))
        Assert.Equal("15", Device("D44"))
        ' The part number 63355 goes to D50 as 3355; D24, D60 and D82 carry the presets for
        ' TB_Speed3, TB_Speed13 and TB_Speed24.
        Assert.Equal("3355", Device("D50"))
        Assert.Equal("2000", Device("D60"))
        Assert.Equal("10000", Device("D82"))
        Assert.Matches("^修改组装参数  \S", Lines("C:\MINEZA.log").Single())
    End Sub

    <Fact>
    Public Sub APartCodeNotInTheListIsKeptOnThePlcWhenThePresetsAreWritten()
        Plc("D50 3999")
        Form.Tab_Control.SelectedTab = Form.Tab_SET
        Form.Btn_Refresh.PerformClick()
        ' Refresh set every box from the PLC, so D20 goes back as 0, while D50 keeps 3999.
        Form.Btn_Speed.PerformClick()
        Assert.Equal("3999", Device("D50"))
        Assert.Equal("0", Device("D20"))
    End Sub

    <Fact>
    Public Sub ABoxThatIsNotANumberStopsTheWriteBeforeThePlc()
        Plc("D20 1")
        Form.Tab_Control.SelectedTab = Form.Tab_SET
        Form.TB_Speed24.Text = "1O0"
        ' The letter O makes the conversion throw before any device is written, so the file and
        ' the log stay unchanged.
        Assert.Throws(Of FormatException)(Sub() Form.Btn_Speed.PerformClick())
        Assert.Equal({"D20 1"}, File.ReadAllLines("plc0.txt"))
        Assert.Empty(Lines("C:\MINEZA.log"))
    End Sub

    <Fact>
    Public Sub PollingShowsThePartNumberThenWaitsAMinute()
        Plc("D50 3355")
        ' A 100 ms interval makes the first poll quick; after it, the form sets the interval to
        ' 60000 ms.
        Form.GetData_Timer.Interval = 100
        Assert.True(Pump(Function() Form.CB_PartNumber.Text = "63355"))
        Assert.Equal("7000", Form.TB_Speed3.Text)
        Assert.Equal(60000, Form.GetData_Timer.Interval)
    End Sub
End Class
