''' <summary>
''' Edits one TP record held in a TPInfo object built on FormMain.con. The caller runs SetTPNum to
''' load the record and fill the text boxes, then shows the form; OK copies the trimmed fields back
''' and saves, Cancel just closes. mAdminMode must be set before the form is shown, since only then
''' is the hide-data check box made visible.
''' </summary>
Public Class FormTP

    Private mTPInfo As New TPInfo(FormMain.con)
    Public mAdminMode As Boolean = False

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' An entry flagged as hidden must still carry a driver name; otherwise the message appears
        ' and nothing is saved.
        If CheckBoxHideData.Checked And TextBoxDriver.Text.Trim = "" Then
            MsgBox(My.Resources.TPString1, MsgBoxStyle.Information)
            Exit Sub
        End If


        mTPInfo.ClassName = TextBoxClass.Text.Trim
        mTPInfo.TeamName = TextBoxTeam.Text.Trim
        mTPInfo.DriverName = TextBoxDriver.Text.Trim
        mTPInfo.DriverNameSub = TextBoxDriverSub.Text.Trim
        mTPInfo.MailAddress = TextBoxMailAdd.Text.Trim
        ' HideData is stored as an integer flag, 1 for checked and 0 otherwise, matching the test
        ' in SetTPNum.
        If CheckBoxHideData.Checked Then
            mTPInfo.HideData = 1
        Else
            mTPInfo.HideData = 0
        End If
        mTPInfo.saveTPInfo()

        Me.Close()

    End Sub

    Public Sub SetTPNum(ByVal pTPNUM As String)

        'データベースに問い合わせて情報を生成

        mTPInfo.getTPinfo(pTPNUM)

        TextBoxTPNum.Text = mTPInfo.TPNum
        TextBoxClass.Text = mTPInfo.ClassName
        TextBoxTeam.Text = mTPInfo.TeamName
        TextBoxDriver.Text = mTPInfo.DriverName
        TextBoxDriverSub.Text = mTPInfo.DriverNameSub
        TextBoxMailAdd.Text = mTPInfo.MailAddress
        ' A loaded address is masked; an empty box stays unmasked so new typing is readable.
        If TextBoxMailAdd.Text = "" Then
            TextBoxMailAdd.UseSystemPasswordChar = False
        Else
            TextBoxMailAdd.UseSystemPasswordChar = True
        End If

        If mTPInfo.HideData = 1 Then
            CheckBoxHideData.Checked = True
        Else
            CheckBoxHideData.Checked = False
        End If

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub FormTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Whether the address can be edited comes from the lapMail user setting.
        TextBoxMailAdd.Enabled = My.Settings.lapMail

    End Sub

    Private Sub TextBoxMailAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMailAdd.TextChanged

        ' Clearing the box drops the masking that SetTPNum set.
        If TextBoxMailAdd.Text = "" Then
            TextBoxMailAdd.UseSystemPasswordChar = False
        End If

        ' Turns wide characters into narrow ones, so full-width letters typed through an IME
        ' become ASCII. The text is reassigned only when it differs, so the nested TextChanged
        ' call finds nothing to change and stops.
        Dim convString As String = StrConv(TextBoxMailAdd.Text, VbStrConv.Narrow, 0)

        If TextBoxMailAdd.Text <> convString Then
            TextBoxMailAdd.Text = convString
        End If

    End Sub

    Private Sub FormTP_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        CheckBoxHideData.Visible = mAdminMode
        TextBoxClass.Focus()

    End Sub

End Class
