''' <summary>
''' Checks what a start does with stored settings and what the Options and About menu items show.
''' Each test begins with Ui.Start, which shows Form1 on the program's thread and waits for its
''' first page, and it makes its checks inside Ui.Run because the forms belong to that thread.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsStoredHomepageFillsBookmarksThenResetsHomepage()
        ' Ui.Start saves these values before it shows Form1, so the form reads them from settings
        ' as it would at a real start.
        Ui.Start("http://stored.test/home", Sub()
                                                 For slot = 1 To 5
                                                     My.Settings("Book" & slot) = "book" & slot
                                                     My.Settings("Empty" & slot) = "empty" & slot
                                                 Next
                                             End Sub)
        Ui.Run(Sub()
                   Dim form = My.Forms.Form1
                   Assert.Equal(1, form.TabControl1.TabPages.Count)
                   Assert.IsType(Of WebBrowser)(form.TabControl1.TabPages(0).Controls(0))
                   Assert.Equal("http://stored.test/home", Ui.Browser().Url.ToString())
                   ' Slot 1 is expected the other way round from slots 2 to 5: its Empty value is
                   ' the text and its Book value is the tooltip.
                   Assert.Equal("empty1", form.Book1.Text)
                   Assert.Equal("book1", form.Book1.ToolTipText)
                   Dim items = {form.Book2, form.Book3, form.Book4, form.Book5}
                   For slot = 2 To 5
                       Assert.Equal("book" & slot, items(slot - 2).Text)
                       Assert.Equal("empty" & slot, items(slot - 2).ToolTipText)
                   Next
                   ' The stored address was loaded, but afterwards the setting holds this address
                   ' instead.
                   Assert.Equal("http://www.google.com/", My.Settings.Homepage)
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsStoresTheHomepage()
        Ui.Start()
        Ui.Run(Sub()
                   My.Forms.Form1.OptionsToolStripMenuItem.PerformClick()
                   Assert.Equal(My.Settings.Homepage, My.Forms.Options.TextBox1.Text)
                   My.Forms.Options.TextBox1.Text = "http://options.test/"
                   My.Forms.Options.Button1.PerformClick()
                   ' Reload drops values held only in memory, so this check passes only if Button1
                   ' saved the address to disk.
                   My.Settings.Reload()
                   Assert.Equal("http://options.test/", My.Settings.Homepage)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxesShowProductAndVersion()
        Ui.Start()
        Dim program = GetType(Form1).Assembly
        ' The product name comes from the assembly's attribute, so the labels are compared with
        ' what the build declares.
        Dim product = CType(Attribute.GetCustomAttribute(program, GetType(Reflection.AssemblyProductAttribute)), Reflection.AssemblyProductAttribute).Product
        Ui.Run(Sub()
                   Dim form = My.Forms.Form1
                   For Each item In {form.CheckForUpdatesToolStripMenuItem, form.AboutElsadexToolStripMenuItem, form.TwitterToolStripMenuItem}
                       item.PerformClick()
                   Next
                   ' The boxes are checked only after all three clicks, so each box must still be
                   ' shown by then.
                   For Each box As Elsadex_News In {My.Forms.AboutBox2, My.Forms.AboutBox4, My.Forms.AboutBox3}
                       Assert.True(box.Visible)
                       Assert.Equal("Elsadex Platinum(Special Edition)", product)
                       Assert.Equal(product, box.LabelProductName.Text)
                       Assert.Equal("Version " & program.GetName().Version.ToString(), box.LabelVersion.Text)
                   Next
               End Sub)
    End Sub

End Class
