''' <summary>
''' Main window whose menu opens the Options, update-check and About dialogs modally, as a new
''' instance on each click, and whose Exit item closes the window.
''' </summary>
Public Class frmMain

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim _Frm As New frmOptions
        _Frm.ShowDialog()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Dim _Frm As New frmWebUpdate
        _Frm.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim _Frm As New frmAbout
        _Frm.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the shown main window also disposes it, which the start test checks after
        ' pressing Exit.
        Me.Close()
    End Sub
End Class
