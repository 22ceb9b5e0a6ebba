''' <summary>
''' Settings window for the homepage, the colour theme and the interface language, with all state
''' kept in string-collection entries of My.Settings. On load it copies the last entry of each
''' caption collection into its own controls, shows the theme marker and colours named by CurTheme,
''' and ticks the radio button for the stored language name. The theme buttons store one theme name
''' in CurTheme and recolour this window and Form1, Form2, bookmarks and Form4 directly. The
''' language Apply button writes fixed captions into those forms, rebuilds the caption collections
''' from the controls and saves, so the next load reads the new language back.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' Has no Handles clause and an empty body; clicks on Button1 are handled by Button1_Click_1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
     
    End Sub


    ''' <summary>
    ''' The order of steps matters. The caption loops set Label2 from CurLanguage before the
    ''' radio-button check reads Label2, so moving that check above them would compare against the
    ''' designer text. Only this window is recoloured here; the other forms get their theme colours
    ''' only when a theme button is clicked.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On a string collection, Contains matches a whole entry, not a substring, and the first
        ' matching branch wins. With CurTheme = {"SkyBlue"} only the last branch runs and
        ' PictureBox5 is shown. With an empty CurTheme no branch runs, so no marker is turned on
        ' here and the colour block below changes nothing.
        If My.Settings.CurTheme.Contains("Regular") Then
            Me.PictureBox1.Visible = True
        ElseIf My.Settings.CurTheme.Contains("Gray") Then
            Me.PictureBox2.Visible = True
        ElseIf My.Settings.CurTheme.Contains("Gold") Then
            Me.PictureBox3.Visible = True
        ElseIf My.Settings.CurTheme.Contains("Lime") Then
            Me.PictureBox4.Visible = True
        ElseIf My.Settings.CurTheme.Contains("SkyBlue") Then
            Me.PictureBox5.Visible = True
        End If

        ' Each loop assigns every entry in turn, so the control ends with the collection's last
        ' entry. With CurLang2 = {"Language", "Taal"} Label1 shows "Taal". An empty collection
        ' leaves the designer text in place.
        For Each line As String In My.Settings.CurLang2
            Me.Label1.Text = line
        Next
        ' The window title comes from the Settings collection, which the language Apply handler
        ' fills from Form1's Settings menu item. After applying Dutch, the title on the next load
        ' is "Instellingen".
        For Each line As String In My.Settings.Settings
            Me.Text = line
        Next
        For Each line As String In My.Settings.HomepageTab
            Me.TabPage1.Text = line
        Next
        For Each line As String In My.Settings.Apply
            Me.Button1.Text = line
        Next
        For Each line As String In My.Settings.UseCurrent
            Me.Button2.Text = line
        Next
        For Each line As String In My.Settings.UseDefault
            Me.Button3.Text = line
        Next
        For Each line As String In My.Settings.Cancel
            Me.Button4.Text = line
        Next
        For Each line As String In My.Settings.ThemeTab
            Me.TabPage2.Text = line
        Next
        ' These captions are localised button texts only. The theme itself is chosen by the fixed
        ' key in CurTheme, so a translated caption such as "Grijs" does not affect which colours
        ' are loaded.
        For Each line As String In My.Settings.Regular
            Me.Button10.Text = line
        Next
        For Each line As String In My.Settings.Gray
            Me.Button9.Text = line
        Next
        For Each line As String In My.Settings.Gold
            Me.Button8.Text = line
        Next
        For Each line As String In My.Settings.Lime
            Me.Button7.Text = line
        Next
        For Each line As String In My.Settings.SkyBlue
            Me.Button6.Text = line
        Next
        ' LanguageTab is appended to on every language apply without being cleared, so it can hold
        ' many entries; only the last one reaches the tab caption.
        For Each line As String In My.Settings.LanguageTab
            Me.TabPage3.Text = line
        Next
        For Each line As String In My.Settings.ApplyLang
            Me.Button5.Text = line
        Next
        For Each line As String In My.Settings.English
            Me.RadioButton1.Text = line
        Next
        For Each line As String In My.Settings.Dutch
            Me.RadioButton2.Text = line
        Next
        For Each line As String In My.Settings.French
            Me.RadioButton3.Text = line
        Next
        For Each line As String In My.Settings.German
            Me.RadioButton4.Text = line
        Next
        ' Label2 ends with the last CurLanguage entry, the native language name that the
        ' radio-button check below compares against.
        For Each line As String In My.Settings.CurLanguage
            Me.Label2.Text = line
        Next


        ' Uses the same Contains ladder as the marker block above, so the same single key chooses
        ' both the marker and these colours. Only this window's own controls are set here.
        If My.Settings.CurTheme.Contains("Regular") Then
            Me.BackColor = Color.Empty
            Me.Label1.ForeColor = Color.Black
            Me.Label2.ForeColor = Color.Black
            Me.TextBox1.BackColor = Color.White
            Me.TextBox1.ForeColor = Color.Black
            Me.TabPage1.BackColor = Color.Empty
            Me.TabPage2.BackColor = Color.Empty
            Me.TabPage3.BackColor = Color.Empty

        ElseIf My.Settings.CurTheme.Contains("Gray") Then
            Me.BackColor = Color.Gray
            Me.Label1.ForeColor = Color.Black
            Me.Label2.ForeColor = Color.Black
            Me.TextBox1.BackColor = Color.White
            Me.TextBox1.ForeColor = Color.Black
            Me.TabPage1.BackColor = Color.Gray
            Me.TabPage2.BackColor = Color.Gray
            Me.TabPage3.BackColor = Color.Gray

        ElseIf My.Settings.CurTheme.Contains("Gold") Then
            Me.BackColor = Color.Gold
            Me.Label1.ForeColor = Color.Black
            Me.Label2.ForeColor = Color.Black
            Me.TextBox1.BackColor = Color.SkyBlue
            Me.TextBox1.ForeColor = Color.Black
           
            Me.TabPage1.BackColor = Color.Gold
            Me.TabPage2.BackColor = Color.Gold
            Me.TabPage3.BackColor = Color.Gold

            ElseIf My.Settings.CurTheme.Contains("Lime") Then
            Me.BackColor = Color.LimeGreen
            Me.Label1.ForeColor = Color.Black
            Me.Label2.ForeColor = Color.Black
            Me.TextBox1.BackColor = Color.SkyBlue
            Me.TextBox1.ForeColor = Color.Black
            
            Me.TabPage1.BackColor = Color.LimeGreen
            Me.TabPage2.BackColor = Color.LimeGreen
            Me.TabPage3.BackColor = Color.LimeGreen

        ElseIf My.Settings.CurTheme.Contains("SkyBlue") Then
            Me.BackColor = Color.SkyBlue
            Me.Label1.ForeColor = Color.LimeGreen
            Me.Label2.ForeColor = Color.LimeGreen
            Me.TextBox1.BackColor = Color.SkyBlue
            Me.TextBox1.ForeColor = Color.LimeGreen
            
            Me.TabPage1.BackColor = Color.SkyBlue
            Me.TabPage2.BackColor = Color.SkyBlue
            Me.TabPage3.BackColor = Color.SkyBlue
        End If


        ' Compares against the native names the language Apply handler stores in CurLanguage. Any
        ' other text, such as the designer default when CurLanguage is empty, leaves every radio
        ' button unchecked. Clicking Apply in that state changes no captions and only rebuilds and
        ' saves the current ones.
        If Me.Label2.Text = "English" Then
            Me.RadioButton1.Checked = True
        ElseIf Me.Label2.Text = "Nederlands" Then
            Me.RadioButton2.Checked = True

        ElseIf Me.Label2.Text = "Français" Then
            Me.RadioButton3.Checked = True
        ElseIf Me.Label2.Text = "Deutsch" Then
            Me.RadioButton4.Checked = True

        End If
        ' The homepage collection gains one entry per homepage apply, so this loop leaves the most
        ' recently stored URL in the box.
        For Each line As String In My.Settings.homepage

            Me.TextBox1.Text = line
        Next
    End Sub

    ''' <summary>
    ''' Copies the address of the page now shown in Form1's browser. The browser's Document is null
    ''' until a page has loaded, and the chained access would then throw.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' AbsoluteUri gives the full escaped address, including scheme and query. The text is only
        ' placed in the box; nothing is stored until Apply is clicked.
        Me.TextBox1.Text = Form1.WebBrowser1.Document.Url.AbsoluteUri

    End Sub

    ''' <summary>
    ''' Cancel closes the window and stores nothing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Theme buttons apply their colours and change CurTheme as soon as they are clicked, so
        ' closing here leaves those changes in place and undoes none of them.
        Me.Close()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click


    End Sub

    ''' <summary>
    ''' Applies the chosen language in three stages. The checked branch writes fixed captions into
    ''' the controls and resets the message collections. Every caption collection is then cleared
    ''' and refilled from the controls, and the settings are saved. Because the collections are read
    ''' back from the controls, the controls are the source of truth: whatever the branch set is
    ''' what the next load restores.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The four checks are separate Ifs rather than ElseIf. If none is checked, no captions
        ' change, but the clear-and-rebuild below still runs and saves the current captions again.
        If Me.RadioButton1.Checked = True Then
            ' Each message collection is emptied and then given exactly one entry below. Readers
            ' loop over these collections; the homepage Apply handler, for example, shows one
            ' message box per NoHomepage entry. Without the Clear, every language apply would add
            ' another box.
            My.Settings.FeedbackSend.Clear()
            My.Settings.MessagecSend.Clear()


            My.Settings.NoEmail.Clear()
            My.Settings.NoHomepage.Clear()
            My.Settings.NoMessage.Clear()
            My.Settings.NoOption.Clear()
            My.Settings.NoUrl.Clear()
            ' CurLang2 and CurLanguage end with a single entry each. Load and the background
            ' worker copy these entries into Label1 and Label2, and Label2's value then selects
            ' the radio button.
            My.Settings.CurLang2.Clear()
            My.Settings.CurLanguage.Clear()
            My.Settings.CurLanguage.Add("English")
            My.Settings.CurLang2.Add("Language")
            Me.Label1.Text = "Language"
            Me.Label2.Text = "English"

            ' These captions are written straight into Form1's controls. The rebuild stage below
            ' reads them back out of those controls to store them.
            Form1.FileToolStripMenuItem.Text = "File"
            Form1.PrintToolStripMenuItem.Text = "Print"
            Form1.PrintPreviewToolStripMenuItem.Text = "Print Preview"
            Form1.PagesSetupToolStripMenuItem.Text = "Page Setup"
            Form1.PropertiesToolStripMenuItem1.Text = "Properties"
            Form1.SavePageToolStripMenuItem.Text = "Save Page"
            Form1.CloseToolStripMenuItem.Text = "Close"
            Form1.ExtraToolStripMenuItem.Text = "Extra"
            Form1.BookmarksToolStripMenuItem.Text = "Bookmarks"
            Form1.SettingsToolStripMenuItem.Text = "Settings"
            Form1.HelpToolStripMenuItem.Text = "Help"
            Form1.InfoToolStripMenuItem.Text = "Info"
            Form1.AboutToolStripMenuItem.Text = "About"
            Form1.ContactToolStripMenuItem.Text = "Contact"
            Form1.UpdateToolStripMenuItem.Text = "Update"
            Form1.ToolStripStatusLabel1.Text = "done"
            Form1.Button6.Text = "Go"
            Form1.Button7.Text = "Search"
            Form1.Button9.Text = "Add Tab"
            Form1.Button10.Text = "Remove Tab"

            ' Form2's caption is set directly here but is not among the values stored below, so
            ' only its tab pages and labels are persisted.
            Form2.Text = "About"
            Form2.TabPage1.Text = "About"
            Form2.TabPage2.Text = "License"
            Form2.TabPage3.Text = "Feedback"
            Form2.Label6.Text = "What do you think about Duck Web Browser"
            Form2.Label7.Text = "Extra Comments"
            Form2.Button1.Text = "Send"

            bookmarks.Text = "Bookmarks"
            bookmarks.Button1.Text = "Add"
            bookmarks.Button2.Text = "Remove"
            bookmarks.Button3.Text = "Remove All"

            Form4.Text = "Contact"
            Form4.Label1.Text = "Name"
            Form4.Label2.Text = "Email*"
            Form4.Label3.Text = "Subject"
            Form4.Label4.Text = "Message*"
            Form4.Button1.Text = "Send"

            ' Only this branch sets this window's title directly. In the other branches the title
            ' stays unchanged until the next load reads it from the Settings collection.
            Me.Text = "Settings"
            Me.TabPage1.Text = "Homepage"
            Me.TabPage2.Text = "Theme"
            Me.TabPage3.Text = "Language"
            Me.Button1.Text = "Apply"
            Me.Button2.Text = "Use Current"
            Me.Button3.Text = "Use Default"
            Me.Button4.Text = "Cancel"
            Me.Button10.Text = "Regular"
            Me.Button9.Text = "Gray"
            Me.Button8.Text = "Gold"
            Me.Button7.Text = "Lime"
            Me.Button6.Text = "Sky Blue"
            Me.Button5.Text = "Apply"
            Me.RadioButton1.Text = "English"
            Me.RadioButton2.Text = "Dutch"
            Me.RadioButton3.Text = "French"
            Me.RadioButton4.Text = "German"
            ' These message texts are not shown by any control here; they are stored only in
            ' settings, for the handlers that display validation and confirmation messages.
            My.Settings.NoEmail.Add("Please enter a valide email address")
            My.Settings.NoHomepage.Add("Please enter a valide URL")
            My.Settings.NoMessage.Add("Please enter a message")
            My.Settings.NoOption.Add("Please select an option")
            My.Settings.NoUrl.Add("Please enter a valide URL")
            My.Settings.FeedbackSend.Add("Feedback Send !")
            My.Settings.MessagecSend.Add("Your Message has been send!,Be aware that Example Ltd will not share your personal info,like your name and email adress")

        End If
        ' Same steps as the English branch, with Dutch captions. "Nederlands" in CurLanguage is
        ' the value Load's radio-button check matches for this choice.
        If Me.RadioButton2.Checked = True Then
            My.Settings.FeedbackSend.Clear()
            My.Settings.MessagecSend.Clear()
            My.Settings.NoEmail.Clear()
            My.Settings.NoHomepage.Clear()
            My.Settings.NoMessage.Clear()
            My.Settings.NoOption.Clear()
            My.Settings.NoUrl.Clear()
            My.Settings.CurLang2.Clear()
            My.Settings.CurLanguage.Clear()
            My.Settings.CurLanguage.Add("Nederlands")
            My.Settings.CurLang2.Add("Taal")
            Me.Label1.Text = "Taal"
            Me.Label2.Text = "Nederlands"


            Form1.FileToolStripMenuItem.Text = "Bestand"
            Form1.PrintToolStripMenuItem.Text = "Afdrukken"
            Form1.PrintPreviewToolStripMenuItem.Text = "Afdruk Voorbeeld"
            Form1.PagesSetupToolStripMenuItem.Text = "Pagina-Instellingen"
            Form1.PropertiesToolStripMenuItem1.Text = "Eigenschappen"
            Form1.SavePageToolStripMenuItem.Text = "Pagina Opslaan"
            Form1.CloseToolStripMenuItem.Text = "Afsluiten"
            Form1.ExtraToolStripMenuItem.Text = "Extra"
            Form1.BookmarksToolStripMenuItem.Text = "Bladwijzers"
            Form1.SettingsToolStripMenuItem.Text = "Instellingen"
            Form1.HelpToolStripMenuItem.Text = "Help"
            Form1.InfoToolStripMenuItem.Text = "Info"
            Form1.AboutToolStripMenuItem.Text = "Over"
            Form1.ContactToolStripMenuItem.Text = "Contacteer"
            Form1.UpdateToolStripMenuItem.Text = "Update"
            Form1.ToolStripStatusLabel1.Text = "klaar"
            Form1.Button6.Text = "Ga"
            Form1.Button7.Text = "Zoek"
            Form1.Button9.Text = "Nieuw Tabblad"
            Form1.Button10.Text = "Sluit Tabblad"

            Form2.Text = "Over"
            Form2.TabPage1.Text = "Over"
            Form2.TabPage2.Text = "License"
            Form2.TabPage3.Text = "Feedback"
            Form2.Label6.Text = "Wat vind u van Duck Web Browser "
            Form2.Label7.Text = "Extra Opmerkingen"
            Form2.Button1.Text = "Verstuur"

            bookmarks.Text = "Bladwijzers"
            bookmarks.Button1.Text = "Toevoegen"
            bookmarks.Button2.Text = "Verwijder"
            bookmarks.Button3.Text = "Verwijder Alle"

            Form4.Text = "Contacteer"
            Form4.Label1.Text = "Naam"
            Form4.Label2.Text = "Email*"
            Form4.Label3.Text = "Onderwerp"
            Form4.Label4.Text = "Bericht*"
            Form4.Button1.Text = "Versuur"

            Me.TabPage1.Text = "Startpagina"
            Me.TabPage2.Text = "Thema"
            Me.TabPage3.Text = "Taal"
            Me.Button1.Text = "Toepassen"
            Me.Button2.Text = "Gebruik Huidige"
            Me.Button3.Text = "Gebruik Standaard"
            Me.Button4.Text = "Annuleer"
            Me.Button10.Text = "Standaard"
            Me.Button9.Text = "Grijs"
            Me.Button8.Text = "Goud"
            Me.Button7.Text = "Limoen"
            Me.Button6.Text = "Licht Blauw"
            Me.Button5.Text = "Toepassen"
            Me.RadioButton1.Text = "Engels"
            Me.RadioButton2.Text = "Nederlands"
            Me.RadioButton3.Text = "Frans"
            Me.RadioButton4.Text = "Duits"
            My.Settings.NoEmail.Add("Gelieve een gelidg email address in te voeren")
            My.Settings.NoHomepage.Add("Gelieve een geldige URL in te voeren")
            My.Settings.NoMessage.Add("Gelieve een bericht in te vullen")
            My.Settings.NoOption.Add("Gelieve een optie te selecteren")
            My.Settings.NoUrl.Add("Gelieve een geldige URL in te voeren")
            My.Settings.FeedbackSend.Add("Feedback Verzonden!")
            My.Settings.MessagecSend.Add("Het bericht is verzonden,Example Ltd respecteert u privacy en zal geen persoonlijke gegevens delen!")
        End If
        ' Same steps with French captions. The stored CurLanguage value "Français" must match
        ' Load's comparison exactly, accent included, or no radio button is ticked on the next
        ' load.
        If Me.RadioButton3.Checked = True Then
            My.Settings.FeedbackSend.Clear()
            My.Settings.MessagecSend.Clear()
            My.Settings.NoEmail.Clear()
            My.Settings.NoHomepage.Clear()
            My.Settings.NoMessage.Clear()
            My.Settings.NoOption.Clear()
            My.Settings.NoUrl.Clear()
            My.Settings.CurLang2.Clear()
            My.Settings.CurLanguage.Clear()
            My.Settings.CurLanguage.Add("Français")
            My.Settings.CurLang2.Add("Langue")
            Me.Label1.Text = "Langue"
            Me.Label2.Text = "Français"

            Form1.FileToolStripMenuItem.Text = "Dossier"
            Form1.PrintToolStripMenuItem.Text = "Impremer"
            Form1.PrintPreviewToolStripMenuItem.Text = "L' Empreinte exemple"
            Form1.PagesSetupToolStripMenuItem.Text = "Établissements de page"
            Form1.PropertiesToolStripMenuItem1.Text = "Propriétés"
            Form1.SavePageToolStripMenuItem.Text = "La page stocke"
            Form1.CloseToolStripMenuItem.Text = "Fermer"
            Form1.ExtraToolStripMenuItem.Text = "Extra"
            Form1.BookmarksToolStripMenuItem.Text = "Repères"
            Form1.SettingsToolStripMenuItem.Text = "Institutions"
            Form1.HelpToolStripMenuItem.Text = "Aide"
            Form1.InfoToolStripMenuItem.Text = "Info"
            Form1.AboutToolStripMenuItem.Text = "Au Sujet De"
            Form1.ContactToolStripMenuItem.Text = "Contact"
            Form1.UpdateToolStripMenuItem.Text = "Update"
            Form1.ToolStripStatusLabel1.Text = "prët"
            Form1.Button6.Text = "Aller"
            Form1.Button7.Text = "Chercher"
            Form1.Button9.Text = "Nouveau Tabpage"
            Form1.Button10.Text = "Fermer Tabpage"

            Form2.Text = "Au Sujet De"
            Form2.TabPage1.Text = "Au Sujet De"
            Form2.TabPage2.Text = "License"
            Form2.TabPage3.Text = "Feedback"
            Form2.Label6.Text = "Ce qui trouve vous le Duck Web Browser "
            Form2.Label7.Text = "Autre remarques "
            Form2.Button1.Text = "Envoyer"

            bookmarks.Text = "Repères"
            bookmarks.Button1.Text = "Ajouter"
            bookmarks.Button2.Text = "Écarter"
            bookmarks.Button3.Text = "Écarter toute"

            Form4.Text = "Contact"
            Form4.Label1.Text = "Nom"
            Form4.Label2.Text = "Email*"
            Form4.Label3.Text = "Le Sujet"
            Form4.Label4.Text = "Message*"
            Form4.Button1.Text = "Envoyer"

            Me.TabPage1.Text = "La page de départ"
            Me.TabPage2.Text = "Thème"
            Me.TabPage3.Text = "Langue"

            Me.Button1.Text = "Appliquer"
            Me.Button2.Text = "Utiliser actuelle"
            Me.Button3.Text = "Utiliser standard"
            Me.Button4.Text = "Annuler"
            Me.Button10.Text = "Standard"
            Me.Button9.Text = "Gris"
            Me.Button8.Text = "L' Or"
            Me.Button7.Text = "Citron Vert"
            Me.Button6.Text = "Bleu clair"
            Me.Button5.Text = "Appliquer"
            Me.RadioButton1.Text = "Anglais"
            Me.RadioButton2.Text = "Néerlandais"
            Me.RadioButton3.Text = "Français"
            Me.RadioButton4.Text = "Allemand"

            My.Settings.NoEmail.Add("Veuillez écrire un email address correct")
            My.Settings.NoHomepage.Add("Veuillez écrire un URL correct")
            My.Settings.NoMessage.Add("Veuillez entrer un message")
            My.Settings.NoOption.Add("Veuillez choisir une option")
            My.Settings.NoUrl.Add("Veuillez écrire un URL correct")
            My.Settings.FeedbackSend.Add("Feedback envoyez")
            My.Settings.MessagecSend.Add("Le message a été envoient")
        End If
        ' Same steps with German captions. "Deutsch" is both the stored CurLanguage value and
        ' RadioButton4's caption here.
        If Me.RadioButton4.Checked = True Then
            My.Settings.FeedbackSend.Clear()
            My.Settings.MessagecSend.Clear()
            My.Settings.NoEmail.Clear()
            My.Settings.NoHomepage.Clear()
            My.Settings.NoMessage.Clear()
            My.Settings.NoOption.Clear()
            My.Settings.NoUrl.Clear()
            My.Settings.CurLang2.Clear()
            My.Settings.CurLanguage.Clear()
            My.Settings.CurLanguage.Add("Deutsch")
            My.Settings.CurLang2.Add("Sprache")
            Me.Label1.Text = "Sprache"
            Me.Label2.Text = "Deutsch"

            Form1.FileToolStripMenuItem.Text = "Akte"
            Form1.PrintToolStripMenuItem.Text = "Druck"
            Form1.PrintPreviewToolStripMenuItem.Text = "Druck-Vorbetrachtung"
            Form1.PagesSetupToolStripMenuItem.Text = "Seiten-Einstellungen"
            Form1.PropertiesToolStripMenuItem1.Text = "Eigenschaften"
            Form1.SavePageToolStripMenuItem.Text = "Auber Seite"
            Form1.CloseToolStripMenuItem.Text = "Abschluss"
            Form1.ExtraToolStripMenuItem.Text = "Extra"
            Form1.BookmarksToolStripMenuItem.Text = "Bezugspunkte"
            Form1.SettingsToolStripMenuItem.Text = "Einstellungen"
            Form1.HelpToolStripMenuItem.Text = "Hilfe"
            Form1.InfoToolStripMenuItem.Text = "Info"
            Form1.AboutToolStripMenuItem.Text = "Über"
            Form1.ContactToolStripMenuItem.Text = "Kontakt"
            Form1.UpdateToolStripMenuItem.Text = "Update"
            Form1.ToolStripStatusLabel1.Text = "getan"
            Form1.Button6.Text = "Gehen Sie"
            Form1.Button7.Text = "Suche"
            Form1.Button9.Text = "Neues Tabpage"
            Form1.Button10.Text = "Nahes Tabpage"

            Form2.Text = "Über"
            Form2.TabPage1.Text = "Über"
            Form2.TabPage2.Text = "License"
            Form2.TabPage3.Text = "Feedback"
            Form2.Label6.Text = "Was Sie an Duck Web Browser denken "
            Form2.Label7.Text = "Andere Anmerkungen "
            Form2.Button1.Text = "Senden Sie"

            bookmarks.Text = "Bezugspunkte"
            bookmarks.Button1.Text = "Hinzufügen"
            bookmarks.Button2.Text = "Entfernen"
            bookmarks.Button3.Text = "Entfernen alle"

            Form4.Text = "Kontakt"
            Form4.Label1.Text = "Name"
            Form4.Label2.Text = "Email*"
            Form4.Label3.Text = "Thema"
            Form4.Label4.Text = "Mitteilung*"
            Form4.Button1.Text = "Senden Sie"

            Me.TabPage1.Text = "Homepage"
            Me.TabPage2.Text = "Thema"
            Me.TabPage3.Text = "Sprache"

            Me.Button1.Text = "Anwenden"
            Me.Button2.Text = "Verwenden Sie Strom"
            Me.Button3.Text = "Verwenden Sie Rückstellung"
            Me.Button4.Text = "Löschen"
            Me.Button10.Text = "Standard"
            Me.Button9.Text = "Grau"
            Me.Button8.Text = "Gold"
            Me.Button7.Text = "Grüne Zitrone"
            Me.Button6.Text = "Himmel-Blau"
            Me.Button5.Text = "Anwenden"
            Me.RadioButton1.Text = "Englisch"
            Me.RadioButton2.Text = "Holländisch"
            Me.RadioButton3.Text = "Französisch"
            Me.RadioButton4.Text = "Deutsch"

            My.Settings.NoEmail.Add("Tragen Sie bitte ein korrektes email address ein")
            My.Settings.NoHomepage.Add("Tragen Sie bitte ein korrektes URL ein")
            My.Settings.NoMessage.Add("Tragen Sie bitte eine Mitteilung ein")
            My.Settings.NoOption.Add("Wählen Sie bitte eine Wahl vor")
            My.Settings.NoUrl.Add("Tragen Sie bitte ein korrektes URL ein")
            My.Settings.FeedbackSend.Add("Feedback gesonden")

            My.Settings.MessagecSend.Add("Die Mitteilung ist senden gewesen")

        End If
        ' Clearing before the rebuild means each collection below ends with one entry: the caption
        ' now in the control. Without this, every apply would append another entry. The last-entry
        ' loops would still show the newest text, but the saved lists would keep growing.
        My.Settings.About.Clear()
        My.Settings.AboutTab.Clear()
        My.Settings.Add.Clear()
        My.Settings.Apply.Clear()
        My.Settings.ApplyLang.Clear()
        My.Settings.Bookmarks.Clear()
        My.Settings.Bookmarksstrip.Clear()
        My.Settings.Button10.Clear()
        My.Settings.Button6.Clear()
        My.Settings.Button7.Clear()
        My.Settings.Button9.Clear()
        My.Settings.Cancel.Clear()
        My.Settings.Contact.Clear()
        My.Settings.Dutch.Clear()
        My.Settings.Email.Clear()
        My.Settings.English.Clear()
        My.Settings.EnterEmail.Clear()
        My.Settings.EnterMessage.Clear()
        My.Settings.ExitDuck.Clear()
        My.Settings.Extra.Clear()
        My.Settings.FeedBackTab.Clear()
        My.Settings.File.Clear()
        My.Settings.French.Clear()
        My.Settings.German.Clear()
        My.Settings.Gold.Clear()
        My.Settings.Gray.Clear()
        My.Settings.HomepageTab.Clear()
        ' Language is cleared here and not refilled below, so after any apply it is empty.
        My.Settings.Language.Clear()
        My.Settings.LicenseTab.Clear()
        My.Settings.Lime.Clear()
        My.Settings.Message.Clear()
        My.Settings.Name.Clear()
        My.Settings.PageProperties.Clear()
        My.Settings.PageSetup.Clear()
        My.Settings.Print.Clear()
        My.Settings.Printpreview.Clear()
        My.Settings.Regular.Clear()
        My.Settings.Remove.Clear()
        My.Settings.RemoveAll.Clear()
        My.Settings.SavePage.Clear()
        My.Settings.Send.Clear()
        My.Settings.status.Clear()
        My.Settings.Subject.Clear()
        My.Settings.ThemeTab.Clear()
        My.Settings.UseCurrent.Clear()
        My.Settings.UseDefault.Clear()
        My.Settings.Feedbacktext.Clear()
        My.Settings.Feedbackextra.Clear()
        My.Settings.Info.Clear()
        My.Settings.Help.Clear()
        My.Settings.SkyBlue.Clear()


        ' Each value is read from the control, so it reflects whatever the branch above set. If no
        ' radio button was checked, it is the caption that was already showing.
        My.Settings.File.Add(Form1.FileToolStripMenuItem.Text)
        My.Settings.Print.Add(Form1.PrintToolStripMenuItem.Text)
        My.Settings.Printpreview.Add(Form1.PrintPreviewToolStripMenuItem.Text)
        My.Settings.PageSetup.Add(Form1.PagesSetupToolStripMenuItem.Text)
        My.Settings.PageProperties.Add(Form1.PropertiesToolStripMenuItem1.Text)
        My.Settings.SavePage.Add(Form1.SavePageToolStripMenuItem.Text)
        My.Settings.ExitDuck.Add(Form1.CloseToolStripMenuItem.Text)
        My.Settings.Extra.Add(Form1.ExtraToolStripMenuItem.Text)
        My.Settings.Bookmarksstrip.Add(Form1.BookmarksToolStripMenuItem.Text)
        ' Settings is not cleared above, so each apply appends one more entry. Load's loop takes
        ' the last one, which is the newest menu-item text.
        My.Settings.Settings.Add(Form1.SettingsToolStripMenuItem.Text)
        My.Settings.Help.Add(Form1.HelpToolStripMenuItem.Text)
        My.Settings.Info.Add(Form1.InfoToolStripMenuItem.Text)
        My.Settings.About.Add(Form1.AboutToolStripMenuItem.Text)
        My.Settings.Contact.Add(Form1.ContactToolStripMenuItem.Text)
        ' Update is not cleared above either; it gains one entry per apply.
        My.Settings.Update.Add(Form1.UpdateToolStripMenuItem.Text)
        My.Settings.Button6.Add(Form1.Button6.Text)
        My.Settings.Button7.Add(Form1.Button7.Text)
        My.Settings.Button9.Add(Form1.Button9.Text)
        My.Settings.Button10.Add(Form1.Button10.Text)
        My.Settings.status.Add(Form1.ToolStripStatusLabel1.Text)
        My.Settings.AboutTab.Add(Form2.TabPage1.Text)
        My.Settings.LicenseTab.Add(Form2.TabPage2.Text)
        My.Settings.FeedBackTab.Add(Form2.TabPage3.Text)
        My.Settings.Feedbacktext.Add(Form2.Label6.Text)
        My.Settings.Feedbackextra.Add(Form2.Label7.Text)
        My.Settings.Bookmarks.Add(bookmarks.Text)
        My.Settings.Add.Add(bookmarks.Button1.Text)
        My.Settings.Remove.Add(bookmarks.Button2.Text)
        My.Settings.RemoveAll.Add(bookmarks.Button3.Text)
        My.Settings.Name.Add(Form4.Label1.Text)
        My.Settings.Email.Add(Form4.Label2.Text)
        My.Settings.Subject.Add(Form4.Label3.Text)
        My.Settings.Message.Add(Form4.Label4.Text)
        My.Settings.Send.Add(Form4.Button1.Text)
        My.Settings.HomepageTab.Add(Me.TabPage1.Text)
        My.Settings.Apply.Add(Me.Button1.Text)
        My.Settings.UseCurrent.Add(Me.Button2.Text)
        My.Settings.UseDefault.Add(Me.Button3.Text)
        My.Settings.Cancel.Add(Me.Button4.Text)
        My.Settings.ThemeTab.Add(Me.TabPage2.Text)
        ' LanguageTab is also not in the clear list, so it grows by one entry per apply. Only its
        ' last entry is shown on load.
        My.Settings.LanguageTab.Add(Me.TabPage3.Text)
        My.Settings.Regular.Add(Me.Button10.Text)
        My.Settings.Gray.Add(Me.Button9.Text)
        My.Settings.Gold.Add(Me.Button8.Text)
        My.Settings.Lime.Add(Me.Button7.Text)
        My.Settings.SkyBlue.Add(Me.Button6.Text)
        My.Settings.ApplyLang.Add(Me.Button5.Text)
        My.Settings.English.Add(Me.RadioButton1.Text)
        My.Settings.Dutch.Add(Me.RadioButton2.Text)
        My.Settings.French.Add(Me.RadioButton3.Text)
        My.Settings.German.Add(Me.RadioButton4.Text)
        ' Writes all settings, including any CurTheme change made by a theme button in this
        ' session, so they are loaded again on the next start.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Stores the homepage on Apply. An empty box shows the stored message and nothing is saved.
    ''' Any other text is appended to the homepage collection, saved and copied into Form1's address
    ''' box. The window closes in both cases.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an exactly empty string is rejected. Whitespace or text that is not a URL passes
        ' and is stored as typed.
        If Me.TextBox1.Text = "" Then
            ' Shows one message box per NoHomepage entry; the language Apply handler keeps exactly
            ' one entry there. If the collection is empty, nothing is shown and the window still
            ' closes.
            For Each line As String In My.Settings.NoHomepage

                MsgBox(line)
            Next
        Else
            ' Appends rather than replaces. With homepage = {"a", "b"}, applying "c" gives {"a",
            ' "b", "c"}, and every reader takes "c" as the last entry.
            My.Settings.homepage.Add(Me.TextBox1.Text)
            ' Saves at once, so the new homepage persists even if the language Apply is never
            ' used.
            My.Settings.Save()
            ' Copies the newest entry, the one just added, into Form1's text box.
            For Each line As String In My.Settings.homepage

                Form1.TextBox1.Text = line
            Next
        End If

        ' Runs after both branches, so an empty entry shows the message and then closes without
        ' waiting for a correction.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Sizes Form1 to the primary screen's working area, which excludes the taskbar. Only the size
    ''' is set; the form's position is left unchanged.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form1.Height = Screen.PrimaryScreen.WorkingArea.Height
        Form1.Width = Screen.PrimaryScreen.WorkingArea.Width


    End Sub

    ''' <summary>
    ''' All five theme handlers follow the same pattern. Each replaces CurTheme with one key, shows
    ''' one marker, and sets colours on Form1, Form2, bookmarks, Form4 and this window. None of them
    ''' saves; the key persists only when the homepage or language Apply later calls Save.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Clearing first keeps CurTheme at one entry, so Load's Contains ladder matches exactly
        ' this key. A leftover earlier key could win instead if it sits higher in the ladder.
        My.Settings.CurTheme.Clear()
        My.Settings.CurTheme.Add("Regular")
        ' The five picture boxes act as a "current theme" marker, with exactly one made visible.
        Me.PictureBox1.Visible = True
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = False
        Me.PictureBox5.Visible = False
        ' Color.Empty returns Form1 and its menu strip to their default colours rather than a fixed
        ' white; the status strip would keep an empty colour and show black, so it is given its
        ' default colour, SystemColors.Control.
        Form1.BackColor = Color.Empty
        Form1.RadioButton1.ForeColor = Color.Black
        Form1.RadioButton2.ForeColor = Color.Black
        Form1.RadioButton3.ForeColor = Color.Black
        Form1.ComboBox1.BackColor = Color.White
        Form1.ComboBox2.BackColor = Color.White
        Form1.ComboBox1.ForeColor = Color.Black
        Form1.ComboBox2.ForeColor = Color.Black
        Form1.StatusStrip1.BackColor = SystemColors.Control
        Form1.MenuStrip1.BackColor = Color.Empty
        Form1.FileToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.BackColor = Color.Empty
        Form1.FileToolStripMenuItem.BackColor = Color.Empty
        Form1.ToolStripStatusLabel1.ForeColor = Color.Black
        Form1.HelpToolStripMenuItem.ForeColor = Color.Black


        ' Form2's labels, combo box and text boxes get black text. Their background colours are
        ' left as they are.
        Form2.BackColor = Color.Empty
        Form2.ComboBox1.ForeColor = Color.Black
        Form2.Label1.ForeColor = Color.Black
        Form2.Label2.ForeColor = Color.Black
        Form2.Label3.ForeColor = Color.Black
        Form2.Label4.ForeColor = Color.Black
        Form2.Label5.ForeColor = Color.Black
        Form2.Label6.ForeColor = Color.Black
        Form2.Label7.ForeColor = Color.Black
        Form2.TextBox1.ForeColor = Color.Black
        Form2.TextBox2.ForeColor = Color.Black

        ' The bookmarks form gets its default background, and its text box gets white with black
        ' text.
        bookmarks.BackColor = Color.Empty
        bookmarks.BookmarksTextBox.BackColor = Color.White
        bookmarks.BookmarksTextBox.ForeColor = Color.Black

        ' All four of Form4's text boxes and labels are set so they read against the restored
        ' default background.
        Form4.BackColor = Color.Empty
        Form4.TextBox1.BackColor = Color.White
        Form4.TextBox1.ForeColor = Color.Black
        Form4.TextBox2.BackColor = Color.White
        Form4.TextBox2.ForeColor = Color.Black
        Form4.TextBox3.BackColor = Color.White
        Form4.TextBox3.ForeColor = Color.Black
        Form4.TextBox4.BackColor = Color.White
        Form4.TextBox4.ForeColor = Color.Black
        Form4.Label1.ForeColor = Color.Black
        Form4.Label2.ForeColor = Color.Black
        Form4.Label3.ForeColor = Color.Black
        Form4.Label4.ForeColor = Color.Black


        Me.BackColor = Color.Empty
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.TextBox1.BackColor = Color.White
        Me.TextBox1.ForeColor = Color.Black
        Me.TabPage1.BackColor = Color.White
        Me.TabPage2.BackColor = Color.White
        Me.TabPage3.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Gray theme: the forms and strips turn gray, while inputs stay white with black text so they
    ''' remain readable.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        My.Settings.CurTheme.Clear()
        My.Settings.CurTheme.Add("Gray")
        Me.PictureBox2.Visible = True
        Me.PictureBox1.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = False
        Me.PictureBox5.Visible = False
        Form1.BackColor = Color.Gray
        Form1.RadioButton1.ForeColor = Color.Black
        Form1.RadioButton2.ForeColor = Color.Black
        Form1.RadioButton3.ForeColor = Color.Black
        Form1.ComboBox1.BackColor = Color.White
        Form1.ComboBox2.BackColor = Color.White
        Form1.ComboBox1.ForeColor = Color.Black
        Form1.ComboBox2.ForeColor = Color.Black
        ' The status and menu strips are set explicitly because they are separate controls from
        ' the form and keep their own background colour.
        Form1.StatusStrip1.BackColor = Color.Gray
        Form1.MenuStrip1.BackColor = Color.Gray
        Form1.FileToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.BackColor = Color.Gray
        Form1.FileToolStripMenuItem.BackColor = Color.Gray
        Form1.ToolStripStatusLabel1.ForeColor = Color.Black
        Form1.HelpToolStripMenuItem.ForeColor = Color.Black

        Form2.BackColor = Color.Gray
        Form2.ComboBox1.ForeColor = Color.Black
        Form2.Label1.ForeColor = Color.Black
        Form2.Label2.ForeColor = Color.Black
        Form2.Label3.ForeColor = Color.Black
        Form2.Label4.ForeColor = Color.Black
        Form2.Label5.ForeColor = Color.Black
        Form2.Label6.ForeColor = Color.Black
        Form2.Label7.ForeColor = Color.Black
        Form2.TextBox1.ForeColor = Color.Black
        Form2.TextBox2.ForeColor = Color.Black

        bookmarks.BackColor = Color.Gray
        bookmarks.BookmarksTextBox.BackColor = Color.White
        bookmarks.BookmarksTextBox.ForeColor = Color.Black

        Form4.BackColor = Color.Gray
        Form4.TextBox1.BackColor = Color.White
        Form4.TextBox1.ForeColor = Color.Black
        Form4.TextBox2.BackColor = Color.White
        Form4.TextBox2.ForeColor = Color.Black
        Form4.TextBox3.BackColor = Color.White
        Form4.TextBox3.ForeColor = Color.Black
        Form4.TextBox4.BackColor = Color.White
        Form4.TextBox4.ForeColor = Color.Black
        Form4.Label1.ForeColor = Color.Black
        Form4.Label2.ForeColor = Color.Black
        Form4.Label3.ForeColor = Color.Black
        Form4.Label4.ForeColor = Color.Black

        
        Me.BackColor = Color.Gray
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.TextBox1.BackColor = Color.White
        Me.TextBox1.ForeColor = Color.Black
        Me.TabPage1.BackColor = Color.Gray
        Me.TabPage2.BackColor = Color.Gray
        Me.TabPage3.BackColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Gold theme: gold backgrounds, with sky-blue input boxes and black text throughout.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        My.Settings.CurTheme.Clear()
        My.Settings.CurTheme.Add("Gold")
        Me.PictureBox3.Visible = True
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox4.Visible = False
        Me.PictureBox5.Visible = False
        Form1.BackColor = Color.Gold
        Form1.RadioButton1.ForeColor = Color.Black
        Form1.RadioButton2.ForeColor = Color.Black
        Form1.RadioButton3.ForeColor = Color.Black
        Form1.ComboBox1.BackColor = Color.SkyBlue
        Form1.ComboBox2.BackColor = Color.SkyBlue
        Form1.ComboBox1.ForeColor = Color.Black
        Form1.ComboBox2.ForeColor = Color.Black
        Form1.StatusStrip1.BackColor = Color.Gold
        Form1.MenuStrip1.BackColor = Color.Gold
        Form1.FileToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.BackColor = Color.Gold
        Form1.FileToolStripMenuItem.BackColor = Color.Gold
        Form1.ToolStripStatusLabel1.ForeColor = Color.Black
        Form1.HelpToolStripMenuItem.ForeColor = Color.Black

        Form2.BackColor = Color.Gold
        Form2.ComboBox1.ForeColor = Color.Black
        Form2.Label1.ForeColor = Color.Black
        Form2.Label2.ForeColor = Color.Black
        Form2.Label3.ForeColor = Color.Black
        Form2.Label4.ForeColor = Color.Black
        Form2.Label5.ForeColor = Color.Black
        Form2.Label6.ForeColor = Color.Black
        Form2.Label7.ForeColor = Color.Black
        Form2.TextBox1.ForeColor = Color.Black
        Form2.TextBox2.ForeColor = Color.Black
        ' Form2's text boxes get a background colour in this theme, and in Lime and Sky Blue, in
        ' addition to the foreground colour the Regular and Gray handlers set.
        Form2.TextBox2.BackColor = Color.SkyBlue
        Form2.TextBox1.BackColor = Color.SkyBlue


        bookmarks.BackColor = Color.Gold
        bookmarks.BookmarksTextBox.BackColor = Color.SkyBlue
        bookmarks.BookmarksTextBox.ForeColor = Color.Black


        Form4.BackColor = Color.Gold
        Form4.TextBox1.BackColor = Color.SkyBlue
        Form4.TextBox1.ForeColor = Color.Black
        Form4.TextBox2.BackColor = Color.SkyBlue
        Form4.TextBox2.ForeColor = Color.Black
        Form4.TextBox3.BackColor = Color.SkyBlue
        Form4.TextBox3.ForeColor = Color.Black
        Form4.TextBox4.BackColor = Color.SkyBlue
        Form4.TextBox4.ForeColor = Color.Black
        Form4.Label1.ForeColor = Color.Black
        Form4.Label2.ForeColor = Color.Black
        Form4.Label3.ForeColor = Color.Black
        Form4.Label4.ForeColor = Color.Black


        Me.BackColor = Color.Gold
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.TextBox1.BackColor = Color.SkyBlue
        Me.TextBox1.ForeColor = Color.Black
        Me.TabPage1.BackColor = Color.Gold
        Me.TabPage2.BackColor = Color.Gold
        Me.TabPage3.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Lime theme: the same layout as Gold, with LimeGreen in place of Gold and sky-blue inputs
    ''' with black text.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Settings.CurTheme.Clear()
        My.Settings.CurTheme.Add("Lime")
        Me.PictureBox4.Visible = True
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox5.Visible = False
        Form1.BackColor = Color.LimeGreen
        Form1.RadioButton1.ForeColor = Color.Black
        Form1.RadioButton2.ForeColor = Color.Black
        Form1.RadioButton3.ForeColor = Color.Black
        Form1.ComboBox1.BackColor = Color.SkyBlue
        Form1.ComboBox2.BackColor = Color.SkyBlue
        Form1.ComboBox1.ForeColor = Color.Black
        Form1.ComboBox2.ForeColor = Color.Black
        Form1.StatusStrip1.BackColor = Color.LimeGreen
        Form1.MenuStrip1.BackColor = Color.LimeGreen
        Form1.FileToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.ForeColor = Color.Black
        Form1.ExtraToolStripMenuItem.BackColor = Color.LimeGreen
        Form1.FileToolStripMenuItem.BackColor = Color.LimeGreen
        Form1.ToolStripStatusLabel1.ForeColor = Color.Black
        Form1.HelpToolStripMenuItem.ForeColor = Color.Black


        Form2.BackColor = Color.LimeGreen
        Form2.ComboBox1.ForeColor = Color.Black
        Form2.Label1.ForeColor = Color.Black
        Form2.Label2.ForeColor = Color.Black
        Form2.Label3.ForeColor = Color.Black
        Form2.Label4.ForeColor = Color.Black
        Form2.Label5.ForeColor = Color.Black
        Form2.Label6.ForeColor = Color.Black
        Form2.Label7.ForeColor = Color.Black
        Form2.TextBox1.ForeColor = Color.Black
        Form2.TextBox2.ForeColor = Color.Black
        Form2.TextBox2.BackColor = Color.SkyBlue
        Form2.TextBox1.BackColor = Color.SkyBlue


        bookmarks.BackColor = Color.LimeGreen
        bookmarks.BookmarksTextBox.BackColor = Color.SkyBlue
        bookmarks.BookmarksTextBox.ForeColor = Color.Black
      

        Form4.BackColor = Color.LimeGreen
        Form4.TextBox1.BackColor = Color.SkyBlue
        Form4.TextBox1.ForeColor = Color.Black
        Form4.TextBox2.BackColor = Color.SkyBlue
        Form4.TextBox2.ForeColor = Color.Black
        Form4.TextBox3.BackColor = Color.SkyBlue
        Form4.TextBox3.ForeColor = Color.Black
        Form4.TextBox4.BackColor = Color.SkyBlue
        Form4.TextBox4.ForeColor = Color.Black
        Form4.Label1.ForeColor = Color.Black
        Form4.Label2.ForeColor = Color.Black
        Form4.Label3.ForeColor = Color.Black
        Form4.Label4.ForeColor = Color.Black


        Me.BackColor = Color.LimeGreen
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.TextBox1.BackColor = Color.SkyBlue
        Me.TextBox1.ForeColor = Color.Black
        Me.TabPage1.BackColor = Color.LimeGreen
        Me.TabPage2.BackColor = Color.LimeGreen
        Me.TabPage3.BackColor = Color.LimeGreen
    End Sub

    ''' <summary>
    ''' Stores the key "SkyBlue" without a space, while the button caption reads "Sky Blue" in
    ''' English; Load matches on the key. Button6_Click_2 handles the same click and sets Form1's
    ''' colours, this window's background and the markers, so for those the later handler's values
    ''' are the ones that remain.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        My.Settings.CurTheme.Clear()
        My.Settings.CurTheme.Add("SkyBlue")
        ' These visibility settings are overwritten when the other Button6 handler runs
        ' afterwards.
        Me.PictureBox5.Visible = False
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = True
        Form1.BackColor = Color.LimeGreen
        Form1.RadioButton1.ForeColor = Color.SkyBlue
        Form1.RadioButton2.ForeColor = Color.SkyBlue
        Form1.RadioButton3.ForeColor = Color.SkyBlue
        Form1.ComboBox1.BackColor = Color.SkyBlue
        Form1.ComboBox2.BackColor = Color.SkyBlue
        Form1.ComboBox1.ForeColor = Color.LimeGreen
        Form1.ComboBox2.ForeColor = Color.LimeGreen
        Form1.StatusStrip1.BackColor = Color.LimeGreen
        Form1.MenuStrip1.BackColor = Color.LimeGreen
        Form1.FileToolStripMenuItem.ForeColor = Color.SkyBlue
        Form1.ExtraToolStripMenuItem.ForeColor = Color.SkyBlue
        Form1.ExtraToolStripMenuItem.BackColor = Color.SkyBlue
        Form1.FileToolStripMenuItem.BackColor = Color.SkyBlue
        Form1.ToolStripStatusLabel1.ForeColor = Color.SkyBlue
        Form1.HelpToolStripMenuItem.ForeColor = Color.SkyBlue


        ' Form2, bookmarks and Form4 are recoloured only by this handler, so the colours set here
        ' are the ones that stay for them.
        Form2.BackColor = Color.LimeGreen
        Form2.ComboBox1.ForeColor = Color.LimeGreen
        Form2.Label1.ForeColor = Color.LimeGreen
        Form2.Label2.ForeColor = Color.LimeGreen
        Form2.Label3.ForeColor = Color.LimeGreen
        Form2.Label4.ForeColor = Color.LimeGreen
        Form2.Label5.ForeColor = Color.LimeGreen
        Form2.Label6.ForeColor = Color.LimeGreen
        Form2.Label7.ForeColor = Color.LimeGreen
        Form2.TextBox1.ForeColor = Color.LimeGreen
        Form2.TextBox2.ForeColor = Color.LimeGreen
        Form2.TextBox2.BackColor = Color.SkyBlue
        Form2.TextBox1.BackColor = Color.SkyBlue


        bookmarks.BackColor = Color.SkyBlue
        bookmarks.BookmarksTextBox.BackColor = Color.LimeGreen
        bookmarks.BookmarksTextBox.ForeColor = Color.SkyBlue
      
        Form4.BackColor = Color.SkyBlue
        Form4.TextBox1.BackColor = Color.SkyBlue
        Form4.TextBox1.ForeColor = Color.LimeGreen
        Form4.TextBox2.BackColor = Color.SkyBlue
        Form4.TextBox2.ForeColor = Color.LimeGreen
        Form4.TextBox3.BackColor = Color.SkyBlue
        Form4.TextBox3.ForeColor = Color.LimeGreen
        Form4.TextBox4.BackColor = Color.SkyBlue
        Form4.TextBox4.ForeColor = Color.LimeGreen
        Form4.Label1.ForeColor = Color.LimeGreen
        Form4.Label2.ForeColor = Color.LimeGreen
        Form4.Label3.ForeColor = Color.LimeGreen
        Form4.Label4.ForeColor = Color.LimeGreen


        ' Sets this window's tab pages and inputs to match the SkyBlue branch in Load, so
        ' reopening the window shows the same colours.
        Me.BackColor = Color.SkyBlue
        Me.Label1.ForeColor = Color.LimeGreen
        Me.Label2.ForeColor = Color.LimeGreen
        Me.TextBox1.BackColor = Color.SkyBlue
        Me.TextBox1.ForeColor = Color.LimeGreen
        Me.TabPage1.BackColor = Color.SkyBlue
        Me.TabPage2.BackColor = Color.SkyBlue
        Me.TabPage3.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Puts a fixed default address in the box. It is stored only if Apply is clicked afterwards.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.TextBox1.Text = "http://www.google.com"
    End Sub

    ''' <summary>
    ''' Copies the last entries of CurLang2 and CurLanguage into Label1 and Label2, the same values
    ''' Load sets. Nothing in this file starts the worker.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        For Each line As String In My.Settings.CurLang2
            Me.Label1.Text = line
        Next
        For Each line As String In My.Settings.CurLanguage
            Me.Label2.Text = line
        Next

    End Sub

    ''' <summary>
    ''' Handles the Sky Blue button after Button6_Click_1, which stores "SkyBlue" and recolours
    ''' Form2, bookmarks, Form4 and this window. It shows only the fifth marker and gives Form1
    ''' and this window their Sky Blue colours.
    ''' </summary>
    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.PictureBox5.Visible = True
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = False
        Me.BackColor = Color.SkyBlue
        ' Color.Empty resets the window's text colour to its default.
        Me.ForeColor = Color.Empty

        ' Gives Form1 a SkyBlue background with DarkGreen text and DarkGreen combo boxes. These
        ' values replace what Button6_Click_1 set for Form1 on the same click.
        Form1.BackColor = Color.SkyBlue
        Form1.RadioButton1.ForeColor = Color.DarkGreen
        Form1.RadioButton2.ForeColor = Color.DarkGreen
        Form1.RadioButton3.ForeColor = Color.DarkGreen
        Form1.ComboBox1.BackColor = Color.DarkGreen
        Form1.ComboBox2.BackColor = Color.DarkGreen
        Form1.ComboBox1.ForeColor = Color.SkyBlue
        Form1.ComboBox2.ForeColor = Color.SkyBlue
        Form1.StatusStrip1.BackColor = Color.SkyBlue
        Form1.MenuStrip1.BackColor = Color.SkyBlue
        Form1.FileToolStripMenuItem.ForeColor = Color.DarkGreen
        Form1.ExtraToolStripMenuItem.ForeColor = Color.DarkGreen
        Form1.ExtraToolStripMenuItem.BackColor = Color.SkyBlue
        Form1.FileToolStripMenuItem.BackColor = Color.SkyBlue
        Form1.ToolStripStatusLabel1.ForeColor = Color.DarkGreen
        Form1.HelpToolStripMenuItem.ForeColor = Color.DarkGreen

    End Sub
End Class
