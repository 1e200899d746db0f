''' <summary>
''' An about dialog in which OK and Cancel each set the matching DialogResult and close the form,
''' while the load handler fills a word-wrapped RichTextBox with styled text. Each block is inserted
''' at position 0, ahead of what is already there, so the text reads in the reverse order of the
''' insertions. The block inserted last becomes the top line and is then given a larger blue title
''' font.
''' </summary>
Public Class Help

#Region "Help"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = ""
        RichTextBox1.Text = ""
        RichTextBox1.WordWrap = True
        Dim font1 As New Font("arial black", 12, FontStyle.Bold)
        RichTextBox1.Font = font1
        Dim titleFont As New Font("arial black", 20, FontStyle.Bold)
        ' The box is empty and the caret is at 0 here, so this first insertion ends up as the last
        ' line once every later block is placed in front of it.
        RichTextBox1.SelectedText = "Alex Sample"
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "Enjoy" & vbCrLf & vbCrLf
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "CSS HTML Notepad is a program used to create web pages.This program have lots of different features such as: Live Preview of web page.Program can be used by begginer or experienced user." & vbCrLf & vbCrLf
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "Program created by: Alex Sample" & vbCrLf & vbCrLf
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "Copyright: 2013 Alex Sample" & vbCrLf
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "Version: 1.0.0.0" & vbCrLf
        RichTextBox1.SelectionFont = font1
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectedText = "CSS HTML Notepad" & vbCrLf & vbCrLf
        ' Selects the first 18 characters, which start with the title inserted just above, so only
        ' they get the larger font and blue colour.
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectionLength = 18
        RichTextBox1.SelectionFont = titleFont
        RichTextBox1.SelectionColor = Color.Blue
        ' Collapses the selection back to the start so the title is not left highlighted and the
        ' caret sits at the top.
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectionLength = 0

    End Sub
#End Region

End Class
