''' <summary>
''' A dialog that appends a paragraph to Form1's RichTextBox2. On click it calls CancelEnding, then
''' adds a p and font element built from the chosen colour, the size box and the text box, then
''' calls AddEnding and closes.
''' </summary>
Public Class Insert

#Region "Insert Paragraph"
    ''' <summary>
    ''' Holds a single double-quote character, used to wrap the colour and size attribute values.
    ''' </summary>
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<p><font color =" & quote & ComboBox1.SelectedItem.ToString & quote & " size=" & quote & TextBox2.Text & quote & ">" & TextBox1.Text & "</font></p>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        ' Preselects the first colour, so Button1 has a selected item to read even if the user
        ' never opens the list.
        ComboBox1.SelectedIndex = 0
    End Sub
#End Region

End Class
