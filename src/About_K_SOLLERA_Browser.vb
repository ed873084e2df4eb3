''' <summary>
''' Form whose Button1 opens Check_for_update modally, blocking until that window closes.
''' </summary>
Public Class About_K_SOLLERA_Browser

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Check_for_update.ShowDialog()
    End Sub
End Class
