Imports System.Data.SQLite

''' <summary>
''' The practice program's main window: opens lap2.db, lists the laps and opens the dialogs.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Opened once in FormMain_Load. Every query in this class runs on it, and the config form is
    ''' handed this same object.
    ''' </summary>
    Public con As SQLiteConnection

    ''' <summary>
    ''' Opens lap2.db in the program's folder, creating the file and its tables where missing, while the
    ''' splash shows what is being done.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show does not block, so Load keeps running while each stage writes its status to
        ' LabelStat before that stage's work starts.
        FormSplash.Show()
        FormSplash.LabelStat.Text = "Opening lap2.db"
        con = New SQLiteConnection("Version=3;Data Source=" & System.IO.Path.Combine(My.Application.Info.DirectoryPath, "lap2.db") & ";New=False;Compress=True;Pooling=True;Password=YOUR_DB_PASSWORD")
        ' The connection is opened before the create statements because they, and UpdateLapList,
        ' need an open connection.
        con.Open()

        FormSplash.LabelStat.Text = "Creating tables"
        ' All three statements run in one ExecuteNonQuery call. Because of "if not exists", this
        ' runs on every start without touching tables that already exist or their rows. The key
        ' (session_id, lap) allows one row per lap of a session, and err_flg defaults to 0, so a
        ' new lap is counted.
        Using cmd As New SQLiteCommand("create table if not exists m_tp(tp_no INTEGER PRIMARY KEY, class TEXT, team TEXT, driver_name TEXT, driver_name_sub TEXT, mail_address TEXT, data_hide INTEGER DEFAULT 0);" &
                                       "create table if not exists session_h(session_id INTEGER PRIMARY KEY, tp_no INTEGER, session_start_time TEXT, laps INTEGER, best_lap INTEGER, ave_lap INTEGER, cont_best_lap INTEGER, run_flg INTEGER);" &
                                       "create table if not exists session_d(session_id INTEGER, lap INTEGER, lap_time INTEGER, err_flg INTEGER DEFAULT 0, PRIMARY KEY(session_id, lap))", con)
            cmd.ExecuteNonQuery()
        End Using

        FormSplash.LabelStat.Text = "Loading laps"
        ' This must follow the table creation, because the select reads session_d and session_h.
        UpdateLapList()
        FormSplash.Close()
    End Sub

    Private Sub UpdateLapList()
        Dim sql As String
        Dim adapter As SQLiteDataAdapter
        Dim table As New DataTable
        ' lap_time is in milliseconds and is cast to real before dividing, so 62345 becomes 62.345
        ' rather than an integer quotient. The left join keeps laps that have no session_h row,
        ' and their TPNum is null. The aliases are the column names the grid handlers look up.
        sql = "select d.session_id SessionID, h.tp_no TPNum, d.lap Lap, cast(d.lap_time as real)/1000 LapTime, case when d.err_flg=1 then '*' else '' end Excluded from session_d d left join session_h h on d.session_id=h.session_id order by d.session_id, d.lap"
        adapter = New SQLiteDataAdapter(sql, con)
        adapter.Fill(table)
        adapter.Dispose()
        ' Each reload binds a freshly filled table, replacing the previous one.
        DataGridViewLap.DataSource = table
    End Sub

    ''' <summary>
    ''' Deletes every session and lap; the transponders' names stay.
    ''' </summary>
    Public Sub DeleteAllData()
        Using cmd As New SQLiteCommand("delete from session_h; delete from session_d", con)
            cmd.ExecuteNonQuery()
        End Using
        ' Reloading shows the emptied lap list straight away.
        UpdateLapList()
    End Sub

    Private Sub DataGridViewLap_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridViewLap.CellDoubleClick
        ' A double-click on the header row chooses no lap.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridViewLap.Rows(e.RowIndex)
            ' The cells are found by the aliases given in UpdateLapList's select, and both values
            ' are passed as text.
            FormLap.SetLap(.Cells("SessionID").Value.ToString, .Cells("Lap").Value.ToString)
        End With
        ' The dialog is modal, so the reload below runs only after it closes and shows any change
        ' made in it.
        FormLap.ShowDialog()
        UpdateLapList()
    End Sub

    Private Sub RegisterNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterNameToolStripMenuItem.Click
        ' This guard is needed because SelectedRows(0) does not exist when nothing is selected.
        ' For a lap with no session_h row, TPNum is DBNull, and ToString then gives an empty
        ' string.
        If DataGridViewLap.SelectedRows.Count > 0 Then
            FormTP.SetTPNum(DataGridViewLap.SelectedRows(0).Cells("TPNum").Value.ToString)
            FormTP.ShowDialog()
        End If
    End Sub

    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        ' The connection is assigned before ShowDialog, so the dialog works on the same open
        ' database.
        FormConfig.Connection = con
        FormConfig.ShowDialog()
    End Sub

End Class
