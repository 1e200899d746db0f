''' <summary>
''' Builds a &lt;font&gt; element from TextBox1's text, TextBox2's face, ComboBox1's colour item and
''' TextBox3's size, and appends it to Form1's body code between CancelEnding and AddEnding. Load
''' selects the first colour, so the click has an item to read.
''' </summary>
Public Class Insert2

#Region "Insert Font"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<font face=" & quote & TextBox2.Text & quote & " color=" & quote & ComboBox1.SelectedItem.ToString & quote & " size=" & quote & TextBox3.Text & quote & ">" & TextBox1.Text & "</font>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ComboBox1.SelectedIndex = 0
    End Sub
#End Region

End Class
