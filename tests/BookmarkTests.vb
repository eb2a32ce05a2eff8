Public Class BookmarkTests

    Private Shared ReadOnly Property Form As Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    ''' <summary>Opens the dialog on the page shown, as a user does, and bookmarks it under a name.</summary>
    Private Shared Sub Bookmark(ByVal url As String, ByVal name As String, ByVal item As ToolStripMenuItem)
        Dim title = New Uri(url).Host & New Uri(url).AbsolutePath
        Ui.Run(Sub() Form.Button5.PerformClick())
        Ui.Run(Sub() Ui.Browser().Navigate(url))
        Ui.WaitLoaded(url)
        Ui.WaitFor(Function() Form.TextBox2.Text = title, "Timer2 to copy the title")
        Ui.Run(Sub()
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
        Bookmark("http://marks.test/one", "One", Form.BookmarkThisPageToolStripMenuItem)
        Bookmark("http://marks.test/two", "Two", Form.AddToBookmarksToolStripMenuItem)
        Ui.Run(Sub()
                   Assert.Equal({"One", "http://marks.test/one"}, {Form.Book1.Text, Form.Book1.ToolTipText})
                   Assert.Equal({"Two", "http://marks.test/two"}, {Form.Book2.Text, Form.Book2.ToolTipText})
                   Assert.NotNull(Form.Book1.Image)
                   Assert.Equal("", Form.Book3.ToolTipText)
                   Form.Book1.PerformClick()
               End Sub)
        Ui.WaitLoaded("http://marks.test/one")
        Ui.Run(Sub()
                   Form.DeleteToolStripMenuItem3.PerformClick()
                   My.Settings.Reload()
                   Assert.Equal({"One", "http://marks.test/one", "", ""}, {My.Settings.Empty1, My.Settings.Book1, My.Settings.Book2, My.Settings.Empty2})
               End Sub)
    End Sub

    <Fact>
    Public Sub FiveBookmarksKeepNameAndAddressThroughARestart()
        Ui.Start()
        Dim items = Ui.Read(Function() {Form.Book1, Form.Book2, Form.Book3, Form.Book4, Form.Book5})
        For slot = 1 To 5
            Bookmark("http://slots.test/" & slot, "Name " & slot, Form.BookmarkThisPageToolStripMenuItem)
            Ui.Run(Sub() Assert.Equal("Name " & slot, items(slot - 1).Text))
        Next
        Ui.Start(fresh:=False)
        Ui.Run(Sub()
                   items = {Form.Book1, Form.Book2, Form.Book3, Form.Book4, Form.Book5}
                   For slot = 1 To 5
                       Assert.Equal({"Name " & slot, "http://slots.test/" & slot}, {items(slot - 1).Text, items(slot - 1).ToolTipText})
                   Next
               End Sub)
    End Sub

End Class
