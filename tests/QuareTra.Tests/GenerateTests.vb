''' <summary>
''' Drives the wizard as a user would and checks what ends up in the main window's list.
''' GenerateList starts from MainWindowTests.ShowNewMainWindow, so each run gets a fresh main window
''' and wizard, then clicks Next through every step; ExportTests reuses it to get rows. The error
''' cases use WhenIdle to close the modal message box raised by the final Next, since that click
''' does not return while the box is open. GenerateWord and clsHex are also checked directly on
''' single characters.
''' </summary>
Public Class GenerateTests

    ''' <summary>
    ''' Makes a list as a user does: lower case and digits, phonetic and hexadecimal ticked on the
    ''' wizard, the length and count typed in, Next to step 4, then Finish.
    ''' </summary>
    Friend Shared Function GenerateList(ByVal length As String, ByVal count As String) As Global.QuareTra.frmMain
        Dim main = MainWindowTests.ShowNewMainWindow()
        Dim wizard = Global.QuareTra.My.MyProject.Forms.frmWizard
        wizard.Show()
        wizard.chkPasL.Checked = True
        wizard.chkPasN.Checked = True
        wizard.btnNext.PerformClick()
        wizard.chkPhonetic.Checked = True
        wizard.chkHexadecimal.Checked = True
        wizard.btnNext.PerformClick()
        wizard.cmbPasLength.Text = length
        wizard.btnNext.PerformClick()
        wizard.txtPasQ.Text = count
        wizard.btnNext.PerformClick()
        ' Finish disposes the wizard, so an open wizard here means a step refused its input.
        Assert.True(wizard.IsDisposed)
        Return main
    End Function

    <Fact>
    Public Sub FinishFillsMainListWithPasswordsAndTheirColumns()
        Dim main = GenerateList("8", "5")

        Dim passwords As New List(Of String)
        For Each row As ListViewItem In main.List1.Items
            Dim pass = row.Text
            Assert.Matches("^[a-z0-9]{8}$", pass)
            ' The phonetic column joins each character's word with " - ", so "a7" gives "alpha -
            ' seven".
            Assert.Equal(String.Join(" - ", pass.Select(Function(c) Global.QuareTra.GenerateWord(c))), row.SubItems(1).Text)
            ' The hex column gives two upper-case hex digits per character, separated by spaces,
            ' so "a7" gives "61 37".
            Assert.Equal(String.Join(" ", pass.Select(Function(c) AscW(c).ToString("X2"))), row.SubItems(2).Text)
            passwords.Add(pass)
        Next
        Assert.Equal(5, passwords.Count)
        ' Five random passwords of eight characters from 36 are practically never all the same.
        Assert.True(passwords.Distinct().Count() > 1)
        Assert.True(main.PanelList1.Visible)
        Assert.True(main.ExportToolStripMenuItem.Enabled)
        Assert.False(main.ToolStripProgressBar1.Visible)
        Assert.Equal("Idle", main.ToolStripStatusLabel1.Text)
        main.Close()
    End Sub

    ''' <summary>
    ''' Each row breaks one rule: no character set ticked, a blank count, a negative count, or a
    ''' length that is not a number.
    ''' </summary>
    <Theory>
    <InlineData(False, "4", "20")>
    <InlineData(True, "4", "")>
    <InlineData(True, "4", "-1")>
    <InlineData(True, "eight", "20")>
    Public Sub FinishWithEmptySetOrBadNumberShowsErrorAndMakesNoList(ByVal lower As Boolean, ByVal length As String, ByVal count As String)
        Dim main = MainWindowTests.ShowNewMainWindow()
        Dim wizard = Global.QuareTra.My.MyProject.Forms.frmWizard
        wizard.Show()
        wizard.chkPasL.Checked = lower
        wizard.cmbPasLength.Text = length
        wizard.txtPasQ.Text = count
        ' Three clicks reach the last step, so the click below is Finish, which must fail.
        For i = 1 To 3
            wizard.btnNext.PerformClick()
        Next

        Dim caption As String = Nothing
        ' This is set up before the click because PerformClick does not return while the modal
        ' error box is open. The box is taken to be the last form opened.
        MainWindowTests.WhenIdle(Sub()
                                     Dim box = Application.OpenForms.Cast(Of Form).Last()
                                     caption = box.Text
                                     box.Close()
                                 End Sub)
        wizard.btnNext.PerformClick()

        Assert.Equal("Error", caption)
        Assert.True(wizard.Visible)
        Assert.Equal(0, main.List1.Items.Count)
        Assert.False(main.ExportToolStripMenuItem.Enabled)
        wizard.Close()
        main.Close()
    End Sub

    <Theory>
    <InlineData("a", "alpha")>
    <InlineData("Z", "ZULU")>
    <InlineData("7", "seven")>
    <InlineData("?", "question mark")>
    <InlineData("é", "é")>
    Public Sub GenerateWordSpellsEachKindOfCharacter(ByVal letter As String, ByVal word As String)
        ' "é" has no word, so it comes back unchanged.
        Assert.Equal(word, Global.QuareTra.GenerateWord(letter))
    End Sub

    <Theory>
    <InlineData("AB", "41 42")>
    <InlineData("p", "70")>
    <InlineData(vbLf, "0A")>
    Public Sub ConvertStringToHexGivesTwoDigitsForEachCharacter(ByVal text As String, ByVal hex As String)
        ' vbLf gives "0A", which shows that values below 16 keep their leading zero.
        Assert.Equal(hex, New Global.QuareTra.clsHex().ConvertStringToHex(text))
    End Sub

End Class
