<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.URLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.mp = New AxWMPLib.AxWindowsMediaPlayer()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeaturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VALLELOR_MP = New System.Windows.Forms.ToolStripMenuItem()
        Me.Play_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pause_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stop_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMusic = New System.Windows.Forms.ToolStripMenuItem()
        Me.VALLELOR_TE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportText = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.SaveText = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsefulLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VALLELORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AOLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSNHotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.mp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1125, 418)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://Features", System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.URLToolStripMenuItem, Me.TextBox1, Me.GoToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.HomeToolStripMenuItem, Me.FeaturesToolStripMenuItem, Me.UsefulLinksToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1125, 25)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'URLToolStripMenuItem
        '
        Me.URLToolStripMenuItem.Name = "URLToolStripMenuItem"
        Me.URLToolStripMenuItem.Size = New System.Drawing.Size(46, 21)
        Me.URLToolStripMenuItem.Text = "URL:-"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(600, 21)
        '
        'mp
        '
        Me.mp.Enabled = True
        Me.mp.Location = New System.Drawing.Point(1115, 0)
        Me.mp.Name = "mp"
        Me.mp.OcxState = CType(resources.GetObject("mp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mp.Size = New System.Drawing.Size(10, 10)
        Me.mp.TabIndex = 2
        Me.mp.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt|VALLELOR - Text Editor Files(*.agite)|*.agite"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|VALLELOR - Text Editor Files(*.agite)|*.agite"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "Mp3 Music Files (*.mp3)|*.mp3|WMA Audio Files (*.wma)|*.wma|All files (*.*)|*.*"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.Back_Button
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(28, 21)
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources._1288121578_Next
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(28, 21)
        '
        'GoToolStripMenuItem
        '
        Me.GoToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.Play
        Me.GoToolStripMenuItem.Name = "GoToolStripMenuItem"
        Me.GoToolStripMenuItem.Size = New System.Drawing.Size(28, 21)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources._1288121658_Refresh
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(28, 21)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.Help
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(69, 21)
        Me.AboutToolStripMenuItem.Text = "About?"
        '
        'FeaturesToolStripMenuItem
        '
        Me.FeaturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VALLELOR_MP, Me.Play_, Me.Pause_, Me.Stop_, Me.ImportMusic, Me.VALLELOR_TE, Me.ImportText, Me.TextBox2, Me.SaveText})
        Me.FeaturesToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.Favorites
        Me.FeaturesToolStripMenuItem.Name = "FeaturesToolStripMenuItem"
        Me.FeaturesToolStripMenuItem.Size = New System.Drawing.Size(78, 21)
        Me.FeaturesToolStripMenuItem.Text = "Features"
        '
        'VALLELOR_MP
        '
        Me.VALLELOR_MP.Name = "VALLELOR_MP"
        Me.VALLELOR_MP.Size = New System.Drawing.Size(180, 22)
        Me.VALLELOR_MP.Text = "  VALLELOR - Media Player"
        '
        'Play_
        '
        Me.Play_.Name = "Play_"
        Me.Play_.Size = New System.Drawing.Size(180, 22)
        Me.Play_.Text = "Play"
        '
        'Pause_
        '
        Me.Pause_.Name = "Pause_"
        Me.Pause_.Size = New System.Drawing.Size(180, 22)
        Me.Pause_.Text = "Pause"
        '
        'Stop_
        '
        Me.Stop_.Name = "Stop_"
        Me.Stop_.Size = New System.Drawing.Size(180, 22)
        Me.Stop_.Text = "Stop"
        '
        'ImportMusic
        '
        Me.ImportMusic.Name = "ImportMusic"
        Me.ImportMusic.Size = New System.Drawing.Size(180, 22)
        Me.ImportMusic.Text = "Import Music"
        '
        'VALLELOR_TE
        '
        Me.VALLELOR_TE.Name = "VALLELOR_TE"
        Me.VALLELOR_TE.Size = New System.Drawing.Size(180, 22)
        Me.VALLELOR_TE.Text = "  VALLELOR - Text Editor"
        '
        'ImportText
        '
        Me.ImportText.Name = "ImportText"
        Me.ImportText.Size = New System.Drawing.Size(180, 22)
        Me.ImportText.Text = "Import Text File"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 21)
        '
        'SaveText
        '
        Me.SaveText.Name = "SaveText"
        Me.SaveText.Size = New System.Drawing.Size(180, 22)
        Me.SaveText.Text = "Save As Text File"
        '
        'UsefulLinksToolStripMenuItem
        '
        Me.UsefulLinksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VALLELORToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.MicrosoftToolStripMenuItem, Me.AOLToolStripMenuItem, Me.MSNHotmailToolStripMenuItem, Me.YahooToolStripMenuItem, Me.GoogleToolStripMenuItem, Me.BBCToolStripMenuItem})
        Me.UsefulLinksToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.Key
        Me.UsefulLinksToolStripMenuItem.Name = "UsefulLinksToolStripMenuItem"
        Me.UsefulLinksToolStripMenuItem.Size = New System.Drawing.Size(91, 21)
        Me.UsefulLinksToolStripMenuItem.Text = "Useful Links"
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'VALLELORToolStripMenuItem
        '
        Me.VALLELORToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.VALLELOR_Logo
        Me.VALLELORToolStripMenuItem.Name = "VALLELORToolStripMenuItem"
        Me.VALLELORToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VALLELORToolStripMenuItem.Text = "VALLELOR"
        '
        'MicrosoftToolStripMenuItem
        '
        Me.MicrosoftToolStripMenuItem.Name = "MicrosoftToolStripMenuItem"
        Me.MicrosoftToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MicrosoftToolStripMenuItem.Text = "Microsoft"
        '
        'AOLToolStripMenuItem
        '
        Me.AOLToolStripMenuItem.Name = "AOLToolStripMenuItem"
        Me.AOLToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AOLToolStripMenuItem.Text = "AOL"
        '
        'MSNHotmailToolStripMenuItem
        '
        Me.MSNHotmailToolStripMenuItem.Name = "MSNHotmailToolStripMenuItem"
        Me.MSNHotmailToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MSNHotmailToolStripMenuItem.Text = "MSN / Hotmail"
        '
        'YahooToolStripMenuItem
        '
        Me.YahooToolStripMenuItem.Name = "YahooToolStripMenuItem"
        Me.YahooToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.YahooToolStripMenuItem.Text = "Yahoo"
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        Me.GoogleToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GoogleToolStripMenuItem.Text = "Google"
        '
        'BBCToolStripMenuItem
        '
        Me.BBCToolStripMenuItem.Name = "BBCToolStripMenuItem"
        Me.BBCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BBCToolStripMenuItem.Text = "BBC"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Image = Global.SolteTec._0.My.Resources.Resources.User
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(62, 21)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1125, 443)
        Me.Controls.Add(Me.mp)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VALLELOR Web-Surfer 2.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.mp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents URLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VALLELOR_MP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Play_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pause_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stop_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMusic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VALLELOR_TE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SaveText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mp As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UsefulLinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VALLELORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AOLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNHotmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BBCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
