''' <summary>
''' Edits the track name, track length, speed unit and extra lap info stored in My.Settings. Shown
''' copies the saved values into the controls. OK closes the dialog only after the length passes the
''' numeric check. FormClosing writes the controls back and saves only when DialogResult is OK, so
''' Cancel or any other close leaves the settings unchanged.
''' </summary>
Public Class DialogConfig


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A track length that is no number would throw in FormClosing, so the dialog stays open.
        If Not IsNumeric(TextBoxLength.Text) Then
            MsgBox("Track Length must be a number.", MsgBoxStyle.Information, "Config")
            TextBoxLength.Focus()
            Return
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogConfig_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        With My.Settings
            TextBoxTrackName.Text = .TrackName
            TextBoxLength.Text = .TrackLength.ToString
            ' If SpeedUnit matches neither case, neither unit button is checked.
            Select Case .SpeedUnit
                Case My.MySettings.eUnit.Km
                    RadioButtonKm.Checked = True
                Case My.MySettings.eUnit.Mile
                    RadioButtonMile.Checked = True
            End Select
            ' An AddInfo value outside these three cases leaves every info button unchecked.
            Select Case .AddInfo
                Case My.MySettings.eAddInfo.AveLAP
                    RadioButtonAve.Checked = True
                Case My.MySettings.eAddInfo.BestLAP
                    RadioButtonC3.Checked = True
                Case My.MySettings.eAddInfo.Speed
                    RadioButtonSpeed.Checked = True
            End Select
        End With
    End Sub

    Private Sub DialogConfig_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            With My.Settings
                .TrackName = TextBoxTrackName.Text
                .TrackLength = CDbl(TextBoxLength.Text)
                ' Any state other than Km checked, including neither button checked, is saved as
                ' Mile.
                If RadioButtonKm.Checked Then
                    .SpeedUnit = My.MySettings.eUnit.Km
                Else
                    .SpeedUnit = My.MySettings.eUnit.Mile
                End If
                If RadioButtonAve.Checked Then
                    .AddInfo = My.MySettings.eAddInfo.AveLAP
                ElseIf RadioButtonC3.Checked Then
                    .AddInfo = My.MySettings.eAddInfo.BestLAP
                Else
                    .AddInfo = My.MySettings.eAddInfo.Speed
                End If
                ' Without Save the new values would last only for this run.
                .Save()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Both unit buttons share this handler, so the length label follows whichever button is
    ''' checked: "m" for Km, otherwise "mile".
    ''' </summary>
    Private Sub RadioButtonUnit_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonKm.CheckedChanged, RadioButtonMile.CheckedChanged
        If RadioButtonKm.Checked Then
            LabelUnit.Text = "m"
        Else
            LabelUnit.Text = "mile"
        End If
    End Sub
End Class
