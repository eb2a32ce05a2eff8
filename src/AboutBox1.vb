Public Class AboutBox1

    ''' <summary>
    ''' Hides the window rather than disposing it, so the typed name stays in TextBox1, which
    ''' Form1's timers put into the window title.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

End Class
