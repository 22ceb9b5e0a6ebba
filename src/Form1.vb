''' <summary>
''' The main browser window. The Settings window writes its captions, colours and start page
''' (TextBox1); the Bookmarks window reads and drives WebBrowser1 and the address box.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Restores the captions and theme that the Settings window stored, then opens the stored
    ''' start page. Each caption and start page is the last entry of its collection; an empty
    ''' collection leaves the designer text, and with no start page the browser opens about:blank.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each line As String In My.Settings.File
            Me.FileToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Print
            Me.PrintToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Printpreview
            Me.PrintPreviewToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.PageSetup
            Me.PagesSetupToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.PageProperties
            Me.PropertiesToolStripMenuItem1.Text = line
        Next
        For Each line As String In My.Settings.SavePage
            Me.SavePageToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.ExitDuck
            Me.CloseToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Extra
            Me.ExtraToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Bookmarksstrip
            Me.BookmarksToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Settings
            Me.SettingsToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Help
            Me.HelpToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Info
            Me.InfoToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.About
            Me.AboutToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Contact
            Me.ContactToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Update
            Me.UpdateToolStripMenuItem.Text = line
        Next
        For Each line As String In My.Settings.Button6
            Me.Button6.Text = line
        Next
        For Each line As String In My.Settings.Button7
            Me.Button7.Text = line
        Next
        For Each line As String In My.Settings.Button9
            Me.Button9.Text = line
        Next
        For Each line As String In My.Settings.Button10
            Me.Button10.Text = line
        Next
        For Each line As String In My.Settings.status
            Me.ToolStripStatusLabel1.Text = line
        Next

        ' The colours that Form7's theme buttons give this window, tested in Form7_Load's order.
        ' An unknown theme name leaves the designer colours.
        If My.Settings.CurTheme.Contains("Regular") Then
            ShowTheme(Color.Empty, Color.Black, Color.White, Color.Black, Color.Black)
            ' As in Form7's Regular: an empty colour would show the status strip black.
            Me.StatusStrip1.BackColor = SystemColors.Control
        ElseIf My.Settings.CurTheme.Contains("Gray") Then
            ShowTheme(Color.Gray, Color.Black, Color.White, Color.Black, Color.Black)
        ElseIf My.Settings.CurTheme.Contains("Gold") Then
            ShowTheme(Color.Gold, Color.Black, Color.SkyBlue, Color.Black, Color.Black)
        ElseIf My.Settings.CurTheme.Contains("Lime") Then
            ShowTheme(Color.LimeGreen, Color.Black, Color.SkyBlue, Color.Black, Color.Black)
        ElseIf My.Settings.CurTheme.Contains("SkyBlue") Then
            ShowTheme(Color.SkyBlue, Color.DarkGreen, Color.DarkGreen, Color.SkyBlue, Color.DarkGreen)
        End If

        For Each line As String In My.Settings.homepage
            Me.TextBox1.Text = line
        Next
        Me.WebBrowser1.Navigate(Me.TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Colours this window as a theme button does: the window and its strips, the radio buttons,
    ''' the two boxes, and the text of the menus and the status label.
    ''' </summary>
    Private Sub ShowTheme(ByVal back As Color, ByVal radio As Color, ByVal box As Color, ByVal boxText As Color, ByVal menuText As Color)
        Me.BackColor = back
        Me.RadioButton1.ForeColor = radio
        Me.RadioButton2.ForeColor = radio
        Me.RadioButton3.ForeColor = radio
        Me.ComboBox1.BackColor = box
        Me.ComboBox2.BackColor = box
        Me.ComboBox1.ForeColor = boxText
        Me.ComboBox2.ForeColor = boxText
        Me.StatusStrip1.BackColor = back
        Me.MenuStrip1.BackColor = back
        Me.FileToolStripMenuItem.ForeColor = menuText
        Me.ExtraToolStripMenuItem.ForeColor = menuText
        Me.ExtraToolStripMenuItem.BackColor = back
        Me.FileToolStripMenuItem.BackColor = back
        Me.ToolStripStatusLabel1.ForeColor = menuText
        Me.HelpToolStripMenuItem.ForeColor = menuText
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.WebBrowser1.Navigate(Me.ComboBox1.Text)
    End Sub

    ' The address box always shows the page's address.
    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Me.ComboBox1.Text = Me.WebBrowser1.Url.AbsoluteUri
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub BookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarksToolStripMenuItem.Click
        bookmarks.Show()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        Form8.Show()
    End Sub
End Class
