''' <summary>The Settings window (Form7) as Extra > Settings opens it.</summary>
Public Class SettingsTests

    ''' <summary>
    ''' Shows the main window only if needed, then opens Settings the way the Extra menu does and
    ''' returns the default instance.
    ''' </summary>
    Private Shared Function OpenSettings() As Form7
        If Not My.Forms.Form1.Visible Then My.Forms.Form1.Show()
        My.Forms.Form1.SettingsToolStripMenuItem.PerformClick()
        Return My.Forms.Form7
    End Function

    <Fact>
    Sub ApplyStoresStartPageAndEmptyTextShowsEachMessage()
        Ui.Run(Sub()
                   Dim settings = OpenSettings()
                   settings.TextBox1.Text = "http://start.example/"
                   ' Apply stores the text as the only homepage entry, passes it to the main
                   ' window's start-page box and closes Settings.
                   settings.Button1.PerformClick()
                   Assert.Equal({"http://start.example/"}, My.Settings.homepage.Cast(Of String)())
                   Assert.Equal("http://start.example/", My.Forms.Form1.TextBox1.Text)
                   Assert.False(settings.Visible)

                   settings = OpenSettings()
                   ' The reopened window shows the stored start page.
                   Assert.Equal("http://start.example/", settings.TextBox1.Text)
                   ' NoHomepage holds the lines that Apply shows when the start-page box is empty,
                   ' so two entries should give two message boxes.
                   My.Settings.NoHomepage.Add("first message")
                   My.Settings.NoHomepage.Add("second message")
                   settings.TextBox1.Text = ""
                   ' Empty text shows each stored message in order, one box per entry.
                   Assert.Equal({"first message", "second message"}, Ui.Messages(Sub() settings.Button1.PerformClick()))
                   ' Empty text adds nothing to the stored start pages, but the window still
                   ' closes.
                   Assert.Equal(1, My.Settings.homepage.Count)
                   Assert.False(settings.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub UseCurrentFillsCurrentPage()
        Ui.Run(Sub()
                   Dim settings = OpenSettings()
                   My.Forms.Form1.ComboBox1.Text = "http://current.example/"
                   ' Go navigates, and the Navigated handler leaves the page's address in the
                   ' address box that Use Current reads.
                   My.Forms.Form1.Button6.PerformClick()
                   ' Settings opened before the navigation, yet Use Current copies the main
                   ' window's page as it stands at click time.
                   settings.Button2.PerformClick()
                   Assert.Equal("http://current.example/", settings.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub UseDefaultFillsDefaultPage()
        Ui.Run(Sub()
                   Dim settings = OpenSettings()
                   ' Use Default only fills the box; nothing is stored until Apply.
                   settings.Button3.PerformClick()
                   Assert.Equal("http://www.google.com", settings.TextBox1.Text)
                   Assert.Empty(My.Settings.homepage)
               End Sub)
    End Sub

    <Fact>
    Sub CancelClosesStoringNothing()
        Ui.Run(Sub()
                   Dim settings = OpenSettings()
                   settings.TextBox1.Text = "http://unsaved.example/"
                   ' Cancel closes without storing the typed start page.
                   settings.Button4.PerformClick()
                   Assert.False(settings.Visible)
                   Assert.Empty(My.Settings.homepage)
               End Sub)
    End Sub

    <Fact>
    Sub ThemeButtonsStoreThemeShowMarkerAndRecolour()
        Ui.Run(Sub()
                   Dim regular = SystemColors.Control
                   ' Button, stored name, marker, the colour of the windows, the theme tab's colour on click.
                   Dim themes = {
                       Tuple.Create("Button9", "Gray", "PictureBox2", Color.Gray, Color.Gray),
                       Tuple.Create("Button8", "Gold", "PictureBox3", Color.Gold, Color.Gold),
                       Tuple.Create("Button7", "Lime", "PictureBox4", Color.LimeGreen, Color.LimeGreen),
                       Tuple.Create("Button6", "SkyBlue", "PictureBox5", Color.SkyBlue, Color.SkyBlue),
                       Tuple.Create("Button10", "Regular", "PictureBox1", regular, Color.White)}
                   ' Every marker is listed so the test can require that exactly one is visible.
                   Dim markers = {"PictureBox1", "PictureBox2", "PictureBox3", "PictureBox4", "PictureBox5"}
                   For Each theme In themes
                       My.Forms.Form1.Show()
                       ' Bookmarks opens before the click, so the test checks that a theme button
                       ' recolours a window that is already open.
                       My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
                       Dim settings = OpenSettings()
                       ' Visible reports false for a control on a tab that isn't selected, so the
                       ' theme tab is selected before the button is clicked and the markers are
                       ' read.
                       settings.TabControl1.SelectedTab = settings.TabPage2
                       CType(settings.TabPage2.Controls(theme.Item1), Button).PerformClick()
                       ' The stored theme is replaced, not added to, so it holds only the new
                       ' name.
                       Assert.Equal({theme.Item2}, My.Settings.CurTheme.Cast(Of String)())
                       Assert.Equal({theme.Item3}, markers.Where(Function(m) settings.TabPage2.Controls(m).Visible))
                       ' The main window and its status strip take the theme colour. For Regular
                       ' that colour is SystemColors.Control, while the theme tab itself turns
                       ' white.
                       Assert.Equal(theme.Item4, My.Forms.Form1.BackColor)
                       Assert.Equal(theme.Item4, My.Forms.Form1.StatusStrip1.BackColor)
                       Assert.Equal(theme.Item4, My.Forms.bookmarks.BackColor)
                       Assert.Equal(theme.Item4, settings.BackColor)
                       Assert.Equal(theme.Item5, settings.TabPage2.BackColor)

                       ' Closing both windows disposes them, so the next opens must load the theme
                       ' from settings instead of keeping the colours that the click set.
                       settings.Close()
                       My.Forms.bookmarks.Close()
                       settings = OpenSettings()
                       settings.TabControl1.SelectedTab = settings.TabPage2
                       ' This time Bookmarks opens after Settings, so its colour comes from its
                       ' own Load reading the stored theme.
                       My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
                       Assert.Equal({theme.Item3}, markers.Where(Function(m) settings.TabPage2.Controls(m).Visible))
                       Assert.Equal(theme.Item4, settings.BackColor)
                       Assert.Equal(theme.Item4, My.Forms.bookmarks.BackColor)
                       settings.Close()
                       My.Forms.bookmarks.Close()
                   Next
                   ' Regular, stored last, read back on the next start.
                   Dim again As New Form1()
                   ' A new Form1 runs Form1_Load again. Regular, the last theme clicked, must
                   ' leave the status strip at SystemColors.Control rather than the empty colour
                   ' that ShowTheme gives it.
                   again.Show()
                   Assert.Equal(regular, again.StatusStrip1.BackColor)
               End Sub)
    End Sub

    <Fact>
    Sub LanguageApplyRecaptionsAndStores()
        Ui.Run(Sub()
                   My.Forms.Form1.Show()
                   My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
                   Dim settings = OpenSettings()
                   ' RadioButton2 on the language tab selects the Nederlands captions, and Button5
                   ' applies them.
                   settings.TabControl1.SelectedTab = settings.TabPage3
                   settings.RadioButton2.Checked = True
                   ' Applying the language recaptions all three open windows at once and replaces
                   ' the message shown for an empty start page.
                   settings.Button5.PerformClick()
                   Assert.Equal("Bladwijzers", My.Forms.Form1.BookmarksToolStripMenuItem.Text)
                   Assert.Equal("Toevoegen", My.Forms.bookmarks.Button1.Text)
                   Assert.Equal("Annuleer", settings.Button4.Text)
                   ' After the switch, NoHomepage and CurLanguage each hold exactly one entry.
                   Assert.Equal({"Gelieve een geldige URL in te voeren"}, My.Settings.NoHomepage.Cast(Of String)())
                   Assert.Equal({"Nederlands"}, My.Settings.CurLanguage.Cast(Of String)())

                   settings.Close()
                   My.Forms.bookmarks.Close()
                   ' Reload discards unsaved changes, so the captions read next must come from
                   ' what the language apply stored.
                   My.Settings.Reload()
                   settings = OpenSettings()
                   My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
                   ' Settings and Bookmarks reopen after the reload and read the stored language
                   ' on load, including which radio button is checked.
                   Assert.True(settings.RadioButton2.Checked)
                   Assert.Equal("Taal", settings.Label1.Text)
                   Assert.Equal("Instellingen", settings.Text)
                   Assert.Equal("Annuleer", settings.Button4.Text)
                   Assert.Equal("Bladwijzers", My.Forms.bookmarks.Text)
                   Assert.Equal("Verwijder Alle", My.Forms.bookmarks.Button3.Text)
               End Sub)
    End Sub
End Class
