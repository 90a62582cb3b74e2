''' <summary>
''' Each job through Form2 as the program builds it: menu items are clicked with PerformClick,
''' and the file dialogs are answered as a user pressing their Open or Save button.
''' </summary>
Public Class Form2Tests

    Private Const HomePage As String = "http://home.example.test/"
    Private form As Form2

    <SetUp()> Public Sub OpenForm()
        Environment.SetEnvironmentVariable("BROWSER_HOME_PAGE", HomePage)
        form = New Form2()
        form.Show()
    End Sub

    <TearDown()> Public Sub CloseForm()
        form.Dispose()
    End Sub

    ' Presses the accept (or cancel) button of the next modal dialog, whose file name the test has set.
    Private Sub AnswerNextDialog(Optional ByVal accept As Boolean = True)
        ' A Windows Forms timer ticks on the UI thread's message loop, which keeps pumping while a
        ' modal dialog blocks the menu click that opened it, so this handler can reach that
        ' dialog.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   ' Only a modal form is answered, so the non-modal test form is
                                   ' passed over; the timer stops first so a later tick cannot
                                   ' press a button twice.
                                   If f.Modal Then
                                       t.Stop()
                                       ' The accept button closes the dialog as confirmed and the
                                       ' cancel button as cancelled; the file name the test set
                                       ' beforehand is what the form then reads.
                                       Call If(accept, f.AcceptButton, f.CancelButton).PerformClick()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    <Test()> Public Sub StartShowsMainFormWithMenuAtHomePage()
        ' The application object runs the program's own startup, so this checks which form and
        ' menu a user really sees first.
        Dim app As New Global.SolteTec._0.My.MyApplication()
        Dim started As Form2 = Nothing, visible As Boolean, address As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               ' The SetUp form is already open, so the one started by Run is
                               ' picked as the other Form2.
                               started = Application.OpenForms.OfType(Of Form2)().First(Function(f) f IsNot form)
                               visible = started.Visible AndAlso started.MainMenuStrip.Visible
                               address = started.TextBox1.Text
                               started.Close()
                           End Sub
        t.Start()
        ' Run blocks until its main form closes, so the checks are taken inside the tick, which
        ' closes the form, and asserted after Run returns.
        app.Run(New String() {})
        Assert.IsTrue(visible)
        Assert.AreSame(started.MenuStrip1, started.MainMenuStrip)
        Assert.AreEqual(HomePage, address)
    End Sub

    <Test()> Public Sub GoShowsTypedAddressAndIgnoresEmptyOne()
        form.TextBox1.Text = "www.example.org"
        form.GoToolStripMenuItem.PerformClick()
        ' A host name typed without a scheme comes back with the scheme and a trailing slash
        ' added.
        Assert.AreEqual("http://www.example.org/", form.TextBox1.Text)
        form.TextBox1.Text = ""
        ' With an empty box Go does not navigate, and Refresh then restoring the last address
        ' proves it.
        form.GoToolStripMenuItem.PerformClick()
        Assert.AreEqual("", form.TextBox1.Text)
        form.RefreshToolStripMenuItem.PerformClick()
        Assert.AreEqual("http://www.example.org/", form.TextBox1.Text)
    End Sub

    <Test()> Public Sub BackAndForwardStepThroughHistory()
        form.TextBox1.Text = "www.example.org"
        form.GoToolStripMenuItem.PerformClick()
        ' History now holds the home page then the typed page: Back returns home, Forward comes
        ' back, and a second Forward at the end stays put.
        form.BackToolStripMenuItem.PerformClick()
        Assert.AreEqual(HomePage, form.TextBox1.Text)
        form.ForwardToolStripMenuItem.PerformClick()
        Assert.AreEqual("http://www.example.org/", form.TextBox1.Text)
        form.ForwardToolStripMenuItem.PerformClick()
        Assert.AreEqual("http://www.example.org/", form.TextBox1.Text)
    End Sub

    <Test()> Public Sub RefreshRewritesTypedOverAddress()
        form.TextBox1.Text = "typed over"
        ' Refresh puts the current address back even over text typed into the box.
        form.RefreshToolStripMenuItem.PerformClick()
        Assert.AreEqual(HomePage, form.TextBox1.Text)
    End Sub

    <Test()> Public Sub HomeGoesToHomePage()
        ' Leaving the home page first makes the Home check meaningful, since the form starts
        ' there.
        form.BBCToolStripMenuItem.PerformClick()
        form.HomeToolStripMenuItem.PerformClick()
        Assert.AreEqual(HomePage, form.TextBox1.Text)
    End Sub

    <Test()> Public Sub UsefulLinkNavigatesToSite()
        form.BBCToolStripMenuItem.PerformClick()
        Assert.AreEqual("http://www.bbc.co.uk/", form.TextBox1.Text)
    End Sub

    <Test()> Public Sub AboutOpensForm3AgainAfterOk()
        form.AboutToolStripMenuItem.PerformClick()
        Dim about As Form3 = Application.OpenForms.OfType(Of Form3)().Single()
        StringAssert.Contains("Web-Surfer", about.LabelProductName.Text)
        about.OKButton.PerformClick()
        ' OK closes the About window, and a second About click must still show a new visible one.
        Assert.IsFalse(Application.OpenForms.OfType(Of Form3)().Any())
        form.AboutToolStripMenuItem.PerformClick()
        Assert.IsTrue(Application.OpenForms.OfType(Of Form3)().Single().Visible)
        Application.OpenForms.OfType(Of Form3)().Single().Close()
    End Sub

    <Test()> Public Sub TextEditorImportsAndSavesTextFile()
        Dim source As String = Path.GetTempFileName()
        ' A fresh name means Save must create the file rather than overwrite one.
        Dim target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        File.WriteAllText(source, "first line" & vbLf & "second line" & vbLf)
        form.OpenFileDialog1.FileName = source
        AnswerNextDialog()
        form.ImportText.PerformClick()
        Assert.AreEqual("first line" & vbLf & "second line" & vbLf, form.TextBox2.Text)
        form.SaveFileDialog1.FileName = target
        AnswerNextDialog()
        form.SaveText.PerformClick()
        ' Lines are compared, not raw text, so differing line endings between import and save do
        ' not fail the test.
        Assert.AreEqual(File.ReadAllLines(source), File.ReadAllLines(target))
    End Sub

    <Test()> Public Sub ImportMusicSetsPlayerUrlThatPlayPauseAndStopActOn()
        Dim music As String = Path.GetTempFileName()
        form.OpenFileDialog2.FileName = music
        AnswerNextDialog()
        form.ImportMusic.PerformClick()
        Assert.AreEqual(music, form.mp.URL)
        form.OpenFileDialog2.FileName = music & ".other"
        ' Cancelling must leave URL unchanged, showing the import acts only on a confirmed dialog.
        AnswerNextDialog(False)
        form.ImportMusic.PerformClick()
        Assert.AreEqual(music, form.mp.URL)
        ' Play, pause and stop each leave their own state on the player, checked in turn.
        form.Play_.PerformClick()
        Assert.AreEqual("playing", form.mp.playState)
        form.Pause_.PerformClick()
        Assert.AreEqual("paused", form.mp.playState)
        form.Stop_.PerformClick()
        Assert.AreEqual("stopped", form.mp.playState)
    End Sub
End Class
