''' <summary>
''' Started as a program (Alarm.Tests.exe), this shows the main form and clicks 检查软件新版本. The
''' form's Application.StartupPath is then this folder, where the build puts UPDATE.exe and
''' UPLOAD.exe; under the test host it would be the host's own folder.
''' </summary>
Module Program
    Sub Main()
        Dim form = Global.Alarm.My.MyProject.Forms.Alarm
        form.Show()
        form.Tab_Control.SelectedTab = form.Tab_Alarm
        form.Btn_UPDATE.PerformClick()
    End Sub
End Module
