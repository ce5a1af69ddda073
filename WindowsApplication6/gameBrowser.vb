''' <summary>
''' The game browser window: hidden while the map window is open, shown again when it closes.
''' Closing it ends the program.
''' </summary>
Public Class gameBrowser
    Inherits System.Windows.Forms.Form

    Friend WithEvents browser As AxSHDocVw.AxWebBrowser

    Public Sub New()
        Me.browser = New AxSHDocVw.AxWebBrowser
        Me.browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.browser)
        Me.Text = "Games"
    End Sub

    Private Sub gameBrowser_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()
    End Sub
End Class
