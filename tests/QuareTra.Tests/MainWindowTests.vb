Public Class MainWindowTests

    ''' <summary>
    ''' Runs act the next time the thread's message loop waits: inside a dialog that is opened
    ''' modally, so that the test can close it with its own button.
    ''' </summary>
    Friend Shared Sub WhenIdle(ByVal act As Action)
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      RemoveHandler Application.Idle, handler
                      act()
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ''' <summary>
    ''' Shows a new main window as the default instance, so that no earlier test's list remains,
    ''' and drops the default wizard, so that none left open by a failed test is reused.
    ''' </summary>
    Friend Shared Function ShowNewMainWindow() As Global.QuareTra.frmMain
        Global.QuareTra.My.MyProject.Forms.frmWizard = Nothing
        Global.QuareTra.My.MyProject.Forms.frmMain = Nothing
        Global.QuareTra.My.MyProject.Forms.frmMain.Show()
        Return Global.QuareTra.My.MyProject.Forms.frmMain
    End Function

    <Fact>
    Public Sub StartOpensMainWindowAndExitEndsProgram()
        Dim main As Global.QuareTra.frmMain = Nothing
        Dim shown, closedByExit As Boolean
        WhenIdle(Sub()
                     main = Global.QuareTra.My.MyProject.Forms.frmMain
                     shown = main.Visible AndAlso main.ToolStripStatusLabel1.Text = "Idle"
                     main.ExitToolStripMenuItem.PerformClick()
                     closedByExit = main.IsDisposed
                     ' Ends the run even when Exit failed, so that the test fails instead of waiting.
                     main.Dispose()
                 End Sub)

        Call New Global.QuareTra.My.MyApplication().Run(New String() {})

        Assert.True(shown)
        Assert.True(closedByExit)
    End Sub

    <Fact>
    Public Sub MenuOpensEachFormAndItsButtonClosesIt()
        Dim forms = Global.QuareTra.My.MyProject.Forms
        Dim main = ShowNewMainWindow()
        Assert.False(main.ExportToolStripMenuItem.Enabled)
        Assert.False(main.PanelList1.Visible)

        Dim shown As Boolean
        WhenIdle(Sub()
                     shown = forms.frmWizard.Visible AndAlso forms.frmWizard.panelStep1.Visible
                     forms.frmWizard.btnCancel.PerformClick()
                 End Sub)
        main.GenerateToolStripMenuItem.PerformClick()
        Assert.True(shown)
        Assert.False(forms.frmWizard.Visible)

        WhenIdle(Sub()
                     Dim about = forms.frmAbout
                     shown = about.Visible AndAlso about.lbAboutProductVersion.Text = "Version: 1.0" AndAlso about.PictureBox1.Image IsNot Nothing
                     about.cmdClose.PerformClick()
                 End Sub)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.True(shown)
        Assert.False(forms.frmAbout.Visible)

        main.RefreshMenu("generate")
        Assert.True(main.ExportToolStripMenuItem.Enabled)
        WhenIdle(Sub()
                     shown = forms.frmExport.Visible AndAlso forms.frmExport.chkPassword.Checked
                     forms.frmExport.btnCancel.PerformClick()
                 End Sub)
        main.ExportToolStripMenuItem.PerformClick()
        Assert.True(shown)
        Assert.False(forms.frmExport.Visible)

        main.Close()
    End Sub

End Class
