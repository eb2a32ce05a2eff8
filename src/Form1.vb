' Runs a tabbed web browser window in which each tab page holds one docked WebBrowser as its first
' control, and nearly every handler acts on TabControl1.SelectedTab.Controls(0). Each browser
' reports progress to Loading and completion to Done. Done sets the tab title, appends the address
' to the History setting and starts the polling timers. The timers then read the selected browser:
' one copies its address and title into the address box, text boxes and caption, one fetches the
' site icon, and one fills the Page_Info form. The search box builds its address from whichever
' engine name the engine menu last wrote into Label1, and bookmarks and the homepage come from
' My.Settings at load.
Imports System.IO
Imports System.Net
Public Class Form1
    ''' <summary>
    ''' Counts pages added minus pages removed. The add-tab handlers pass it to SelectTab before
    ''' incrementing it, so it must equal the page count before the add for the new page to be
    ''' selected. Example: with one page and tabCount = 1, adding a page gives two pages, and
    ''' SelectTab(1) selects the second.
    ''' </summary>
    Dim tabCount As Integer = 0


    Private Sub Loading(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs)
        ' Maximum is set before Value, and Value is kept between Minimum and Maximum, which the
        ' progress bar rejects with an exception: the browser may report -1 at completion.
        ToolStripProgressBar1.Maximum = e.MaximumProgress
        ToolStripProgressBar1.Value = Math.Min(Math.Max(e.CurrentProgress, ToolStripProgressBar1.Minimum), ToolStripProgressBar1.Maximum)
        ' PictureBox2 acts as a busy indicator: it is shown on every progress report and hidden
        ' again when Done runs.
        PictureBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Runs when a page finishes loading. The completed page's own tab gets its title and History
    ''' its address; the address box and its polling follow it only while its tab is on screen.
    ''' </summary>
    Private Sub Done(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        ' Both handlers are attached to every browser this form creates, so the sender is always
        ' one of those WebBrowser controls.
        Dim page As WebBrowser = CType(sender, WebBrowser)
        ' The browser's parent is its tab page, so the title appears on that tab. Timer1 later
        ' compares the tab text with DocumentTitle to tell whether this step has happened for the
        ' selected page.
        page.Parent.Text = page.DocumentTitle
        ' A background tab can finish loading while another tab is shown. Only the browser in the
        ' selected tab may write the shared address box and restart the polling.
        If page Is TabControl1.SelectedTab.Controls(0) Then
            ComboBox1.Text = page.Url.ToString
            TextBox1.Text = page.Url.ToString
            ' Timer2 keeps the address box in step with the selected browser until the user clicks
            ' the box or a new tab is added, since both of those stop it.
            Timer2.Start()
        End If
        ' Timer3 fills the Page_Info form; once started it keeps reading whichever tab is
        ' selected, not just this page.
        Timer3.Start()
        PictureBox2.Visible = False
        ' Each completed load appends an entry, so reloading a page adds it again, and the
        ' settings file is written on every completion.
        My.Settings.History.Add(page.Url.ToString)
        My.Settings.Save()
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the first tab the same way as the add-tab handlers, except that no SelectTab call
        ' is made. The browser goes into whichever page is selected after the add.
        Dim r As New WebBrowser
        TabControl1.TabPages.Add("New Page")
        r.Name = "Web Browser"
        r.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(r)
        AddHandler r.ProgressChanged, AddressOf Loading
        AddHandler r.DocumentCompleted, AddressOf Done
        tabCount = tabCount + 1
        ' Homepage is read here before it is overwritten below, so the first page loads the
        ' previously saved homepage while later tabs and the Home button use the address written
        ' at the end of this method.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.Homepage)
        ' Bookmark buttons are filled from settings only here, so the Delete handlers' changes
        ' show on the next start. Book1 takes its caption from Empty1 and its address from Book1,
        ' while Book2 to Book5 take their caption from BookN and their address from EmptyN. The
        ' BookN_Click handlers navigate to the tooltip, so the tooltip holds the address.
        Book1.Text = My.Settings.Empty1
        Book1.ToolTipText = My.Settings.Book1
        Book1.Visible = True
        Book2.Text = My.Settings.Book2
        Book2.ToolTipText = My.Settings.Empty2
        Book2.Visible = True
        Book3.Text = My.Settings.Book3
        Book3.ToolTipText = My.Settings.Empty3
        Book3.Visible = True
        Book4.Text = My.Settings.Book4
        Book4.ToolTipText = My.Settings.Empty4
        Book4.Visible = True
        Book5.Text = My.Settings.Book5
        Book5.ToolTipText = My.Settings.Empty5
        Book5.Visible = True
        My.Settings.Save()
        ' Reload discards in-memory values and rereads the saved ones, so after the Save above it
        ' leaves the values just written in place.
        My.Settings.Reload()

        ' From here on the Homepage setting holds this fixed address, and it is saved, so every
        ' later start also opens with it.
        My.Settings.Homepage = "http://www.google.com/"
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Uses the item's Text as the address, unlike the Book1 to Book5 handlers, which use
    ''' ToolTipText. It takes effect only where it is attached with AddHandler, since it has no
    ''' Handles clause.
    ''' </summary>
    Private Sub Bookmark_Click(ByVal sender As ToolStripItem, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(sender.Text)
    End Sub

    Private Sub AddTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTabToolStripMenuItem.Click
        Dim r As New WebBrowser
        TabControl1.TabPages.Add("New Page")

        ' The new page's index equals the page count before the add, and tabCount holds that value
        ' while it stays in step with the page count. The browser added below therefore lands in
        ' the new page.
        TabControl1.SelectTab(tabCount)
        r.Name = "Web Browser"
        r.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(r)
        AddHandler r.ProgressChanged, AddressOf Loading
        AddHandler r.DocumentCompleted, AddressOf Done
        ' Incremented after SelectTab so that it matches the new page count, ready for the next
        ' add or remove.
        tabCount = tabCount + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.Homepage)
        ' Stops the address-box polling so that the new blank tab doesn't overwrite the box; Done
        ' restarts it when the new page finishes loading while selected.
        Timer2.Stop()
    End Sub


    Private Sub RemoveTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveTabToolStripMenuItem.Click
        ' At least one tab is always kept, because every other handler dereferences
        ' SelectedTab.Controls(0).
        If Not TabControl1.TabPages.Count = 1 Then
            ' The removed page is disposed with its browser, which ends the browser's load.
            Dim removed As TabPage = TabControl1.SelectedTab
            TabControl1.TabPages.RemoveAt(TabControl1.SelectedIndex)
            removed.Dispose()
            ' After removal the last remaining page is selected, whichever page was removed.
            TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
            ' Keeps tabCount equal to the page count so that the next add selects the page it
            ' creates.
            tabCount = tabCount - 1
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs on every tick while Timer1 is enabled; Timer4 turns it off while the address box
        ' shows one fixed address.
        ToolStripStatusLabel1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).StatusText

        ' TextBox1 holds the address last copied in by Done or Timer2. A difference means the user
        ' has edited ComboBox1 since then, so no icon is fetched for half-typed text.
        If ComboBox1.Text = TextBox1.Text Then
            ' Matches only after Done has copied the selected page's title to its tab, so the icon
            ' is fetched for a finished page.
            If TabControl1.SelectedTab.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle Then
                Dim uriResult As Uri = New Uri(ComboBox1.Text)

                If uriResult.HostNameType = UriHostNameType.Dns Then
                    Dim faviconUriString As String = "http://" + uriResult.Host + "/favicon.ico"
                    Dim req As WebRequest = WebRequest.Create(faviconUriString)
                    ' An error status such as 404, an unreachable host or a response that isn't an
                    ' image leaves no icon.
                    Try
                        ' The request is sent again on every tick that passes the checks above,
                        ' and GetResponse waits for the reply on the form's thread.
                        Using response As HttpWebResponse = req.GetResponse()
                            Dim iconStream As Stream = response.GetResponseStream()
                            ' Copying into a new Bitmap detaches the image from the response stream,
                            ' which Image.FromStream needs to stay open. That lets the response be
                            ' closed at End Using.
                            PictureBox1.Image = New Bitmap(Image.FromStream(iconStream))
                        End Using
                    Catch ex As WebException
                        PictureBox1.Image = Nothing
                    Catch ex As ArgumentException
                        PictureBox1.Image = Nothing
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoBack()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoForward()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Refresh is called through a Control reference, but WebBrowser overrides it, so the page
        ' reloads rather than only repainting.
        TabControl1.SelectedTab.Controls(0).Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Stop()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.Homepage)
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Navigates to whatever text is in the address box, the same as pressing Enter in
        ' ComboBox1_KeyDown.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(ComboBox1.Text)
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Both boxes get the same address so that Timer1's equality check passes while no one is
        ' typing.
        ComboBox1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString
        TextBox1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString
        TextBox2.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle
        ' The caption combines the page title, a fixed application name and AboutBox1's text box
        ' in parentheses. Timer5 writes the caption without the parentheses when that box holds no
        ' text, and whichever timer ticks last sets what is shown.
        Me.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle & " - Elsadex Platinum(Special Edition)(" & AboutBox1.TextBox1.Text & ")"
        End Sub

    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        ' Stops the polling so that the user's typing isn't replaced by the current address; the
        ' polling resumes on the next Done for the selected tab.
        Timer2.Stop()
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Enter navigates the selected tab to the raw text, with no scheme added or checks made.
        If e.KeyCode = Keys.Enter Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(ComboBox1.Text)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ShowPrintDialog()
    End Sub

    Private Sub NewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewWindowToolStripMenuItem.Click
        ' Starts a new process from this file name and doesn't wait for it; the window opens
        ' minimized but with focus.
        Shell("Elsadex Platinum(Special Edition).exe", AppWinStyle.MinimizedFocus)
    End Sub


    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        MsgBox("Help is not avalible yet, but it is coming soon")
    End Sub

    Private Sub CreateAnElsadexAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAnElsadexAccountToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub CreateAnElsadexAccountToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAnElsadexAccountToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    Private Sub WorkOfflineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOfflineToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("about:blank")
        ' Setting DocumentText replaces the blank page with this plain message. The menu item is
        ' checked here, and nothing in this form unchecks it.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentText = "You are in offline mode"
        WorkOfflineToolStripMenuItem.Checked = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Label4 is updated only when it already holds text, so a label that starts with no text
        ' keeps it. RichTextBox1 and Label6 are updated on every tick regardless.
        If Page_Info.Label4.Text = "" Then
        Else

            Page_Info.Label4.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString
        End If
        ' Copies the whole page source on every tick, through Page_Info's default instance,
        ' whether or not that form is shown.
        Page_Info.RichTextBox1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentText
        Page_Info.Label6.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentType
    End Sub

    Private Sub WebpagePropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebpagePropertiesToolStripMenuItem.Click
        Page_Info.Show()

    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        AboutBox2.Show()
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Label1.Text, set by the engine menu handlers below, picks the search address; each
        ' branch compares with a distinct string, so at most one runs. ToolStripComboBox1_KeyDown
        ' holds the same table, and the strings must match those handlers exactly, so changes must
        ' be made in all three places.
        If Label1.Text = "Wikipedia (En)" Then
            ' The search text becomes the article path; EscapeDataString turns a slash into %2F,
            ' so it can't add path segments.
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://wikipedia.org/wiki/" & Uri.EscapeDataString(ToolStripComboBox1.Text))
        End If
        If Label1.Text = "Google" Then
            ' The query text is escaped, so that &, # and + stay part of the query.
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&aq=f&oq=&aqi=g10")
        End If
        If Label1.Text = "Yahoo" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://search.yahoo.com/search?p=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&fr=yfp-t-152&toggle=1&cop=mss&ei=UTF-8")
        End If
        If Label1.Text = "Bing" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.bing.com/search?q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&FORM=MSNH11&scope=msn")
        End If
        If Label1.Text = "Youtube" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&search_type=&aq=f")
        End If
        If Label1.Text = "Dictionary.com" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://dictionary.reference.com/browse/" & Uri.EscapeDataString(ToolStripComboBox1.Text))
        End If
        If Label1.Text = "MDBG" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://usa.mdbg.net/chindict/chindict.php?page=worddictbasic&wdqb=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&wdrst=0&wdeac=1")
        End If
        If Label1.Text = "Amazon" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.amazon.com/s/ref=nb_ss_gw?url=search-alias%3Daps&field-keywords=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&x=0&y=0")
        End If
        If Label1.Text = "E-Bay" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://shop.ebay.com/?_from=R40&_trksid=p3907.m38.l1313&_nkw=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&_sacat=See-All-Categories")
        End If


        If Label1.Text = "Google Images" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://images.google.com/images?hl=en&q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&btnG=Search+Images&gbv=2&aq=f&oq=")
        End If
        If Label1.Text = "Yahoo Images" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://images.search.yahoo.com/search/images;_ylt=A0WTefZG4mRKfVoBzg6LuLkF?p=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&ei=utf-8&iscqry=&fr=sfp")
        End If
        If Label1.Text = "Bing Images" Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.bing.com/images/search?q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&go=&form=QB&qs=n")
        End If
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikipediaToolStripMenuItem.Click
        ' Each engine menu handler sets the three things the search box relies on: the Label1 key
        ' read by the search table, the tooltip and the button icon.
        Label1.Text = "Wikipedia (En)"
        ToolStripSplitButton1.ToolTipText = "Wikipedia(En) Search"
        ToolStripSplitButton1.Image = My.Resources.Wikipedia
    End Sub

    Private Sub EBayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EBayToolStripMenuItem.Click
        Label1.Text = "E-Bay"
        ToolStripSplitButton1.ToolTipText = "E-Bay Search"
        ToolStripSplitButton1.Image = My.Resources.Ebay_Icon
    End Sub

    Private Sub GoogleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem.Click
        Label1.Text = "Google"
        ToolStripSplitButton1.ToolTipText = "Google Search"
        ToolStripSplitButton1.Image = My.Resources.Google_Favicon
    End Sub

    Private Sub YahooToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooToolStripMenuItem.Click
        Label1.Text = "Yahoo"
        ToolStripSplitButton1.ToolTipText = "Yahoo"
        ToolStripSplitButton1.Image = My.Resources.Yahoo
    End Sub

    Private Sub WindowsLiveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This key has no branch in the search table, so with it selected the search button and
        ' Enter do not navigate.
        Label1.Text = "Windows Live"
        ToolStripSplitButton1.ToolTipText = "Windows Live Search"
        ToolStripSplitButton1.Image = My.Resources.Msn
    End Sub

    Private Sub BingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingToolStripMenuItem.Click
        Label1.Text = "Bing"
        ToolStripSplitButton1.ToolTipText = "Bing Search"
        ToolStripSplitButton1.Image = My.Resources.bing
    End Sub

    Private Sub ElsadexSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElsadexSearchToolStripMenuItem.Click
        ' This key has no branch in the search table, so with it selected the search button and
        ' Enter do not navigate.
        Label1.Text = "Elsadex"
        ToolStripSplitButton1.ToolTipText = "Elsadex Search"
        ToolStripSplitButton1.Image = My.Resources.Elsadex
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        Label1.Text = "Youtube"
        ToolStripSplitButton1.ToolTipText = "Youtube Search"
        ToolStripSplitButton1.Image = My.Resources.Youtube_Icon
    End Sub

    Private Sub DictionaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DictionaryToolStripMenuItem.Click
        Label1.Text = "Dictionary.com"
        ToolStripSplitButton1.ToolTipText = "Dictionary.com Search"
        ToolStripSplitButton1.Image = My.Resources.Dictionary_com_Logo
    End Sub

    Private Sub ChineseTranslatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseTranslatorToolStripMenuItem.Click
        Label1.Text = "MDBG"
        ToolStripSplitButton1.ToolTipText = "Chinese Translator Search"
        ToolStripSplitButton1.Image = My.Resources.MDBG
    End Sub

    Private Sub AmazonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmazonToolStripMenuItem.Click
        Label1.Text = "Amazon"
        ToolStripSplitButton1.ToolTipText = "Amazon Search"
        ToolStripSplitButton1.Image = My.Resources.Amazon_Icon
    End Sub

    Private Sub GoogleImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleImagesToolStripMenuItem.Click
        Label1.Text = "Google Images"
        ToolStripSplitButton1.ToolTipText = "Google Image Search"
        ToolStripSplitButton1.Image = My.Resources.Google_Favicon
    End Sub

    Private Sub YahooImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooImagesToolStripMenuItem.Click
        Label1.Text = "Yahoo Images"
        ToolStripSplitButton1.ToolTipText = "Yahoo Image Search"
        ToolStripSplitButton1.Image = My.Resources.Yahoo
    End Sub

    Private Sub WindowsLiveImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This key has no branch in the search table, so with it selected the search button and
        ' Enter do not navigate.
        Label1.Text = "Windows Live Images"
        ToolStripSplitButton1.ToolTipText = "Windows Live Image Search"
        ToolStripSplitButton1.Image = My.Resources.Msn
    End Sub

    Private Sub BingImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingImagesToolStripMenuItem.Click
        Label1.Text = "Bing Images"
        ToolStripSplitButton1.ToolTipText = "Bing Image Search"
        ToolStripSplitButton1.Image = My.Resources.bing
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.Show()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' While the address box shows this one fixed address, the status and icon polling in
        ' Timer1 is paused. Any other text turns it back on at the next tick.
        If ComboBox1.Text = "http://browserhome.example/" Then
            Timer1.Enabled = False

        Else
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub CalenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalenderToolStripMenuItem.Click
        Calender.Show()
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        Facebook.Show()
    End Sub

    Private Sub ElsadexNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElsadexNewsToolStripMenuItem.Click
        Elsadex_News.Show()
    End Sub

    Private Sub AddOnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddOnsToolStripMenuItem.Click

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same steps as AddTabToolStripMenuItem_Click, so the same rule holds: tabCount must equal
        ' the page count before the add for SelectTab to pick the new page.
        Dim r As New WebBrowser
        TabControl1.TabPages.Add("New Page")

        TabControl1.SelectTab(tabCount)
        r.Name = "Web Browser"
        r.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(r)
        AddHandler r.ProgressChanged, AddressOf Loading
        AddHandler r.DocumentCompleted, AddressOf Done
        tabCount = tabCount + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.Homepage)
        Timer2.Stop()
    End Sub



    Private Sub FindMoreAddOnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindMoreAddOnsToolStripMenuItem.Click
        MsgBox("We are adding more apps/add-ons to here this feature should be avalible soon. If you want your app/add-on to appear here, send it to us at submissions@addons.example")
    End Sub

    Private Sub CaculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaculatorToolStripMenuItem.Click
        ' Starts the system calculator minimized with focus and returns at once.
        Shell("calc.exe", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
        AboutBox3.Show()
    End Sub

    Private Sub AboutElsadexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutElsadexToolStripMenuItem.Click
        AboutBox4.Show()
    End Sub

    Private Sub ThemesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemesToolStripMenuItem.Click
        MsgBox("We are working on themes, themes should be avalible soon")
    End Sub

    Private Sub BookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarksToolStripMenuItem.Click
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripComboBox1.KeyDown
        ' Enter runs the same engine table as ToolStripButton1_Click, and other keys are ignored.
        ' The two tables must be changed together.
        If e.KeyCode = Keys.Enter Then
            If Label1.Text = "Wikipedia (En)" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://wikipedia.org/wiki/" & Uri.EscapeDataString(ToolStripComboBox1.Text))
            End If
            If Label1.Text = "Google" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&aq=f&oq=&aqi=g10")
            End If
            If Label1.Text = "Yahoo" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://search.yahoo.com/search?p=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&fr=yfp-t-152&toggle=1&cop=mss&ei=UTF-8")
            End If
            If Label1.Text = "Bing" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.bing.com/search?q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&FORM=MSNH11&scope=msn")
            End If
            If Label1.Text = "Youtube" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.youtube.com/results?search_query=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&search_type=&aq=f")
            End If
            If Label1.Text = "Dictionary.com" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://dictionary.reference.com/browse/" & Uri.EscapeDataString(ToolStripComboBox1.Text))
            End If
            If Label1.Text = "MDBG" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://usa.mdbg.net/chindict/chindict.php?page=worddictbasic&wdqb=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&wdrst=0&wdeac=1")
            End If
            If Label1.Text = "Amazon" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.amazon.com/s/ref=nb_ss_gw?url=search-alias%3Daps&field-keywords=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&x=0&y=0")
            End If
            If Label1.Text = "E-Bay" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://shop.ebay.com/?_from=R40&_trksid=p3907.m38.l1313&_nkw=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&_sacat=See-All-Categories")
            End If


            If Label1.Text = "Google Images" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://images.google.com/images?hl=en&q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&btnG=Search+Images&gbv=2&aq=f&oq=")
            End If
            If Label1.Text = "Yahoo Images" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://images.search.yahoo.com/search/images;_ylt=A0WTefZG4mRKfVoBzg6LuLkF?p=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&ei=utf-8&iscqry=&fr=sfp")
            End If
            If Label1.Text = "Bing Images" Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.bing.com/images/search?q=" & Uri.EscapeDataString(ToolStripComboBox1.Text) & "&go=&form=QB&qs=n")
            End If
        End If

    End Sub

    Private Sub ToolStripComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripComboBox1.KeyPress

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub PageInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageInfoToolStripMenuItem.Click
        Page_Info.Show()
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Only when AboutBox1's text box holds no text does this drop the parenthesized part that
        ' Timer2 adds, so the caption has no empty parentheses.
        If AboutBox1.TextBox1.Text = "" Then
            Me.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle & " - Elsadex Platinum(Special Edition)"
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

    End Sub

    Private Sub BookmarkThisPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarkThisPageToolStripMenuItem.Click
        Bookmarkthispage.Show()
    End Sub

    Private Sub AddToBookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToBookmarksToolStripMenuItem.Click
        Bookmarkthispage.Show()
    End Sub

    Private Sub Book1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Book1.Click
        ' Each bookmark button navigates to its tooltip, which Form1_Load filled with the saved
        ' address.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Book1.ToolTipText)
    End Sub

    Private Sub Book2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Book2.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Book2.ToolTipText)
    End Sub

    Private Sub Book3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Book3.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Book3.ToolTipText)
    End Sub

    Private Sub Book4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Book4.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Book4.ToolTipText)
    End Sub

    Private Sub Book5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Book5.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Book5.ToolTipText)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Clears both settings for this slot and saves them. The button's caption and address stay
        ' until Form1_Load reads the settings again on the next start.
        My.Settings.Book5 = ""
        My.Settings.Empty5 = ""
        My.Settings.Save()
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        My.Settings.Book4 = ""
        My.Settings.Empty4 = ""
        My.Settings.Save()
    End Sub

    Private Sub DeleteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem2.Click
        My.Settings.Book3 = ""
        My.Settings.Empty3 = ""
        My.Settings.Save()
    End Sub

    Private Sub DeleteToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem3.Click
        My.Settings.Book2 = ""
        My.Settings.Empty2 = ""
        My.Settings.Save()
    End Sub

    Private Sub DeleteToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem4.Click
        ' Clears the Book1 and Empty1 settings; Form1_Load reads the address from Book1 and the
        ' caption from Empty1 for this slot.
        My.Settings.Book1 = ""
        My.Settings.Empty1 = ""
        My.Settings.Save()
    End Sub

    Private Sub ElsadexPageErrorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElsadexPageErrorsToolStripMenuItem.Click
        Form2.Show()
    End Sub


End Class
