' Form constructor creates empty point lists for two chart series and loads license values. It
' then opens two PLC connections through ActUtlType and records whether each one opened. Chart,
' data and grid are set up last, and only then do the alarm and data timers start.
Imports Dispose_Data
Imports Dispose_File
Imports Dispose_TCP

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Alarm
    Inherits System.Windows.Forms.Form

    Dim GetAlarm As Threading.Thread
    Dim GetData_Thread As Threading.Thread
    Dim Create_Thread As Threading.Thread
    Dim Listen_Thread As Threading.Thread
    Dim Inspection1_Thread As Threading.Thread
    Dim Inspection2_Thread As Threading.Thread
    Dim FlgShow1 As Boolean

    Dim FlgShow2 As Boolean


    Dim PLC_A_Connected, PLC_B_Connected As Boolean
    Dim iReturnCode As Integer
    Private ReadOnly iLogicalStationNumber_A As Integer
    Private ReadOnly iLogicalStationNumber_B As Integer
    Dim PLC_A As ActUtlTypeLib.ActUtlTypeClass
    Dim PLC_B As ActUtlTypeLib.ActUtlTypeClass
    Dim TCP1_Server As TCP_Server
    Dim TCP2_Server As TCP_Server
    Dim TCP3_Server As TCP_Server
    Dim Handle_File As Handle_File
    Dim Handle_Data As Handle_Data
    Dim xPoints1, xPoints2, yPoints1, yPoints2, xPointsAll1, xPointsAll2 As List(Of Double)
    Dim yPointsAll1, yPointsAll2 As List(Of Integer)
    Dim Password As String
    Dim row() As String
    Dim FlgSaveData As Boolean
    Dim FlgGap1, FlgGap2 As Boolean
    Dim ng, good As Integer
    Dim ShowTor1, ShowTor2, maxTol As Double
    Dim Data_Offset1, Data_Offset2 As Integer
    Private ReadOnly ID As String
    Private ReadOnly IDPassword As String
    Private ReadOnly license As String

    Public Sub New()
        InitializeComponent()
        ' All eight lists are created before InitChart and the timers run, so later code finds
        ' empty lists instead of Nothing.
        xPoints1 = New List(Of Double)
        xPoints2 = New List(Of Double)
        yPoints1 = New List(Of Double)
        yPoints2 = New List(Of Double)
        xPointsAll1 = New List(Of Double)
        xPointsAll2 = New List(Of Double)
        yPointsAll1 = New List(Of Integer)
        yPointsAll2 = New List(Of Integer)
        Handle_File = New Handle_File()
        ' ID, IDPassword and license are ReadOnly, so this constructor is the only place they can
        ' receive values.
        LoadLicense(ID, IDPassword, license)

        PLC_A = New ActUtlTypeLib.ActUtlTypeClass()
        PLC_A.ActLogicalStationNumber = iLogicalStationNumber_A
        iReturnCode = PLC_A.Open()
        ' ActUtlType's Open returns 0 on success. A nonzero code leaves the flag False without
        ' raising an exception, and iReturnCode is then reused for PLC B.
        PLC_A_Connected = (iReturnCode = 0)
        PLC_B = New ActUtlTypeLib.ActUtlTypeClass()
        PLC_B.ActLogicalStationNumber = iLogicalStationNumber_B
        iReturnCode = PLC_B.Open()
        PLC_B_Connected = (iReturnCode = 0)

        InitChart()
        InitData()
        InitGrid()
        ' The timers start only after both connection flags and the chart, data and grid setup are
        ' complete.
        Alarm_Timer.Start()
        GetData_Timer.Start()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
