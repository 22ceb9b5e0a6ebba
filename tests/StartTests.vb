''' <summary>
''' Tests the program's start and the main window's own behaviour: the start form, the start page,
''' the stored language and theme, the Go button, and the menus that open the other windows. A
''' nested MyApplication subclass reaches the protected start-up hook, so a test can take the form
''' the program would open first. When a test must read stored state again, it shows a new Form1
''' rather than the default instance, because the default window, once shown, does not run
''' Form1_Load again. Each address check reads the address box after Show or Go, and relies on the
''' Navigated handler copying the page's address into it.
''' </summary>
Public Class StartTests

    ' Opens the main window the way the program's start does.
    Private Class Start
        Inherits My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm sets MainForm as the program's start would, without running the message
        ''' loop.
        ''' </summary>
        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartsWithMainWindowOnStoredStartPage()
        Ui.Run(Sub()
                   My.Settings.homepage.Add("http://old.example/")
                   ' Form1_Load keeps the last homepage entry, so the later address is the one
                   ' used.
                   My.Settings.homepage.Add("http://start.example/")
                   Dim main = New Start().MainWindow()
                   Assert.Same(My.Forms.Form1, main)
                   main.Show()
                   ' Show runs Form1_Load, whose navigation raises Navigated and fills the address
                   ' box.
                   Assert.Equal("http://start.example/", My.Forms.Form1.ComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StartsOnBlankPageWithNoneStored()
        Ui.Run(Sub()
                   My.Forms.Form1.Show()
                   ' With no start page stored, the test expects the navigation to end on
                   ' about:blank.
                   Assert.Equal("about:blank", My.Forms.Form1.ComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ReopensWithStoredLanguageAndTheme()
        Ui.Run(Sub()
                   My.Forms.Form1.Show()
                   My.Forms.Form1.SettingsToolStripMenuItem.PerformClick()
                   My.Forms.Form7.TabControl1.SelectedTab = My.Forms.Form7.TabPage3
                   My.Forms.Form7.RadioButton2.Checked = True
                   My.Forms.Form7.Button5.PerformClick()
                   My.Forms.Form7.TabControl1.SelectedTab = My.Forms.Form7.TabPage2
                   My.Forms.Form7.Button8.PerformClick()
                   ' A restart: the program saves on exit, the next start reads the stored file.
                   My.Settings.Save()
                   ' After Save, Reload reads back only what reached the stored file.
                   My.Settings.Reload()
                   ' A new Form1 rather than the default instance, so its Load reads the stored
                   ' settings again.
                   Dim again As New Form1()
                   again.Show()
                   Assert.Equal("Bestand", again.FileToolStripMenuItem.Text)
                   Assert.Equal("Instellingen", again.SettingsToolStripMenuItem.Text)
                   Assert.Equal("Ga", again.Button6.Text)
                   Assert.Equal("klaar", again.ToolStripStatusLabel1.Text)
                   ' For Gold, ShowTheme sets Gold on the window and the menu strip, SkyBlue on
                   ' the boxes and Black on the radio buttons.
                   Assert.Equal(Color.Gold, again.BackColor)
                   Assert.Equal(Color.Gold, again.MenuStrip1.BackColor)
                   Assert.Equal(Color.SkyBlue, again.ComboBox1.BackColor)
                   Assert.Equal(Color.Black, again.RadioButton1.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Sub GoShowsTypedAddress()
        Ui.Run(Sub()
                   Dim main = My.Forms.Form1
                   main.Show()
                   main.ComboBox1.Text = "www.example.com"
                   main.Button6.PerformClick()
                   Assert.Equal("http://www.example.com/", main.ComboBox1.Text)
                   Assert.Equal("http://www.example.com/", main.WebBrowser1.Url.AbsoluteUri)
               End Sub)
    End Sub

    <Fact>
    Sub MenuItemsOpenTheirWindows()
        Ui.Run(Sub()
                   Dim main = My.Forms.Form1
                   main.Show()
                   main.SettingsToolStripMenuItem.PerformClick()
                   Assert.True(My.Forms.Form7.Visible)
                   ' The settings window's picture must have loaded.
                   Assert.NotNull(My.Forms.Form7.PictureBox6.Image)
                   main.BookmarksToolStripMenuItem.PerformClick()
                   Assert.True(My.Forms.bookmarks.Visible)
                   main.RegisterToolStripMenuItem.PerformClick()
                   Assert.True(My.Forms.Form8.Visible)
               End Sub)
    End Sub
End Class
