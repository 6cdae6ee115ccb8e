Imports System.Data.SQLite
Imports Practice2
Imports Xunit
Imports Practice = Practice2.My.MyProject
Imports PracticeResources = Practice2.My.Resources.Resources
Imports PracticeSettings = Practice2.My.MySettings

''' <summary>The practice program's main window, data and dialogs: jobs P1-P8.</summary>
Partial Public Class PracticeTests
    Implements IDisposable

    ''' <summary>
    ''' The window from the last Start call; Dispose and the next Start close it.
    ''' </summary>
    Private Main As FormMain

    ''' <summary>
    ''' Each test begins with no lap2.db and default settings; pools are cleared first so pooled
    ''' connections from an earlier test are closed before the file is deleted.
    ''' </summary>
    Sub New()
        SQLiteConnection.ClearAllPools()
        IO.File.Delete("lap2.db")
        PracticeSettings.Default.Reset()
    End Sub

    ''' <summary>Closes the main window and drops the dialogs, which hold its connection.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then Main.Close()
        ' Setting a default instance to Nothing makes the next access build a new dialog instead
        ' of reusing one tied to the closed window.
        Practice.Forms.FormLap = Nothing
        Practice.Forms.FormTP = Nothing
        Practice.Forms.FormConfig = Nothing
        Practice.Forms.FormDriverList = Nothing
    End Sub

    ''' <summary>Starts the main window as the program does, closing the one before.</summary>
    Private Sub Start()
        If Main IsNot Nothing Then Main.Close()
        ' A closed default instance is disposed, so this access creates a new FormMain that opens
        ' lap2.db again.
        Main = Practice.Forms.FormMain
        Main.Show()
    End Sub

    ''' <summary>Starts the program on a lap2.db holding transponder 101 and its session 1 of three laps.</summary>
    Private Function StartWithLaps() As Lap2Db
        ' The first Start lets the program create lap2.db and its tables. The rows then go in
        ' through a second connection, and the second Start reloads the window so its grid shows
        ' them.
        Start()
        ' pBoardTables False keeps the file the program made instead of recreating it.
        Dim db As New Lap2Db(pBoardTables:=False)
        db.Exec("insert into m_tp(tp_no, class, driver_name) values(101, 'GT', 'Alice')")
        ' The insert names no columns, so it relies on session_h having these eight values in the
        ' program's column order. The start time is formatted as text for now.
        db.Exec("insert into session_h values(1, 101, @p0, 3, 60500, 61245, 61245, 0)", Now.ToString("yyyy-MM-dd HH:mm:ss"))
        ' Lap 2 at 60500 ms is the best; the grid shows it as 60.5 seconds.
        db.Exec("insert into session_d(session_id, lap, lap_time) values(1, 1, 61234), (1, 2, 60500), (1, 3, 62000)")
        Start()
        Return db
    End Function

    ''' <summary>
    ''' Writes pLines to TPData.txt in the current folder and returns its full path for
    ''' TPInfo.Import.
    ''' </summary>
    Private Function ImportFile(ParamArray pLines() As String) As String
        Dim file As String = IO.Path.GetFullPath("TPData.txt")
        IO.File.WriteAllLines(file, pLines)
        Return file
    End Function

    <Fact>
    Sub P1_StartCreatesLap2DbWithItsTablesWhileTheSplashSaysSoThenListsTheLaps()
        Dim status As New List(Of String)
        Dim splash As FormSplash = Practice.Forms.FormSplash
        ' Records each splash status in the order it changes.
        AddHandler splash.LabelStat.TextChanged, Sub() status.Add(splash.LabelStat.Text)
        Start()
        Assert.Equal({"Opening lap2.db", "Creating tables", "Loading laps"}, status)
        Assert.True(splash.IsDisposed)
        ' Encrypted with the password: not a plain SQLite file.
        Assert.DoesNotContain("SQLite format 3", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes("lap2.db"), 0, 16))
        Using db As New Lap2Db(pBoardTables:=False)
            ' ExecuteScalar returns SQLite's count as a Long, hence 3L.
            Assert.Equal(3L, db.Exec("select count(*) from sqlite_master where type='table' and name in ('m_tp', 'session_h', 'session_d')"))
        End Using
        Using StartWithLaps()
            Assert.Equal(3, Main.DataGridViewLap.Rows.Count)
            Dim row As DataGridViewRow = Main.DataGridViewLap.Rows(1)
            ' Row 1 is lap 2: session, transponder, lap, time in seconds, and an empty excluded
            ' mark.
            Assert.Equal({"1", "101", "2", "60.5", ""}, row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value.ToString))
        End Using
        ' Started from another folder, it opens the lap2.db in its own.
        FromAnotherFolder(AddressOf Start)
        ' Still three rows, because the window found the same lap2.db and did not make an empty
        ' one in the temp folder.
        Assert.Equal(3, Main.DataGridViewLap.Rows.Count)
        ' The timing board started in the same folder reads it.
        Using board As New TimingBoardHD.FormMain
            board.Show()
            ' One tick makes the board read the database without waiting for its timer.
            Tick(board.TimerUpdate)
            Assert.Equal({"Alice", "60.500"}, {board.LabelName1.Text, board.LabelLastLapTime1.Text})
        End Using
    End Sub

    <Fact>
    Sub P3_DeleteAllDataDeletesSessionsAndLapsButKeepsTheNames()
        Using db As Lap2Db = StartWithLaps()
            Main.DeleteAllData()
            ' Both session tables are emptied while Alice's m_tp row stays.
            Assert.Equal({0L, 0L, 1L}, {db.Exec("select count(*) from session_h"), db.Exec("select count(*) from session_d"), db.Exec("select count(*) from m_tp")})
            Assert.Equal(0, Main.DataGridViewLap.Rows.Count)
        End Using
    End Sub

    <Fact>
    Sub P4_ImportAddsAndReplacesTransponders()
        Using db As Lap2Db = StartWithLaps()
            ' The first line replaces 101 with all seven fields. The second adds 102 with only a
            ' class, so the other fields stay empty and data_hide is 0.
            Dim file As String = ImportFile("101,F4,Red,Carol,Caz,carol@example.com,1", "102,GT")
            Assert.True(New TPInfo(Main.con).Import(file))
            ' ifnull turns 102's missing fields into empty text, which gives the run of spaces.
            Assert.Equal("101 F4 Red Carol Caz carol@example.com 1|102 GT     0",
                         db.Exec("select group_concat(tp_no || ' ' || class || ' ' || ifnull(team, '') || ' ' || ifnull(driver_name, '') || ' ' || ifnull(driver_name_sub, '') || ' ' || ifnull(mail_address, '') || ' ' || data_hide, '|') from (select * from m_tp order by tp_no)"))
        End Using
    End Sub

    <Fact>
    Sub P4_ImportOfABadLineOrAnUnreadableFileChangesNothing()
        Using db As Lap2Db = StartWithLaps()
            Dim result As Boolean = True
            ' result starts True, so a False can only come from Import. The bad second line must
            ' also undo the good first one.
            Dim messages As List(Of String) = WhileShown(Sub() result = New TPInfo(Main.con).Import(ImportFile("102,GT", "no number,F4")))
            Assert.False(result)
            Assert.Contains("Line 2", Assert.Single(messages))
            messages = WhileShown(Sub() result = New TPInfo(Main.con).Import("missing.txt"))
            Assert.False(result)
            Assert.Single(messages)
            ' Neither failed import added 102.
            Assert.Equal(1L, db.Exec("select count(*) from m_tp"))
        End Using
    End Sub

    <Fact>
    Sub TPInfoLoadsAnUnknownNumberEmptyAndSaveReplacesTheRow()
        Using db As Lap2Db = StartWithLaps()
            Dim tp As New TPInfo(Main.con)
            tp.getTPinfo("101")
            Assert.Equal("Alice", tp.DriverName)
            tp.DriverName = "Bob"
            tp.HideData = 1
            tp.saveTPInfo()
            ' There is still one row, so saving 101 replaced it rather than adding one.
            Assert.Equal("1 Bob 1", db.Exec("select count(*) || ' ' || max(driver_name) || ' ' || max(data_hide) from m_tp"))
            tp.getTPinfo("999")
            ' An unknown number keeps the number, clears every other field and sets HideData to 0.
            Assert.Equal({"999", "", "", "", "", "", "0"}, {tp.TPNum, tp.ClassName, tp.TeamName, tp.DriverName, tp.DriverNameSub, tp.MailAddress, tp.HideData.ToString})
        End Using
    End Sub

    <Fact>
    Sub P7_DoubleClickedLapIsExcludedByOkThenRestored()
        Using db As Lap2Db = StartWithLaps()
            ' The first pass excludes lap 2 and the second restores it. The dialog's message shows
            ' which action OK will take.
            For Each expected In {New With {.Message = PracticeResources.LapDeleteString1, .ErrFlg = 1L, .Mark = "*"},
                                  New With {.Message = PracticeResources.LapDeleteString2, .ErrFlg = 0L, .Mark = ""}}
                ' Row 1's double-click opens FormLap with ShowDialog. WhileShown's timer answers
                ' it while the raise waits.
                WhileShown(Sub() Raise(Main.DataGridViewLap, "CellDoubleClick", New DataGridViewCellEventArgs(0, 1)),
                           Sub(f)
                               Dim lap As FormLap = DirectCast(f, FormLap)
                               Assert.Equal({"2", "60.5", expected.Message}, {lap.TextBoxLap.Text, lap.TextBoxLapTime.Text, lap.LabelMessage.Text})
                               lap.ButtonOK.PerformClick()
                           End Sub)
                Assert.Equal(expected.ErrFlg, db.Exec("select err_flg from session_d where session_id=1 and lap=2"))
                ' The Excluded column mirrors err_flg: "*" for 1 and empty for 0.
                Assert.Equal(expected.Mark, Main.DataGridViewLap.Rows(1).Cells("Excluded").Value)
            Next
        End Using
    End Sub

End Class
