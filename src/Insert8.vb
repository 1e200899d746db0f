''' <summary>
''' Builds an &lt;iframe&gt; whose src, width and height are TextBox1 to TextBox3 as typed, and
''' appends it on a new line of Form1's body code between CancelEnding and AddEnding. Load empties
''' the three boxes.
''' </summary>
Public Class Insert8

#Region "Insert iFrame"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<iframe src=" & quote & TextBox1.Text & quote & " width=" & quote & TextBox2.Text & quote & " height=" & quote & TextBox3.Text & quote & "></iframe>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
    End Sub
#End Region

End Class
