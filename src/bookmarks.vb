''' <summary>
''' Keeps a list of saved web addresses, shows it in a list box, and lets the user add the current
''' tab's page, remove the selected entry, clear everything, or open an entry in the main browser
''' with a double-click. All entries live in one settings string that joins them with newlines. Load
''' fills the list from that string, and each change rewrites the string and saves it, so the list
''' and the stored text stay in step.
''' </summary>
Public Class bookmarks

    Private Sub bookmarks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The first theme name the setting contains wins. A theme matching none of the names keeps
        ' the form's designer colors.
        If My.Settings.CurTheme.Contains("Regular") Then
            Me.BackColor = Color.Empty
            BookmarksTextBox.BackColor = Color.White
            BookmarksTextBox.ForeColor = Color.Black
        ElseIf My.Settings.CurTheme.Contains("Gray") Then
            Me.BackColor = Color.Gray
            BookmarksTextBox.BackColor = Color.White
            BookmarksTextBox.ForeColor = Color.Black
        ElseIf My.Settings.CurTheme.Contains("Gold") Then
            Me.BackColor = Color.Gold
            BookmarksTextBox.BackColor = Color.SkyBlue
            BookmarksTextBox.ForeColor = Color.Black
        ElseIf My.Settings.CurTheme.Contains("Lime") Then
            Me.BackColor = Color.LimeGreen
            BookmarksTextBox.BackColor = Color.SkyBlue
            BookmarksTextBox.ForeColor = Color.Black
        ElseIf My.Settings.CurTheme.Contains("SkyBlue") Then
            Me.BackColor = Color.SkyBlue
            BookmarksTextBox.BackColor = Color.LimeGreen
            BookmarksTextBox.ForeColor = Color.SkyBlue
        End If

        ' Each loop leaves the last item of its collection as the text, and an empty collection
        ' leaves the designer text.
        For Each item As String In My.Settings.Bookmarks
            Me.Text = item
        Next

        For Each item As String In My.Settings.Add
            Me.Button1.Text = item
        Next

        For Each item As String In My.Settings.Remove
            Me.Button2.Text = item
        Next

        For Each item As String In My.Settings.RemoveAll
            Me.Button3.Text = item
        Next

        BookmarksTextBox.Hide()

        Form1.ComboBox1.Text = Form1.WebBrowser1.Url.AbsoluteUri
        BookmarksTextBox.Text = My.Settings.form3


        ' Splitting through the hidden multiline box turns the stored text into one list entry per
        ' address, in saved order. The newline that each address follows leaves an empty line, which
        ' is no entry.
        For Each line In BookmarksTextBox.Lines

            If line <> "" Then ListBox1.Items.Add(line)

        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The address comes from the first control on the selected tab, which must be a WebBrowser
        ' showing a loaded document. Otherwise the cast or the Document access fails.
        Dim address As String = CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Document.Url.AbsoluteUri
        ListBox1.Items.Add(address)

        ' Each addition writes a newline and then the address that the list shows, keeping one
        ' entry per line.
        My.Settings.form3 = My.Settings.form3 & vbNewLine & address
        My.Settings.Save()

    End Sub

    Private Sub t1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick

        ' Opens the entry in the main browser, not in the selected tab.
        Form1.WebBrowser1.Navigate(ListBox1.SelectedItem)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.WebBrowser1.Stop()

        ' SelectedIndex is -1 when nothing is selected, so nothing is removed, but the setting is
        ' still rebuilt and saved.
        If ListBox1.SelectedIndex >= 0 Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If

        Dim address As String
        ' Rebuilding in list order reproduces the stored layout, so items a and b give a newline,
        ' then a, then a newline, then b.
        My.Settings.form3 = ""

        For Each address In ListBox1.Items
            My.Settings.form3 = My.Settings.form3 & vbNewLine & address

        Next
        My.Settings.Save()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ListBox1.Items.Clear()
        ' An empty setting yields no lines, so the next load shows an empty list.
        My.Settings.form3 = ""
        My.Settings.Save()
    End Sub
End Class
