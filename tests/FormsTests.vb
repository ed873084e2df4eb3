Imports K_SOLLERA_Browser_1._6
Imports Program = K_SOLLERA_Browser_1._6.My.MyProject

Public Class FormsTests

    ''' <summary>Runs answer once the next window's message loop is running, as a user answers a dialog.</summary>
    Private Shared Sub WhenShown(ByVal answer As Action)
        ' The Windows Forms timer ticks on the UI thread, so the tick is handled by whichever
        ' message loop is pumping then, including the one a modal dialog runs; 300 ms leaves time
        ' for the dialog to appear.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ' Stopped first so the answer runs once, even if answering
                                   ' blocks or takes longer than the interval.
                                   timer.Stop()
                                   answer()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Once the next file dialog is up, types fileName into its file name box, if given, and presses the named button.</summary>
    Private Shared Sub AnswerFileDialog(ByVal button As String, Optional ByVal fileName As String = Nothing)
        WhenShown(Sub()
                      ' The most recently opened form is taken to be the dialog that was just
                      ' shown.
                      Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                      ' The file name box is found as the combo box holding focus.
                      If fileName IsNot Nothing Then dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.Focused).Text = fileName
                      dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Public Sub MainWindowItemsOpenTheirWindows()
        ' Uses the default instance because the menu handlers open the other windows through their
        ' default instances, which are the ones checked below.
        Dim main = Program.Forms.Form1
        main.Show()
        Assert.Equal("K-SOLLERA Browser", main.Text)
        main.FacebookChatToolStripMenuItem.PerformClick()
        main.MediaPlayerToolStripMenuItem.PerformClick()
        main.AboutKSOLLERABrowserToolStripMenuItem.PerformClick()
        Assert.True(Program.Forms.Facebook_Chat.Visible)
        Assert.True(Program.Forms.K_SOLLERA_Media_Player.Visible)
        Assert.True(Program.Forms.About_K_SOLLERA_Browser.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub MediaPlayerTakesThePickedFileAndKeepsItOnCancel()
        ' Real temporary files, so the Open dialog accepts the names typed into it.
        Dim first = IO.Path.GetTempFileName(), second = IO.Path.GetTempFileName()
        Dim player As New K_SOLLERA_Media_Player()
        player.Show()
        ' The answer is armed before the click, since the click does not return until the dialog
        ' is closed.
        AnswerFileDialog("Open", first)
        player.OpenMediaFilesToolStripMenuItem.PerformClick()
        Assert.Equal(first, player.AxWindowsMediaPlayer1.URL)
        AnswerFileDialog("Open", second)
        player.Button1.PerformClick()
        Assert.Equal(second, player.AxWindowsMediaPlayer1.URL)
        ' Cancelling must leave the previously picked file in the player.
        AnswerFileDialog("Cancel")
        player.Button1.PerformClick()
        Assert.Equal(second, player.AxWindowsMediaPlayer1.URL)
        player.Close()
    End Sub

    <Fact>
    Public Sub CheckForUpdateOpensAsModalDialog()
        Dim about As New About_K_SOLLERA_Browser()
        about.Show()
        Dim modal As Boolean
        WhenShown(Sub()
                      ' Read inside the tick, while the dialog's own loop is running and before it
                      ' is closed so the click below can return.
                      modal = Program.Forms.Check_for_update.Modal
                      Program.Forms.Check_for_update.Close()
                  End Sub)
        about.Button1.PerformClick()
        Assert.True(modal)
        about.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyInformationAndOkClosesIt()
        Dim main As New Form1()
        main.Show()
        Dim box As About = Nothing, shown As String() = Nothing
        WhenShown(Sub()
                      box = Program.Forms.About
                      ' Values are copied out while the dialog is up, since the assertions can
                      ' only run after OK ends ShowDialog.
                      shown = {box.Text, box.LabelProductName.Text, box.LabelVersion.Text, box.LabelCopyright.Text, box.LabelCompanyName.Text, box.TextBoxDescription.Text}
                      box.OKButton.PerformClick()
                  End Sub)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.Equal({"About K-SOLLERA Browser", "K-SOLLERA Browser", "Version 1.6.0.0", "Copyright © 2011 K-SOLLERA Browser", "K-SOLLERA Systems",
                      "K-SOLLERA Web Browser Versi 1.6 beta. masih dalam pemerhatian dari segi kod yang berkemungkinan error. K-SOLLERA Browser akan mencapai versi 7.0 dan kami akan perbaiki masalah sehingga menjadi lebih baik"}, shown)
        Assert.False(box.Visible)
        main.Close()
    End Sub
End Class
