''' <summary>
''' A help dialog that explains how to reset text that the highlight and find features may leave
''' coloured. OK and Cancel each set the matching DialogResult and close the form. On load the
''' RichTextBox gets word wrap, a 14-point Arial font and the whole message in one assignment, so
''' all of the text shares that font.
''' </summary>
Public Class HighlightHelp

#Region "Help"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Highlight_Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.WordWrap = True
        Dim font1 As New Font("arial", 14, FontStyle.Regular)
        RichTextBox1.Font = font1
        RichTextBox1.Text = "While using highlight feature to highlight current line or find feature the program may leave text highlighted." _
        & vbCrLf & vbCrLf & "To set it back to normal select highlighted text and in Edit select right tool: Selected Color: Black or Selected Bg (back color) Color: White." & vbCrLf & vbCrLf & "That will solve the problem."
    End Sub
#End Region

End Class
