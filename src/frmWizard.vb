''' <summary>
''' A four-step wizard that gathers password options and fills the main form's list with generated
''' passwords. The checkboxes rebuild a character set text box. Back, Next and the step labels move
''' a step counter, and one routine redraws the panels and buttons from it. On Finish, after
''' validation, the options go to a generator object, and each created password is added as a row
''' with optional phonetic and hexadecimal spellings. Progress shows on the main form while the
''' wizard is hidden, and the wizard closes when the loop ends.
''' </summary>
Public Class frmWizard

    ''' <summary>
    ''' Gets MaxLength and CharacterSet in StartTask before any Create call, so its settings always
    ''' come from the last Finish.
    ''' </summary>
    Private PassGenerator As New clsGenerator
    ''' <summary>
    ''' Holds 1 to 4, and ShowStep reads it to pick which panel and label to show; any other value
    ''' makes ShowStep change nothing.
    ''' </summary>
    Private CurrentStep As Integer

    Private StringToHex As New clsHex
    ''' <summary>
    ''' Copies of the two checkboxes, taken once in StartTask and read for every row in
    ''' AddPasswordInList.
    ''' </summary>
    Private CreatePhonetic, CreateHexadecimal As Boolean

    Private sWizardOutputFile As String

    ''' <summary>
    ''' All four panels are stacked at the same spot, so switching visibility swaps the step content
    ''' in place.
    ''' </summary>
    Private Sub frmWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CurrentStep = 1

        ' Set the position of the panels
        panelStep1.Left = 14
        panelStep1.Top = 80

        panelStep2.Left = panelStep1.Left
        panelStep2.Top = panelStep1.Top

        panelStep3.Left = panelStep1.Left
        panelStep3.Top = panelStep1.Top

        panelStep4.Left = panelStep1.Left
        panelStep4.Top = panelStep1.Top

        panelStep1.Visible = True

        ' Show first step
        ShowStep()

    End Sub

    ''' <summary>
    ''' Each branch sets every panel and label, so no state from an earlier step can linger. Back is
    ''' disabled on step 1, which keeps the Back button from taking the counter below 1. Next reads
    ''' "Finish" only on step 4.
    ''' </summary>
    Private Sub ShowStep()

        If CurrentStep = 1 Then
            ' Show step1
            panelStep1.Visible = True
            panelStep2.Visible = False
            panelStep3.Visible = False
            panelStep4.Visible = False

            lbStep1.BackColor = Color.FromArgb(255, 255, 192)
            lbStep2.BackColor = Color.FromArgb(224, 224, 224)
            lbStep3.BackColor = Color.FromArgb(224, 224, 224)
            lbStep4.BackColor = Color.FromArgb(224, 224, 224)

            btnBack.Enabled = False
            btnNext.Enabled = True

            btnNext.Text = "Next"

        ElseIf CurrentStep = 2 Then
            ' Show step2
            panelStep1.Visible = False
            panelStep2.Visible = True
            panelStep3.Visible = False
            panelStep4.Visible = False

            lbStep1.BackColor = Color.FromArgb(224, 224, 224)
            lbStep2.BackColor = Color.FromArgb(255, 255, 192)
            lbStep3.BackColor = Color.FromArgb(224, 224, 224)
            lbStep4.BackColor = Color.FromArgb(224, 224, 224)

            btnBack.Enabled = True
            btnNext.Enabled = True

            btnNext.Text = "Next"

        ElseIf CurrentStep = 3 Then
            ' Show step3
            panelStep1.Visible = False
            panelStep2.Visible = False
            panelStep3.Visible = True
            panelStep4.Visible = False

            lbStep1.BackColor = Color.FromArgb(224, 224, 224)
            lbStep2.BackColor = Color.FromArgb(224, 224, 224)
            lbStep3.BackColor = Color.FromArgb(255, 255, 192)
            lbStep4.BackColor = Color.FromArgb(224, 224, 224)

            btnBack.Enabled = True
            btnNext.Enabled = True

            btnNext.Text = "Next"

        ElseIf CurrentStep = 4 Then
            ' Show step4
            panelStep1.Visible = False
            panelStep2.Visible = False
            panelStep3.Visible = False
            panelStep4.Visible = True

            lbStep1.BackColor = Color.FromArgb(224, 224, 224)
            lbStep2.BackColor = Color.FromArgb(224, 224, 224)
            lbStep3.BackColor = Color.FromArgb(224, 224, 224)
            lbStep4.BackColor = Color.FromArgb(255, 255, 192)

            btnBack.Enabled = True
            btnNext.Enabled = True

            btnNext.Text = "Finish"
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the whole set from all four boxes on every change instead of appending, so toggling
    ''' a box never duplicates characters. The order is fixed: with only numbers and lowercase
    ''' checked, the result is the 26 lowercase letters followed by "0123456789".
    ''' </summary>
    Private Sub BuildCharacterSet()
        Dim sResult As String = ""

        txtAllChars.Text = ""

        If chkPasL.Checked = True Then
            sResult = "abcdefghijklmnopqrstuvwxyz"
        End If

        If chkPasU.Checked = True Then
            sResult = sResult + "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If

        If chkPasN.Checked = True Then
            sResult = sResult + "0123456789"
        End If

        If chkPasS.Checked = True Then
            sResult = sResult + SpecialCharacters
        End If

        txtAllChars.Text = sResult

    End Sub

    ''' <summary>
    ''' The step labels jump straight to any step with no checks; validation only happens on Finish.
    ''' </summary>
    Private Sub lbStep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStep1.Click
        CurrentStep = 1
        ShowStep()
    End Sub

    Private Sub lbStep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStep2.Click
        CurrentStep = 2
        ShowStep()
    End Sub

    Private Sub lbStep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStep3.Click
        CurrentStep = 3
        ShowStep()
    End Sub

    Private Sub lbStep4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStep4.Click
        CurrentStep = 4
        ShowStep()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Close this form
        Me.Close()

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        CurrentStep = CurrentStep - 1
        ShowStep()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' On steps 1 to 3, Next only advances. Generation is reached only from step 4.
        If CurrentStep < 4 Then
            CurrentStep = CurrentStep + 1
            ShowStep()
            Exit Sub
        End If

        ' An empty set is rejected here, because the generator would have no characters to pick
        ' from.
        If txtAllChars.Text = "" Then
            ' No characters found
            MsgBox("There are no characters in order to generate a password !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End If

        Dim PassCount As Integer
        ' The length is only checked for being a whole number, so its parsed value is thrown away.
        ' The count is kept so that it can be tested for negatives.
        If Not Integer.TryParse(cmbPasLength.Text, Nothing) OrElse Not Integer.TryParse(txtPasQ.Text, PassCount) OrElse PassCount < 0 Then
            ' The length is not a whole number, or the number of passwords is not one of 0 or more
            MsgBox("The length must be a whole number, and the number of passwords a whole number of 0 or more !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End If

        ' Start to generate passwords
        StartTask()

        ' Show the data in frmMain
        frmMain.RefreshMenu("generate")

    End Sub

    Private Sub chkPasL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasL.CheckedChanged
        BuildCharacterSet()
    End Sub

    Private Sub chkPasU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasU.CheckedChanged
        BuildCharacterSet()
    End Sub

    Private Sub chkPasN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasN.CheckedChanged
        BuildCharacterSet()
    End Sub

    Private Sub chkPasS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasS.CheckedChanged
        BuildCharacterSet()
    End Sub

    ''' <summary>
    ''' Both subitems are added even when they are empty, so every row has the same number of
    ''' subitems whatever options were chosen.
    ''' </summary>
    Private Sub AddPasswordInList(ByVal Pass As String)
        'Add this password in the list + phonetic and hexadecimal values
        Dim lstItem As New ListViewItem
        Dim LetterResult, PhoneticResult, HexadecimalResult As String

        PhoneticResult = ""
        HexadecimalResult = ""

        ' Converts one character at a time. For a two-letter password, the phonetic text is "word1
        ' - word2" and the hex text is the two per-character results separated by a space.
        For i = 0 To Pass.Length - 1

            If CreatePhonetic = True Then
                ' Create phonetic
                LetterResult = GenerateWord(Pass.Substring(i, 1))
                ' The first character starts the string and later ones get a separator, so there
                ' is never a leading separator.
                If i = 0 Then
                    PhoneticResult = LetterResult
                Else
                    PhoneticResult = PhoneticResult & " - " & LetterResult
                End If
            End If

            If CreateHexadecimal = True Then
                ' Create hexadecimal
                LetterResult = StringToHex.ConvertStringToHex(Pass.Substring(i, 1))
                If i = 0 Then
                    HexadecimalResult = LetterResult
                Else
                    HexadecimalResult = HexadecimalResult & " " & LetterResult
                End If

            End If

        Next

        lstItem.Text = Pass
        lstItem.SubItems.Add(PhoneticResult)
        lstItem.SubItems.Add(HexadecimalResult)

        ' The Tag holds the plain password alongside the displayed text.
        frmMain.List1.Items.Add(lstItem).Tag = Pass

        lstItem = Nothing

    End Sub

    Private Sub StartTask()

        ' Clear list
        frmMain.List1.Items.Clear()
        frmMain.PanelList1.Visible = True

        frmMain.ToolStripStatusLabel1.Text = "Generate passwords"

        ' btnNext_Click has checked that both texts are whole numbers. A count of 0 makes the
        ' loop run no times and leaves the list empty.
        Dim PassNumber As Integer = txtPasQ.Text

        ' The combo is editable, so typed text reaches this conversion too.
        PassGenerator.MaxLength = cmbPasLength.Text
        PassGenerator.CharacterSet = txtAllChars.Text

        CreatePhonetic = chkPhonetic.Checked
        CreateHexadecimal = chkHexadecimal.Checked

        ' The bar starts at its minimum of 1, the first step.
        frmMain.ToolStripProgressBar1.Minimum = 1
        frmMain.ToolStripProgressBar1.Maximum = PassNumber
        frmMain.ToolStripProgressBar1.Value = frmMain.ToolStripProgressBar1.Minimum
        frmMain.ToolStripProgressBar1.Visible = True

        ' Hide the wizard
        Me.Hide()

        ' Generate in a loop
        For i = 1 To PassNumber

            ' Add this password into the list
            AddPasswordInList(PassGenerator.Create)

            ' Update the status of the progressbar
            If frmMain.ToolStripProgressBar1.Value + 1 < frmMain.ToolStripProgressBar1.Maximum Then
                frmMain.ToolStripProgressBar1.Value = frmMain.ToolStripProgressBar1.Value + 1
            Else
                frmMain.ToolStripProgressBar1.Value = frmMain.ToolStripProgressBar1.Maximum

            End If

            ' The loop runs on the UI thread, so this lets the main form repaint the list and
            ' progress bar between passwords.
            Application.DoEvents()

        Next

        ' Hide the progressbar
        frmMain.ToolStripProgressBar1.Visible = False
        frmMain.ToolStripStatusLabel1.Text = "Idle"

        ' Close the wizard
        Me.Close()

    End Sub

End Class
