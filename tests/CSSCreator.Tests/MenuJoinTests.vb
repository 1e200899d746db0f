' Each test drives the program's shared Form1 by calling PerformClick on a menu or toolbar item,
' then reads the panes back through Body and Head. Those helpers drop carriage returns, so
' expected text can use LF alone. NewPage resets the panes before each test, but the form, its
' dialogs' settings and the clipboard carry over between tests. A test that changes pane colours
' or the highlight option therefore puts them back. Answer handles any modal windows a click
' opens, in the order they appear, and Press, FileName or Fill says what to do in each.
Imports System.IO
Imports CSS_Creator

''' <summary>The menu and toolbar items joined to handlers, and the faults they ran into.</summary>
Public Class MenuJoinTests

    ''' <summary>
    ''' Builds the style block a colour item is expected to write, with LF breaks to match Body and
    ''' Head; Style("p", "color:pink;") gives "&lt;style&gt;", "p", "{", "color:pink;", "}" and
    ''' "&lt;/style&gt;" on six lines.
    ''' </summary>
    Private Shared Function Style(selector As String, rule As String) As String
        Return "<style>" & NL & selector & NL & "{" & NL & rule & NL & "}" & NL & "</style>"
    End Function

    <Fact>
    Sub HeadingColourOfALowerLevel()
        Dim f = NewPage()
        f.SilverToolStripMenuItem7.PerformClick()
        ' The class name is a number the program generates, so the pattern captures it twice, once
        ' in the h4 selector and once in the span; the anchor at the end allows only the closing
        ' body and html tags after them.
        Dim m = Text.RegularExpressions.Regex.Match(Body(f), "<style>\nh4 \.(\d+)\n\{\ncolor:silver;\n\}\n</style>\n<h4><span class=""(\d+)"">Edit in Code!</span></h4>\n</body>\n</html>$")
        Assert.True(m.Success, Body(f))
        ' The selector must name the same class the span carries, or the colour would not reach
        ' the text.
        Assert.Equal(m.Groups(1).Value, m.Groups(2).Value)
    End Sub

    ''' <summary>
    ''' Item looks each name up as a non-public Form1 property by reflection, so the names must
    ''' match members exactly; the expected rule is what that item's handler writes.
    ''' </summary>
    <Theory>
    <InlineData("GrayToolStripMenuItem", "body", "background-color:gray;")>
    <InlineData("YellowToolStripMenuItem2", "body", "color:red;")>
    <InlineData("WhiteToolStripMenuItem3", "p", "background-color:white;")>
    Sub NewGlobalColourOfEachGroup(name As String, selector As String, rule As String)
        Dim f = NewPage()
        Item(f, name).PerformClick()
        ' On a new page the head ends with the meta charset line, and the block goes between it
        ' and the closing head tag.
        Assert.EndsWith("<meta charset="""">" & NL & Style(selector, rule) & NL & "</head>", Head(f))
    End Sub

    <Fact>
    Sub GlobalColourRemovesOnlyTheClosingHeadTag()
        Dim f = NewPage()
        ' A unique temporary file holds a one-line page, so no line break comes before its closing
        ' head tag; opening it answers Yes to a message box, then types the path into the file
        ' dialog.
        Dim page = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".html")
        File.WriteAllText(page, "<html><head><title>x</title></head><body></body></html>")
        Answer(Sub() f.OpenWebpageToolStripMenuItem.PerformClick(), Press("Yes"), FileName(page))
        File.Delete(page)
        f.RedToolStripMenuItem1.PerformClick()
        ' The block lands right after the title with no break before it, so only "</head>" was
        ' replaced and the rest of the one-line file stayed as it was.
        Assert.Equal("<html><head><title>x</title>" & Style("body", "background-color:red;") & NL & "</head>", Head(f))
        f.RedToolStripMenuItem3.PerformClick()
        f.PinkToolStripMenuItem2.PerformClick()
        ' Each further colour goes just before the closing head tag, so the blocks keep the order
        ' they were clicked in.
        Assert.Equal("<html><head><title>x</title>" & Style("body", "background-color:red;") & NL & Style("p", "background-color:orange;") & NL & Style("p", "color:pink;") & NL & "</head>", Head(f))
    End Sub

    <Fact>
    Sub ToolbarCutCopyPasteAndHelp()
        Dim f = NewPage()
        ' The head pane has the focus and its first six characters are selected, so the Copy
        ' button puts "<html>" on the clipboard.
        f.RichTextBox1.Focus()
        f.RichTextBox1.Select(0, 6)
        f.ToolStripButton8.PerformClick()
        Assert.Equal("<html>", Clipboard.GetText())
        f.RichTextBox1.Select(0, 0)
        f.RichTextBox2.Focus()
        f.RichTextBox2.Select(0, 6)
        ' Cut takes "<body>" out of the body pane, leaving it to start with the line break that
        ' followed.
        f.ToolStripButton7.PerformClick()
        Assert.Equal("<body>", Clipboard.GetText())
        Assert.StartsWith(NL & "</body>", Body(f))
        ' Paste puts the clipboard text back at the caret, which the cut left at the start of the
        ' pane, so the original opening returns.
        f.ToolStripButton9.PerformClick()
        Assert.StartsWith("<body>" & NL & "</body>", Body(f))
        ' The answer records which window appeared before pressing its OK, so its type can be
        ' checked after the click returns.
        Dim shown As Form = Nothing
        Answer(Sub() f.ToolStripButton10.PerformClick(), Sub(w)
                                                            shown = w
                                                            Press("OK")(w)
                                                        End Sub)
        Assert.IsType(Of Help)(shown)
    End Sub

    <Fact>
    Sub EditSelectItems()
        Dim f = NewPage()
        f.SelectBodyCodeToolStripMenuItem1.PerformClick()
        ' Select Body Code selects the body pane's whole text, so the selection equals the text.
        Assert.Equal(f.RichTextBox2.Text, f.RichTextBox2.SelectedText)
        f.SelectHeadCodeToolStripMenuItem1.PerformClick()
        Assert.Equal(f.RichTextBox1.Text, f.RichTextBox1.SelectedText)
    End Sub

    <Fact>
    Sub RefreshShowsTheLivePreview()
        Dim f = NewPage()
        f.RefreshToolStripMenuItem1.PerformClick()
        ' The tab's caption ends with a space, and the comparison needs it.
        Assert.Equal("Live Preview ", f.TabControl1.SelectedTab.Text)
    End Sub

    <Fact>
    Sub TextColorOfBothPanes()
        Dim f = NewPage()
        ' The dialog's colour is set beforehand, so pressing OK hands back Navy without picking
        ' one.
        f.ColorDialog1.Color = Color.Navy
        Answer(Sub() f.TextColorToolStripMenuItem1.PerformClick(), Press("OK"))
        ' ToArgb compares only the colour value; Color equality also compares the name, so a named
        ' colour and the same value built from numbers would differ.
        Assert.Equal(Color.Navy.ToArgb(), f.RichTextBox1.ForeColor.ToArgb())
        Assert.Equal(Color.Navy.ToArgb(), f.RichTextBox2.ForeColor.ToArgb())
        ' The panes go back to black because later tests on the shared form expect unmatched text
        ' to be black.
        f.RichTextBox1.ForeColor = Color.Black
        f.RichTextBox2.ForeColor = Color.Black
    End Sub

    <Fact>
    Sub JavaScriptTutorialStartsLikeItsSiblings()
        ' Mono cannot hand an address to a browser, so the item is seen to try as its HTML
        ' sibling does.
        Dim f = Main()
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.HTMLTutorialToolStripMenuItemToolStripMenuItem.PerformClick())
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.JavaScriptTutorialToolStripMenuItem1.PerformClick())
    End Sub

    <Fact>
    Sub FindGivesEveryMatchThePickedColour()
        Dim f = NewPage()
        ' Colour index 1 gives blue here and index 2 gives green below.
        Answer(Sub() f.ToolStripButton5.PerformClick(), Fill(Of Find_Text)(Sub(d)
                                                                              d.TextBox1.Text = "meta"
                                                                              d.ComboBox1.SelectedIndex = 1
                                                                          End Sub))
        ' Every occurrence of "meta" in the head is checked, each search starting one past the
        ' last match so none is skipped.
        Dim at = f.RichTextBox1.Text.IndexOf("meta")
        While at >= 0
            f.RichTextBox1.Select(at, 4)
            Assert.Equal(Color.Blue.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
            at = f.RichTextBox1.Text.IndexOf("meta", at + 1)
        End While
        ' A selection on "html" is placed in the body before Find, yet the first and last "body"
        ' are both checked green, so matches outside that selection are coloured too.
        f.RichTextBox2.Select(f.RichTextBox2.Text.IndexOf("html"), 4)
        Answer(Sub() f.FindToolStripMenuItem.PerformClick(), Fill(Of Find_Text)(Sub(d)
                                                                                   d.TextBox1.Text = "body"
                                                                                   d.ComboBox1.SelectedIndex = 2
                                                                               End Sub))
        f.RichTextBox2.Select(f.RichTextBox2.Text.LastIndexOf("body"), 4)
        Assert.Equal(Color.Green.ToArgb(), f.RichTextBox2.SelectionColor.ToArgb())
        f.RichTextBox2.Select(f.RichTextBox2.Text.IndexOf("body"), 4)
        Assert.Equal(Color.Green.ToArgb(), f.RichTextBox2.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Sub ReplaceGoesOnAfterTheReplacement()
        Dim f = NewPage()
        f.RichTextBox1.Text = "color:red;"
        f.RichTextBox2.Text = "<body>aa p</body>"
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d)
                                                                                         d.TextBox1.Text = "color"
                                                                                         d.TextBox2.Text = "background-color"
                                                                                     End Sub))
        ' The replacement itself contains "color"; the search goes on after the replacement rather
        ' than from its start, which keeps the text from growing without end.
        Assert.Equal("background-color:red;", f.RichTextBox1.Text)
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d)
                                                                                         d.TextBox1.Text = "a"
                                                                                         d.TextBox2.Text = ""
                                                                                     End Sub))
        ' "background" has one a, which is removed from the head; in the body both adjacent a's
        ' go, because the search goes on from where the empty replacement left off.
        Assert.Equal("bckground-color:red;", f.RichTextBox1.Text)
        Assert.Equal("<body> p</body>", f.RichTextBox2.Text)
        Answer(Sub() f.ReplaceTextToolStripMenuItem.PerformClick(), Fill(Of Replace1)(Sub(d)
                                                                                         d.TextBox1.Text = "p"
                                                                                         d.TextBox2.Text = "<p>"
                                                                                     End Sub))
        ' "<p>" contains the search text p again, yet the body's single p is replaced once.
        Assert.Equal("<body> <p></body>", f.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub HighlightCurrentLineWhileEditing()
        Dim f = NewPage()
        f.HighToolStripMenuItem.Checked = True
        Try
            f.ToolStripButton1.PerformClick()
            f.ClearTextToolStripMenuItem.PerformClick()
            ' Typing inside the first line must still edit the text in place while highlighting is
            ' on.
            f.RichTextBox2.Select(2, 0)
            f.RichTextBox2.SelectedText = "x"
            Assert.StartsWith("<bx", f.RichTextBox2.Text)
            f.RichTextBox2.Select(0, 1)
            ' The first character's background is the highlight colour of the line being edited.
            Assert.Equal(Color.LightGray.ToArgb(), f.RichTextBox2.SelectionBackColor.ToArgb())
            ' Emptying the head and typing into it checks that highlighting neither adds nor drops
            ' characters.
            f.RichTextBox1.Text = ""
            f.RichTextBox1.SelectedText = "<p>"
            Assert.Equal("<p>", f.RichTextBox1.Text)
        Finally
            ' The option is unchecked in Finally, so a failed assertion does not leave
            ' highlighting on for later tests on the shared form.
            f.HighToolStripMenuItem.Checked = False
        End Try
    End Sub
End Class
