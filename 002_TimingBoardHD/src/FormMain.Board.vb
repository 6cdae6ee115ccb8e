' Drives a live timing board: a form with twenty fixed rows of labels, each filled from a
' DataTable row or blanked, plus a title, a clock and two sortable column headers. A timer
' refreshes the standings either overall or by class. In class mode it shows the first class from
' GetClass, or else steps through the classes from GetClassAll on a ten-second interval. Clicks on
' the class name, the clock and the two lap headers change DispMode, TodayDataOnly or SortOrder,
' then refresh at once. Window size and position are saved to My.Settings on close, restored and
' checked against the attached screens on load, and resizing recomputes how many rows fit.
Option Explicit On
Option Strict On

Imports System.Text
Imports System.Windows.Forms

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private fileName As String = "timingBoard.txt"
    Private Connection As New SQLite.SQLiteConnection
    ''' <summary>
    ''' Holds the standings rows. WriteBoard reads them through its ptable argument by the column
    ''' names Driver, Team, Class, Laps, BestLap and the add-info column.
    ''' </summary>
    Private ResultTable As New DataTable
    ''' <summary>
    ''' Read after GetClass in class mode. When it has rows, the board stays on the class in its
    ''' first row, and the rotation through ClassAllTable is skipped.
    ''' </summary>
    Private ClassTable As New DataTable
    ''' <summary>
    ''' Read after GetClassAll when ClassTable is empty. CurrentClassNo indexes into it to rotate
    ''' through the classes one per tick.
    ''' </summary>
    Private ClassAllTable As New DataTable
    ''' <summary>
    ''' Index of the next class to show from ClassAllTable. It wraps to 0 when it reaches the row
    ''' count, so it also stays valid if the class list shrinks between ticks.
    ''' </summary>
    Private CurrentClassNo As Integer = 0

    ''' <summary>
    ''' One of "best_lap", "ave_lap", "cont3" or "speed". UpdateTitleBar marks the Best Lap header
    ''' with an asterisk only for "best_lap" and marks the add-info header for any other value.
    ''' </summary>
    Private SortOrder As String = "best_lap"
    Private TodayDataOnly As Boolean = True
    ''' <summary>
    ''' Number of board rows that fit above the bottom picture bar. FormMain_Resize recomputes it
    ''' and caps it at 20, the number of label rows WriteBoard and ClearBoard can address.
    ''' </summary>
    Private DispRowCount As Integer = 10
    Private CurDispRow As Integer = 0
    ''' <summary>
    ''' Either "all" for overall standings or "class" for per-class standings. TimerUpdateDo sets it
    ''' back to "all" when no classes are found.
    ''' </summary>
    Private DispMode As String = "all"

    ''' <summary>
    ''' The label rows are blanked right after InitializeComponent, because the labels exist only
    ''' once that call has built them. The board therefore starts empty with a placeholder class
    ''' name until the first timer tick.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        BoardAllClear()
    End Sub


