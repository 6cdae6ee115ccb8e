Imports System.Data.SQLite
Imports System.Reflection

' The forms share one display and the programs' settings: one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' forms the way a user does: clicks, timer ticks and answers to the dialogs
''' and message boxes that open on top of them.
''' </summary>
Module Ui

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Raises pTarget's event pEvent through its On... method, as a user or the system does.</summary>
    Sub Raise(pTarget As Object, pEvent As String, Optional pArgs As EventArgs = Nothing)
        pTarget.GetType().GetMethod("On" & pEvent, Hidden).Invoke(pTarget, {If(pArgs, EventArgs.Empty)})
    End Sub

    Sub Click(pControl As Control)
        Raise(pControl, "Click")
    End Sub

    Sub Tick(pTimer As Timer)
        Raise(pTimer, "Tick")
    End Sub

    ''' <summary>Runs pAction in another current folder, as when a program is started from elsewhere.</summary>
    Sub FromAnotherFolder(pAction As Action)
        Dim folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            pAction()
        Finally
            Environment.CurrentDirectory = folder
        End Try
    End Sub

    Function Field(pObject As Object, pName As String) As Object
        Return pObject.GetType().GetField(pName, Hidden).GetValue(pObject)
    End Function

    ''' <summary>
    ''' Runs pAction while a timer hands each form that it opens (a dialog shown with ShowDialog) to
    ''' pAnswer, and closes each message box. Returns the message boxes' texts. An exception thrown by
    ''' pAnswer closes its form and is thrown again once pAction returns; so is a pAnswer that got no form.
    ''' </summary>
    Function WhileShown(pAction As Action, Optional pAnswer As Action(Of Form) = Nothing) As List(Of String)
        Dim known As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
        Dim messages As New List(Of String)
        Dim failure As Exception = Nothing
        Dim answered As Boolean = False
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    known.RemoveAll(Function(f) Not f.Visible)
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If Not f.Visible OrElse known.Contains(f) Then Continue For
                        known.Add(f)
                        If f.GetType().Name = "MessageBoxForm" Then
                            messages.Add(CStr(Field(f, "msgbox_text")))
                            f.Close()
                            Continue For
                        End If
                        If pAnswer Is Nothing Then Continue For
                        answered = True
                        Try
                            pAnswer(f)
                        Catch ex As Exception
                            failure = If(failure, ex)
                            f.Close()
                        End Try
                    Next
                End Sub
            timer.Start()
            pAction()
        End Using
        If failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", failure)
        If pAnswer IsNot Nothing AndAlso Not answered Then Throw New Exception("No dialog opened")
        Return messages
    End Function

End Module

''' <summary>
''' lap2.db in the current folder, opened with the timing board's connection string; made anew with
''' the tables that the board reads unless the practice program made it.
''' </summary>
Class Lap2Db
    Implements IDisposable

    Public Const ConnectionString As String = "Version=3;Data Source=lap2.db;New=False;Compress=True;Pooling=True;Password=YOUR_DB_PASSWORD"
    Private ReadOnly con As SQLiteConnection

    Sub New(Optional pBoardTables As Boolean = True)
        If pBoardTables Then
            SQLiteConnection.ClearAllPools()
            IO.File.Delete("lap2.db")
        End If
        con = New SQLiteConnection(ConnectionString)
        con.Open()
        If Not pBoardTables Then Exit Sub
        Exec("create table m_tp(tp_no INTEGER PRIMARY KEY, class TEXT, team TEXT, driver_name TEXT, data_hide INTEGER DEFAULT 0)")
        Exec("create table session_h(session_id INTEGER PRIMARY KEY, tp_no INTEGER, session_start_time TEXT, laps INTEGER, best_lap INTEGER, ave_lap INTEGER, cont_best_lap INTEGER, run_flg INTEGER)")
    End Sub

    ''' <summary>Runs pSql with pValues as its parameters @p0, @p1, ...; returns its first value.</summary>
    Function Exec(pSql As String, ParamArray pValues() As Object) As Object
        Using cmd As New SQLiteCommand(pSql, con)
            For i As Integer = 0 To pValues.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, pValues(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Sub Tp(pNo As Integer, pClass As String, pTeam As String, pDriver As String)
        Exec("insert into m_tp(tp_no, class, team, driver_name) values(@p0, @p1, @p2, @p3)", pNo, pClass, pTeam, pDriver)
    End Sub

    ''' <summary>A session of pTp started today, with lap times in milliseconds.</summary>
    Sub Session(pTp As Integer, pLaps As Integer, pBest As Integer, pAve As Integer, pCont As Integer, Optional pRunning As Boolean = False, Optional pStart As Date = Nothing)
        If pStart = Nothing Then pStart = Now
        Exec("insert into session_h(tp_no, session_start_time, laps, best_lap, ave_lap, cont_best_lap, run_flg) values(@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
             pTp, pStart.ToString("yyyy-MM-dd HH:mm:ss"), pLaps, pBest, pAve, pCont, If(pRunning, 1, 0))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        con.Dispose()
    End Sub
End Class
