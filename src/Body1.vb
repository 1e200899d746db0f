Imports System.Text.RegularExpressions
Public Class Body1

    Dim quote As String = """"

    Private Sub Body1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "White"
        ComboBox2.Text = "Black"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first <body> tag of the body code, with whatever attributes it had, is written anew
        ' with the two colours.
        Dim bodyTag As String = "<body bgcolor=" & quote & ComboBox1.Text & quote & " text=" & quote & ComboBox2.Text & quote & ">"
        Form1.RichTextBox2.Text = New Regex("<body[^>]*>").Replace(Form1.RichTextBox2.Text, bodyTag, 1)
        Me.Close()
    End Sub
End Class
