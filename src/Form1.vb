''' <summary>
''' The main browser window's menu items drive the WebBrowser control's history and navigation, and
''' open the other windows through their default form instances. Back and Forward step through the
''' control's own history, and Go hands it the address box text. The About box opens modally, while
''' the chat, media player and product-info windows open modelessly, so the main window stays usable
''' beside them.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono lays a ToolStripTextBox out with no width; its minimum size keeps the address box wide enough to type in.
        ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(300, 0)
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub GoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem.Click
        ' The typed text is passed unchanged, so Navigate alone decides how to read it, and an
        ' address without a scheme gets no prefix here.
        WebBrowser1.Navigate(ToolStripTextBox1.Text)
    End Sub

    Private Sub FacebookChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookChatToolStripMenuItem.Click
        Facebook_Chat.Show()
    End Sub

    Private Sub MediaPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerToolStripMenuItem.Click
        K_SOLLERA_Media_Player.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub AboutKSOLLERABrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKSOLLERABrowserToolStripMenuItem.Click
        About_K_SOLLERA_Browser.Show()
    End Sub
End Class
