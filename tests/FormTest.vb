<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in its own working directory, where the C:\... files and the PLC stand-in's
''' memory file plc0.txt land, with the main form made as the program makes it (My.Forms.Alarm)
''' and shown.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly home As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Form As Global.Alarm.Alarm

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Form = Global.Alarm.My.MyProject.Forms.Alarm
        Form.Show()
    End Sub

    ''' <summary>Sets the PLC's memory, one "DEVICE VALUE" per line.</summary>
    Protected Shared Sub Plc(ParamArray lines() As String)
        File.WriteAllLines("plc0.txt", lines)
    End Sub

    ''' <summary>A device's value in the PLC's memory file, or Nothing when it is not there.</summary>
    Protected Shared Function Device(name As String) As String
        Return File.ReadAllLines("plc0.txt").Where(Function(line) line.StartsWith(name & " ")).Select(Function(line) line.Substring(name.Length + 1)).FirstOrDefault()
    End Function

    ''' <summary>The lines of a file that the program writes, none while it does not exist.</summary>
    Protected Shared Function Lines(path As String) As String()
        Return If(File.Exists(path), File.ReadAllLines(path), New String() {})
    End Function

    ''' <summary>Lets the form's timers and events run until done is true, at most for the given time.</summary>
    Protected Shared Function Pump(done As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until done() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub
End Class
