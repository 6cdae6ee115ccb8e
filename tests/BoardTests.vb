Imports System.Data.SQLite
Imports TimingBoardHD
Imports Xunit
Imports BoardSettings = TimingBoardHD.My.MySettings

''' <summary>The timing board's jobs B1-B11, on a lap2.db in the test's folder.</summary>
Public Class BoardTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own lap2.db through this field. Dispose releases it only after the board
    ''' has been closed.
    ''' </summary>
    Private ReadOnly Db As New Lap2Db
    Private Board As FormMain

    ''' <summary>
    ''' Settings go back to their defaults and any bar image is deleted, so every test starts with
    ''' default settings and no picture bar. B10 writes timingBoard.png itself when it needs one.
    ''' </summary>
    Sub New()
        BoardSettings.Default.Reset()
        IO.File.Delete("timingBoard.png")
    End Sub

    ''' <summary>
    ''' The board is closed and disposed before Db, so no form is still using the database when it
    ''' is released.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Board IsNot Nothing Then Board.Close() : Board.Dispose()
        ' Disposed here, with the message boxes that it owns, not by a finalizer at unload.
        TimingBoardHD.My.MyProject.Forms.DialogConfig = Nothing
        Db.Dispose()
    End Sub

    ''' <summary>Shows the board as the program starts it, then updates it once, as its timer does.</summary>
    Private Sub Start()
        ' A board left from an earlier Start is closed first. B9 expects this close to store the
        ' window's place and size, which the next board then reads back.
        If Board IsNot Nothing Then Board.Close() : Board.Dispose()
        Board = New FormMain
        Board.Show()
        ' One tick of TimerUpdate fills the first page, so rows can be read right after Start.
        ' Each later Tick shows the next page.
        Tick(Board.TimerUpdate)
    End Sub

    ''' <summary>The texts of row pRow (1-20): position, driver, team, class, laps, best lap, extra column.</summary>
    Private Function Row(pRow As Integer) As String
        ' Controls.Find searches nested containers and (0) takes the first match, so a row number
        ' with no label throws. Trim drops the trailing spaces that empty labels leave.
        Return String.Join(" ", {"LabelPos", "LabelName", "LabelTeam", "LabelClass", "LabelLap", "LabelLastLapTime", "LabelBestLap"}.
                           Select(Function(n) Board.Controls.Find(n & pRow, True)(0).Text)).Trim
    End Function

    ''' <summary>The positions shown, "P1", "P2", ...</summary>
    Private Function Positions() As String
        ' Rows past the results have empty position labels. They join as trailing spaces that Trim
        ' removes, so three results read "P1 P2 P3" and splitting on spaces counts the rows in
        ' use.
        Return String.Join(" ", Enumerable.Range(1, 20).Select(Function(i) Board.Controls.Find("LabelPos" & i, True)(0).Text)).Trim
    End Function

    ''' <summary>
    ''' Overall order by best lap is 103 at 59.900, then 101 at min(61.234, 60.000) = 60.000 with 10
    ''' + 5 = 15 laps, then 102 at 60.500. The extra column is a minimum too: 101 shows min(63000,
    ''' 64000) = 63.000.
    ''' </summary>
    Private Sub ThreeTransponders()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Tp(102, "GT", "Blue", "")
        Db.Tp(103, "F4", "Green", "Carol")
        Db.Session(101, 10, 61234, 63000, 62000)
        Db.Session(101, 5, 60000, 64000, 61000)
        Db.Session(102, 8, 60500, 62500, 61500)
        Db.Session(103, 12, 59900, 61000, 60200)
    End Sub

    <Fact>
    Sub B1_StartOpensLap2DbWithItsPassword()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Session(101, 10, 61234, 63000, 62000)
        Start()
        ' Field reads the form's Connection member. An open state shows that OpenDB found lap2.db
        ' and opened it with the password in its connection string.
        Assert.Equal(ConnectionState.Open, DirectCast(Field(Board, "Connection"), SQLiteConnection).State)
        ' 61234 ms shows as 61.234 because GetResult casts to real before dividing by 1000.
        Assert.Equal("P1 Alice Red GT 10L 61.234 63.000", Row(1))
        ' Started from another folder, it reads the lap2.db in its own.
        FromAnotherFolder(AddressOf Start)
        ' The same row is expected because OpenDB builds the path from the application's
        ' directory, not the current folder.
        Assert.Equal("P1 Alice Red GT 10L 61.234 63.000", Row(1))
    End Sub

    <Fact>
    Sub B1_WithoutLap2DbAsksForThePracticeFolderAndEnds()
        ' Pooled connections are cleared as well as the database disposed, because OpenDB uses
        ' Pooling=True. This way no pooled handle still holds lap2.db when it is deleted.
        Db.Dispose()
        SQLiteConnection.ClearAllPools()
        IO.File.Delete("lap2.db")
        Dim messages As List(Of String) = Nothing
        ' Application.Run gets its own thread so that its message loop can end through
        ' Application.Exit. Assert.Single below expects exactly one message in the returned list.
        Dim program As New Threading.Thread(Sub() messages = WhileShown(Sub() Application.Run(New FormMain)))
        program.Start()
        ' Join returns False if the thread still runs after 30 seconds, that is, if the board did
        ' not end after the message.
        Assert.True(program.Join(30000), "the board went on running")
        Assert.Single(messages)
        ' OpenDB checks File.Exists before opening, so no database file appears in place of the
        ' missing one.
        Assert.False(IO.File.Exists("lap2.db"))
    End Sub

    <Fact>
    Sub B2_OverallBoardHasOneRowPerTransponderByBestLap()
        ThreeTransponders()
        Start()
        Assert.Equal("OVERALL", Board.LabelClassName.Text)
        Assert.Equal("P1 Carol Green F4 12L 59.900 61.000", Row(1))
        Assert.Equal("P2 Alice Red GT 15L 60.000 63.000", Row(2))
        ' No driver name: the transponder number stands in its place.
        Assert.Equal("P3 102 Blue GT 8L 60.500 62.500", Row(3))
        Assert.Equal("P1 P2 P3", Positions())
        ' With three rows on one page UpdateBoard never sets the 10 second interval, so it stays
        ' at 1000.
        Assert.Equal(1000, Board.TimerUpdate.Interval)
    End Sub

    <Fact>
    Sub B3_MoreRowsThanFitTurnAPageEveryTenSecondsAndWrap()
        ' Best laps of 60001 to 60025 ms keep transponder tp at position tp.
        For tp As Integer = 1 To 25
            Db.Tp(tp, "GT", "", "Driver" & tp)
            Db.Session(tp, 1, 60000 + tp, 60000, 60000)
        Next
        ' A 600 pixel height holds at most 12 rows (checked below), so 25 rows need several pages
        ' and UpdateBoard sets the 10000 ms interval.
        BoardSettings.Default.FormHight = 600
        Start()
        Dim fit As Integer = Positions().Split(" "c).Length
        Assert.InRange(fit, 1, 12)
        Assert.Equal(10000, Board.TimerUpdate.Interval)
        Assert.Equal("P" & fit, Positions().Split(" "c).Last)
        Dim firstOfPage As Integer = 1
        ' Start already showed the first page, and each tick moves on by fit rows. With fit 10,
        ' the ticks show P11, then P21; the third passes 25, CurDispRow wraps to 0, and P1 is
        ' expected.
        Do
            firstOfPage += fit
            Tick(Board.TimerUpdate)
            If firstOfPage > 25 Then Exit Do
            Assert.Equal("P" & firstOfPage, Board.LabelPos1.Text)
        Loop
        Assert.Equal("P1", Board.LabelPos1.Text)
    End Sub

    <Fact>
    Sub B4_ClassTitleShowsTheRunningClassThenOverallAgain()
        ThreeTransponders()
        ' This session is flagged running, so GetClass, which counts only run_flg 1, lists GT
        ' alone. Its 70.000 best leaves 101's minimum at 60.000, ahead of 102.
        Db.Session(101, 1, 70000, 70000, 70000, pRunning:=True)
        Start()
        Click(Board.LabelClassName)
        Assert.Equal("GT", Board.LabelClassName.Text)
        Assert.Equal("P1 P2", Positions())
        Assert.Equal("Alice", Board.LabelName1.Text)
        Click(Board.LabelClassName)
        Assert.Equal("OVERALL", Board.LabelClassName.Text)
        Assert.Equal("P1 P2 P3", Positions())
    End Sub

    <Fact>
    Sub B4_WithNoClassRunningClassesTakeTurnsAndWithNoClassTheBoardGoesOverall()
        ' With no running session the classes come in name order, F4 before GT, as GetClassAll
        ' sorts them. Each 10 second tick moves to the next class and wraps.
        ThreeTransponders()
        Start()
        Click(Board.LabelClassName)
        Assert.Equal("F4", Board.LabelClassName.Text)
        Assert.Equal(10000, Board.TimerUpdate.Interval)
        Tick(Board.TimerUpdate)
        Assert.Equal("GT", Board.LabelClassName.Text)
        Tick(Board.TimerUpdate)
        Assert.Equal("F4", Board.LabelClassName.Text)
        ' With every m_tp row deleted, the joins in GetClass and GetClassAll find no class, and
        ' the board is expected back at OVERALL.
        Db.Exec("delete from m_tp")
        Tick(Board.TimerUpdate)
        Tick(Board.TimerUpdate)
        Assert.Equal("OVERALL", Board.LabelClassName.Text)
    End Sub

    <Fact>
    Sub B5_ClockTogglesTodaysSessionsOnly()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Tp(102, "GT", "Blue", "Bob")
        Db.Session(101, 10, 61000, 62000, 61500)
        ' Noon yesterday sorts before today's "yyyy-MM-dd 00:00:00" text, so the today filter
        ' hides 102. Since the first view shows only 101, the filter is on at start.
        Db.Session(102, 10, 60000, 62000, 61500, pStart:=Today.AddDays(-1).AddHours(12))
        Start()
        Assert.Equal("P1 Alice", Positions() & " " & Board.LabelName1.Text)
        ' With all days shown, 102 leads, 60.000 against 61.000. The second click turns the filter
        ' back on.
        Click(Board.LabelTime)
        Assert.Equal("P1 P2 Bob", Positions() & " " & Board.LabelName1.Text)
        Click(Board.LabelTime)
        Assert.Equal("P1 Alice", Positions() & " " & Board.LabelName1.Text)
    End Sub

    <Fact>
    Sub B6_SortHeadersSortAndCarryTheStar()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Tp(102, "GT", "Blue", "Bob")
        Db.Session(101, 10, 60000, 65000, 61000)
        Db.Session(102, 10, 61000, 62000, 63000)
        Start()
        ' The star marks the sort column. Sorting by average lap puts 102 first, 62.000 against
        ' 65.000.
        Assert.Equal({"Best Lap*", "Ave Lap", "Alice"}, {Board.LabelBestLap.Text, Board.LabelBestC3Lap.Text, Board.LabelName1.Text})
        Click(Board.LabelBestC3Lap)
        Assert.Equal({"Best Lap", "Ave Lap*", "Bob"}, {Board.LabelBestLap.Text, Board.LabelBestC3Lap.Text, Board.LabelName1.Text})
        Click(Board.LabelBestLap)
        Assert.Equal({"Best Lap*", "Ave Lap", "Alice"}, {Board.LabelBestLap.Text, Board.LabelBestC3Lap.Text, Board.LabelName1.Text})
    End Sub

    <Fact>
    Sub B6_TheExtraColumnsOtherKindsSortByTheirOwnFigure()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Tp(102, "GT", "Blue", "Bob")
        Db.Session(101, 10, 60000, 65000, 63000)
        Db.Session(102, 10, 61000, 62000, 62000)
        ' BestLAP makes the extra column the continuous 3-lap best, sorted by ContBest. 102 leads
        ' with 62.000 against 63.000.
        BoardSettings.Default.AddInfo = BoardSettings.eAddInfo.BestLAP
        Start()
        Click(Board.LabelBestC3Lap)
        Assert.Equal({"Cont 3 Best*", "Bob", "62.000"}, {Board.LabelBestC3Lap.Text, Board.LabelName1.Text, Board.LabelBestLap1.Text})
        ' The changed setting is expected to apply on the next header click, without a new board.
        BoardSettings.Default.AddInfo = BoardSettings.eAddInfo.Speed
        Click(Board.LabelBestC3Lap)
        ' The fastest speed is the shortest best lap.
        Assert.Equal({"km/h*", "Alice"}, {Board.LabelBestC3Lap.Text, Board.LabelName1.Text})
    End Sub

    <Fact>
    Sub B7_ConfigOkSavesAndTheHeadersFollowCancelDropsTheEdits()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Session(101, 10, 60000, 65000, 63000)
        Start()
        WhileShown(Sub() Board.ConfigToolStripMenuItem.PerformClick(),
                   Sub(f)
                       Dim d As DialogConfig = DirectCast(f, DialogConfig)
                       ' The defaults show the Practice title and a 1000 m track.
                       Assert.Equal({"Practice", "1000", "m"}, {d.TextBoxTrackName.Text, d.TextBoxLength.Text, d.LabelUnit.Text})
                       d.TextBoxTrackName.Text = "North Loop"
                       ' An empty length is refused with exactly one message, and the dialog stays
                       ' open with its edits.
                       d.TextBoxLength.Text = ""
                       Assert.Single(WhileShown(Sub() d.OK_Button.PerformClick()))
                       Assert.True(d.Visible)
                       d.TextBoxLength.Text = "0.5"
                       d.RadioButtonMile.Checked = True
                       d.RadioButtonSpeed.Checked = True
                       d.OK_Button.PerformClick()
                   End Sub)
        Assert.Equal({"North Loop", "MPH"}, {Board.GroupBoxTitle.Text, Board.LabelBestC3Lap.Text})
        ' Reload reads the stored settings, so matching values prove OK saved them and did not
        ' only change them in memory.
        BoardSettings.Default.Reload()
        Assert.Equal({0.5, BoardSettings.eUnit.Mile, BoardSettings.eAddInfo.Speed},
                     {BoardSettings.Default.TrackLength, BoardSettings.Default.SpeedUnit, BoardSettings.Default.AddInfo})
        WhileShown(Sub() Board.ConfigToolStripMenuItem.PerformClick(),
                   Sub(f)
                       Dim d As DialogConfig = DirectCast(f, DialogConfig)
                       Assert.Equal("mile", d.LabelUnit.Text)
                       d.TextBoxTrackName.Text = "South Loop"
                       d.RadioButtonAve.Checked = True
                       d.Cancel_Button.PerformClick()
                   End Sub)
        ' Cancel leaves the title and header as they were, and the stored track name unchanged.
        Assert.Equal({"North Loop", "MPH"}, {Board.GroupBoxTitle.Text, Board.LabelBestC3Lap.Text})
        Assert.Equal("North Loop", BoardSettings.Default.TrackName)
    End Sub

    <Fact>
    Sub B8_SpeedIsKmhFromMetresAndMphFromMiles()
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Session(101, 10, 60000, 65000, 63000)
        BoardSettings.Default.AddInfo = BoardSettings.eAddInfo.Speed
        BoardSettings.Default.TrackLength = 1500
        Start()
        ' 1500 m over a 60 s best lap gives 1500 / 60 * 3600 / 1000 = 90 km/h.
        Assert.Equal({"km/h", "90.000"}, {Board.LabelBestC3Lap.Text, Board.LabelBestLap1.Text})
        BoardSettings.Default.SpeedUnit = BoardSettings.eUnit.Mile
        BoardSettings.Default.TrackLength = 0.5
        ' 0.5 mile over 60 s gives 0.5 / 60 * 3600 = 30 MPH. The new board's GetResult reads the
        ' changed settings.
        Start()
        Assert.Equal({"MPH", "30.000"}, {Board.LabelBestC3Lap.Text, Board.LabelBestLap1.Text})
    End Sub

    <Fact>
    Sub B9_WindowPlaceAndSizeAreKeptAndAPlaceOffEveryScreenGoesToTheOrigin()
        BoardSettings.Default.FormPosX = 40
        BoardSettings.Default.FormPosY = 30
        BoardSettings.Default.FormWidth = 1000
        BoardSettings.Default.FormHight = 650
        Start()
        Assert.Equal(New Rectangle(40, 30, 1000, 650), Board.Bounds)
        Board.Bounds = New Rectangle(60, 50, 1100, 700)
        Start()
        Assert.Equal(New Rectangle(60, 50, 1100, 700), Board.Bounds)
        ' A left edge 100 pixels past the rightmost screen edge is on no screen, so the next board
        ' is expected at the origin.
        Board.Location = New Point(Screen.AllScreens.Max(Function(s) s.Bounds.Right) + 100, 50)
        Start()
        Assert.Equal(New Point(0, 0), Board.Location)
    End Sub

    <Fact>
    Sub B10_ResizeFitsRowsHidesTheTeamHeaderAndScalesThePictureBar()
        Start()
        ' At 1248 pixels wide the team header is hidden; at 1366 it shows.
        Board.Size = New Size(1248, 700)
        Assert.False(Board.LabelTeam.Visible)
        Board.Size = New Size(1366, 700)
        Assert.True(Board.LabelTeam.Visible)
        AssertRowsFit()
        Board.Size = New Size(1366, 1150)
        ' At 1150 high the page reaches 20 rows, the number of row labels.
        Assert.Equal(20, Field(Board, "DispRowCount"))
        ' LoadPict shows this image only on a board started after it exists, hence the new Start.
        Using bar As New Bitmap(1366, 160)
            bar.Save("timingBoard.png", Imaging.ImageFormat.Png)
        End Using
        Start()
        Board.Size = New Size(1366, 900)
        Assert.True(Board.PictureBoxBar.Visible)
        ' At width 1366 the 1366 by 160 image keeps its 160 height, and its bottom sits at 900 -
        ' 38.
        Assert.Equal({160, 900 - 38}, {Board.PictureBoxBar.Height, Board.PictureBoxBar.Bottom})
        AssertRowsFit()
        Board.Size = New Size(1920, 900)
        ' Height scales with width: 160 * 1920 / 1366 ≈ 224.9, expected as 225.
        Assert.Equal(225, Board.PictureBoxBar.Height)
    End Sub

    ''' <summary>A page holds as many rows as fit between the first row and the picture bar.</summary>
    Private Sub AssertRowsFit()
        Dim room As Integer = Board.PictureBoxBar.Top - Board.PanelL01.Top
        ' Integer division drops a partial row; for example, 500 pixels of room with 48 pixel
        ' panels gives 10 rows.
        Assert.Equal(room \ Board.PanelL01.Height, Field(Board, "DispRowCount"))
    End Sub

    <Fact>
    Sub B11_ClockShowsTheTimeAndAnUpdateErrorIsLoggedAndTitled()
        IO.File.Delete("ExceptionTB.log")
        Db.Tp(101, "GT", "Red", "Alice")
        Db.Session(101, 10, 60000, 65000, 63000)
        Start()
        Tick(Board.TimerTime)
        Assert.Matches("^\d\d:\d\d:\d\d$", Board.LabelTime.Text)
        Assert.Equal("Practice", Board.GroupBoxTitle.Text)
        ' Dropping session_h makes the next update's query fail.
        Db.Exec("drop table session_h")
        Tick(Board.TimerUpdate)
        Assert.Equal("error", Board.GroupBoxTitle.Text)
        ' The failure is expected in ExceptionTB.log under TimerUpdateDo, as well as the "error"
        ' title.
        Assert.Contains("TimerUpdateDo", IO.File.ReadAllText("ExceptionTB.log"))
    End Sub

End Class
