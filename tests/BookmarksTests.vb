''' <summary>The Bookmarks window as Extra > Bookmarks opens it.</summary>
Public Class BookmarksTests

    ''' <summary>
    ''' Leaves the main window on the given page. Go navigates to the address box's text, and the
    ''' Navigated handler writes the resulting address back, so the box ends on the page shown
    ''' rather than on the text typed.
    ''' </summary>
    Private Shared Function Visit(address As String) As Form1
        Dim main = My.Forms.Form1
        ' Only the first Show runs Form1_Load and its navigation to the start page.
        If Not main.Visible Then main.Show()
        main.ComboBox1.Text = address
        main.Button6.PerformClick()
        Return main
    End Function

    ' Visits each address and adds it with the Bookmarks window's Add.
    Private Shared Sub AddBookmarks(ParamArray addresses As String())
        For Each address In addresses
            Visit(address)
            ' Opens the Bookmarks window through the menu only once, so every later Add works on
            ' the same list.
            If Not My.Forms.bookmarks.Visible Then My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
            My.Forms.bookmarks.Button1.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Closing disposes the default instance. The menu click therefore shows a new Bookmarks
    ''' window, which fills its list from the stored settings rather than from the old window's
    ''' items.
    ''' </summary>
    Private Shared Function Reopen() As bookmarks
        My.Forms.bookmarks.Close()
        My.Forms.Form1.BookmarksToolStripMenuItem.PerformClick()
        Return My.Forms.bookmarks
    End Function

    <Fact>
    Sub OpensWithStoredAddressesAndCurrentPage()
        Ui.Run(Sub()
                   ' The stored list is newline-separated text, and the two-item expectation shows
                   ' that the leading empty line yields no entry.
                   My.Settings.form3 = vbNewLine & "http://one.example/" & vbNewLine & "http://two.example/"
                   Dim main = Visit("http://current.example/")
                   main.ComboBox1.Text = "typed"
                   ' The address box holds typed text at this click. The second assertion expects
                   ' opening the Bookmarks window to put the current page's address back in the
                   ' box.
                   main.BookmarksToolStripMenuItem.PerformClick()
                   Assert.Equal({"http://one.example/", "http://two.example/"}, My.Forms.bookmarks.ListBox1.Items.Cast(Of String)())
                   Assert.Equal("http://current.example/", main.ComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AddListsAndStoresCurrentPage()
        Ui.Run(Sub()
                   AddBookmarks("http://one.example/", "http://two.example/")
                   ' An address typed but not gone to is not the page shown, so it is not what Add takes.
                   My.Forms.Form1.ComboBox1.Text = "http://typed.example/"
                   My.Forms.bookmarks.Button1.PerformClick()
                   Dim expected = {"http://one.example/", "http://two.example/", "http://two.example/"}
                   Assert.Equal(expected, My.Forms.bookmarks.ListBox1.Items.Cast(Of String)())
                   Assert.Equal(expected, Reopen().ListBox1.Items.Cast(Of String)())
                   ' Reload drops in-memory changes that were not written to the stored file, so
                   ' the reopened list proves that Add saved it.
                   My.Settings.Reload()
                   Assert.Equal(expected, Reopen().ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Sub DoubleClickOpensEntryInMainWindow()
        Ui.Run(Sub()
                   My.Settings.form3 = vbNewLine & "http://one.example/"
                   Visit("http://current.example/").BookmarksToolStripMenuItem.PerformClick()
                   Dim list = My.Forms.bookmarks.ListBox1
                   list.SelectedIndex = 0
                   ' OnMouseDoubleClick is protected, so reflection calls it to raise the list's
                   ' MouseDoubleClick as a left double click at 5,5 would.
                   GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                       Invoke(list, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
                   Assert.Equal("http://one.example/", My.Forms.Form1.WebBrowser1.Url.AbsoluteUri)
                   Assert.Equal("http://one.example/", My.Forms.Form1.ComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub RemoveAndRemoveAllUpdateListAndStore()
        Ui.Run(Sub()
                   AddBookmarks("http://one.example/", "http://two.example/")
                   Dim window = Reopen()
                   window.ListBox1.SelectedIndex = 0
                   ' Remove deletes the selected first entry, and the Reload and reopen that
                   ' follow check that the removal was stored.
                   window.Button2.PerformClick()
                   Assert.Equal({"http://two.example/"}, window.ListBox1.Items.Cast(Of String)())
                   My.Settings.Reload()
                   window = Reopen()
                   Assert.Equal({"http://two.example/"}, window.ListBox1.Items.Cast(Of String)())

                   ' Remove All empties the list, and the second Reload and reopen check that the
                   ' empty list was stored too.
                   window.Button3.PerformClick()
                   Assert.Empty(window.ListBox1.Items)
                   My.Settings.Reload()
                   Assert.Empty(Reopen().ListBox1.Items)
               End Sub)
    End Sub
End Class
