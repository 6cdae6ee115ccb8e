Imports System.Data.SQLite

''' <summary>
''' One lap of session_d and its exclusion flag err_flg (0 counted, 1 excluded).
''' </summary>
Public Class LapEdit

    ''' <summary>
    ''' The connection is only stored here. ExecuteReader and ExecuteNonQuery need it to be open
    ''' when the methods run.
    ''' </summary>
    Private mConnection As SQLiteConnection
    ''' <summary>
    ''' Together with lap, this identifies the row SetErrFlg updates. Both are set by getLapData, so
    ''' it must run before DeleteLap or UnDeleteLap.
    ''' </summary>
    Private mSessionId As Integer

    Public lap As Integer
    ''' <summary>Seconds: lap_time is stored in milliseconds.</summary>
    Public lapTime As Double
    Public errFlg As Integer

    Public Sub New(ByVal pConnection As SQLiteConnection)
        mConnection = pConnection
    End Sub

    Public Sub getLapData(ByVal pSessionId As Integer, ByVal pLap As Integer)
        mSessionId = pSessionId
        Using cmd As New SQLiteCommand("select lap, lap_time, err_flg from session_d where session_id=@session_id and lap=@lap", mConnection)
            cmd.Parameters.AddWithValue("@session_id", pSessionId)
            cmd.Parameters.AddWithValue("@lap", pLap)
            Using reader As SQLiteDataReader = cmd.ExecuteReader()
                ' The result of Read is not checked. A session and lap with no row leave the
                ' reader without data, and the column reads below then throw.
                reader.Read()
                lap = CInt(reader("lap"))
                ' For example, 62345 ms becomes 62.345 s.
                lapTime = CDbl(reader("lap_time")) / 1000
                errFlg = CInt(reader("err_flg"))
            End Using
        End Using
    End Sub

    Public Sub DeleteLap()
        ' The row is kept. It is only flagged, so it stays in session_d and shows "*" in the main
        ' list.
        SetErrFlg(1)
    End Sub

    Public Sub UnDeleteLap()
        SetErrFlg(0)
    End Sub

    ''' <summary>
    ''' The lap field is used, not a parameter, so changing lap after getLapData targets a different
    ''' row of the same session.
    ''' </summary>
    Private Sub SetErrFlg(ByVal pErrFlg As Integer)
        Using cmd As New SQLiteCommand("update session_d set err_flg=@err_flg where session_id=@session_id and lap=@lap", mConnection)
            cmd.Parameters.AddWithValue("@err_flg", pErrFlg)
            cmd.Parameters.AddWithValue("@session_id", mSessionId)
            cmd.Parameters.AddWithValue("@lap", lap)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
