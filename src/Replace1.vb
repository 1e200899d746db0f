Public Class Replace1

    Private Sub Replace1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' replaceText() reads TextBox1 (find what) and TextBox2 (replace with) of this form.
        My.Forms.Form1.replaceText()
        Me.Close()
    End Sub
End Class
