''' <summary>
''' Checks the typed password against the stored login setting; on a match it unlocks the Alarm
''' form's speed, time and part-number controls, relabels its login button and closes, otherwise it
''' shows an error box.
''' </summary>
Public Class Form_Login

    Private Sub Btn_Accept_Click(sender As Object, e As EventArgs) Handles Btn_Accept.Click
        ' And binds tighter than Or, so an exact match passes alone, while the lower-cased match
        ' also needs non-empty text.
        If TB_Password.Text = My.Settings.LoginPassword Or TB_Password.Text = LCase(My.Settings.LoginPassword) And TB_Password.Text <> Nothing And TB_Password.Text <> "" Then
            My.Forms.Alarm.Btn_Login.Text = "登出"
            My.Forms.Alarm.TB_Speed1.Enabled = True
            My.Forms.Alarm.TB_Speed2.Enabled = True
            My.Forms.Alarm.TB_Speed3.Enabled = True
            My.Forms.Alarm.TB_Speed4.Enabled = True
            My.Forms.Alarm.TB_Speed5.Enabled = True
            My.Forms.Alarm.TB_Speed6.Enabled = True
            My.Forms.Alarm.TB_Speed7.Enabled = True
            My.Forms.Alarm.TB_Speed8.Enabled = True
            My.Forms.Alarm.TB_Speed9.Enabled = True
            My.Forms.Alarm.TB_Speed10.Enabled = True
            My.Forms.Alarm.TB_Speed11.Enabled = True
            My.Forms.Alarm.TB_Speed12.Enabled = True
            My.Forms.Alarm.TB_Time.Enabled = True
            My.Forms.Alarm.Btn_Speed.Enabled = True
            My.Forms.Alarm.CB_PartNumber.Enabled = True
            Me.Close()
        Else
            MsgBox("密码错误", MsgBoxStyle.Critical, "系统提示")
        End If
        ' Runs on both paths, so a failed attempt leaves the box empty for retry.
        TB_Password.Text = ""
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub
End Class
