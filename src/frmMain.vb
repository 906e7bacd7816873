''' <summary>
''' Main form opened at startup; closing it ends the application.
''' </summary>
Public Class frmMain


End Class
