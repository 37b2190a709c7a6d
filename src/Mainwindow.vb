''' <summary>
''' Wires the window's buttons to the embedded WebBrowserMain control, so each click runs one
''' browser action: going back or forward in history, reloading, or navigating to a fixed page or to
''' the typed text.
''' </summary>
Public Class Mainwindow
    Private Sub PageBackwards_click(sender As Object, e As EventArgs) Handles PageBackwards.Click
        WebBrowserMain.GoBack()
    End Sub

    Private Sub PageForward_click(sender As Object, e As EventArgs) Handles PageForward.Click
        WebBrowserMain.GoForward()
    End Sub

    Private Sub Refresh_click(sender As Object, e As EventArgs) Handles Refresh.Click
        WebBrowserMain.Refresh()
    End Sub

    Private Sub Home_click(sender As Object, e As EventArgs) Handles Home.Click
        ' The home page is a hard-coded address, not a user setting.
        WebBrowserMain.Navigate("https://www.google.com")
    End Sub

    Private Sub Search_click(sender As Object, e As EventArgs) Handles Search.Click
        ' The box text is passed to Navigate unchanged, with no search query built from it.
        WebBrowserMain.Navigate(SearchBox.Text)

    End Sub

    Private Sub WebBrowserMain_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowserMain.DocumentCompleted

    End Sub

    Private Sub TorratecSiteButton_Click(sender As Object, e As EventArgs) Handles TorratecSiteButton.Click
        WebBrowserMain.Navigate("https://www.torratec.example")
    End Sub

End Class
