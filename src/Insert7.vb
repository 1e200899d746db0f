''' <summary>
''' Wraps TextBox1's text in a &lt;span&gt; whose inline style sets color to ComboBox1's item, and
''' appends it to Form1's body code between CancelEnding and AddEnding. Load preselects the first
''' colour.
''' </summary>
Public Class Insert7

#Region "Insert Span"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & "<span style=" & quote & "color:" & ComboBox1.SelectedItem.ToString & quote & ">" & TextBox1.Text & "</span>"
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        ComboBox1.SelectedIndex = 0
    End Sub
#End Region

End Class
