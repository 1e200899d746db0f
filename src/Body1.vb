Imports System.Text.RegularExpressions
Public Class Body1

    Dim char1 As String = """"

    Private Sub Body1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "White"
        ComboBox2.Text = "Black"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first <body> tag of the body code, with whatever attributes it had, is written anew
        ' with the two colours.
        Dim bodyTag As String = "<body bgcolor=" & char1 & ComboBox1.Text & char1 & " text=" & char1 & ComboBox2.Text & char1 & ">"
        Form1.RichTextBox2.Text = New Regex("<body[^>]*>").Replace(Form1.RichTextBox2.Text, bodyTag, 1)
        Me.Close()
    End Sub
End Class
