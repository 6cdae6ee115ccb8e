''' <summary>
''' Keeps the splash window visibly painted while other work holds the UI thread: on load, on first
''' show and whenever the status label's text changes, it forces a repaint and then pumps pending
''' window messages with Application.DoEvents.
''' </summary>
Public Class FormSplash

    Private Sub FormSplash_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Refresh()
        Application.DoEvents()
    End Sub
    Private Sub FormSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Refresh()
        Application.DoEvents()
    End Sub
    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
        Application.DoEvents()
    End Sub
    Private Sub LabelStat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelStat.TextChanged
        Me.Refresh()
        Application.DoEvents()
    End Sub
End Class
