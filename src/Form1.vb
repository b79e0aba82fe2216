''' <summary>
''' A small web browser form that switches between a browsing view and an info view by hiding one
''' set of controls and showing the other. At load the info controls are hidden, so the form starts
''' in the browsing view. Button1 swaps to the info view and GoBack swaps back.
''' </summary>
Public Class Form1
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Each text change starts a navigation, so every keystroke navigates to the partial
        ' address typed so far.
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub forward_Click(sender As Object, e As EventArgs) Handles forward.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub back_Click(sender As Object, e As EventArgs) Handles back.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' GoBack_Click reverses exactly this list of controls, so a control added to one handler
        ' needs adding to the other.
        WebBrowser1.Hide()
        back.Hide()
        forward.Hide()
        Button1.Hide()
        Button2.Hide()
        TextBox1.Hide()
        PictureBox1.Hide()
        InfoBack.Show()
        Title.Show()
        GoBack.Show()
        Info.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The info controls stay hidden until Button1 is clicked.
        InfoBack.Hide()
        GoBack.Hide()
        Title.Hide()
        Info.Hide()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub GoBack_Click(sender As Object, e As EventArgs) Handles GoBack.Click
        InfoBack.Hide()
        GoBack.Hide()
        Title.Hide()
        Info.Hide()
        WebBrowser1.Show()
        back.Show()
        forward.Show()
        Button1.Show()
        Button2.Show()
        TextBox1.Show()
        PictureBox1.Show()
    End Sub
End Class
