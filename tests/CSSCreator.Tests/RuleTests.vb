' Calls Form1's CancelEnding and AddEnding directly, and drives Find and Replace through their
' dialogs on the shared Form1, checking that both panes are searched. Find's colour and Replace's
' text are read back from the panes, with Body and Head dropping carriage returns.
Imports CSS_Creator

''' <summary>The rules that insertion, find and replace rest on.</summary>
Public Class RuleTests

    <Fact>
    Sub CancelEndingAndAddEndingKeepNewTagsLast()
        Dim f = NewPage()
        ' CancelEnding removes the trailing closing body and html tags, so text added afterwards
        ' lands before AddEnding puts them back, each on its own LF line.
        f.RichTextBox2.Text = "<body><p>a</p></body></html>"
        f.CancelEnding()
        Assert.Equal("<body><p>a</p>", f.RichTextBox2.Text)
        f.RichTextBox2.Text &= "<hr>"
        f.AddEnding()
        Assert.Equal("<body><p>a</p><hr>" & NL & "</body>" & NL & "</html>", Body(f))
        ' Without closing tags CancelEnding leaves the text unchanged, and AddEnding still appends
        ' them, so a pane with no ending gets one.
        f.RichTextBox2.Text = "<p>b</p>"
        f.CancelEnding()
        Assert.Equal("<p>b</p>", f.RichTextBox2.Text)
        f.AddEnding()
        Assert.Equal("<p>b</p>" & NL & "</body>" & NL & "</html>", Body(f))
        ' The line breaks before the tags go with them, and what follows the tags stays.
        f.RichTextBox2.Text = "<body>" & vbNewLine & "<p>c</p>" & vbNewLine & "</body>" & vbNewLine & "</html>" & vbNewLine & "<!--end-->"
        f.CancelEnding()
        Assert.Equal("<body>" & NL & "<p>c</p>" & NL & "<!--end-->", Body(f))
    End Sub

    <Fact>
    Sub FindColoursMatchesInBothPanes()
        Dim f = NewPage()
        ' An empty Find What finds nothing and leaves the program running.
        Answer(Sub() f.FindToolStripMenuItem.PerformClick(), Fill(Of Find_Text)(Sub(d) d.TextBox1.Text = ""))
        ' ComboBox1 is left at its default, which gives red matches.
        Answer(Sub() f.FindToolStripMenuItem.PerformClick(), Fill(Of Find_Text)(Sub(d) d.TextBox1.Text = "html"))
        Dim headAt = f.RichTextBox1.Text.IndexOf("html")
        f.RichTextBox1.Select(headAt, 4)
        Assert.Equal(Color.Red.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
        f.RichTextBox2.Select(f.RichTextBox2.Text.IndexOf("html"), 4)
        Assert.Equal(Color.Red.ToArgb(), f.RichTextBox2.SelectionColor.ToArgb())
        ' Everything before the first head match must stay black, so colouring reaches the matches
        ' alone; this relies on earlier tests leaving the pane text black.
        f.RichTextBox1.Select(0, headAt)
        Assert.Equal(Color.Black.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Sub ReplaceInBothPanes()
        Dim f = NewPage()
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d)
                                                                                         d.TextBox1.Text = "title"
                                                                                         d.TextBox2.Text = "name"
                                                                                     End Sub))
        ' Both the opening and closing title tags are renamed, giving "<name></name>" on its own
        ' line.
        Assert.Contains(NL & "<name></name>" & NL, Head(f))
        f.RichTextBox1.Text = "<b>b</b>"
        f.RichTextBox2.Text = "<body><b>c</b></body>"
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d)
                                                                                         ' "b>" occurs in "<b>" and "</b>" but not in the
                                                                                         ' body tags, which end in "y>", so those stay as
                                                                                         ' they are.
                                                                                         d.TextBox1.Text = "b>"
                                                                                         d.TextBox2.Text = "i>"
                                                                                     End Sub))
        Assert.Equal("<i>b</i>", f.RichTextBox1.Text)
        Assert.Equal("<body><i>c</i></body>", f.RichTextBox2.Text)
        ' An empty search text replaces nothing.
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d) d.TextBox2.Text = "x"))
        ' The head is checked unchanged after the empty search.
        Assert.Equal("<i>b</i>", f.RichTextBox1.Text)
    End Sub
End Class
