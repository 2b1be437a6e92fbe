''' <summary>
''' Checks two things the main form leaves in files: the update button starting UPDATE and then
''' UPLOAD, and SaveTore appending one formatted line per call to the day's torque file.
''' </summary>
Public Class FileTest
    Inherits FormTest

    <Fact>
    Public Sub UpdateStartsUpdateThenUpload()
        Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Alarm.Tests.exe")).WaitForExit(30000)
        Assert.True(Pump(Function() Lines("update.log").Length = 2))
        Dim started = Lines("update.log")
        Assert.StartsWith("UPDATE  ", started(0))
        Assert.StartsWith("UPLOAD  ", started(1))
    End Sub

    <Fact>
    Public Sub SaveToreAppendsTheTorquesAndGapsToTheDaysFile()
        Form.SaveTore(0.1, 0.2, "1.5", "1.6")
        Form.SaveTore(0.3, 0.4, "1.7", "1.8")
        Dim saved = Lines("C:\SaveData\" & DateTime.Now.ToString("yyyy-MM-dd") & ".txt")
        Assert.Equal(2, saved.Length)
        ' Torques get five decimals and the gaps stay as given, with two spaces and a non-space
        ' after them.
        Assert.Matches("^扭矩1:（0\.10000 N·M）,扭矩2:（0\.20000 N·M）咬合量1:（1\.5 MM）,咬合量2:（1\.6 MM）  \S", saved(0))
        Assert.StartsWith("扭矩1:（0.30000 N·M）", saved(1))
    End Sub
End Class
