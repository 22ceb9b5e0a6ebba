''' <summary>The Register window (Form8) as Help > Register opens it, mailing to the SMTP stand-in.</summary>
Public Class RegisterTests

    ' The folder the stand-in writes each received message into (set by tests/run.sh).
    Private Shared ReadOnly Mailbox As String = Environment.GetEnvironmentVariable("MAILBOX")

    ''' <summary>
    ''' Lists every message file in the mailbox. Tests compare this with an earlier listing to find
    ''' new mail.
    ''' </summary>
    Private Shared Function Received() As String()
        Return IO.Directory.GetFiles(Mailbox, "*.eml")
    End Function

    ' Opens the window and fills every field, choosing the country at the given index.
    Private Shared Function OpenFilled(country As Integer) As Form8
        ' Under the test runner Mono reads the program's application settings from no config file:
        ' they are taken from this assembly's own, which tests/run.sh points at the stand-in.
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Duck_Web_Browser.My.MySettings"), Configuration.ClientSettingsSection)
        ' Copies each application setting from this assembly's section into the program's settings
        ' by name, taking the value's inner XML text, so Form8 sees the values that tests/run.sh
        ' supplied.
        For Each setting As Configuration.SettingElement In section.Settings
            My.Settings(setting.Name) = setting.Value.ValueXml.InnerText
        Next
        My.Forms.Form1.Show()
        My.Forms.Form1.RegisterToolStripMenuItem.PerformClick()
        Dim register = My.Forms.Form8
        register.TextBox1.Text = "Jan"
        register.TextBox2.Text = "Jansen"
        register.TextBox3.Text = "jan@example.org"
        register.TextBox4.Text = "1000"
        register.TextBox5.Text = "Brussel"
        register.TextBox6.Text = "Kerkstraat"
        register.TextBox7.Text = "7"
        ' The missing-country case shows that index 0 of the country list counts as no country
        ' chosen.
        register.ComboBox1.SelectedIndex = country
        Return register
    End Function

    <Fact>
    Sub RegisterMailsEntryStoresItAndCloses()
        Ui.Run(Sub()
                   Dim before = Received()
                   ' The expected entry shows that country index 13 appears as Belguim, spelled as
                   ' the list has it.
                   Dim register = OpenFilled(13)
                   Dim shown = Ui.Messages(Sub() register.Button1.PerformClick())
                   ' The entry joins the seven fields with no separator, then adds four spaces, an
                   ' asterisk and the country.
                   Dim entry = "JanJansenjan@example.org1000BrusselKerkstraat7    * Belguim"
                   ' Single fails unless exactly one new message file arrived during this test.
                   Dim mail = Received().Except(before).Single()
                   Dim text = IO.File.ReadAllText(mail)
                   Assert.Contains("Subject: Registration Duck Web Browser", text)
                   ' The blank line that ends the mail headers comes right before the entry, so
                   ' the body starts with it.
                   Assert.Contains(vbCrLf & vbCrLf & entry, text)
                   ' Registering stores that entry and nothing else.
                   Assert.Equal({entry}, My.Settings.RegMail.Cast(Of String)())
                   Assert.Equal({"Thank you for registering    You will soon recive a message with a registration code"}, shown)
                   Assert.False(register.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub EachMissingFieldShowsItsMessageAndSendsNothing()
        Ui.Run(Sub()
                   Dim cases = {
                       Tuple.Create("TextBox1", "Please enter your first name"),
                       Tuple.Create("TextBox2", "Please enter your last name"),
                       Tuple.Create("TextBox3", "Please enter a valide email address"),
                       Tuple.Create("ComboBox1", "Please select a country")}
                   Dim before = Received()
                   For Each missing In cases
                       Dim register = OpenFilled(13)
                       ' Each case blanks one required field of an otherwise complete form, so the
                       ' single message shown belongs to that field.
                       If missing.Item1 = "ComboBox1" Then register.ComboBox1.SelectedIndex = 0 Else register.Controls(missing.Item1).Text = ""
                       ' Exactly one message is expected: the check stops at that field, stores no
                       ' entry and leaves the window open.
                       Assert.Equal({missing.Item2}, Ui.Messages(Sub() register.Button1.PerformClick()))
                       Assert.Empty(My.Settings.RegMail)
                       Assert.True(register.Visible)
                       register.Close()
                   Next
                   ' No case may send mail, so the mailbox listing must match the one taken before
                   ' the loop.
                   Assert.Equal(before, Received())
               End Sub)
    End Sub

    <Fact>
    Sub RegisterLaterCloses()
        Ui.Run(Sub()
                   ' Register Later closes the window and stores no entry, even when no country is
                   ' chosen.
                   Dim register = OpenFilled(0)
                   register.Button2.PerformClick()
                   Assert.False(register.Visible)
                   Assert.Empty(My.Settings.RegMail)
               End Sub)
    End Sub
End Class
