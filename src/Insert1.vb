Public Class Insert1

#Region "Insert Link"
    Dim char1 As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<a href=" & char1 & TextBox1.Text & char1 & ">" & TextBox2.Text & "</a>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub
#End Region

End Class
