Public Class frmExport
    Dim sSeparator As String
    Dim sFile As String

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        sSeparator = txtSeparator.Text
        ' A blank separator becomes a space, as the label on the form says.
        If sSeparator = "" Then
            sSeparator = " "
        End If

        ' The password column is always included, because chkPassword is checked and disabled. The path
        ' comes from sFile, set at load or by Browse, not read again from the text box.
        SaveList(chkPassword.Checked, chkPhonetic.Checked, chkHexadecimal.Checked, sSeparator, sFile)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseFile.Click
        SaveFileDialog1.ShowHelp = False
        SaveFileDialog1.Title = "Choose output file.."

        SaveFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"

        ' If the dialog is cancelled, the earlier path is kept.
        If SaveFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            sFile = SaveFileDialog1.FileName
            txtFileLocation.Text = sFile
        End If

    End Sub

    Private Sub frmExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts from the default path shown in the text box.
        sFile = txtFileLocation.Text
    End Sub
End Class
