Public Class ExportTests

    ''' <summary>
    ''' Exports through the form as a user does: the path in the box before the form loads, the
    ''' columns ticked, the separator typed, then Export.
    ''' </summary>
    Private Shared Function Export(ByVal file As String, ByVal phonetic As Boolean, ByVal hexadecimal As Boolean, ByVal separator As String) As String()
        Dim form = Global.QuareTra.My.MyProject.Forms.frmExport
        form.txtFileLocation.Text = file
        form.Show()
        form.chkPhonetic.Checked = phonetic
        form.chkHexadecimal.Checked = hexadecimal
        form.txtSeparator.Text = separator
        form.btnExport.PerformClick()
        Assert.True(form.IsDisposed)
        Return System.IO.File.ReadAllLines(file)
    End Function

    <Fact>
    Public Sub ExportWritesTheChosenColumnsOfEachRowInListOrder()
        Dim main = GenerateTests.GenerateList("6", "3")
        Dim rows = main.List1.Items.Cast(Of ListViewItem)().ToList()
        Dim file = System.IO.Path.GetTempFileName()
        Try
            Assert.Equal(rows.Select(Function(r) r.Text & ";" & r.SubItems(1).Text & ";" & r.SubItems(2).Text), Export(file, True, True, ";"))
            ' A blank separator becomes a space, and the file is overwritten, not appended to.
            Assert.Equal(rows.Select(Function(r) r.Text & " " & r.SubItems(2).Text), Export(file, False, True, ""))
        Finally
            System.IO.File.Delete(file)
            main.Close()
        End Try
    End Sub

End Class
