''' <summary>
''' Puts TextBox1's text into an empty title element in Form1.RichTextBox1 when Button1 is clicked,
''' then closes the form.
''' </summary>
Public Class Title1

    Private Sub Title1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Index As Integer

        For Index = 0 To Form1.RichTextBox1.Lines.Length - 1
            If Form1.RichTextBox1.Lines(Index) = "<title></title>" Then
                ' Replace starting at 1 with count 1 rewrites only the first occurrence in the
                ' whole text, e.g. "Home" gives "<title> Home </title>".
                Form1.RichTextBox1.Text = Replace(Form1.RichTextBox1.Text, Form1.RichTextBox1.Lines(Index), "<title> " & TextBox1.Text & " </title>", 1, 1)
            End If

        Next
        Me.Close()
    End Sub
End Class