#Region "board"



    ''' <summary>
    ''' Copies one data row into one board row. pDataPos picks the row of ptable, and the printed
    ''' position is pDataPos + 1. pDispPos 0 to 19 picks label set 1 to 20. For example, pDispPos 0
    ''' with pDataPos 10 fills the first screen row with "P11". A pDispPos outside 0 to 19 changes
    ''' no label, but ptable.Rows(pDataPos) is still read and throws if pDataPos is past the last
    ''' row.
    ''' </summary>
    Private Sub WriteBoard(ByVal pDispPos As Integer, ByVal pDataPos As Integer, ByVal ptable As DataTable)
        ' AddInfo must be 0, 1 or 2. Any other value leaves AddInfoField empty, and the column lookup
        ' below fails for every row.
        Dim AddInfoField As String = ""
        Select Case My.Settings.AddInfo
            Case My.MySettings.eAddInfo.AveLAP
                AddInfoField = "AveLap"
            Case My.MySettings.eAddInfo.BestLAP
                AddInfoField = "ContBest"
            Case My.MySettings.eAddInfo.Speed
                AddInfoField = "Speed"
        End Select
        Dim wRow As DataRow

        ' Laps gets an "L" suffix. The BestLap and add-info values are formatted with three
        ' decimals, so 62.5 shows as "62.500". The BestLap value goes into the LastLapTime label
        ' and the add-info value into the BestLap label, following the column headers that
        ' UpdateTitleBar sets.
        wRow = ptable.Rows(pDataPos)
        Select Case pDispPos
            Case 0
                LabelPos1.Text = "P" & (pDataPos + 1).ToString
                LabelName1.Text = wRow.Item("Driver").ToString
                LabelTeam1.Text = wRow.Item("Team").ToString
                LabelClass1.Text = wRow.Item("Class").ToString
                LabelLap1.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime1.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap1.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 1
                LabelPos2.Text = "P" & (pDataPos + 1).ToString
                LabelName2.Text = wRow.Item("Driver").ToString
                LabelTeam2.Text = wRow.Item("Team").ToString
                LabelClass2.Text = wRow.Item("Class").ToString
                LabelLap2.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime2.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap2.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 2
                LabelPos3.Text = "P" & (pDataPos + 1).ToString
                LabelName3.Text = wRow.Item("Driver").ToString
                LabelTeam3.Text = wRow.Item("Team").ToString
                LabelClass3.Text = wRow.Item("Class").ToString
                LabelLap3.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime3.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap3.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 3
                LabelPos4.Text = "P" & (pDataPos + 1).ToString
                LabelName4.Text = wRow.Item("Driver").ToString
                LabelTeam4.Text = wRow.Item("Team").ToString
                LabelClass4.Text = wRow.Item("Class").ToString
                LabelLap4.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime4.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap4.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 4
                LabelPos5.Text = "P" & (pDataPos + 1).ToString
                LabelName5.Text = wRow.Item("Driver").ToString
                LabelTeam5.Text = wRow.Item("Team").ToString
                LabelClass5.Text = wRow.Item("Class").ToString
                LabelLap5.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime5.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap5.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 5
                LabelPos6.Text = "P" & (pDataPos + 1).ToString
                LabelName6.Text = wRow.Item("Driver").ToString
                LabelTeam6.Text = wRow.Item("Team").ToString
                LabelClass6.Text = wRow.Item("Class").ToString
                LabelLap6.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime6.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap6.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 6
                LabelPos7.Text = "P" & (pDataPos + 1).ToString
                LabelName7.Text = wRow.Item("Driver").ToString
                LabelTeam7.Text = wRow.Item("Team").ToString
                LabelClass7.Text = wRow.Item("Class").ToString
                LabelLap7.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime7.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap7.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 7
                LabelPos8.Text = "P" & (pDataPos + 1).ToString
                LabelName8.Text = wRow.Item("Driver").ToString
                LabelTeam8.Text = wRow.Item("Team").ToString
                LabelClass8.Text = wRow.Item("Class").ToString
                LabelLap8.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime8.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap8.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 8
                LabelPos9.Text = "P" & (pDataPos + 1).ToString
                LabelName9.Text = wRow.Item("Driver").ToString
                LabelTeam9.Text = wRow.Item("Team").ToString
                LabelClass9.Text = wRow.Item("Class").ToString
                LabelLap9.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime9.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap9.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 9
                LabelPos10.Text = "P" & (pDataPos + 1).ToString
                LabelName10.Text = wRow.Item("Driver").ToString
                LabelTeam10.Text = wRow.Item("Team").ToString
                LabelClass10.Text = wRow.Item("Class").ToString
                LabelLap10.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime10.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap10.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 10
                LabelPos11.Text = "P" & (pDataPos + 1).ToString
                LabelName11.Text = wRow.Item("Driver").ToString
                LabelTeam11.Text = wRow.Item("Team").ToString
                LabelClass11.Text = wRow.Item("Class").ToString
                LabelLap11.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime11.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap11.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 11
                LabelPos12.Text = "P" & (pDataPos + 1).ToString
                LabelName12.Text = wRow.Item("Driver").ToString
                LabelTeam12.Text = wRow.Item("Team").ToString
                LabelClass12.Text = wRow.Item("Class").ToString
                LabelLap12.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime12.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap12.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 12
                LabelPos13.Text = "P" & (pDataPos + 1).ToString
                LabelName13.Text = wRow.Item("Driver").ToString
                LabelTeam13.Text = wRow.Item("Team").ToString
                LabelClass13.Text = wRow.Item("Class").ToString
                LabelLap13.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime13.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap13.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 13
                LabelPos14.Text = "P" & (pDataPos + 1).ToString
                LabelName14.Text = wRow.Item("Driver").ToString
                LabelTeam14.Text = wRow.Item("Team").ToString
                LabelClass14.Text = wRow.Item("Class").ToString
                LabelLap14.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime14.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap14.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 14
                LabelPos15.Text = "P" & (pDataPos + 1).ToString
                LabelName15.Text = wRow.Item("Driver").ToString
                LabelTeam15.Text = wRow.Item("Team").ToString
                LabelClass15.Text = wRow.Item("Class").ToString
                LabelLap15.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime15.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap15.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 15
                LabelPos16.Text = "P" & (pDataPos + 1).ToString
                LabelName16.Text = wRow.Item("Driver").ToString
                LabelTeam16.Text = wRow.Item("Team").ToString
                LabelClass16.Text = wRow.Item("Class").ToString
                LabelLap16.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime16.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap16.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 16
                LabelPos17.Text = "P" & (pDataPos + 1).ToString
                LabelName17.Text = wRow.Item("Driver").ToString
                LabelTeam17.Text = wRow.Item("Team").ToString
                LabelClass17.Text = wRow.Item("Class").ToString
                LabelLap17.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime17.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap17.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 17
                LabelPos18.Text = "P" & (pDataPos + 1).ToString
                LabelName18.Text = wRow.Item("Driver").ToString
                LabelTeam18.Text = wRow.Item("Team").ToString
                LabelClass18.Text = wRow.Item("Class").ToString
                LabelLap18.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime18.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap18.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 18
                LabelPos19.Text = "P" & (pDataPos + 1).ToString
                LabelName19.Text = wRow.Item("Driver").ToString
                LabelTeam19.Text = wRow.Item("Team").ToString
                LabelClass19.Text = wRow.Item("Class").ToString
                LabelLap19.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime19.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap19.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
            Case 19
                LabelPos20.Text = "P" & (pDataPos + 1).ToString
                LabelName20.Text = wRow.Item("Driver").ToString
                LabelTeam20.Text = wRow.Item("Team").ToString
                LabelClass20.Text = wRow.Item("Class").ToString
                LabelLap20.Text = wRow.Item("Laps").ToString & "L"
                LabelLastLapTime20.Text = String.Format("{0:0.000}", wRow.Item("BestLap"))
                LabelBestLap20.Text = String.Format("{0:0.000}", wRow.Item(AddInfoField))
        End Select
        wRow = Nothing
    End Sub

    ''' <summary>
    ''' Blanks all twenty rows. The loop bound 19 matches the highest case in ClearBoard and
    ''' WriteBoard.
    ''' </summary>
    Private Sub ClearAllRow()
        Dim i As Integer
        For i = 0 To 19
            ClearBoard(i)
        Next
    End Sub

    ''' <summary>
    ''' Empties the seven labels of the row at pPos, where 0 means label set 1. Any pPos outside 0
    ''' to 19 matches no case and does nothing.
    ''' </summary>
    Private Sub ClearBoard(ByVal pPos As Integer)
        Select Case pPos
            Case 0
                LabelPos1.Text = ""
                LabelName1.Text = ""
                LabelTeam1.Text = ""
                LabelClass1.Text = ""
                LabelLap1.Text = ""
                LabelLastLapTime1.Text = ""
                LabelBestLap1.Text = ""
            Case 1
                LabelPos2.Text = ""
                LabelName2.Text = ""
                LabelTeam2.Text = ""
                LabelClass2.Text = ""
                LabelLap2.Text = ""
                LabelLastLapTime2.Text = ""
                LabelBestLap2.Text = ""
            Case 2
                LabelPos3.Text = ""
                LabelName3.Text = ""
                LabelTeam3.Text = ""
                LabelClass3.Text = ""
                LabelLap3.Text = ""
                LabelLastLapTime3.Text = ""
                LabelBestLap3.Text = ""
            Case 3
                LabelPos4.Text = ""
                LabelName4.Text = ""
                LabelTeam4.Text = ""
                LabelClass4.Text = ""
                LabelLap4.Text = ""
                LabelLastLapTime4.Text = ""
                LabelBestLap4.Text = ""
            Case 4
                LabelPos5.Text = ""
                LabelName5.Text = ""
                LabelTeam5.Text = ""
                LabelClass5.Text = ""
                LabelLap5.Text = ""
                LabelLastLapTime5.Text = ""
                LabelBestLap5.Text = ""
            Case 5
                LabelPos6.Text = ""
                LabelName6.Text = ""
                LabelTeam6.Text = ""
                LabelClass6.Text = ""
                LabelLap6.Text = ""
                LabelLastLapTime6.Text = ""
                LabelBestLap6.Text = ""
            Case 6
                LabelPos7.Text = ""
                LabelName7.Text = ""
                LabelTeam7.Text = ""
                LabelClass7.Text = ""
                LabelLap7.Text = ""
                LabelLastLapTime7.Text = ""
                LabelBestLap7.Text = ""
            Case 7
                LabelPos8.Text = ""
                LabelName8.Text = ""
                LabelTeam8.Text = ""
                LabelClass8.Text = ""
                LabelLap8.Text = ""
                LabelLastLapTime8.Text = ""
                LabelBestLap8.Text = ""
            Case 8
                LabelPos9.Text = ""
                LabelName9.Text = ""
                LabelTeam9.Text = ""
                LabelClass9.Text = ""
                LabelLap9.Text = ""
                LabelLastLapTime9.Text = ""
                LabelBestLap9.Text = ""
            Case 9
                LabelPos10.Text = ""
                LabelName10.Text = ""
                LabelTeam10.Text = ""
                LabelClass10.Text = ""
                LabelLap10.Text = ""
                LabelLastLapTime10.Text = ""
                LabelBestLap10.Text = ""
            Case 10
                LabelPos11.Text = ""
                LabelName11.Text = ""
                LabelTeam11.Text = ""
                LabelClass11.Text = ""
                LabelLap11.Text = ""
                LabelLastLapTime11.Text = ""
                LabelBestLap11.Text = ""
            Case 11
                LabelPos12.Text = ""
                LabelName12.Text = ""
                LabelTeam12.Text = ""
                LabelClass12.Text = ""
                LabelLap12.Text = ""
                LabelLastLapTime12.Text = ""
                LabelBestLap12.Text = ""
            Case 12
                LabelPos13.Text = ""
                LabelName13.Text = ""
                LabelTeam13.Text = ""
                LabelClass13.Text = ""
                LabelLap13.Text = ""
                LabelLastLapTime13.Text = ""
                LabelBestLap13.Text = ""
            Case 13
                LabelPos14.Text = ""
                LabelName14.Text = ""
                LabelTeam14.Text = ""
                LabelClass14.Text = ""
                LabelLap14.Text = ""
                LabelLastLapTime14.Text = ""
                LabelBestLap14.Text = ""
            Case 14
                LabelPos15.Text = ""
                LabelName15.Text = ""
                LabelTeam15.Text = ""
                LabelClass15.Text = ""
                LabelLap15.Text = ""
                LabelLastLapTime15.Text = ""
                LabelBestLap15.Text = ""
            Case 15
                LabelPos16.Text = ""
                LabelName16.Text = ""
                LabelTeam16.Text = ""
                LabelClass16.Text = ""
                LabelLap16.Text = ""
                LabelLastLapTime16.Text = ""
                LabelBestLap16.Text = ""
            Case 16
                LabelPos17.Text = ""
                LabelName17.Text = ""
                LabelTeam17.Text = ""
                LabelClass17.Text = ""
                LabelLap17.Text = ""
                LabelLastLapTime17.Text = ""
                LabelBestLap17.Text = ""
            Case 17
                LabelPos18.Text = ""
                LabelName18.Text = ""
                LabelTeam18.Text = ""
                LabelClass18.Text = ""
                LabelLap18.Text = ""
                LabelLastLapTime18.Text = ""
                LabelBestLap18.Text = ""
            Case 18
                LabelPos19.Text = ""
                LabelName19.Text = ""
                LabelTeam19.Text = ""
                LabelClass19.Text = ""
                LabelLap19.Text = ""
                LabelLastLapTime19.Text = ""
                LabelBestLap19.Text = ""
            Case 19
                LabelPos20.Text = ""
                LabelName20.Text = ""
                LabelTeam20.Text = ""
                LabelClass20.Text = ""
                LabelLap20.Text = ""
                LabelLastLapTime20.Text = ""
                LabelBestLap20.Text = ""
        End Select
    End Sub


    ''' <summary>
    ''' Resets the class caption to its placeholder and empties every row.
    ''' </summary>
    Private Sub BoardAllClear()
        LabelClassName.Text = "Class Name"
        ClearAllRow()
    End Sub


    Private Sub TimerUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate.Tick
        TimerUpdateDo()
    End Sub

    ''' <summary>
    ''' Runs on every timer tick and after every header or label click, so a click shows its effect
    ''' without waiting for the next tick.
    ''' </summary>
    Private Sub TimerUpdateDo()

        ' 해당 최소화, 트레이로 보내진 상태에서 호출 무시
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub


        Try

            ' The one-second interval is restored at the start of each run. Only a successful step
            ' through ClassAllTable raises it to ten seconds, so an exception or a return to
            ' overall mode leaves the one-second rate in place.
            TimerUpdate.Interval = 1000
            If DispMode = "all" Then
                GetResult("")
                LabelClassName.Text = "OVERALL"
            Else
                ' In class mode the table from GetClass wins. Only when it has no rows does the
                ' board rotate through ClassAllTable.
                GetClass()
                If ClassTable.Rows.Count > 0 Then
                    GetResult(ClassTable.Rows(0).Item("class").ToString)
                    LabelClassName.Text = ClassTable.Rows(0).Item("class").ToString
                Else
                    GetClassAll()
                    If ClassAllTable.Rows.Count > 0 Then
                        ' Wraps the rotation. With three classes, ticks show rows 0, 1 and 2, and
                        ' on the fourth tick CurrentClassNo is 3, so it resets and row 0 shows
                        ' again.
                        If CurrentClassNo >= ClassAllTable.Rows.Count Then
                            CurrentClassNo = 0
                        End If
                        GetResult(ClassAllTable.Rows(CurrentClassNo).Item("class").ToString)
                        LabelClassName.Text = ClassAllTable.Rows(CurrentClassNo).Item("class").ToString
                        CurrentClassNo += 1
                        TimerUpdate.Interval = 10000
                    Else
                        ' With no classes at all the mode falls back to overall. GetResult is not
                        ' called on this tick, and the overall results appear from the next one.
                        DispMode = "all"
                    End If
                End If
            End If
            UpdateBoard()

        Catch ex As Exception
            PostExceptionLog("TimerUpdateDo ", ex.Message)
            GroupBoxTitle.Text = "error"
        End Try
    End Sub


    Private Sub TimerTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTime.Tick
        ' Uses a 24-hour clock with seconds. Clicking this label also toggles TodayDataOnly
        ' through TodayDataOnlyChange.
        LabelTime.Text = Now.ToString("HH:mm:ss")
    End Sub

