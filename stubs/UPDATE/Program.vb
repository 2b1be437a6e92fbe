' STAND-IN for UPDATE.exe and UPLOAD.exe, two other programs of the machine's software that the Alarm
' program starts from its own folder (检查软件新版本, and every 6 hours); they cannot be had here. Both
' are built from this file. Each only records that it was started: one line with its name and the
' time, appended to update.log in the working directory.
Module Program

    Sub Main()
        Dim name = Reflection.Assembly.GetEntryAssembly().GetName().Name
        IO.File.AppendAllText("update.log", name & "  " & DateTime.Now.ToString() & Environment.NewLine)
    End Sub

End Module
