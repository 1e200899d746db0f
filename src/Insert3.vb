''' <summary>
''' Builds an &lt;img&gt; tag from the source, width and height typed in TextBox1 to TextBox3,
''' copied unchecked, so an empty box gives an empty attribute. It appends the tag to Form1's body
''' code between CancelEnding and AddEnding.
''' </summary>
Public Class Insert3

#Region "Insert Image"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<img src=" & quote & TextBox1.Text & quote & " width=" & quote & TextBox2.Text & quote & " height=" & quote & TextBox3.Text & quote & ">"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
    End Sub
#End Region

End Class
