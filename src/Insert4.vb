''' <summary>
''' Turns the lines of TextBox1 into &lt;li&gt; items inside &lt;ol&gt; when RadioButton1 is checked
''' and &lt;ul&gt; otherwise. The list is appended on a new line of Form1's body code between
''' CancelEnding and AddEnding. With no non-blank lines, the result is only the opening and closing
''' list tags.
''' </summary>
Public Class Insert4

#Region "Insert List"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim listTag As String = "ul"
        If RadioButton1.Checked Then listTag = "ol"
        Dim list As String = "<" & listTag & ">"
        ' Each line of the box is one item; blank lines give no item.
        For Each item As String In TextBox1.Lines
            If item <> "" Then list = list & vbCrLf & "<li>" & item & "</li>"
        Next
        list = list & vbCrLf & "</" & listTag & ">"
        My.Forms.Form1.CancelEnding()
        My.Forms.Form1.RichTextBox2.Text = My.Forms.Form1.RichTextBox2.Text & vbCrLf & list
        My.Forms.Form1.AddEnding()
        Me.Close()
    End Sub

    Private Sub Insert4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
    End Sub
#End Region

End Class
