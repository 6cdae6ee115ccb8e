' Reads lap-timing results from a SQLite database in the application folder and pages them onto a
' display board. OpenDB must run before the query methods, which share the Connection field.
' GetResult, GetClass and GetClassAll each clear and refill their own form-level DataTable, and
' all three apply the TodayDataOnly start-time filter. UpdateBoard then draws one page of
' ResultTable from CurDispRow and advances that cursor, so repeated calls cycle through the pages.
' LoadPict shows an image stored beside fileName when one exists.
Imports System.Data.SQLite

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Public Sub OpenDB()
        Dim mDBPath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "lap2.db")
        ' When the database file is not next to the executable, a message is shown and the
        ' application exits instead of opening a connection.
        If System.IO.File.Exists(mDBPath) Then
            Connection.ConnectionString = "Version=3;Data Source=" & mDBPath & ";New=False;Compress=True;Pooling=True;Password=YOUR_DB_PASSWORD"
            Connection.Open()
        Else
            Call MsgBox("sytenix's Practiceと同じフォルダで起動してください")
            Call Application.Exit()
        End If

    End Sub

    Public Sub CloseDB()
        Connection.Close()
    End Sub

    Private Sub GetResult(ByVal pClassName As String)
        Dim sql As String

        Dim wAdapter As SQLiteDataAdapter

        Dim l_OrderByLap As String = ""
        Dim l_WHERETodayOnly As String

        ' The today filter compares session_start_time as text against today's date at midnight,
        ' so it depends on stored times using the same "yyyy-MM-dd HH:mm:ss" layout.
        If TodayDataOnly = True Then
            l_WHERETodayOnly = "and session_h.session_start_time > '" & Now.ToString("yyyy-MM-dd") & " 00:00:00'"
        Else
            l_WHERETodayOnly = ""
        End If

        Select Case SortOrder
            Case "best_lap"
                l_OrderByLap = "BestLap"
            Case "ave_lap"
                l_OrderByLap = "AveLap"
            Case "cont3"
                l_OrderByLap = "ContBest"
            ' Speed ranks the same way as best lap, because the shortest lap gives the highest
            ' speed.
            Case "speed"
                l_OrderByLap = "BestLap"
        End Select


        Dim l_Speed As String = ""
        ' Speed is track length divided by best-lap seconds, times 3600; the Km branch divides by
        ' a further 1000, e.g. 1000 / 50 s * 3600 / 1000 = 72.
        Select Case My.Settings.SpeedUnit
            Case My.MySettings.eUnit.Km
                l_Speed = My.Settings.TrackLength.ToString & "/(cast(min(session_h.best_lap) as real)/1000)*3600/1000 Speed, "
            Case My.MySettings.eUnit.Mile
                l_Speed = My.Settings.TrackLength.ToString & "/(cast(min(session_h.best_lap) as real)/1000)*3600 Speed, "
        End Select

        ' Rows are grouped per transponder, and lap columns take the minimum over its sessions,
        ' converted from milliseconds to seconds. R is 'R' only when run_flg sums to exactly 1.
        sql = "select session_h.tp_no TPNum, m_tp.class Class, m_tp.driver_name Driver, m_tp.team Team, count(session_h.session_id) Run, sum(session_h.laps) Laps, cast(min(session_h.best_lap) as real)/1000 BestLap, cast(min(session_h.ave_lap) as real)/1000 AveLap, cast(min(session_h.cont_best_lap) as real)/1000 ContBest, " & l_Speed & "case when sum(run_flg)=1 then 'R' else '' end R, m_tp.data_hide hide from session_h left join m_tp on session_h.tp_no=m_tp.tp_no "
        ' An empty class name selects every class. "where 1=1" gives the today filter's leading
        ' "and" something to attach to.
        If pClassName = "" Then
            sql = sql & "where 1=1 " & l_WHERETodayOnly & " group by session_h.tp_no order by " & l_OrderByLap
        Else
            sql = sql & "where m_tp.class =@class " & l_WHERETodayOnly & " group by session_h.tp_no order by " & l_OrderByLap
        End If

        wAdapter = New SQLiteDataAdapter(sql, Connection)
        If pClassName <> "" Then
            wAdapter.SelectCommand.Parameters.AddWithValue("@class", pClassName)
        End If
        ' Rows are cleared first so each call replaces the previous results instead of adding to
        ' them.
        ResultTable.Rows.Clear()
        wAdapter.Fill(ResultTable)
        wAdapter.Dispose()
    End Sub

    Private Sub GetClass()
        Dim sql As String

        Dim wAdapter As SQLiteDataAdapter
        Dim l_WHERETodayOnly As String

        If TodayDataOnly = True Then
            l_WHERETodayOnly = "and h.session_start_time > '" & Now.ToString("yyyy-MM-dd") & " 00:00:00'"
        Else
            l_WHERETodayOnly = ""
        End If

        ' Counts only sessions whose run_flg is '1', busiest class first. GetClassAll below counts
        ' every session and sorts by class name.
        sql = "select * from (select m.class class, count(*) cnt from m_tp m, session_h h where m.tp_no=h.tp_no and h.run_flg='1' " & l_WHERETodayOnly & " group by m.class) order by cnt desc"
        wAdapter = New SQLiteDataAdapter(sql, Connection)
        ClassTable.Rows.Clear()
        wAdapter.Fill(ClassTable)
        wAdapter.Dispose()

    End Sub

    Private Sub GetClassAll()
        Dim sql As String

        Dim wAdapter As SQLiteDataAdapter
        Dim l_WHERETodayOnly As String

        If TodayDataOnly = True Then
            l_WHERETodayOnly = "and h.session_start_time > '" & Now.ToString("yyyy-MM-dd") & " 00:00:00'"
        Else
            l_WHERETodayOnly = ""
        End If

        sql = "select * from (select m.class class, count(*) cnt from m_tp m, session_h h where m.tp_no=h.tp_no " & l_WHERETodayOnly & " group by m.class) order by class"
        wAdapter = New SQLiteDataAdapter(sql, Connection)
        ClassAllTable.Rows.Clear()
        wAdapter.Fill(ClassAllTable)
        wAdapter.Dispose()

    End Sub

    Private Sub UpdateBoard()
        Dim l_row As Integer
        Try
            ClearAllRow()
            For l_row = 0 To DispRowCount - 1
                ' Stops early when the last page has fewer rows than DispRowCount.
                If l_row + CurDispRow > ResultTable.Rows.Count - 1 Then Exit For
                ' A blank driver name is replaced in ResultTable itself by the transponder number.
                If ResultTable.Rows(l_row + CurDispRow).Item("Driver").ToString = "" Then
                    ResultTable.Rows(l_row + CurDispRow).Item("Driver") = ResultTable.Rows(l_row + CurDispRow).Item("TPNum")
                End If
                WriteBoard(l_row, l_row + CurDispRow, ResultTable)
            Next
            ' With 25 rows and DispRowCount 10, CurDispRow goes 0, 10, 20, then 30, which wraps
            ' back to 0.
            CurDispRow = CurDispRow + DispRowCount
            If CurDispRow > ResultTable.Rows.Count - 1 Then
                CurDispRow = 0
            End If
            ' The 10-second interval is set only when the results span more than one page.
            If ResultTable.Rows.Count > DispRowCount Then
                TimerUpdate.Interval = 10000
            End If
        Catch ex As Exception
            PostExceptionLog("UpdateBoard ", ex.Message)
            GroupBoxTitle.Text = "error"
        End Try

    End Sub

    Private Sub LoadPict()
        Dim l_bmpFileName As String
        ' Replaces the last four characters of fileName with ".png", e.g. "board.csv" becomes
        ' "board.png".
        l_bmpFileName = fileName.Substring(0, fileName.Length - 4) + ".png"


        If System.IO.File.Exists(l_bmpFileName) Then
            With PictureBoxBar
                .Load(l_bmpFileName)
                .Visible = True
                .SizeMode = PictureBoxSizeMode.Zoom
            End With
        Else
            PictureBoxBar.Visible = False
            ' Height is zeroed so that the hidden picture takes up no space.
            PictureBoxBar.Height = 0
        End If
    End Sub


End Class