#End Region


#Region "screen"

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SaveScreenPos()
    End Sub

    ''' <summary>
    ''' The file version is appended to the caption once. Then the saved window placement is
    ''' restored, and ChkWindowPos must follow LoadScreenPos because it checks the restored
    ''' location.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'version
        Dim fvi As FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Me.Text = Me.Text & "  " & fvi.FileVersion


        UpdateTitleBar()
        LoadPict()
        LoadScreenPos()

        ChkWindowPos()

        OpenDB()

    End Sub

    ''' <summary>
    ''' Keeps the window reachable when the saved position lies on a screen that is no longer
    ''' attached. Only the top-left corner is tested against each screen's bounds, and both edges
    ''' count as inside. For example, a saved X of 3000 with a single 1920-wide screen at 0 matches
    ''' no screen, so the form is moved to (0,0) in normal state.
    ''' </summary>
    Private Sub ChkWindowPos()
        Dim cnt As Integer = 0
        For i = 0 To System.Windows.Forms.Screen.AllScreens.Count - 1
            Dim x As Integer = System.Windows.Forms.Screen.AllScreens(i).Bounds.X
            Dim y As Integer = System.Windows.Forms.Screen.AllScreens(i).Bounds.Y
            Dim w As Integer = System.Windows.Forms.Screen.AllScreens(i).Bounds.Width
            Dim H As Integer = System.Windows.Forms.Screen.AllScreens(i).Bounds.Height
            If x <= Me.Location.X And Me.Location.X <= x + w And y <= Me.Location.Y And Me.Location.Y <= y + H Then
                Exit Sub
            End If
        Next

        Me.Location = New Point(0, 0)
        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub SaveScreenPos()
        ' Minimized, Size and Location hold the title-bar size off screen: the last saved place stays.
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        ' When maximized, these are the maximized size and location. MaxScreen records that state,
        ' so LoadScreenPos maximizes again rather than relying on the stored size.
        My.Settings.FormHight = Me.Size.Height
        My.Settings.FormWidth = Me.Size.Width
        My.Settings.FormPosX = Me.Location.X
        My.Settings.FormPosY = Me.Location.Y

        If Me.WindowState = FormWindowState.Maximized Then
            My.Settings.MaxScreen = True
        Else
            My.Settings.MaxScreen = False
        End If

        ' Without Save the values stay in memory only and are lost when the program exits.
        My.Settings.Save()
    End Sub

    Private Sub LoadScreenPos()
        ' Size and location are set before WindowState, so that Maximized is applied last and does
        ' not get overridden.
        Me.Size = New Size(My.Settings.FormWidth, My.Settings.FormHight)
        Me.Location = New Point(My.Settings.FormPosX, My.Settings.FormPosY)
        If My.Settings.MaxScreen Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub FormMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Below 1249 pixels of width, the Team column header is hidden.
        If Me.Width < 1249 Then
            LabelTeam.Visible = False
        Else
            LabelTeam.Visible = True
        End If

        If PictureBoxBar.Visible Then
            ' The bar height scales with window width from 160 pixels at 1366. For example, at a
            ' width of 1920 the height is 160 * 1920 / 1366 = 224.9, which CInt rounds to 225. A
            ' hidden bar takes no height.
            PictureBoxBar.Height = CInt(160 * (Me.Width / 1366))
        Else
            PictureBoxBar.Height = 0
        End If

        ' Places the bar at the bottom of the window. The 38-pixel gap is taken off the form's
        ' outer height.
        PictureBoxBar.Top = Me.Height - PictureBoxBar.Height - 38

        ' Counts whole row panels between the first row and the bar. For example, with the bar top
        ' at 537, PanelL01.Top at 100 and a height of 40, (537 - 100) / 40 = 10.9, which Fix
        ' truncates to 10. Only the upper cap of 20 is applied, so a very short window gives 0 or
        ' less.
        DispRowCount = CInt(Fix((PictureBoxBar.Top - PanelL01.Top) / PanelL01.Height))
        If DispRowCount > 20 Then
            DispRowCount = 20
        End If
    End Sub

