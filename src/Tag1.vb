''' <summary>
''' Inserts the double-clicked ListBox1 item at the caret of a Form1 rich text box: the four
''' head-section tags, matched exactly, go to RichTextBox1, all other items to RichTextBox2.
''' </summary>
Public Class Tag1

    Private Sub Tag1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.SelectedItem = "<!doctype>" Or ListBox1.SelectedItem = "<head> </head>" Or ListBox1.SelectedItem = "<meta  />" Or ListBox1.SelectedItem = "<title> </title>" Then
            ' Setting SelectedText replaces any selected text in the target box rather than
            ' appending.
            Form1.RichTextBox1.SelectedText = ListBox1.SelectedItem.ToString
        Else
            Form1.RichTextBox2.SelectedText = ListBox1.SelectedItem.ToString
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
