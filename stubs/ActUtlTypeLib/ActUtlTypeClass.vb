' STAND-IN for ActUtlTypeLib, the PLC maker's communication library (a Windows COM library with a
' Mitsubishi PLC behind it), which cannot be had here. It holds only the members that the Alarm form
' calls. The PLC's device memory is the text file plc<logical station number>.txt in the working
' directory, one "DEVICE VALUE" per line (M5 1, D1002 480); a device not in it reads 0. Every call
' reads the file afresh and every write saves it, so a person or a test plays the PLC by editing the
' file. Open always connects, and every call returns 0 (success).
Imports System.IO
Imports System.Runtime.CompilerServices

Public Class ActUtlTypeClass

    Public Property ActLogicalStationNumber As Integer

    Public Function Open() As Integer
        Return 0
    End Function

    ' The block calls move size consecutive devices from device (D1002, D1003, ...), the random calls
    ' the devices named in the list, one per line. data is the first element of the caller's array;
    ' the elements after it are read or filled in place.
    Public Function ReadDeviceBlock(device As String, size As Integer, ByRef data As Integer) As Integer
        Return Transfer(Block(device, size), data, False)
    End Function

    Public Function ReadDeviceBlock2(device As String, size As Integer, ByRef data As Short) As Integer
        Return Transfer(Block(device, size), data, False)
    End Function

    Public Function WriteDeviceBlock(device As String, size As Integer, ByRef data As Integer) As Integer
        Return Transfer(Block(device, size), data, True)
    End Function

    Public Function WriteDeviceBlock2(device As String, size As Integer, ByRef data As Short) As Integer
        Return Transfer(Block(device, size), data, True)
    End Function

    Public Function ReadDeviceRandom2(devices As String, size As Integer, ByRef data As Short) As Integer
        Return Transfer(devices.Split(ControlChars.Lf).Take(size), data, False)
    End Function

    Public Function WriteDeviceRandom2(devices As String, size As Integer, ByRef data As Short) As Integer
        Return Transfer(devices.Split(ControlChars.Lf).Take(size), data, True)
    End Function

    Private Function Transfer(Of T)(devices As IEnumerable(Of String), ByRef data As T, write As Boolean) As Integer
        Dim memory = Load()
        Dim i = 0
        For Each device In devices.Select(Function(name) name.Trim())
            If write Then
                memory(device) = Convert.ToInt32(Unsafe.Add(data, i))
            Else
                Dim value As Integer
                memory.TryGetValue(device, value)
                Unsafe.Add(data, i) = CType(Convert.ChangeType(value, GetType(T)), T)
            End If
            i += 1
        Next
        If write Then Save(memory)
        Return 0
    End Function

    ' size devices from device on: D1002 and 3 give D1002, D1003 and D1004.
    Private Shared Function Block(device As String, size As Integer) As IEnumerable(Of String)
        Dim digits = device.IndexOfAny("0123456789".ToCharArray())
        Dim first = CInt(device.Substring(digits))
        Return Enumerable.Range(first, size).Select(Function(number) device.Substring(0, digits) & number)
    End Function

    Private ReadOnly Property MemoryFile As String
        Get
            Return "plc" & ActLogicalStationNumber & ".txt"
        End Get
    End Property

    Private Function Load() As Dictionary(Of String, Integer)
        Dim memory As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        If File.Exists(MemoryFile) Then
            For Each line In File.ReadAllLines(MemoryFile)
                Dim parts = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If parts.Length = 2 Then memory(parts(0)) = CInt(parts(1))
            Next
        End If
        Return memory
    End Function

    Private Sub Save(memory As Dictionary(Of String, Integer))
        File.WriteAllLines(MemoryFile, memory.Select(Function(entry) entry.Key & " " & entry.Value))
    End Sub

End Class
