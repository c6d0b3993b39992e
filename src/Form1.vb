''' <summary>
''' Two button click handlers each overwrite Label1's text with a fixed message.
''' </summary>
Public Class Form1

    Private Sub btnHello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHello.Click
        Label1.Text = "Hello World!!"
    End Sub

    Private Sub btnGoodbye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoodbye.Click
        ' The text is replaced, not appended, so the last button clicked decides what shows.
        Label1.Text = "Goodbye Cruel World!!"
    End Sub
End Class
