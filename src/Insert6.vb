''' <summary>
''' Wraps TextBox1's text in &lt;div&gt;&lt;/div&gt; and appends it on a new line of Form1's body
''' code between CancelEnding and AddEnding, then closes.
''' </summary>
Public Class Insert6

#Region "Insert Div"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<div>" & TextBox1.Text & "</div>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
    End Sub
#End Region

End Class
