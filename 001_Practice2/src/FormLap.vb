''' <summary>
''' Lets the user exclude a lap time from a session or restore it. SetLap loads the lap through
''' LapEdit, shows its number and time, and picks the message from errFlg. OK then calls DeleteLap
''' when errFlg is 0 and UnDeleteLap otherwise, so SetLap must run before OK. Cancel closes the form
''' without changing anything.
''' </summary>
Public Class FormLap

    ''' <summary>
    ''' Built once per form instance, using whatever connection FormMain.con holds at that moment.
    ''' </summary>
    Private mLapEdit As LapEdit = New LapEdit(FormMain.con)

    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: LAPの設定
    '// 機能: 
    '// 返り値: 
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Public Sub SetLap(ByVal pSessionId As String, ByVal pLap As String)

        ' Both strings must convert with CInt, so "12" becomes 12. Non-numeric text raises an
        ' exception here, before any field on the form is filled.
        mLapEdit.getLapData(CInt(pSessionId), CInt(pLap))

        TextBoxLap.Text = mLapEdit.lap.ToString
        TextBoxLapTime.Text = mLapEdit.lapTime.ToString

        If mLapEdit.errFlg = 0 Then
            LabelMessage.Text = My.Resources.LapDeleteString1
        Else
            LabelMessage.Text = My.Resources.LapDeleteString2
        End If

    End Sub

    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: キャンセルボタン押下
    '// 機能: 画面を閉じる
    '// 返り値: 
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    '//-------------------------------------------------------------------------------------------------------
    '// モジュール名: OKボタン押下
    '// 機能: DB更新(ラップタイムの除外を更新)
    '// 返り値: 
    '// 備考:
    '//-------------------------------------------------------------------------------------------------------
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' errFlg still holds the value left by the last getLapData call in SetLap, so the action
        ' matches the message the user saw.
        If mLapEdit.errFlg = 0 Then
            mLapEdit.DeleteLap()
        Else
            mLapEdit.UnDeleteLap()
        End If

        Me.Close()

    End Sub
End Class
