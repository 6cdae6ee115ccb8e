Imports System.Data.SQLite

''' <summary>
''' A transponder's row of m_tp: its class, team, drivers, mail address and hide flag.
''' </summary>
Public Class TPInfo

    Private mConnection As SQLiteConnection

    Public TPNum As String = ""
    Public ClassName As String = ""
    Public TeamName As String = ""
    Public DriverName As String = ""
    Public DriverNameSub As String = ""
    Public MailAddress As String = ""
    Public HideData As Integer = 0

    Public Sub New(ByVal pConnection As SQLiteConnection)
        mConnection = pConnection
    End Sub

    ''' <summary>
    ''' Loads the row of pTPNum. An unknown number gives that number with empty fields and HideData 0.
    ''' </summary>
    Public Sub getTPinfo(ByVal pTPNum As String)
        TPNum = pTPNum
        ClassName = ""
        TeamName = ""
        DriverName = ""
        DriverNameSub = ""
        MailAddress = ""
        HideData = 0
        Using cmd As New SQLiteCommand("select class, team, driver_name, driver_name_sub, mail_address, data_hide from m_tp where tp_no=@tp_no", mConnection)
            cmd.Parameters.AddWithValue("@tp_no", pTPNum)
            Using reader As SQLiteDataReader = cmd.ExecuteReader()
                If reader.Read() Then
                    ClassName = reader("class").ToString
                    TeamName = reader("team").ToString
                    DriverName = reader("driver_name").ToString
                    DriverNameSub = reader("driver_name_sub").ToString
                    MailAddress = reader("mail_address").ToString
                    HideData = CInt(Val(reader("data_hide").ToString))
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Inserts the row, or replaces the one with the same tp_no.
    ''' </summary>
    Public Sub saveTPInfo()
        Using cmd As New SQLiteCommand("insert or replace into m_tp(tp_no, class, team, driver_name, driver_name_sub, mail_address, data_hide) values(@tp_no, @class, @team, @driver_name, @driver_name_sub, @mail_address, @data_hide)", mConnection)
            cmd.Parameters.AddWithValue("@tp_no", TPNum)
            cmd.Parameters.AddWithValue("@class", ClassName)
            cmd.Parameters.AddWithValue("@team", TeamName)
            cmd.Parameters.AddWithValue("@driver_name", DriverName)
            cmd.Parameters.AddWithValue("@driver_name_sub", DriverNameSub)
            cmd.Parameters.AddWithValue("@mail_address", MailAddress)
            cmd.Parameters.AddWithValue("@data_hide", HideData)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Adds or replaces the transponders of a text file, one a line: number, class, team, driver, driver
    ''' sub, mail address and hide flag, separated by commas. A file that cannot be read, or a line without
    ''' a numeric number, changes nothing: a message says why and the result is False.
    ''' </summary>
    Public Function Import(ByVal pFileName As String) As Boolean
        Dim lines() As String
        Try
            lines = System.IO.File.ReadAllLines(pFileName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import")
            Return False
        End Try

        For i As Integer = 0 To lines.Length - 1
            If Not IsNumeric(lines(i).Split(","c)(0)) Then
                MsgBox("Line " & (i + 1).ToString & " has no transponder number: " & lines(i), MsgBoxStyle.Exclamation, "Import")
                Return False
            End If
        Next

        Using tran As SQLiteTransaction = mConnection.BeginTransaction()
            For Each line As String In lines
                ' The commas added at the end leave missing trailing fields empty.
                Dim fields() As String = (line & ",,,,,,").Split(","c)
                TPNum = fields(0).Trim
                ClassName = fields(1).Trim
                TeamName = fields(2).Trim
                DriverName = fields(3).Trim
                DriverNameSub = fields(4).Trim
                MailAddress = fields(5).Trim
                HideData = CInt(Val(fields(6)))
                saveTPInfo()
            Next
            tran.Commit()
        End Using
        Return True
    End Function

End Class
