Imports System.IO

Public Class WindowTests

    <Fact>
    Public Sub PageInfoShowsAddressSourceAndType()
        Ui.Start("http://info.test/page")
        Ui.Run(Sub() MainForm.WebpagePropertiesToolStripMenuItem.PerformClick())
        ' Page_Info fills its labels from a timer, so the test polls until the content type is set
        ' and the address label matches.
        Ui.WaitFor(Function() My.Forms.Page_Info.Visible AndAlso My.Forms.Page_Info.Label6.Text <> "" AndAlso
                       My.Forms.Page_Info.Label4.Text = "http://info.test/page", "Timer3")
        Ui.Run(Sub()
                   Dim info = My.Forms.Page_Info
                   Assert.Equal(Ui.Browser().DocumentText, info.RichTextBox1.Text)
                   Assert.Contains("<title>info.test/page</title>", info.RichTextBox1.Text)
                   Assert.Equal("text/html; charset=utf-8", info.Label6.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountNameAppearsInTheWindowTitle()
        Ui.Start("http://account.test/page")
        Ui.Run(Sub()
                   MainForm.CreateAnElsadexAccountToolStripMenuItem.PerformClick()
                   Assert.True(My.Forms.AboutBox1.Visible)
                   My.Forms.AboutBox1.TextBox1.Text = "Alice"
                   My.Forms.AboutBox1.Button1.PerformClick()
                   ' The second account menu item opens the same AboutBox1 default instance again.
                   MainForm.CreateAnElsadexAccountToolStripMenuItem1.PerformClick()
                   Assert.True(My.Forms.AboutBox1.Visible)
               End Sub)
        ' The title changes after the clicks return, so it is polled; it shows the page title, the
        ' product name, then the entered name in brackets.
        Ui.WaitFor(Function() MainForm.Text = "account.test/page - Elsadex Platinum(Special Edition)(Alice)", "the account in the title")
    End Sub

    <Fact>
    Public Sub AddOnsOpenTheirWindowsAndTheCalculator()
        Ui.Start()
        ' The folder holds a shell script named calc.exe that only creates the mark file, so the
        ' test can tell the calculator started without running a real one.
        Dim bin = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim mark = Path.Combine(bin, "started")
        File.WriteAllText(Path.Combine(bin, "calc.exe"), "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "calc.exe")).WaitForExit()
        ' Putting the folder first on PATH makes a start by that name find the script; the change
        ' lasts for the rest of the test process.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Ui.Run(Sub()
                   MainForm.ElsadexNewsToolStripMenuItem.PerformClick()
                   MainForm.CalenderToolStripMenuItem.PerformClick()
                   MainForm.FacebookToolStripMenuItem.PerformClick()
                   MainForm.CaculatorToolStripMenuItem.PerformClick()
                   Assert.True(My.Forms.Elsadex_News.Visible)
                   Assert.True(My.Forms.Calender.MonthCalendar1.Visible)
               End Sub)
        Ui.WaitFor(Function() My.Forms.Facebook.WebBrowser1.Url IsNot Nothing AndAlso
                       My.Forms.Facebook.WebBrowser1.Url.ToString() = "http://www.facebook.com/" AndAlso
                       Not My.Forms.Facebook.WebBrowser1.IsBusy, "the Facebook page")
        ' The mark file appears only once the script has run, which can be after the click
        ' returns.
        Ui.WaitFor(Function() File.Exists(mark), "calc.exe")
    End Sub

End Class
