Public Class BookmarkTests

    ''' <summary>Opens the dialog on the page shown, as a user does, and bookmarks it under a name.</summary>
    Private Shared Sub Bookmark(ByVal url As String, ByVal name As String, ByVal item As ToolStripMenuItem)
        Dim title = New Uri(url).Host & New Uri(url).AbsolutePath
        Ui.Run(Sub() MainForm.Button5.PerformClick())
        Ui.Run(Sub() Ui.Browser().Navigate(url))
        Ui.WaitLoaded(url)
        Ui.WaitFor(Function() MainForm.TextBox2.Text = title, "Timer2 to copy the title")
        Ui.Run(Sub()
                   ' Setting a My.Forms instance to Nothing disposes it, so the dialog read next
                   ' is the one this click opens.
                   My.Forms.Bookmarkthispage = Nothing
                   item.PerformClick()
                   Dim dialog = My.Forms.Bookmarkthispage
                   Assert.Equal(title, dialog.TextBox1.Text)
                   Assert.Equal(url, dialog.TextBox2.Text)
                   dialog.TextBox1.Text = name
                   dialog.Button1.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub BookmarksFillFreeSlotsLoadAndDelete()
        Ui.Start()
        Bookmark("http://marks.test/one", "One", MainForm.BookmarkThisPageToolStripMenuItem)
        Bookmark("http://marks.test/two", "Two", MainForm.AddToBookmarksToolStripMenuItem)
        Ui.Run(Sub()
                   Assert.Equal({"One", "http://marks.test/one"}, {MainForm.Book1.Text, MainForm.Book1.ToolTipText})
                   Assert.Equal({"Two", "http://marks.test/two"}, {MainForm.Book2.Text, MainForm.Book2.ToolTipText})
                   Assert.NotNull(MainForm.Book1.Image)
                   ' An empty tooltip marks Book3 as a slot that is still free.
                   Assert.Equal("", MainForm.Book3.ToolTipText)
                   MainForm.Book1.PerformClick()
               End Sub)
        Ui.WaitLoaded("http://marks.test/one")
        Ui.Run(Sub()
                   MainForm.DeleteToolStripMenuItem3.PerformClick()
                   My.Settings.Reload()
                   ' Reload reads the saved file, so this checks what the delete stored: the
                   ' second slot's name and address are cleared and the first slot's are kept.
                   Assert.Equal({"One", "http://marks.test/one", "", ""}, {My.Settings.Empty1, My.Settings.Book1, My.Settings.Book2, My.Settings.Empty2})
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnreachableIconLeavesABookmarkWithoutOneAndTextThatMakesNoAddressAddsNone()
        Ui.Start()
        ' Offline, the site icon cannot be fetched, yet the bookmark of the start page is still
        ' made, without an image.
        Ui.Offline(Sub() Ui.Run(Sub()
                                    MainForm.BookmarkThisPageToolStripMenuItem.PerformClick()
                                    My.Forms.Bookmarkthispage.Button1.PerformClick()
                                    Assert.Equal("http://start.test/home", MainForm.Book1.ToolTipText)
                                    Assert.Null(MainForm.Book1.Image)
                                End Sub))
        Ui.Run(Sub()
                   Ui.Raise(MainForm.ComboBox1, "OnClick", EventArgs.Empty)
                   ' Text that is not an absolute address adds no bookmark, so Book2 stays empty.
                   MainForm.ComboBox1.Text = "partial.test/page"
                   My.Forms.Bookmarkthispage.Button1.PerformClick()
                   Assert.Equal("", MainForm.Book2.ToolTipText)
               End Sub)
    End Sub

    <Fact>
    Public Sub FiveBookmarksKeepNameAndAddressThroughARestart()
        Ui.Start()
        Dim items = Ui.Read(Function() {MainForm.Book1, MainForm.Book2, MainForm.Book3, MainForm.Book4, MainForm.Book5})
        For slot = 1 To 5
            Bookmark("http://slots.test/" & slot, "Name " & slot, MainForm.BookmarkThisPageToolStripMenuItem)
            Ui.Run(Sub() Assert.Equal("Name " & slot, items(slot - 1).Text))
        Next
        ' Restarts with fresh set to False; the items are read again below, so the checks look at
        ' the restarted form's menu.
        Ui.Start(fresh:=False)
        Ui.Run(Sub()
                   items = {MainForm.Book1, MainForm.Book2, MainForm.Book3, MainForm.Book4, MainForm.Book5}
                   For slot = 1 To 5
                       Assert.Equal({"Name " & slot, "http://slots.test/" & slot}, {items(slot - 1).Text, items(slot - 1).ToolTipText})
                   Next
               End Sub)
    End Sub

End Class
