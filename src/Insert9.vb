''' <summary>
''' Wraps TextBox1's text in the heading tag named by ComboBox1's lower-cased item, and appends it
''' to Form1's body code between CancelEnding and AddEnding. Load selects the first item, so the
''' click has one to read.
''' </summary>
Public Class Insert9

#Region "Insert Heading"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The selected item H1 to H6 names the tag, so H3 gives <h3>text</h3>.
        Dim level As String = ComboBox1.SelectedItem.ToString.ToLower
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<" & level & ">" & TextBox1.Text & "</" & level & ">"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        ComboBox1.SelectedIndex = 0
    End Sub
#End Region

End Class
