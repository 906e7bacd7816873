Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbAboutProductName.Text = "PRITALOR Password Generator"
        lbAboutProductVersion.Text = "Version: 1.0"
        lbAboutPRITALOR.Text = "Copyright 2009 - PRITALOR Soft"
        lbLink.Text = "Visit PRITALOR Soft Online"
    End Sub

    ''' <summary>
    ''' The form has no close box (ControlBox is False), so this button is the visible way to leave
    ''' it.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        Me.Close()

    End Sub

    Private Sub lbLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbLink.LinkClicked
        ' Starting a URL opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.rvlsoft.example")
    End Sub

    Private Sub btnDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDonate.Click
        System.Diagnostics.Process.Start("http://www.rvlsoft.example/quaretra.html")
    End Sub
End Class
