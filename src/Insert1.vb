''' <summary>
''' Builds an &lt;a href&gt; link from the address in TextBox1 and the link text in TextBox2. It
''' appends the link on a new line of Form1's body code between CancelEnding and AddEnding, then
''' closes.
''' </summary>
Public Class Insert1

#Region "Insert Link"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<a href=" & quote & TextBox1.Text & quote & ">" & TextBox2.Text & "</a>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub
#End Region

End Class
