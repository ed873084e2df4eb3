''' <summary>
''' Shows a fixed update page in the embedded browser when the form loads.
''' </summary>
Public Class Check_for_update

    Private Sub Check_for_update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WebBrowser1.Navigate("http://www.browser-updates.example/browser.html")
    End Sub
End Class
