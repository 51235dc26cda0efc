''' <summary>
''' Each picture-box click makes one call on WebBrowser1, giving buttons for history navigation, a
''' fixed start site, reload and going to the typed address; the browser control keeps all the
''' state.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' PictureBox1 shows right.png, so it is forward; PictureBox2 shows left.png, back.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' GoForward returns False when there is no page ahead, and that result is ignored.
        WebBrowser1.GoForward()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        WebBrowser1.Navigate("www.info.com")
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' The text box contents go to Navigate unchanged.
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub
End Class
