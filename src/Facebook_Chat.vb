''' <summary>
''' Opens the chat popout page in the embedded browser on load.
''' </summary>
Public Class Facebook_Chat

    Private Sub Facebook_Chat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://facebook.com/presence/popout.php")
        ' Stops the browser control from raising dialogs for script errors.
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub
End Class