#End Region

#Region "data"

    ''' <summary>
    ''' Toggles between the overall view and the class view, then refreshes immediately.
    ''' </summary>
    Private Sub LabelClassName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelClassName.Click
        If DispMode = "all" Then
            DispMode = "class"
        Else
            DispMode = "all"
        End If
        TimerUpdateDo()

    End Sub

    Private Sub TodayDataOnlyChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTime.Click
        If TodayDataOnly Then
            TodayDataOnly = False
        Else
            TodayDataOnly = True
        End If
        TimerUpdateDo()
    End Sub

    ''' <summary>
    ''' Makes the add-info column the sort key, using the sort name that matches the current AddInfo
    ''' setting. If the setting matches no case, SortOrder keeps its previous value. The refresh
    ''' runs before UpdateTitleBar here, so an "error" title from the refresh is overwritten by the
    ''' track name.
    ''' </summary>
    Private Sub LabelBestC3Lap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBestC3Lap.Click

        Select Case My.Settings.AddInfo
            Case My.MySettings.eAddInfo.AveLAP
                SortOrder = "ave_lap"
            Case My.MySettings.eAddInfo.BestLAP
                SortOrder = "cont3"
            Case My.MySettings.eAddInfo.Speed
                SortOrder = "speed"
        End Select

        TimerUpdateDo()
        UpdateTitleBar()
    End Sub

    ''' <summary>
    ''' Returns sorting to best lap. UpdateTitleBar runs before the refresh here, so an "error"
    ''' title from the refresh stays visible.
    ''' </summary>
    Private Sub LabelBestLap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBestLap.Click
        SortOrder = "best_lap"
        UpdateTitleBar()
        TimerUpdateDo()
    End Sub

#End Region

#Region "menu"

    ''' <summary>
    ''' The configuration dialog is modal. After it closes, the track name, speed unit and add-info
    ''' headers are redrawn from the possibly changed settings.
    ''' </summary>
    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        DialogConfig.ShowDialog()
        UpdateTitleBar()
    End Sub


    ''' <summary>
    ''' Writes the track name into the title box and labels the add-info header from the AddInfo
    ''' setting. The asterisk marks whichever column SortOrder sorts by. The speed header uses the
    ''' unit label, which stays empty if SpeedUnit matches neither case.
    ''' </summary>
    Private Sub UpdateTitleBar()
        GroupBoxTitle.Text = My.Settings.TrackName
        Dim SpdUnitLabel As String = ""
        Select Case My.Settings.SpeedUnit
            Case My.MySettings.eUnit.Km : SpdUnitLabel = "km/h"
            Case My.MySettings.eUnit.Mile : SpdUnitLabel = "MPH"
        End Select

        If SortOrder = "best_lap" Then
            LabelBestLap.Text = "Best Lap*"
            Select Case My.Settings.AddInfo
                Case My.MySettings.eAddInfo.AveLAP
                    LabelBestC3Lap.Text = "Ave Lap"
                Case My.MySettings.eAddInfo.BestLAP
                    LabelBestC3Lap.Text = "Cont 3 Best"
                Case My.MySettings.eAddInfo.Speed
                    LabelBestC3Lap.Text = SpdUnitLabel
            End Select
        Else
            LabelBestLap.Text = "Best Lap"
            Select Case My.Settings.AddInfo
                Case My.MySettings.eAddInfo.AveLAP
                    LabelBestC3Lap.Text = "Ave Lap*"
                Case My.MySettings.eAddInfo.BestLAP
                    LabelBestC3Lap.Text = "Cont 3 Best*"
                Case My.MySettings.eAddInfo.Speed
                    LabelBestC3Lap.Text = SpdUnitLabel & "*"
            End Select
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Appends one line per call, with the timestamp in the current culture's format, then the
    ''' function name and the message. The log is written as UTF-8 to ExceptionTB.log, a relative
    ''' path that resolves against the process's current directory.
    ''' </summary>
    Sub PostExceptionLog(ByVal pFunctionName As String, ByVal pErrorMsg As String)

        My.Computer.FileSystem.WriteAllText( _
        "ExceptionTB.log", _
        Now.ToString & " " & pFunctionName & " " & pErrorMsg & vbCrLf, _
        True, _
        System.Text.Encoding.UTF8)

    End Sub

End Class
