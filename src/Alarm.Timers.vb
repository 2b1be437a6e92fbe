' Timer and combo-box handlers of the Alarm form that tie a PLC connection to the on-screen speed
' settings and an alarm log grid. GetData_Timer reads the part code from the PLC while no
' administrator session is open and writes it into CB_PartNumber, whose TextChanged handler then
' loads a fixed table of 24 speed values for that part. Btn_Login's caption doubles as the session
' state: Timer_Login restores the login caption and locks the editing controls, and GetData_Timer
' only polls while that caption is shown. Alarm_Timer refreshes the daily password and appends a
' grid row whenever GetFlg returns True, and Timer_UPDATE launches two helper programs.
Imports System.Windows.Forms
Imports System.Threading
Imports System.Threading.Thread
Partial Public Class Alarm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills TB_Speed1 through TB_Speed24 with a fixed table for each of the eight part numbers,
    ''' matched as exact strings. Text that matches none of them, including an empty box or one with
    ''' extra spaces, leaves every speed box as it was. Several parts share identical tables: 63355
    ''' and 63356, and also 63653, 63833, 63845 and 63888.
    ''' </summary>
    Private Sub CB_PartNumber_TextChanged(sender As Object, e As EventArgs) Handles CB_PartNumber.TextChanged
        If CB_PartNumber.Text = "63042" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "8000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "10000"
            TB_Speed9.Text = "6800"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "4000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "8000"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "10000"
            TB_Speed21.Text = "6500"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "1500"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63355" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "7000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8000"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "7000"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "7500"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "1000"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63356" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "7000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8000"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "7000"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "7500"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "1000"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63653" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "6000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8500"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "5500"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "8000"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "2000"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63656" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "6000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "1500"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8400"
            TB_Speed9.Text = "8300"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "1500"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "5500"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7500"
            TB_Speed21.Text = "8000"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "1500"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63833" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "6000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8500"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "5500"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "8000"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "2000"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63845" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "6000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8500"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "5500"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "8000"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "2000"
            TB_Speed24.Text = "10000"

        ElseIf CB_PartNumber.Text = "63888" Then
            TB_Speed1.Text = "2000"
            TB_Speed2.Text = "4000"
            TB_Speed3.Text = "6000"
            TB_Speed4.Text = "10000"
            TB_Speed5.Text = "2000"
            TB_Speed6.Text = "1000"
            TB_Speed7.Text = "30000"
            TB_Speed8.Text = "8500"
            TB_Speed9.Text = "8500"
            TB_Speed10.Text = "5000"
            TB_Speed11.Text = "2000"
            TB_Speed12.Text = "10000"
            TB_Speed13.Text = "2000"
            TB_Speed14.Text = "4000"
            TB_Speed15.Text = "5500"
            TB_Speed16.Text = "10000"
            TB_Speed17.Text = "1500"
            TB_Speed18.Text = "1000"
            TB_Speed19.Text = "30000"
            TB_Speed20.Text = "7800"
            TB_Speed21.Text = "8000"
            TB_Speed22.Text = "5000"
            TB_Speed23.Text = "2000"
            TB_Speed24.Text = "10000"

        End If
    End Sub
    ''' <summary>
    ''' Stopping the timer first makes each session a one-shot that lasts a single Interval from
    ''' when the timer was started. The restored caption is exactly what GetData_Timer_Tick tests,
    ''' so part-code polling resumes on its next tick.
    ''' </summary>
    Private Sub Timer_Login_Tick(sender As Object, e As EventArgs) Handles Timer_Login.Tick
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

    End Sub

    ''' <summary>
    ''' Runs only while Btn_Login shows the login caption, so the PLC value does not overwrite
    ''' CB_PartNumber during an administrator session.
    ''' </summary>
    Public Sub GetData_Timer_Tick(sender As Object, e As EventArgs) Handles GetData_Timer.Tick
        If Btn_Login.Text = "管理员登录" Then
            Dim partCode As Integer
            PLC_B.ReadDeviceBlock("D50", 1, partCode)
            ' The PLC value is the part number without its leading 6, so each known code is mapped
            ' by matching, e.g. 3042 becomes 63042. Any other value is kept as read, so
            ' CB_PartNumber gets that number and the speed boxes keep their previous values.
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
            ' Clicks Btn_Refresh before the new part number is written, so its handler still sees
            ' the previous part number in the box.
            Btn_Refresh.PerformClick()
            ' Setting the text raises CB_PartNumber_TextChanged, which loads the part's speed
            ' table; if the text is unchanged, TextChanged is not raised.
            CB_PartNumber.Text = Convert.ToString(partCode)
            ' From the first polling tick on, the timer fires every 60,000 ms, whatever interval
            ' it started with.
            GetData_Timer.Interval = 60000
        End If
    End Sub

    Private Sub Alarm_Timer_Tick(sender As Object, e As EventArgs) Handles Alarm_Timer.Tick
        ' Recomputed on every tick as 913 × (Year + Month × Day) of the local date, so the value
        ' changes at midnight; the largest possible term, 913 × (9999 + 12 × 31), fits easily in
        ' an Integer.
        Password = CStr((DateTime.Now.Year) * 913 + DateTime.Now.Month * DateTime.Now.Day * 913)

        If PLC_B_Connected = True Then
            ' GetData runs before SetFlg, and the row is added only after both, so the grid gains
            ' at most one row per tick.
            If GetFlg() Then
                Call GetData()
                Call SetFlg()
                ' Sleep is Thread.Sleep through the Imports, so the UI thread is blocked for 100
                ' ms on every tick that adds a row.
                Sleep(100)
                DataGridView1.Rows.Add(row)
                ' Makes the newest row, at index Rows.Count - 1, the first visible one so the
                ' latest entry stays in view.
                DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            End If
        End If


    End Sub

    Private Sub Timer_UPDATE_Tick(sender As Object, e As EventArgs) Handles Timer_UPDATE.Tick
        Try
            ' If UPDATE.exe fails to start, the exception skips the UPLOAD.exe start on this tick
            ' too, and the error is shown.
            System.Diagnostics.Process.Start(Application.StartupPath & "\UPDATE.exe")
            ' Holds the UI thread for one second between the two starts; every tick starts new
            ' instances of both programs.
            Sleep(1000)
            System.Diagnostics.Process.Start(Application.StartupPath & "\UPLOAD.exe")

        Catch ex As Exception
            ' Reports the failure in a critical message box; the next tick tries both starts
            ' again.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "系统提示")
        End Try
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from a finalizer, and only
            ' if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
