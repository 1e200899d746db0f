''' <summary>
''' Generates a border="1" &lt;table&gt; of NumericUpDown1 rows by NumericUpDown2 columns of empty
''' cells, one &lt;tr&gt; a line, and appends it to Form1's body code between CancelEnding and
''' AddEnding. For example, 2 by 3 gives two lines of three &lt;td&gt;&lt;/td&gt;, and 0 rows gives
''' only the table tags.
''' </summary>
Public Class Table

#Region "Insert Table"
    Dim quote As String = """"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim code As String = "<table border=" & quote & "1" & quote & ">"
        ' One <tr> line a row, holding one empty <td></td> a column.
        For row As Integer = 1 To CInt(NumericUpDown1.Value)
            code = code & vbCrLf & "<tr>"
            For column As Integer = 1 To CInt(NumericUpDown2.Value)
                code = code & "<td></td>"
            Next
            code = code & "</tr>"
        Next
        code = code & vbCrLf & "</table>"
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & code
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub
#End Region

End Class
