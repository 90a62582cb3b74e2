' A web browser, a plain-text editor and a hidden media player share one form. Menu items drive
' the WebBrowser control through back, forward, refresh, home, typed addresses and fixed site
' addresses. The Navigated handler writes each reached address back into the address box. Text
' import and save only open their dialogs; the file is read or written in each dialog's FileOk
' handler, which runs once the user confirms a name. Music is chosen through a second open dialog,
' then played, paused and stopped on that same player.
Imports System.IO

Public Class Form2

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub


    Private Sub GoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem.Click
        ' The typed text goes to Navigate unchanged; once the page loads, the Navigated handler
        ' overwrites the box with the address the control reports.
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' This shows the project's default instance of Form3, so repeated clicks bring up the same
        ' window rather than new ones.
        Form3.Show()
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' This runs after navigations started anywhere, including Back, Forward, Home and links
        ' clicked inside the page, which keeps the address box in step with the browser.
        TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens on the browser's configured home page, the same target the Home item
        ' uses.
        WebBrowser1.GoHome()
    End Sub

    Private Sub FeaturesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeaturesToolStripMenuItem.Click

    End Sub

    Private Sub ImportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportText.Click
        ' The dialog result is ignored here because loading happens in OpenFileDialog1_FileOk,
        ' which fires only when a file is confirmed.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveText.Click
        ' Writing happens in SaveFileDialog1_FileOk, so cancelling the dialog leaves the disk
        ' untouched.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub ImportMusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMusic.Click
        ' The player is hidden, so Play, Pause and Stop always act on whatever address was set
        ' here last; a cancelled dialog leaves it as it was.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            mp.URL = OpenFileDialog2.FileName
        End If
    End Sub

    Private Sub Play__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play_.Click
        mp.Ctlcontrols.play()
    End Sub

    Private Sub Pause__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause_.Click
        mp.Ctlcontrols.pause()
    End Sub

    Private Sub Stop__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stop_.Click
        ' Unlike pause, which keeps the position for the next play, stop returns to the start.
        mp.Ctlcontrols.stop()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The whole file is read into memory, with encoding detected by the reader's defaults, and
        ' it replaces everything in the editor.
        Dim objReader As New StreamReader(OpenFileDialog1.FileName)
        TextBox2.Text = objReader.ReadToEnd()
        objReader.Close()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' This constructor creates the file or truncates an existing one, so the editor text
        ' replaces its contents rather than being appended, written as UTF-8.
        Dim objWriter As New StreamWriter(SaveFileDialog1.FileName)
        objWriter.Write(TextBox2.Text)
        objWriter.Close()
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        WebBrowser1.GoHome()
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        ' Each fixed-site item navigates to a hard-coded address; the address box then updates
        ' through Navigated like any other navigation.
        WebBrowser1.Navigate("http://www.youtube.com/")
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.facebook.com/")
    End Sub

    Private Sub VALLELORToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VALLELORToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.vendor-home.example/")
    End Sub

    Private Sub MicrosoftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.microsoft.com/")
    End Sub

    Private Sub AOLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AOLToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.aol.com/")
    End Sub

    Private Sub MSNHotmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSNHotmailToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.msn.com/")
    End Sub

    Private Sub YahooToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.yahoo.com/")
    End Sub

    Private Sub GoogleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.google.com/")
    End Sub

    Private Sub BBCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.bbc.co.uk/")
    End Sub
End Class
