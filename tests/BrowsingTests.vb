Imports System.IO
Imports System.Net
Imports System.Threading

Public Class BrowsingTests

    <Fact>
    Public Sub LoadShowsTitleAddressHistoryAndStatus()
        Ui.Start("http://feedback.test/page")
        ' StartsWith leaves room for any text that follows the program name in the title; the
        ' status label must match the browser's own StatusText.
        Ui.WaitFor(Function() MainForm.Text.StartsWith("feedback.test/page - Elsadex Platinum(Special Edition)") AndAlso
                       MainForm.ToolStripStatusLabel1.Text = Ui.Browser().StatusText, "the window title and status")
        Ui.Run(Sub()
                   Assert.Equal("feedback.test/page", MainForm.TabControl1.SelectedTab.Text)
                   Assert.Equal("http://feedback.test/page", MainForm.ComboBox1.Text)
                   Assert.Equal("Done", MainForm.ToolStripStatusLabel1.Text)
                   ' A finished load leaves the progress bar at its maximum.
                   Assert.Equal(MainForm.ToolStripProgressBar1.Maximum, MainForm.ToolStripProgressBar1.Value)
                   Assert.False(MainForm.PictureBox2.Visible)
                   ' A browser that reports -1 at completion leaves the bar empty.
                   Ui.Raise(Ui.Browser(), "OnProgressChanged", New WebBrowserProgressChangedEventArgs(-1, 100))
                   Assert.Equal(0, MainForm.ToolStripProgressBar1.Value)
                   ' Reload reads the saved settings, so the address must have been written to
                   ' History, not just held in memory.
                   My.Settings.Reload()
                   Assert.Contains("http://feedback.test/page", My.Settings.History.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub SiteIconComesFromTheHostUnlessOnBrowserHome()
        Ui.Start("http://icon.test/page")
        Ui.WaitFor(Function() MainForm.PictureBox1.Image IsNot Nothing, "the site icon")
        Dim expected As Bitmap
        Using response = WebRequest.Create("http://icon.test/favicon.ico").GetResponse()
            expected = New Bitmap(response.GetResponseStream())
        End Using
        Ui.Run(Sub() Assert.Equal(expected.GetPixel(8, 8), CType(MainForm.PictureBox1.Image, Bitmap).GetPixel(8, 8)))
        ' On browserhome.example, Timer1 is expected to stop, and to start again on any other
        ' host.
        Go("http://browserhome.example/")
        Ui.WaitFor(Function() Not MainForm.Timer1.Enabled, "Timer4 to stop Timer1")
        Go("http://icon.test/other")
        Ui.WaitFor(Function() MainForm.Timer1.Enabled, "Timer4 to start Timer1")
        ' Offline, the icon cannot be fetched, and the picture box must end up empty rather than
        ' keep the last icon.
        Ui.Offline(Sub() Ui.WaitFor(Function() MainForm.PictureBox1.Image Is Nothing, "an unreachable icon to clear the box"))
    End Sub

    ''' <summary>Types an address as a user does (a click first, which keeps Timer2 off it) and clicks Go.</summary>
    Private Shared Sub Go(ByVal url As String, Optional ByVal typed As String = Nothing)
        Ui.Run(Sub()
                   Ui.Raise(MainForm.ComboBox1, "OnClick", EventArgs.Empty)
                   ' When typed is given, it is what goes into the box, while url is the address
                   ' the load must end at.
                   MainForm.ComboBox1.Text = If(typed, url)
                   MainForm.Button6.PerformClick()
               End Sub)
        Ui.WaitLoaded(url)
    End Sub

    <Fact>
    Public Sub TypedAddressLoadsOnGoAndOnEnter()
        Ui.Start()
        Ui.Run(Sub()
                   Ui.Raise(MainForm.ComboBox1, "OnClick", EventArgs.Empty)
                   MainForm.ComboBox1.Text = "http://typed.test/one"
               End Sub)
        ' Half a second gives the form's timers time to run; the typed text must survive it
        ' untouched.
        Thread.Sleep(500)
        Ui.Run(Sub()
                   Assert.Equal("http://typed.test/one", MainForm.ComboBox1.Text)
                   MainForm.Button6.PerformClick()
               End Sub)
        Ui.WaitLoaded("http://typed.test/one")
        Ui.Run(Sub()
                   Ui.Raise(MainForm.ComboBox1, "OnClick", EventArgs.Empty)
                   MainForm.ComboBox1.Text = "http://typed.test/two"
                   Ui.PressEnter(MainForm.ComboBox1)
               End Sub)
        Ui.WaitLoaded("http://typed.test/two")
    End Sub

    <Fact>
    Public Sub EmptyOrMalformedAddressEndsInAPageAndTheProgramGoesOn()
        Ui.Start()
        Ui.Run(Sub()
                   ' An empty address makes the engine load about:blank.
                   MainForm.ComboBox1.Text = ""
                   Ui.PressEnter(MainForm.ComboBox1)
               End Sub)
        Ui.WaitLoaded("about:blank")
        Go("about:neterror?u=hello%20world", "hello world")
        Ui.Run(Sub() Assert.Contains("hello world", Ui.Browser().DocumentText))
    End Sub

    <Fact>
    Public Sub BackForwardRefreshStopAndHome()
        Ui.Start("http://history.test/first")
        Go("http://history.test/second")
        Ui.Run(Sub() MainForm.Button1.PerformClick())
        Ui.WaitLoaded("http://history.test/first")
        Ui.Run(Sub() MainForm.Button2.PerformClick())
        Ui.WaitLoaded("http://history.test/second")
        ' Counts the History entries for the second page; the Refresh button must add one more.
        Dim loads = Function() My.Settings.History.Cast(Of String)().Count(Function(url) url = "http://history.test/second")
        Dim before = Ui.Read(loads)
        Ui.Run(Sub() MainForm.Button3.PerformClick())
        Ui.WaitFor(Function() loads() = before + 1, "the reload")
        Ui.Run(Sub()
                   ' Calling Stop right after Navigate bumps the engine's load number, so the
                   ' fetch's completion is dropped and the browser stays on the second page.
                   Ui.Browser().Navigate("http://history.test/stopped")
                   MainForm.Button4.PerformClick()
               End Sub)
        Thread.Sleep(500)
        Ui.Run(Sub() Assert.Equal("http://history.test/second", Ui.Browser().Url.ToString()))
        Ui.Run(Sub() MainForm.Button5.PerformClick())
        Ui.WaitLoaded("http://www.google.com/")
    End Sub

    <Fact>
    Public Sub NewTabsAreSelectedAtHomepageAndCloseTabKeepsOne()
        Ui.Start()
        Ui.Run(Sub() MainForm.AddTabToolStripMenuItem.PerformClick())
        Ui.WaitLoaded("http://www.google.com/")
        Ui.Run(Sub() MainForm.Button7.PerformClick())
        Ui.WaitLoaded("http://www.google.com/")
        Ui.Run(Sub()
                   Dim pages = MainForm.TabControl1.TabPages
                   ' These are the start tab, the added tab and Button7's tab, each with its own
                   ' browser.
                   Assert.Equal(3, pages.Count)
                   Assert.Equal(2, MainForm.TabControl1.SelectedIndex)
                   Assert.Equal(3, pages.Cast(Of TabPage)().Select(Function(page) page.Controls(0)).OfType(Of WebBrowser)().Distinct().Count())
                   Assert.Equal("http://start.test/home", CType(pages(0).Controls(0), WebBrowser).Url.ToString())
                   MainForm.TabControl1.SelectedIndex = 0
                   Dim closed = pages(0).Controls(0)
                   ' Closing the first of three tabs leaves two with index 1 selected; two more
                   ' closes still leave one tab.
                   MainForm.RemoveTabToolStripMenuItem.PerformClick()
                   Assert.Equal(2, pages.Count)
                   Assert.Equal(1, MainForm.TabControl1.SelectedIndex)
                   MainForm.RemoveTabToolStripMenuItem.PerformClick()
                   MainForm.RemoveTabToolStripMenuItem.PerformClick()
                   Assert.Equal(1, pages.Count)
                   ' The count of tabs is kept, so the next new tab is selected again.
                   MainForm.Button7.PerformClick()
                   Assert.Equal(1, MainForm.TabControl1.SelectedIndex)
                   Assert.True(closed.IsDisposed)
               End Sub)
        ' A tab that completes behind the selected one gets its own title, and History its address.
        Ui.WaitLoaded("http://www.google.com/")
        ' The tab selected now is left behind when Button7 opens another tab, while its own load
        ' is still running.
        Dim behind = Ui.Read(Function() MainForm.TabControl1.SelectedTab)
        Ui.Run(Sub()
                   Ui.Browser().Navigate("http://behind.test/page")
                   MainForm.Button7.PerformClick()
               End Sub)
        Ui.WaitLoaded("http://www.google.com/")
        Ui.WaitFor(Function() behind.Text = "behind.test/page" AndAlso My.Settings.History.Contains("http://behind.test/page"), "the tab behind")
    End Sub

    ''' <summary>
    ''' Runs ClosedTab in a process of its own: only in a process's first AppDomain does the finalizer
    ''' thread run as in the program, with no remoting context, which the engine's proxy must bear.
    ''' </summary>
    <Fact>
    Public Sub AClosedTabsBrowserIsFinalizedWithoutACrash()
        ' Runs the test assembly itself as a program, so ClosedTab.Main runs in a fresh mono
        ' process.
        Dim run As New ProcessStartInfo("mono", """" & Path.Combine(Ui.Folder, "TalnoTec.Tests.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using child = Process.Start(run)
            Dim errors = child.StandardError.ReadToEnd()
            ' Waits up to a minute; stderr is read to its end first, so a full pipe cannot block
            ' the child.
            Assert.True(child.WaitForExit(60000))
            ' A crash on the finalizer thread would show as an exception in the error output or as
            ' a nonzero exit code.
            Assert.DoesNotContain("Exception", errors)
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub SearchLoadsTheChosenSiteWithTheQuery()
        Ui.Start()
        Ui.Run(Sub()
                   MainForm.WikipediaToolStripMenuItem.PerformClick()
                   Assert.Equal("Wikipedia(En) Search", MainForm.ToolStripSplitButton1.ToolTipText)
                   MainForm.ToolStripComboBox1.Text = "Fox"
                   MainForm.ToolStripButton1.PerformClick()
               End Sub)
        ' The Wikipedia choice puts the query after /wiki/.
        Ui.WaitLoaded("http://wikipedia.org/wiki/Fox")
        Ui.Run(Sub()
                   MainForm.GoogleToolStripMenuItem.PerformClick()
                   Ui.PressEnter(MainForm.ToolStripComboBox1)
               End Sub)
        Ui.WaitLoaded("http://www.google.com/search?hl=en&q=Fox&aq=f&oq=&aqi=g10")
        Ui.Run(Sub() Assert.Contains("q: Fox", Ui.Browser().DocumentText))
        Ui.Run(Sub()
                   MainForm.ElsadexSearchToolStripMenuItem.PerformClick()
                   Assert.Equal("Elsadex", MainForm.Label1.Text)
                   MainForm.ToolStripButton1.PerformClick()
                   Ui.PressEnter(MainForm.ToolStripComboBox1)
                   ' With Elsadex chosen, neither the button nor Enter is expected to start a
                   ' load.
                   Assert.False(Ui.Browser().IsBusy)
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkOfflineShowsTheOfflineMessage()
        Ui.Start()
        Ui.Run(Sub()
                   MainForm.WorkOfflineToolStripMenuItem.PerformClick()
                   ' Work Offline is expected to replace the page with this plain text and check
                   ' the menu item.
                   Assert.Equal("You are in offline mode", Ui.Browser().DocumentText)
                   Assert.True(MainForm.WorkOfflineToolStripMenuItem.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewWindowStartsTheProgramAgain()
        Ui.Start()
        Environment.CurrentDirectory = Ui.Folder
        ' Finds running programs by reading the command line of each /proc entry.
        Dim started = Function() Directory.GetDirectories("/proc").Where(Function(folder) IsProgram(folder)).ToList()
        Dim before = started()
        Ui.Run(Sub() MainForm.NewWindowToolStripMenuItem.PerformClick())
        Dim added As String = Nothing
        Ui.WaitFor(Function()
                       added = started().Except(before).FirstOrDefault()
                       Return added IsNot Nothing
                   End Function, "a second program")
        ' Kills the new program so it does not outlive the test.
        Process.GetProcessById(Integer.Parse(Path.GetFileName(added))).Kill()
    End Sub

    Private Shared Function IsProgram(ByVal folder As String) As Boolean
        ' A /proc entry can vanish or be unreadable between listing and reading, and then it
        ' counts as no program.
        Try
            Return File.ReadAllText(Path.Combine(folder, "cmdline")).Contains("Elsadex Platinum(Special Edition).exe")
        Catch ex As Exception
            Return False
        End Try
    End Function

    <Fact>
    Public Sub PageErrorModeBrowsesAndFollowsEachNavigation()
        Ui.Start()
        Dim errors = My.Forms.Form2
        ' The lambda reads errors when it runs, so it sees the form assigned below.
        Dim loaded = Function(url As String) Function() errors.WebBrowser1.Url IsNot Nothing AndAlso
                         errors.WebBrowser1.Url.ToString() = url AndAlso errors.ToolStripComboBox1.Text = url
        Ui.Run(Sub() MainForm.ElsadexPageErrorsToolStripMenuItem.PerformClick())
        ' Read again after the click, in case the menu item opened a new Form2.
        errors = Ui.Read(Function() My.Forms.Form2)
        Ui.WaitFor(loaded("http://www.google.com/"), "Form2's start page")
        Ui.Run(Sub()
                   errors.ToolStripComboBox1.Text = "http://errors.test/one"
                   errors.ToolStripButton4.PerformClick()
               End Sub)
        Ui.WaitFor(loaded("http://errors.test/one"), "Go")
        Ui.Run(Sub()
                   errors.ToolStripComboBox1.Text = "http://errors.test/two"
                   Ui.PressEnter(errors.ToolStripComboBox1)
               End Sub)
        Ui.WaitFor(loaded("http://errors.test/two"), "Enter")
        ' ToolStripButton1 acts as Back, returning to the first page.
        Ui.Run(Sub() errors.ToolStripButton1.PerformClick())
        Ui.WaitFor(loaded("http://errors.test/one"), "Back")
    End Sub

End Class

''' <summary>The program's run in AClosedTabsBrowserIsFinalizedWithoutACrash: a new tab, File > Close Tab, a collection, then the window closed.</summary>
Friend Module ClosedTab
    Sub Main()
        Dim form = My.Forms.Form1
        form.Show()
        ' Opens a second tab and closes it at once.
        form.Button7.PerformClick()
        form.RemoveTabToolStripMenuItem.PerformClick()
        ' Collects and waits for finalizers, so the closed tab's browser, if unreachable, is
        ' finalized now on the finalizer thread, which carries no remoting context.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        form.Close()
    End Sub
End Module
