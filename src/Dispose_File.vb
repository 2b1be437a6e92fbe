Imports System.IO
Imports System.Text

Namespace Global.Dispose_File

    ''' <summary>
    ''' Reads and writes the program's line files (logs, the day's torque file, the licence file).
    ''' With flag True a line is stored encrypted with the password (its bytes XOR the password's,
    ''' in Base64); with flag False it is plain text.
    ''' </summary>
    Public Class Handle_File

        ''' <summary>Appends one line to the file, creating the file if needed.</summary>
        Public Sub SaveDataLine(ByVal password As String, ByVal path As String, ByVal line As String, ByVal flag As Boolean)
            If flag Then line = Convert.ToBase64String(Crypt(password, Encoding.UTF8.GetBytes(line)))
            File.AppendAllText(path, line & Environment.NewLine)
        End Sub

        ''' <summary>
        ''' Reads the file's lines into lines() from index 0, no more than lines() holds, and sets
        ''' count to how many it read. With flag True a line that is not in the encrypted form comes
        ''' back as it is.
        ''' </summary>
        Public Sub LoadDataAllLine(ByVal password As String, ByVal path As String, ByVal lines() As String, ByRef count As Integer, ByVal flag As Boolean)
            count = 0
            For Each line As String In File.ReadLines(path)
                If count = lines.Length Then Exit For
                If flag Then
                    Try
                        line = Encoding.UTF8.GetString(Crypt(password, Convert.FromBase64String(line)))
                    Catch ex As FormatException
                    End Try
                End If
                lines(count) = line
                count += 1
            Next
        End Sub

        ' XOR with the password's bytes is its own inverse, so one routine encrypts and decrypts.
        Private Shared Function Crypt(ByVal password As String, ByVal data() As Byte) As Byte()
            Dim key() As Byte = Encoding.UTF8.GetBytes(If(password, ""))
            If key.Length > 0 Then
                For i As Integer = 0 To data.Length - 1
                    data(i) = data(i) Xor key(i Mod key.Length)
                Next
            End If
            Return data
        End Function
    End Class

End Namespace
