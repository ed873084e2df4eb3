''' <summary>
''' Both the menu item and the button open the same file dialog and load the chosen file into the
''' embedded media player.
''' </summary>
Public Class K_SOLLERA_Media_Player

    Private Sub OpenMediaFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMediaFilesToolStripMenuItem.Click
        ' Cancelling the dialog leaves the current media as it is, because only an OK result sets
        ' the player's URL.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
        End If
    End Sub
End Class
