<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebpagePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateAnElsadexAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkOfflineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarkThisPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Book1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Book2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Book3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Book4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Book5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackAndWhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkySeaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SunnyDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddOnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElsadexNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindMoreAddOnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutElsadexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HavingProblemsLoadingAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateAnElsadexAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElsadexPageErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToBookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstallAddOnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElsadexSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DictionaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseTranslatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmazonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EBayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.BookmarksToolStripMenuItem, Me.ThemesToolStripMenuItem, Me.AddOnsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.CreateAnElsadexAccountToolStripMenuItem, Me.ElsadexPageErrorsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1066, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.AddTabToolStripMenuItem, Me.RemoveTabToolStripMenuItem, Me.ToolStripSeparator1, Me.WebpagePropertiesToolStripMenuItem, Me.PrintToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ToolStripSeparator2, Me.CreateAnElsadexAccountToolStripMenuItem1, Me.WorkOfflineToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.NewWindowToolStripMenuItem.Text = "New Window"
        '
        'AddTabToolStripMenuItem
        '
        Me.AddTabToolStripMenuItem.Name = "AddTabToolStripMenuItem"
        Me.AddTabToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AddTabToolStripMenuItem.Text = "New Tab"
        '
        'RemoveTabToolStripMenuItem
        '
        Me.RemoveTabToolStripMenuItem.Name = "RemoveTabToolStripMenuItem"
        Me.RemoveTabToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RemoveTabToolStripMenuItem.Text = "Close Tab "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(227, 6)
        '
        'WebpagePropertiesToolStripMenuItem
        '
        Me.WebpagePropertiesToolStripMenuItem.Name = "WebpagePropertiesToolStripMenuItem"
        Me.WebpagePropertiesToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.WebpagePropertiesToolStripMenuItem.Text = "Page Info"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(227, 6)
        '
        'CreateAnElsadexAccountToolStripMenuItem1
        '
        Me.CreateAnElsadexAccountToolStripMenuItem1.Name = "CreateAnElsadexAccountToolStripMenuItem1"
        Me.CreateAnElsadexAccountToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.CreateAnElsadexAccountToolStripMenuItem1.Text = "Create an Elsadex Account"
        '
        'WorkOfflineToolStripMenuItem
        '
        Me.WorkOfflineToolStripMenuItem.Name = "WorkOfflineToolStripMenuItem"
        Me.WorkOfflineToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.WorkOfflineToolStripMenuItem.Text = "Work Offline"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'BookmarksToolStripMenuItem
        '
        Me.BookmarksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BookmarkThisPageToolStripMenuItem, Me.Book1, Me.Book2, Me.Book3, Me.Book4, Me.Book5})
        Me.BookmarksToolStripMenuItem.Name = "BookmarksToolStripMenuItem"
        Me.BookmarksToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.BookmarksToolStripMenuItem.Text = "Bookmarks"
        '
        'BookmarkThisPageToolStripMenuItem
        '
        Me.BookmarkThisPageToolStripMenuItem.Name = "BookmarkThisPageToolStripMenuItem"
        Me.BookmarkThisPageToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.BookmarkThisPageToolStripMenuItem.Text = "Bookmark This Page"
        '
        'Book1
        '
        Me.Book1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem4})
        Me.Book1.Name = "Book1"
        Me.Book1.Size = New System.Drawing.Size(182, 22)
        Me.Book1.Text = "Bookmark 1"
        '
        'DeleteToolStripMenuItem4
        '
        Me.DeleteToolStripMenuItem4.Name = "DeleteToolStripMenuItem4"
        Me.DeleteToolStripMenuItem4.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem4.Text = "Delete"
        '
        'Book2
        '
        Me.Book2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem3})
        Me.Book2.Name = "Book2"
        Me.Book2.Size = New System.Drawing.Size(182, 22)
        Me.Book2.Text = "Bookmark 2"
        '
        'DeleteToolStripMenuItem3
        '
        Me.DeleteToolStripMenuItem3.Name = "DeleteToolStripMenuItem3"
        Me.DeleteToolStripMenuItem3.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem3.Text = "Delete"
        '
        'Book3
        '
        Me.Book3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem2})
        Me.Book3.Name = "Book3"
        Me.Book3.Size = New System.Drawing.Size(182, 22)
        Me.Book3.Text = "Bookmark 3"
        '
        'DeleteToolStripMenuItem2
        '
        Me.DeleteToolStripMenuItem2.Name = "DeleteToolStripMenuItem2"
        Me.DeleteToolStripMenuItem2.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem2.Text = "Delete"
        '
        'Book4
        '
        Me.Book4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem1})
        Me.Book4.Name = "Book4"
        Me.Book4.Size = New System.Drawing.Size(182, 22)
        Me.Book4.Text = "Bookmark 4 "
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        '
        'Book5
        '
        Me.Book5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem})
        Me.Book5.Name = "Book5"
        Me.Book5.Size = New System.Drawing.Size(182, 22)
        Me.Book5.Text = "Bookmark 5"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackAndWhiteToolStripMenuItem, Me.GrassToolStripMenuItem, Me.SkySeaToolStripMenuItem, Me.SunnyDayToolStripMenuItem, Me.DefultToolStripMenuItem})
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ThemesToolStripMenuItem.Text = "Themes"
        '
        'BlackAndWhiteToolStripMenuItem
        '
        Me.BlackAndWhiteToolStripMenuItem.Name = "BlackAndWhiteToolStripMenuItem"
        Me.BlackAndWhiteToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BlackAndWhiteToolStripMenuItem.Text = "Black and White"
        '
        'GrassToolStripMenuItem
        '
        Me.GrassToolStripMenuItem.Name = "GrassToolStripMenuItem"
        Me.GrassToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.GrassToolStripMenuItem.Text = "Grass"
        '
        'SkySeaToolStripMenuItem
        '
        Me.SkySeaToolStripMenuItem.Name = "SkySeaToolStripMenuItem"
        Me.SkySeaToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SkySeaToolStripMenuItem.Text = "Sky and Sea"
        '
        'SunnyDayToolStripMenuItem
        '
        Me.SunnyDayToolStripMenuItem.Name = "SunnyDayToolStripMenuItem"
        Me.SunnyDayToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SunnyDayToolStripMenuItem.Text = "Sunny Day"
        '
        'DefultToolStripMenuItem
        '
        Me.DefultToolStripMenuItem.Name = "DefultToolStripMenuItem"
        Me.DefultToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DefultToolStripMenuItem.Text = "Defult"
        '
        'AddOnsToolStripMenuItem
        '
        Me.AddOnsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalenderToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.CaculatorToolStripMenuItem, Me.ElsadexNewsToolStripMenuItem, Me.FindMoreAddOnsToolStripMenuItem})
        Me.AddOnsToolStripMenuItem.Name = "AddOnsToolStripMenuItem"
        Me.AddOnsToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.AddOnsToolStripMenuItem.Text = "Add-Ons"
        '
        'CalenderToolStripMenuItem
        '
        Me.CalenderToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CalenderToolStripMenuItem.Name = "CalenderToolStripMenuItem"
        Me.CalenderToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.CalenderToolStripMenuItem.Text = "Calender"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Image = My.Resources.Resources.facebook
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Image = CType(resources.GetObject("TwitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'CaculatorToolStripMenuItem
        '
        Me.CaculatorToolStripMenuItem.Name = "CaculatorToolStripMenuItem"
        Me.CaculatorToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.CaculatorToolStripMenuItem.Text = "Caculator(Microsoft Caculator)(Elsadex Caculator is in development)"
        '
        'ElsadexNewsToolStripMenuItem
        '
        Me.ElsadexNewsToolStripMenuItem.Image = CType(resources.GetObject("ElsadexNewsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ElsadexNewsToolStripMenuItem.Name = "ElsadexNewsToolStripMenuItem"
        Me.ElsadexNewsToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.ElsadexNewsToolStripMenuItem.Text = "Elsadex News"
        '
        'FindMoreAddOnsToolStripMenuItem
        '
        Me.FindMoreAddOnsToolStripMenuItem.Name = "FindMoreAddOnsToolStripMenuItem"
        Me.FindMoreAddOnsToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.FindMoreAddOnsToolStripMenuItem.Text = "Find More Add-Ons"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.CheckForUpdatesToolStripMenuItem, Me.AboutElsadexToolStripMenuItem, Me.HavingProblemsLoadingAPageToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'AboutElsadexToolStripMenuItem
        '
        Me.AboutElsadexToolStripMenuItem.Name = "AboutElsadexToolStripMenuItem"
        Me.AboutElsadexToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.AboutElsadexToolStripMenuItem.Text = "About Elsadex"
        '
        'HavingProblemsLoadingAPageToolStripMenuItem
        '
        Me.HavingProblemsLoadingAPageToolStripMenuItem.Name = "HavingProblemsLoadingAPageToolStripMenuItem"
        Me.HavingProblemsLoadingAPageToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.HavingProblemsLoadingAPageToolStripMenuItem.Text = "Having Problems loading a page?"
        '
        'CreateAnElsadexAccountToolStripMenuItem
        '
        Me.CreateAnElsadexAccountToolStripMenuItem.Name = "CreateAnElsadexAccountToolStripMenuItem"
        Me.CreateAnElsadexAccountToolStripMenuItem.Size = New System.Drawing.Size(178, 20)
        Me.CreateAnElsadexAccountToolStripMenuItem.Text = "Create an Elsadex Account "
        '
        'ElsadexPageErrorsToolStripMenuItem
        '
        Me.ElsadexPageErrorsToolStripMenuItem.Name = "ElsadexPageErrorsToolStripMenuItem"
        Me.ElsadexPageErrorsToolStripMenuItem.Size = New System.Drawing.Size(136, 20)
        Me.ElsadexPageErrorsToolStripMenuItem.Text = "Elsadex Page Errors"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1066, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel1.Text = "Done"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 74)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(1066, 464)
        Me.TabControl1.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1066, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(436, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(445, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(93, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Forward"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(174, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Refresh"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(255, 25)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Stop"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(333, 25)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Home"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(887, 25)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "Go"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(681, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Visible = False
        '
        'Timer2
        '
        '
        'HelpProvider1
        '
        '
        'Timer3
        '
        '
        'ToolStrip2
        '
        Me.ToolStrip2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripComboBox1, Me.ToolStripButton1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1066, 25)
        Me.ToolStrip2.TabIndex = 13
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToBookmarksToolStripMenuItem, Me.PageInfoToolStripMenuItem, Me.InstallAddOnsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 70)
        '
        'AddToBookmarksToolStripMenuItem
        '
        Me.AddToBookmarksToolStripMenuItem.Name = "AddToBookmarksToolStripMenuItem"
        Me.AddToBookmarksToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AddToBookmarksToolStripMenuItem.Text = "Add to Bookmarks"
        '
        'PageInfoToolStripMenuItem
        '
        Me.PageInfoToolStripMenuItem.Name = "PageInfoToolStripMenuItem"
        Me.PageInfoToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PageInfoToolStripMenuItem.Text = "Page Info"
        '
        'InstallAddOnsToolStripMenuItem
        '
        Me.InstallAddOnsToolStripMenuItem.Name = "InstallAddOnsToolStripMenuItem"
        Me.InstallAddOnsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.InstallAddOnsToolStripMenuItem.Text = "Install Add-Ons"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleToolStripMenuItem, Me.YahooToolStripMenuItem, Me.BingToolStripMenuItem, Me.ElsadexSearchToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.DictionaryToolStripMenuItem, Me.ChineseTranslatorToolStripMenuItem, Me.AmazonToolStripMenuItem, Me.EBayToolStripMenuItem, Me.GoogleImagesToolStripMenuItem, Me.YahooImagesToolStripMenuItem, Me.BingImagesToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.Google_Favicon
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.Image = My.Resources.Resources.Google_Favicon
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        Me.GoogleToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.GoogleToolStripMenuItem.Text = "Google "
        '
        'YahooToolStripMenuItem
        '
        Me.YahooToolStripMenuItem.Image = My.Resources.Resources.Yahoo
        Me.YahooToolStripMenuItem.Name = "YahooToolStripMenuItem"
        Me.YahooToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.YahooToolStripMenuItem.Text = "Yahoo"
        '
        'BingToolStripMenuItem
        '
        Me.BingToolStripMenuItem.Image = My.Resources.Resources.bing
        Me.BingToolStripMenuItem.Name = "BingToolStripMenuItem"
        Me.BingToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BingToolStripMenuItem.Text = "Bing"
        '
        'ElsadexSearchToolStripMenuItem
        '
        Me.ElsadexSearchToolStripMenuItem.Image = My.Resources.Resources.Elsadex
        Me.ElsadexSearchToolStripMenuItem.Name = "ElsadexSearchToolStripMenuItem"
        Me.ElsadexSearchToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ElsadexSearchToolStripMenuItem.Text = "Elsadex Search"
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.Image = My.Resources.Resources.Youtube_Icon
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Image = My.Resources.Resources.Wikipedia
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia (En)"
        '
        'DictionaryToolStripMenuItem
        '
        Me.DictionaryToolStripMenuItem.Image = My.Resources.Resources.Dictionary_com_Logo
        Me.DictionaryToolStripMenuItem.Name = "DictionaryToolStripMenuItem"
        Me.DictionaryToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.DictionaryToolStripMenuItem.Text = "Dictionary.com"
        '
        'ChineseTranslatorToolStripMenuItem
        '
        Me.ChineseTranslatorToolStripMenuItem.Image = My.Resources.Resources.MDBG
        Me.ChineseTranslatorToolStripMenuItem.Name = "ChineseTranslatorToolStripMenuItem"
        Me.ChineseTranslatorToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ChineseTranslatorToolStripMenuItem.Text = "Chinese Translator"
        '
        'AmazonToolStripMenuItem
        '
        Me.AmazonToolStripMenuItem.Image = My.Resources.Resources.Amazon_Icon
        Me.AmazonToolStripMenuItem.Name = "AmazonToolStripMenuItem"
        Me.AmazonToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AmazonToolStripMenuItem.Text = "Amazon"
        '
        'EBayToolStripMenuItem
        '
        Me.EBayToolStripMenuItem.Image = My.Resources.Resources.Ebay_Icon
        Me.EBayToolStripMenuItem.Name = "EBayToolStripMenuItem"
        Me.EBayToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.EBayToolStripMenuItem.Text = "E-Bay"
        '
        'GoogleImagesToolStripMenuItem
        '
        Me.GoogleImagesToolStripMenuItem.Image = My.Resources.Resources.Google_Favicon
        Me.GoogleImagesToolStripMenuItem.Name = "GoogleImagesToolStripMenuItem"
        Me.GoogleImagesToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.GoogleImagesToolStripMenuItem.Text = "Google Images"
        '
        'YahooImagesToolStripMenuItem
        '
        Me.YahooImagesToolStripMenuItem.Image = My.Resources.Resources.Yahoo
        Me.YahooImagesToolStripMenuItem.Name = "YahooImagesToolStripMenuItem"
        Me.YahooImagesToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.YahooImagesToolStripMenuItem.Text = "Yahoo Images"
        '
        'BingImagesToolStripMenuItem
        '
        Me.BingImagesToolStripMenuItem.Image = My.Resources.Resources.bing
        Me.BingImagesToolStripMenuItem.Name = "BingImagesToolStripMenuItem"
        Me.BingImagesToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BingImagesToolStripMenuItem.Text = "Bing Images"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Search
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Search"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(293, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Google"
        Me.Label1.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(967, 52)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "New Tab"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(769, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 18
        Me.TextBox2.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.loading__1_
        Me.PictureBox2.Location = New System.Drawing.Point(871, 49)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(414, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 560)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Elsadex Platinum(Special Edition)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebpagePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutElsadexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreateAnElsadexAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateAnElsadexAccountToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkOfflineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmazonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EBayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleImagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooImagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingImagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElsadexSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DictionaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseTranslatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents AddOnsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindMoreAddOnsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BlackAndWhiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkySeaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SunnyDayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToBookmarksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstallAddOnsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents BookmarksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Book1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Book2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Book3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Book4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Book5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BookmarkThisPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElsadexNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HavingProblemsLoadingAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElsadexPageErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
