' Edits the application's stored settings in a dialog. The constructor fills the serial-port list
' and sets which connection controls show. The first Activated after opening copies My.Settings
' into the controls, and OK checks the track name and writes every control back before closing. A
' failed save reloads the stored values and keeps the dialog open. The mLoaded flag links
' Activated and FormClosed so that controls reload once for each opening. Other buttons pass work
' to other forms: deleting all data, importing a file through TPInfo, and editing the driver list
' with this form's Connection.
Imports System.Data.SQLite

Public Class FormConfig

    ''' <summary>
    ''' This class uses the connection only by handing it to FormDriverList before that dialog
    ''' opens.
    ''' </summary>
    Public Connection As SQLiteConnection
    ''' <summary>
    ''' True from the first Activated after the form opens until FormClosed.
    ''' </summary>
    Private mLoaded As Boolean

    Public Sub New()

        InitializeComponent()

        ' The list is built once, when the form is created. The saved setting is the index within
        ' this list, so if the set of ports changes, the same index can name a different port.
        Dim sPorts() As String = System.IO.Ports.SerialPort.GetPortNames
        ComboBoxComPort.Items.AddRange(sPorts)

        TextBoxIpAdd.Visible = False
        LabelIpAdd.Visible = False
        CheckBoxRC2Mode.Visible = True
        ComboBoxComPort.Visible = True
        LabelComPort.Visible = True

    End Sub

    ''' <summary>
    ''' Changes the combo's selection as a side effect.
    ''' </summary>
    Public Function GetComportName() As String
        GetComportName = ""
        ' Example: with two ports and comPortID = 2 the index is out of range, so the selection is
        ' cleared and "com1" is returned. A saved -1, meaning nothing was selected, passes this
        ' test, leaves the text empty and also falls back to "com1".
        If My.Settings.comPortID < ComboBoxComPort.Items.Count Then
            ComboBoxComPort.SelectedIndex = My.Settings.comPortID
            GetComportName = ComboBoxComPort.Text
        Else
            ComboBoxComPort.SelectedIndex = -1
        End If
        If GetComportName = "" Then
            GetComportName = "com1"
        End If
    End Function

    Public Function GetDecoderIPAddress() As String
        ' Returns the text exactly as typed; no IP check is done on this path.
        GetDecoderIPAddress = TextBoxIpAdd.Text
    End Function

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click

        ' The track name is the only field checked here. Bad numbers in the lap fields are caught
        ' by the conversions in SaveMySettings.
        If TextBoxTrackName.Text = "" Then
            MsgBox(My.Resources.ConfigString1, MsgBoxStyle.Information, "Config")
            TextBoxTrackName.Focus()
            Return
        End If

        ' On a failed save the dialog stays open so the user can correct the input.
        If Not SaveMySettings() Then Return

        Me.Close()

    End Sub

    'アプリケーション設定の保存
    Private Function SaveMySettings() As Boolean

        Try
            With My.Settings
                .trackName = TextBoxTrackName.Text
                ' CDbl parses with the current culture and CInt rounds, so "90.6" is stored as 91.
                ' Non-numeric text throws, and the Catch below handles it.
                .lapMin = CInt(CDbl(TextBoxMinLap.Text))
                .lapMax = CInt(CDbl(TextBoxMaxLap.Text))
                ' Activated treats any nonzero value as the Start choice, so -1 round-trips
                ' correctly.
                If RadioButtonToday.Checked = True Then
                    .displayData = 0
                Else
                    .displayData = -1
                End If
                .lapMail = CheckBoxLapMail.Checked
                .timeRead = CheckBoxTimeRead.Checked
                .timeReadLang = ComboBoxTimeReadLanguage.SelectedIndex
                ' Stores the list index, not the port name. It is -1 when no port is selected.
                .comPortID = ComboBoxComPort.SelectedIndex
                .decoderIPAdd = TextBoxIpAdd.Text
                .configPasswd = TextBoxConfigPasswd.Text
                .expectedTime3 = CheckBoxET3.Checked
                .expectedTime5 = CheckBoxET5.Checked
                .expectedTime8 = CheckBoxET8.Checked
                .expectedTime10 = CheckBoxET10.Checked
                .lapMailClassResult = CheckBoxClassResult.Checked
                .enableLapD = CheckBoxUseLapD.Checked
                .rc2Mode = CheckBoxRC2Mode.Checked
                .iLapMode = CheckBoxILapMode.Checked
                If RadioButtonCon3.Checked = True Then
                    .AddInfo = 0
                Else
                    .AddInfo = 1
                End If
                .secretMode = CheckBoxSecretMode.Checked
                .shutdownPasswd = CheckBoxApplicationShutdown.Checked
                .registNamePasswd = CheckBoxRegisterName.Checked
                ' Turns the combo index into a number of months. Any other index, such as -1 when
                ' nothing is selected, leaves autoDeleteMonth unchanged.
                Select Case ComboBoxAutoDelete.SelectedIndex
                    Case 0 '自動削除しない
                        .autoDeleteMonth = 0
                    Case 1 '自動削除1か月
                        .autoDeleteMonth = 1
                    Case 2 '自動削除3か月
                        .autoDeleteMonth = 3
                    Case 3 '自動削除6か月
                        .autoDeleteMonth = 6
                    Case 4 '自動削除1年
                        .autoDeleteMonth = 12
                End Select
                ' Until Save runs, the assignments above exist only in memory, which is why Reload
                ' can discard them.
                .Save()
            End With
        Catch ex As Exception
            ' Settings assigned before the failing line are put back as stored, and the form stays
            ' open.
            My.Settings.Reload()
            MsgBox(My.Resources.ConfigString3, MsgBoxStyle.Information, "Config")
            Return False
        End Try
        Return True

    End Function

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, including after a message box or the
    ''' driver-list dialog closes. Only the first time after the form opens are the controls loaded
    ''' from the stored settings, so values not yet saved stay.
    ''' </summary>
    Private Sub FormConfig_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        ' Without this check, each return of focus would overwrite the user's unsaved edits with
        ' the stored values.
        If mLoaded Then Return
        mLoaded = True
        TextBoxTrackName.Text = My.Settings.trackName
        TextBoxMinLap.Text = My.Settings.lapMin.ToString
        TextBoxMaxLap.Text = My.Settings.lapMax.ToString
        If My.Settings.displayData <> 0 Then
            RadioButtonStart.Checked = True
        Else
            RadioButtonToday.Checked = True
        End If
        CheckBoxLapMail.Checked = My.Settings.lapMail
        CheckBoxTimeRead.Checked = My.Settings.timeRead
        ComboBoxTimeReadLanguage.SelectedIndex = My.Settings.timeReadLang
        ' Same range check as GetComportName. It keeps an index that is too large from throwing
        ' when the port list has become shorter.
        If My.Settings.comPortID < ComboBoxComPort.Items.Count Then
            ComboBoxComPort.SelectedIndex = My.Settings.comPortID
        Else
            ComboBoxComPort.SelectedIndex = -1
        End If
        TextBoxIpAdd.Text = My.Settings.decoderIPAdd
        TextBoxConfigPasswd.Text = My.Settings.configPasswd
        CheckBoxET3.Checked = My.Settings.expectedTime3
        CheckBoxET5.Checked = My.Settings.expectedTime5
        CheckBoxET8.Checked = My.Settings.expectedTime8
        CheckBoxET10.Checked = My.Settings.expectedTime10
        CheckBoxClassResult.Checked = My.Settings.lapMailClassResult
        CheckBoxUseLapD.Checked = My.Settings.enableLapD
        CheckBoxRC2Mode.Checked = My.Settings.rc2Mode
        CheckBoxILapMode.Checked = My.Settings.iLapMode

        If My.Settings.AddInfo = 0 Then
            RadioButtonCon3.Checked = True
        Else
            RadioButtonAve.Checked = True
        End If
        CheckBoxSecretMode.Checked = My.Settings.secretMode
        ' Set directly because assigning Checked a value it already has does not raise
        ' CheckedChanged, so the handler below would not update the button.
        ButtonDriverListEdit.Enabled = My.Settings.secretMode

        ' A stored value other than 0, 1, 3, 6 or 12 leaves the combo's selection unchanged.
        Select Case My.Settings.autoDeleteMonth
            Case 0 '自動削除しない
                ComboBoxAutoDelete.SelectedIndex = 0
            Case 1
                ComboBoxAutoDelete.SelectedIndex = 1
            Case 3
                ComboBoxAutoDelete.SelectedIndex = 2
            Case 6
                ComboBoxAutoDelete.SelectedIndex = 3
            Case 12
                ComboBoxAutoDelete.SelectedIndex = 4
        End Select

        CheckBoxApplicationShutdown.Checked = My.Settings.shutdownPasswd
        CheckBoxRegisterName.Checked = My.Settings.registNamePasswd

        CheckBoxRC2Mode.Visible = True
        CheckBoxILapMode.Visible = True
        TextBoxIpAdd.Visible = False
        LabelIpAdd.Visible = False

    End Sub

    Private Sub FormConfig_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Clearing the flag makes the next opening reload the stored settings, which drops edits
        ' that were left unsaved by Cancel.
        mLoaded = False

    End Sub

    Private Sub CheckBoxLapMail_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxLapMail.CheckedChanged

        ButtonMailTest.Enabled = CheckBoxLapMail.Checked

    End Sub

    Private Sub ButtonDelData_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDelData.Click

        ' All data is deleted only when the confirmation dialog returns OK.
        If DialogLapAllDelete.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Call FormMain.DeleteAllData()
        End If

    End Sub

    Private Sub ButtonMasterImport_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMasterImport.Click

        If OpenFileDialogTPImport.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The success message shows only when Import returns True. A False result shows
            ' nothing here.
            If New TPInfo(FormMain.con).Import(OpenFileDialogTPImport.FileName) Then
                MessageBox.Show(My.Resources.ConfigString6)
            End If
        End If

    End Sub

    Private Sub ButtonDriverListEdit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDriverListEdit.Click

        ' The connection is assigned before UpdateList so the list is filled through this form's
        ' connection.
        FormDriverList.Connection = Me.Connection
        FormDriverList.UpdateList()
        FormDriverList.ShowDialog()

    End Sub

    Private Sub CheckBoxSecretMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSecretMode.CheckedChanged

        ButtonDriverListEdit.Enabled = CheckBoxSecretMode.Checked

    End Sub

    Private Sub CheckBoxRC2Mode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRC2Mode.CheckedChanged
        ' Together with the handler below, this keeps the two modes mutually exclusive. Clearing
        ' the other box raises its handler, which does nothing for an unchecked box, so the two
        ' handlers cannot loop.
        If CheckBoxRC2Mode.Checked Then
            CheckBoxILapMode.Checked = False
        End If
    End Sub

    Private Sub CheckBoxILapMode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxILapMode.CheckedChanged
        If CheckBoxILapMode.Checked Then
            CheckBoxRC2Mode.Checked = False
        End If
    End Sub

    Public Function IsValidIPAddress(ByVal pIpAddress As String) As Boolean
        Dim vIp As System.Net.IPAddress = Nothing
        ' The result only reports whether TryParse succeeded. The parsed address is thrown away.
        Return System.Net.IPAddress.TryParse(pIpAddress, vIp)
    End Function

End Class
