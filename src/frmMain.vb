''' <summary>
''' Main window whose menu opens the wizard, export and about dialogs modally and closes itself;
''' RefreshMenu unlocks export after a generate action.
''' </summary>
Public Class frmMain

    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click
        ' ShowDialog with Me as owner blocks the main window until the wizard closes.
        frmWizard.ShowDialog(Me)
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        frmExport.ShowDialog(Me)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.ShowDialog(Me)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called after an action on the list; "generate" makes the export item available.
    ''' </summary>
    Public Sub RefreshMenu(ByVal sAction As String)
        ' Any other action, including Nothing, leaves the export item as it is; nothing here
        ' disables it again.
        If sAction = "generate" Then
            ExportToolStripMenuItem.Enabled = True
        End If
    End Sub

End Class
