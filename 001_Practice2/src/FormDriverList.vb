''' <summary>
''' Shows the driver list from the m_tp table, one row per tp_no in ascending order, with the class,
''' the driver name and a '*' in the Secret column where data_hide is 1. The registration menu opens
''' FormTP in admin mode for the first selected row, then reloads the grid once that dialog closes
''' so any changes appear. OK only closes the form.
''' </summary>
Public Class FormDriverList
    Public Connection As System.Data.SQLite.SQLiteConnection
    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: コンストラクタ
    '// 機能:
    '// 返り値: なし
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: UpdateList
    '// 機能: リストの更新
    '// 返り値: なし
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Public Sub UpdateList()
        Dim sql As String
        Dim adapter As System.Data.SQLite.SQLiteDataAdapter
        Dim table As System.Data.DataTable
        ' The TPNum alias is the column name ShowTPMaster reads from the selected row, so renaming
        ' it here breaks that lookup.
        sql = "select tp_no TPNum, class Class, driver_name Driver, case when data_hide=1 then '*' else '' end Secret from m_tp order by tp_no"
        adapter = New System.Data.SQLite.SQLiteDataAdapter(sql, FormMain.con)
        table = New System.Data.DataTable
        table.Clear()
        adapter.Fill(table)
        adapter.Dispose()
        DataGridView1.DataSource = table
        ' Widths and the centred alignment are set by position, so they follow the select list
        ' order: number, class, driver, then Secret.
        DataGridView1.Columns(0).Width = 60
        DataGridView1.Columns(1).Width = 60
        DataGridView1.Columns(2).Width = 120
        DataGridView1.Columns(3).Width = 50
        DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: RegisterNameToolStripMenuItem_Click
    '// 機能: 名前登録
    '// 返り値: なし
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Private Sub RegisterNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterNameToolStripMenuItem.Click
        ShowTPMaster()
        ' Runs after ShowDialog returns, and also when nothing was selected and no dialog was
        ' shown.
        UpdateList()
    End Sub
    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: TPMasterの表示
    '// 機能:
    '// 返り値: なし
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Public Sub ShowTPMaster()
        Try
            If DataGridView1.SelectedRows.Count > 0 Then
                ' Only the first selected row is used. With no selection the dialog is not shown,
                ' and any exception raised in these steps is caught and ignored.
                FormTP.SetTPNum(DataGridView1.SelectedRows(0).Cells("TPNum").Value.ToString)
                FormTP.mAdminMode = True
                FormTP.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
End Class
