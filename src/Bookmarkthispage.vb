''' <summary>
''' Bookmark dialog: on load it copies two text fields from Form1. On Button1 it builds a favicon
''' address from the host in Form1.ComboBox1 and tries to download that icon. It then fills the
''' first of Form1's five bookmark items, Book1 to Book5, whose tooltip is empty, and writes two
''' strings for that slot to My.Settings.
''' </summary>
Public NotInheritable Class Bookmarkthispage

    Private Sub Bookmarkthispage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The fields cross over: TextBox2 takes Form1.TextBox1, and TextBox1 takes Form1.TextBox2,
        ' which later becomes the bookmark's caption.
        TextBox2.Text = Form1.TextBox1.Text
        TextBox1.Text = Form1.TextBox2.Text
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only an absolute address with a DNS host name goes on, so text that makes no URI and IP
        ' hosts add nothing.
        Dim webUri As Uri = Nothing
        If Uri.TryCreate(Form1.ComboBox1.Text, UriKind.Absolute, webUri) AndAlso webUri.HostNameType = UriHostNameType.Dns Then

            Dim faviconAddress As String = "http://" + webUri.Host + "/favicon.ico"

            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create(faviconAddress)
            Dim myWebImage As Image = Nothing
            ' A failed request, an error status or a response that isn't an image leaves the
            ' bookmark without an icon.
            Try
                ' GetResponse throws WebException on an error status, which lands in the first
                ' Catch; Using closes the response either way.
                Using myResponse As System.Net.HttpWebResponse = CType(myRequest.GetResponse(), System.Net.HttpWebResponse)


                    Dim myStream As System.IO.Stream = myResponse.GetResponseStream()


                    ' Copied into a new Bitmap so that the response can be closed, as Timer1 does in Form1.
                    myWebImage = New Bitmap(System.Drawing.Image.FromStream(myStream))
                End Using
            Catch ex As System.Net.WebException
            Catch ex As ArgumentException
            End Try
            ' The address sits in ToolTipText, so an empty tooltip marks a free slot; slots are
            ' tried from Book1 to Book5, and with all five taken no branch runs and nothing is
            ' saved.
            If Form1.Book1.ToolTipText = "" Then
                Form1.Book1.ToolTipText = ""
                Form1.Book1.ToolTipText = Form1.ComboBox1.Text
                Form1.Book1.Text = TextBox1.Text
                Form1.Book1.Visible = True
                ' For this slot the saved pair is the address and the caption.
                My.Settings.Book1 = Form1.Book1.ToolTipText
                My.Settings.Empty1 = Form1.Book1.Text

                ' When no icon was fetched, myWebImage is Nothing and the slot shows no image.
                Form1.Book1.Image = myWebImage
            ElseIf Form1.Book2.ToolTipText = "" Then

                Form1.Book2.Image = myWebImage
                Form1.Book2.ToolTipText = Form1.ComboBox1.Text

                Form1.Book2.Text = TextBox1.Text

                Form1.Book2.Visible = True
                ' Here the saved pair is the TextBox1 and TextBox2 text, as in the three later
                ' slots.
                My.Settings.Book2 = TextBox1.Text
                My.Settings.Empty2 = TextBox2.Text
            ElseIf Form1.Book3.ToolTipText = "" Then

                Form1.Book3.Image = myWebImage
                Form1.Book3.ToolTipText = Form1.ComboBox1.Text

                Form1.Book3.Text = TextBox1.Text

                Form1.Book3.Visible = True
                My.Settings.Book3 = TextBox1.Text
                My.Settings.Empty3 = TextBox2.Text

            ElseIf Form1.Book4.ToolTipText = "" Then

                Form1.Book4.Image = myWebImage
                Form1.Book4.ToolTipText = Form1.ComboBox1.Text

                Form1.Book4.Text = TextBox1.Text

                Form1.Book4.Visible = True
                My.Settings.Book4 = TextBox1.Text
                My.Settings.Empty4 = TextBox2.Text

            ElseIf Form1.Book5.ToolTipText = "" Then

                Form1.Book5.Image = myWebImage
                Form1.Book5.ToolTipText = Form1.ComboBox1.Text

                Form1.Book5.Text = TextBox1.Text

                Form1.Book5.Visible = True
                My.Settings.Book5 = TextBox1.Text
                My.Settings.Empty5 = TextBox2.Text

            End If
        End If

    End Sub
End Class
