''' <summary>
''' The main browser window. The Settings window writes its captions, colours and start page
''' (TextBox1); the Bookmarks window reads and drives WebBrowser1 and the address box.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Opens the stored start page. Each Apply in Settings appends to homepage, so the last entry
    ''' wins; with none stored the browser opens about:blank.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each line As String In My.Settings.homepage
            Me.TextBox1.Text = line
        Next
        Me.WebBrowser1.Navigate(Me.TextBox1.Text)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.WebBrowser1.Navigate(Me.ComboBox1.Text)
    End Sub

    ' The address box always shows the page's address, which Add in the Bookmarks window stores.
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
