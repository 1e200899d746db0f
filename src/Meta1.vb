Public Class Meta1

    Dim quote As String = """"

    Private Sub Meta1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FillMeta("name=" & quote & "description" & quote & " content=", TextBox1.Text)
        FillMeta("name=" & quote & "keywords" & quote & " content=", TextBox2.Text)
        FillMeta("name=" & quote & "author" & quote & " content=", TextBox3.Text)
        FillMeta("charset=", TextBox4.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the new page's empty meta tag that has these attributes, as Title1 fills
    ''' "&lt;title&gt;&lt;/title&gt;". A tag that already holds a value is left as it is.
    ''' </summary>
    Private Sub FillMeta(ByVal attributes As String, ByVal value As String)
        Dim emptyTag As String = "<meta " & attributes & quote & quote & ">"
        If Form1.RichTextBox1.Text.Contains(emptyTag) Then
            Form1.RichTextBox1.Text = Replace(Form1.RichTextBox1.Text, emptyTag, "<meta " & attributes & quote & value & quote & ">", 1, 1)
        End If
    End Sub
End Class
