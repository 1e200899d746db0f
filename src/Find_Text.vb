Public Class Find_Text

    Private Sub Find_Text_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        ' find() reads the colour by its index (0 Red, 1 Blue, 2 Green, 3 Orange), so one is
        ' always selected.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.find()
        Me.Close()
    End Sub
End Class
