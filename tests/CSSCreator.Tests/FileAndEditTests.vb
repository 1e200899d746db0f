' Drives Form1 as a user would, through menu items, toolbar buttons, typed keys and mouse clicks,
' and checks the head pane RichTextBox1 and the body pane RichTextBox2. A click that opens modal
' dialogs is handed to Answer together with handlers such as Press and FileName for those dialogs.
' Most tests start from NewPage, whose panes must equal Skeleton and EmptyBody; the exit and help
' tests use Main instead.
Imports System.IO
Imports CSS_Creator

''' <summary>The File, Edit and Format jobs, run through Form1's menus and toolbar.</summary>
Public Class FileAndEditTests
    ''' <summary>
    ''' Head code a new page must have, its lines joined by bare line feeds; the four meta tags hold
    ''' empty content, which is what Meta1 looks for when it fills them.
    ''' </summary>
    Const Skeleton As String = "<html>" & vbLf & "<head>" & vbLf & "<title></title>" & vbLf & "<meta name=""description"" content="""">" & vbLf & "<meta name=""keywords"" content="""">" & vbLf & "<meta name=""author"" content="""">" & vbLf & "<meta charset="""">" & vbLf & "</head>"
    ''' <summary>
    ''' Body code of a new page: the empty body followed by the closing html tag, three lines in
    ''' all.
    ''' </summary>
    Const EmptyBody As String = "<body>" & vbLf & "</body>" & vbLf & "</html>"

    ''' <summary>
    ''' Writes text to a uniquely named .html file in the temp folder and returns its path; each
    ''' caller deletes the file once it has been opened.
    ''' </summary>
    Private Shared Function TempPage(text As String) As String
        Dim p As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".html")
        File.WriteAllText(p, text)
        Return p
    End Function

    <Fact>
    Sub NewPageHasSkeletonAndCounts()
        Dim f = NewPage()
        Assert.Equal(Skeleton, Head(f))
        Assert.Equal(EmptyBody, Body(f))
        ' Label 3 must show the line count of both panes together and label 5 their character
        ' count; the 8 lines of Skeleton plus the 3 of EmptyBody give "11".
        Assert.Equal(CStr(f.RichTextBox1.Lines.Length + f.RichTextBox2.Lines.Length), f.ToolStripStatusLabel3.Text)
        Assert.Equal(CStr(f.RichTextBox1.Text.Length + f.RichTextBox2.Text.Length), f.ToolStripStatusLabel5.Text)
    End Sub

    <Fact>
    Sub ClearTextGivesNewPage()
        Dim f = NewPage()
        f.RichTextBox1.Text = "x"
        f.RichTextBox2.Text = "y"
        f.ClearTextToolStripMenuItem.PerformClick()
        Assert.Equal(Skeleton, Head(f))
        Assert.Equal(EmptyBody, Body(f))
    End Sub

    <Fact>
    Sub OpenWebpageSplitsAtFirstClosingHead()
        Dim f = NewPage()
        ' The page holds a second, stray </head> inside the body, so the split must happen at the
        ' first one, with everything up to and including it going to the head pane.
        Dim page = TempPage("<html><head><title>x</title></head><body><p>a</p></head></body></html>")
        ' Yes answers the prompt that comes before the file dialog, and FileName gives that dialog
        ' the page.
        Answer(Sub() f.OpenWebpageToolStripMenuItem.PerformClick(), Press("Yes"), FileName(page))
        File.Delete(page)
        Assert.Equal("<html><head><title>x</title></head>", f.RichTextBox1.Text)
        Assert.Equal("<body><p>a</p></head></body></html>", f.RichTextBox2.Text)
        ' The window title shows the file name without its folder.
        Assert.Equal("CSS HTML Notepad - " & Path.GetFileName(page), f.Text)
    End Sub

    <Fact>
    Sub ToolbarOpenWithoutClosingHeadPutsAllInHead()
        Dim f = NewPage()
        ' A </HEAD> in capitals is not taken as the closing head, so the whole file lands in the
        ' head pane and the body stays empty.
        Dim page = TempPage("<HTML><HEAD></HEAD><P>")
        Answer(Sub() f.ToolStripButton2.PerformClick(), Press("Yes"), FileName(page))
        File.Delete(page)
        Assert.Equal("<HTML><HEAD></HEAD><P>", f.RichTextBox1.Text)
        Assert.Equal("", f.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub CancelledOpenLeavesThePage()
        Dim f = NewPage()
        ' Cancel at the file dialog and No at the prompt must both leave the new page, and the "
        ' Ready" status with its two leading spaces, unchanged.
        Answer(Sub() f.OpenWebpageToolStripMenuItem.PerformClick(), Press("Yes"), Press("Cancel"))
        Answer(Sub() f.OpenWebpageToolStripMenuItem.PerformClick(), Press("No"))
        Assert.Equal(Skeleton, Head(f))
        Assert.Equal(EmptyBody, Body(f))
        Assert.Equal("  Ready", f.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Sub SaveAsAndToolbarSaveWriteHeadThenBody()
        Dim f = NewPage()
        Dim target = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".htm")
        Answer(Sub() f.SaveAsToolStripMenuItem1.PerformClick(), FileName(target))
        ' Save As writes the head code and the body code with nothing between them.
        Assert.Equal(f.RichTextBox1.Text & f.RichTextBox2.Text, File.ReadAllText(target))
        Assert.Equal("CSS HTML Notepad - " & Path.GetFileName(target), f.Text)
        Dim second = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".htm")
        f.RichTextBox2.Text = "<p>saved</p>"
        ' The toolbar save is answered with a file dialog too, and must write the current head
        ' with the changed body.
        Answer(Sub() f.ToolStripButton3.PerformClick(), FileName(second))
        Assert.Equal(f.RichTextBox1.Text & "<p>saved</p>", File.ReadAllText(second))
        File.Delete(target)
        File.Delete(second)
    End Sub

    <Fact>
    Sub ExitClosesTheWindow()
        Dim f = Main()
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
        ' After Exit, Main must still hand back a live form for the tests that follow.
        Assert.False(Main().IsDisposed)
    End Sub

    <Fact>
    Sub UndoAndRedoOfKeysTypedInAMiddleLine()
        Dim f = NewPage()
        ' Typed with keys at the end of <head> and of </body>, lines that are not the last.
        Dim undo As ToolStripItem() = {f.UndoToolStripMenuItem, f.UndoBodyCodeToolStripMenuItem}
        Dim redo As ToolStripItem() = {f.RedoHeadCodeToolStripMenuItem, f.RedoBodyCodeToolStripMenuItem}
        Dim panes As RichTextBox() = {f.RichTextBox1, f.RichTextBox2}
        For i As Integer = 0 To 1
            Dim pane As RichTextBox = panes(i)
            Dim before As String = pane.Text
            ' The caret goes just after the tag, 6 being the length of "<head>" and 7 of
            ' "</body>", so XY follows the ">" the asserts look for.
            pane.Select(pane.Text.IndexOf(If(i = 0, "<head>", "</body>")) + If(i = 0, 6, 7), 0)
            TypeKeys(pane, "XY")
            Assert.Contains(">XY", pane.Text)
            ' One undo must remove both typed keys together, and one redo must bring both back.
            undo(i).PerformClick()
            Assert.Equal(before, pane.Text)
            redo(i).PerformClick()
            Assert.Contains(">XY", pane.Text)
        Next
    End Sub

    <Fact>
    Sub SecondClickAtTheSamePlaceKeepsTheProgramRunning()
        Dim f = NewPage()
        ' Clicked twice, slower than a double-click, right of the end of <head> and of </body>; then typed there.
        Dim panes As RichTextBox() = {f.RichTextBox1, f.RichTextBox2}
        For i As Integer = 0 To 1
            Dim pane As RichTextBox = panes(i)
            ' X is 20 pixels in from the pane's right edge and Y 3 pixels below the top of the
            ' tag's line, so the click falls past the end of that line.
            Dim at As New Point(pane.ClientSize.Width - 20, pane.GetPositionFromCharIndex(pane.Text.IndexOf(If(i = 0, "<head>", "</body>"))).Y + 3)
            Click(pane, at)
            ' Waiting longer than the system's double-click time makes the second click a separate
            ' single click.
            Threading.Thread.Sleep(SystemInformation.DoubleClickTime + 100)
            Click(pane, at)
            TypeKeys(pane, "XY")
            Assert.Contains(">XY", pane.Text)
        Next
    End Sub

    <Fact>
    Sub CutCopyPaste()
        Dim f = NewPage()
        ' The body pane keeps an old selection while the head pane is copied from and cut.
        f.RichTextBox2.Select(0, 6)
        f.RichTextBox1.Focus()
        f.RichTextBox1.Select(0, 6)
        f.CopyInHeadCodeToolStripMenuItem.PerformClick()
        Assert.Equal("<html>", Clipboard.GetText())
        ' Cut, like Copy, must act on the focused head pane and leave the body's older selection
        ' alone.
        f.CutToolStripMenuItem.PerformClick()
        Assert.Equal("<html>", Clipboard.GetText())
        ' After "<html>" is cut, the head starts with the line break that followed it.
        Assert.StartsWith(NL & "<head>", Head(f))
        Assert.Equal(EmptyBody, Body(f))
        f.RichTextBox2.Focus()
        f.RichTextBox2.Select(0, 6)
        f.CutToolStripMenuItem.PerformClick()
        Assert.Equal("<body>", Clipboard.GetText())
        Assert.StartsWith(NL & "</body>", Body(f))
        ' Pasting "<body>" back at the start of the body must restore EmptyBody exactly.
        f.RichTextBox2.Select(0, 0)
        f.PasteToolStripMenuItem.PerformClick()
        Assert.Equal(EmptyBody, Body(f))
    End Sub

    <Fact>
    Sub ToolbarSelectContextMenuSelectsAPane()
        Dim f = NewPage()
        f.ToolStripButton6.PerformClick()
        ' The toolbar button shows ContextMenuStrip1, which is closed at the end so it does not
        ' stay open.
        Assert.True(f.ContextMenuStrip1.Visible)
        f.SelectBodyCodeToolStripMenuItem.PerformClick()
        Assert.Equal(f.RichTextBox2.Text, f.RichTextBox2.SelectedText)
        f.SelectHeadCodeToolStripMenuItem.PerformClick()
        Assert.Equal(f.RichTextBox1.Text, f.RichTextBox1.SelectedText)
        f.ContextMenuStrip1.Close()
    End Sub

    <Fact>
    Sub SelectedColorBlackAndBgWhite()
        Dim f = NewPage()
        f.RichTextBox1.Select(0, 6)
        f.RichTextBox1.SelectionColor = Color.Red
        f.RichTextBox1.SelectionBackColor = Color.Yellow
        Answer(Sub() f.TextColorBlackToolStripMenuItem.PerformClick(), Press("Cancel"))
        Answer(Sub() f.SelectedBackgroundColorToolStripMenuItem.PerformClick(), Press("Cancel"))
        ' Although both items are answered with Cancel, the selection must end as black text on
        ' white, replacing the red and yellow set before.
        Assert.Equal(Color.Black.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
        Assert.Equal(Color.White.ToArgb(), f.RichTextBox1.SelectionBackColor.ToArgb())
    End Sub

    <Fact>
    Sub FormatMenu()
        Dim f = NewPage()
        ' The stamp goes ahead of <html> and replaces nothing, even with the head code selected.
        f.SelectHeadCodeToolStripMenuItem1.PerformClick()
        f.InsertDateTimeToolStripMenuItem.PerformClick()
        ' The stamp must be an HTML comment on its own line, with either line break, and the head
        ' must still end with </head>.
        Assert.Matches("^<!--.+-->\r?\n<html>", f.RichTextBox1.Text)
        Assert.EndsWith("</head>", f.RichTextBox1.Text)
        ' Starting from a check mark opposite to the wrap, the click must leave both panes'
        ' WordWrap equal to the check mark, whatever the starting setting.
        f.WordWrapToolStripMenuItem.Checked = Not f.RichTextBox1.WordWrap
        f.WordWrapToolStripMenuItem.PerformClick()
        Assert.Equal(f.WordWrapToolStripMenuItem.Checked, f.RichTextBox1.WordWrap)
        Assert.Equal(f.WordWrapToolStripMenuItem.Checked, f.RichTextBox2.WordWrap)
        ' The colour is put on ColorDialog1 before the click, and OK accepts it, so both panes
        ' turn gold.
        f.ColorDialog1.Color = Color.Gold
        Answer(Sub() f.SetBackgroundColorToolStripMenuItem.PerformClick(), Press("OK"))
        Assert.Equal(Color.Gold.ToArgb(), f.RichTextBox1.BackColor.ToArgb())
        Assert.Equal(Color.Gold.ToArgb(), f.RichTextBox2.BackColor.ToArgb())
        f.RichTextBox1.BackColor = Color.White
        f.RichTextBox2.BackColor = Color.White
    End Sub

    <Fact>
    Sub HelpDialogs()
        Dim f = Main()
        Dim about As String = Nothing
        ' The handler reads the Help form's text while the dialog is still open, then presses OK
        ' to close it; HighlightHelp is read the same way.
        Answer(Sub() f.AboutToolStripMenuItem.PerformClick(), Sub(w)
                                                                   about = DirectCast(w, Help).RichTextBox1.Text
                                                                   Press("OK")(w)
                                                               End Sub)
        Assert.StartsWith("CSS HTML Notepad", about)
        Dim highlight As String = Nothing
        Answer(Sub() f.ProblemWithHighlightToolStripMenuItem.PerformClick(), Sub(w)
                                                                                  highlight = DirectCast(w, HighlightHelp).RichTextBox1.Text
                                                                                  Press("OK")(w)
                                                                              End Sub)
        Assert.Contains("Selected Color: Black", highlight)
    End Sub

    <Fact>
    Sub LivePreviewTabTakesThePage()
        Dim f = NewPage()
        f.TabControl1.SelectedIndex = 0
        ' Tab 0 is the preview, its caption ending in a space, and tab 1 holds the code.
        Assert.Equal("Live Preview ", f.TabControl1.SelectedTab.Text)
        f.TabControl1.SelectedIndex = 1
        Assert.Equal("Code", f.TabControl1.SelectedTab.Text)
    End Sub
End Class
