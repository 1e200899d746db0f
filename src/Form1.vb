' Builds an HTML page in two rich text boxes: RichTextBox1 holds everything up to the closing head
' tag, RichTextBox2 holds the body, and the preview shows them joined in that order. Each colour
' menu handler stores its colour in the shared color field and then calls a builder that reads it.
' Heading items call headingColor between CancelEnding and AddEnding, and headingColor appends a
' numbered style block and heading to the body box. Global items strip the last closing head tag
' from the head box and call a builder such as bodyBgColor, which appends a style and writes the
' tag back. The shared unique counter gives each inserted heading its own class number. Edits to
' the head box keep the undo and redo items and the combined counts current, and while the
' highlight option is checked they repaint the box white and shade the caret's line light gray.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub OrangeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrangeToolStripMenuItem.Click
        ' CancelEnding runs before the heading is built and headingColor calls AddEnding
        ' afterwards, so the two calls bracket every insertion.
        CancelEnding()
        color = "orange"
        headingColor()
    End Sub
    ''' <summary>
    ''' Reads the shared color field, so callers set color before calling. level is the heading's
    ''' tag, h1 to h6.
    ''' </summary>
    Sub headingColor(Optional ByVal level As String = "h1")
        ' Incremented before it is used, so each heading gets a class number that no earlier
        ' heading in the session has; nothing shown here resets it.
        unique += 1
        ' The separating newline is added only when the body box already has text, so the first
        ' insertion into an empty box does not start with a blank line.
        If RichTextBox2.Text.Length > 0 Then
            RichTextBox2.Text = RichTextBox2.Text & vbNewLine
        End If
        ' The selector is the level, a space, a dot and the counter. For example, level "h2",
        ' unique 3 and color "red" give a style block whose lines are "h2 .3", "{", "color:red;"
        ' and "}".
        addstyle = "<style>" & vbNewLine & level & " ." & unique.ToString & vbNewLine & "{" & vbNewLine & "color:" & color & ";" & vbNewLine & "}" & vbNewLine & "</style>"
        ' The style block goes in first, then the heading. Its span's class attribute is the same
        ' counter wrapped in the quote field, and its text "Edit in Code!" is meant to be replaced
        ' by hand, e.g. <h2><span class=…3…>Edit in Code!</span></h2>.
        RichTextBox2.Text = RichTextBox2.Text & addstyle & vbNewLine & "<" & level & "><span class=" & quote & unique.ToString & quote & ">Edit in Code!</span></" & level & ">"
        AddEnding()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This is the head box's opening text: html and head tags, an empty title, and empty
        ' description, keywords, author and charset meta tags, with the quote field used for every
        ' attribute quote. It ends in a newline, so whatever follows starts on its own line.
        starthtml = "<html>" & vbNewLine & "<head>" & vbNewLine & "<title></title>" & vbNewLine & "<meta name=" & quote & "description" & quote & " content=" & quote & quote & ">" & vbNewLine & "<meta name=" & quote & "keywords" & quote & " content=" & quote & quote & ">" & vbNewLine & "<meta name=" & quote & "author" & quote & " content=" & quote & quote & ">" & vbNewLine & "<meta charset=" & quote & quote & ">" & vbNewLine
        endhead = "</head>"
        endhtml = vbNewLine & "</body></html>"
        ' This second assignment is the value that stays: an empty body element and the closing
        ' html tag.
        endhtml = "<body>" & vbNewLine & "</body>" & vbNewLine & "</html>"
        ' The head box must end with "</head>", because every global colour handler finds that tag
        ' with LastIndexOf and cuts it out before appending.
        RichTextBox1.Text = starthtml & endhead
        ' The closing markup is appended after any text the body box already holds, rather than
        ' replacing it.
        RichTextBox2.Text = RichTextBox2.Text & endhtml

        ' Opens on the second tab.
        TabControl1.SelectedIndex = 1
        UndoToolStripMenuItem.Enabled = False
        RedoHeadCodeToolStripMenuItem.Enabled = False
        UndoBodyCodeToolStripMenuItem.Enabled = False
        RedoBodyCodeToolStripMenuItem.Enabled = False


        ' Both status labels show totals across the head and body boxes. The integer sums are
        ' converted to text implicitly.
        ToolStripStatusLabel3.Text = RichTextBox1.Lines.Length + RichTextBox2.Lines.Length
        ToolStripStatusLabel5.Text = RichTextBox1.Text.Length + RichTextBox2.Text.Length

        ' Stops script errors in previewed pages from raising dialogs.
        WebBrowser1.ScriptErrorsSuppressed = True

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' The preview is the head box's text followed directly by the body box's text. bodyBgColor
        ' uses the same concatenation.
        WebBrowser1.DocumentText = RichTextBox1.Text & RichTextBox2.Text

    End Sub


    Private Sub RichTextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles RichTextBox1.KeyUp

        If HighToolStripMenuItem.Checked = True Then
            ' The caret is saved because selecting the whole text below moves it.
            Dim SelectionPos As Integer = RichTextBox1.SelectionStart
            RichTextBox1.SelectionStart = 0
            RichTextBox1.SelectionLength = RichTextBox1.Text.Length
            ' Painting everything white clears any gray line left by an earlier highlight.
            RichTextBox1.SelectionBackColor = System.Drawing.Color.White


            ' Start is still 0, so this selects from the beginning up to the old caret. With the
            ' caret at 12, characters 0 to 11 are selected.
            RichTextBox1.SelectionLength = SelectionPos
            ' Replacing the selection with its own text leaves the caret at the end of what was
            ' inserted, which is the saved position, with nothing selected.
            RichTextBox1.SelectedText = RichTextBox1.SelectedText
        End If


    End Sub

    Private Sub RichTextBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles RichTextBox1.MouseClick
        ' Typing after a click starts in black again.
        ' Under Mono, a second click at the same place leaves the caret where SelectionColor cannot
        ' find it until it is selected again.
        RichTextBox1.Select(RichTextBox1.SelectionStart, RichTextBox1.SelectionLength)
        ' SelectionColor applies to the empty selection at the caret, so only newly typed text is
        ' affected.
        RichTextBox1.SelectionColor = System.Drawing.Color.Black
        'this is code to highlight the current line.
        If HighToolStripMenuItem.Checked = True Then
            ' This is the same whiten-and-restore-caret sequence as the key-up handler.
            Dim SelectionPos As Integer = RichTextBox1.SelectionStart
            RichTextBox1.SelectionStart = 0
            RichTextBox1.SelectionLength = RichTextBox1.Text.Length
            RichTextBox1.SelectionBackColor = System.Drawing.Color.White

            RichTextBox1.SelectionLength = SelectionPos
            RichTextBox1.SelectedText = RichTextBox1.SelectedText
        End If


    End Sub
    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        Dim indexlength As Integer
        ' The head box's undo and redo items follow CanUndo and CanRedo after every change.
        If RichTextBox1.CanUndo = True Then UndoToolStripMenuItem.Enabled = True Else UndoToolStripMenuItem.Enabled = False
        If RichTextBox1.CanRedo = True Then RedoHeadCodeToolStripMenuItem.Enabled = True Else RedoHeadCodeToolStripMenuItem.Enabled = False
        Dim changed As Integer = RichTextBox1.Text.Length

        ' Typing colour is reset only when the length differs from lengthRich1. Under Mono, Redo
        ' leaves the caret where SelectionColor cannot find it until the caret is put back.
        If changed <> lengthRich1 Then
            ' A zero-length selection at the caret makes the black colour apply only to text typed
            ' next, not to existing text.
            RichTextBox1.Select(RichTextBox1.SelectionStart, 0)
            RichTextBox1.SelectionColor = System.Drawing.Color.Black
        End If


        ' The counts are refreshed on every change, using the same sums as at load.
        ToolStripStatusLabel3.Text = RichTextBox1.Lines.Length + RichTextBox2.Lines.Length
        ToolStripStatusLabel5.Text = RichTextBox1.Text.Length + RichTextBox2.Text.Length


        'this is code to highlight the current line. Under Mono, writing SelectedText back over
        'itself raises TextChanged again, so the repaint does not start again from inside itself.
        If HighToolStripMenuItem.Checked = True And Not highlighting Then
            ' The flag is set before any text is written back, so TextChanged events raised by
            ' those writes skip this whole block until it is cleared below.
            highlighting = True
            Dim SelectionPos As Integer = RichTextBox1.SelectionStart
            ' The line is found from the caret before the selection is moved away from it.
            Dim lineIndex = RichTextBox1.GetLineFromCharIndex(SelectionPos)
            RichTextBox1.SelectionStart = 0
            RichTextBox1.SelectionLength = RichTextBox1.Text.Length
            RichTextBox1.SelectionBackColor = System.Drawing.Color.White

            RichTextBox1.SelectionLength = SelectionPos
            RichTextBox1.SelectedText = RichTextBox1.SelectedText


            ' lineIndex comes from GetLineFromCharIndex, so it indexes Lines directly. An empty box
            ' has no lines.
            Dim currentline As String = ""
            If lineIndex < RichTextBox1.Lines.Length Then currentline = RichTextBox1.Lines(lineIndex)
            ' For a line "abc" this runs three times, selecting 1, 2 and then 3 characters from
            ' the line start. Each pass shades its selection gray, so after the last pass the
            ' whole line is gray. An empty line runs no passes.
            For i As Integer = 0 To currentline.Length - 1
                indexlength += 1
                RichTextBox1.SelectionStart = RichTextBox1.GetFirstCharIndexOfCurrentLine
                RichTextBox1.SelectionLength = indexlength
                RichTextBox1.SelectionBackColor = System.Drawing.Color.LightGray
                ' Writing the text back can raise TextChanged again, but the highlighting flag
                ' keeps that event from repeating this repaint.
                RichTextBox1.SelectedText = RichTextBox1.SelectedText
                RichTextBox1.SelectionStart = SelectionPos
                RichTextBox1.SelectionLength = 0
            Next
            ' Cleared only after the loop, so the next real edit repaints again.
            highlighting = False
        End If
    End Sub

    Private Sub BlueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlueToolStripMenuItem.Click
        CancelEnding()
        color = "blue"
        ' No level is passed, so these fixed-colour items always insert an h1 heading.
        headingColor()
    End Sub

    Private Sub RedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedToolStripMenuItem.Click
        CancelEnding()
        color = "red"
        headingColor()

    End Sub

    Private Sub BlackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem.Click
        CancelEnding()
        color = "black"
        headingColor()
    End Sub

    Private Sub YellowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YellowToolStripMenuItem.Click
        CancelEnding()
        color = "yellow"
        headingColor()
    End Sub

    Private Sub PurpleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurpleToolStripMenuItem.Click
        CancelEnding()
        color = "purple"
        headingColor()
    End Sub

    ''' <summary>
    ''' The other colours of Heading > H1 to H6: the clicked item's text is the colour and its
    ''' parent's text the heading level.
    ''' </summary>
    Private Sub HeadingColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles _
        WhiteToolStripMenuItem4.Click, PinkToolStripMenuItem4.Click, GreenToolStripMenuItem4.Click, SilverToolStripMenuItem4.Click, _
        GrayToolStripMenuItem4.Click, OrangeToolStripMenuItem2.Click, BlueToolStripMenuItem4.Click, RedToolStripMenuItem5.Click, _
        BlackToolStripMenuItem5.Click, YellowToolStripMenuItem8.Click, PurpleToolStripMenuItem5.Click, WhiteToolStripMenuItem5.Click, _
        PinkToolStripMenuItem5.Click, GreenToolStripMenuItem5.Click, SilverToolStripMenuItem5.Click, GrayToolStripMenuItem5.Click, _
        OrangeToolStripMenuItem3.Click, BlueToolStripMenuItem5.Click, RedToolStripMenuItem6.Click, BlackToolStripMenuItem6.Click, _
        YellowToolStripMenuItem9.Click, PurpleToolStripMenuItem6.Click, WhiteToolStripMenuItem6.Click, PinkToolStripMenuItem6.Click, _
        GreenToolStripMenuItem6.Click, SilverToolStripMenuItem6.Click, GrayToolStripMenuItem6.Click, OrangeToolStripMenuItem4.Click, _
        BlueToolStripMenuItem6.Click, RedToolStripMenuItem7.Click, BlackToolStripMenuItem7.Click, YellowToolStripMenuItem10.Click, _
        PurpleToolStripMenuItem7.Click, WhiteToolStripMenuItem7.Click, PinkToolStripMenuItem7.Click, GreenToolStripMenuItem7.Click, _
        SilverToolStripMenuItem7.Click, GrayToolStripMenuItem7.Click, OrangeToolStripMenuItem5.Click, BlueToolStripMenuItem7.Click, _
        RedToolStripMenuItem8.Click, BlackToolStripMenuItem8.Click, YellowToolStripMenuItem11.Click, PurpleToolStripMenuItem8.Click, _
        WhiteToolStripMenuItem8.Click, PinkToolStripMenuItem8.Click, GreenToolStripMenuItem8.Click, SilverToolStripMenuItem8.Click, _
        GrayToolStripMenuItem8.Click, OrangeToolStripMenuItem6.Click, BlueToolStripMenuItem8.Click, RedToolStripMenuItem9.Click, _
        BlackToolStripMenuItem9.Click, YellowToolStripMenuItem12.Click, PurpleToolStripMenuItem9.Click, WhiteToolStripMenuItem9.Click, _
        PinkToolStripMenuItem9.Click, GreenToolStripMenuItem9.Click, SilverToolStripMenuItem9.Click, GrayToolStripMenuItem9.Click
        ' The cast holds because only menu items are listed in the Handles clause.
        Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        CancelEnding()
        ' The item's caption, lowercased, becomes the CSS colour, e.g. "Green" gives "green".
        color = item.Text.ToLower
        ' The parent item's caption, lowercased, becomes the tag, e.g. a parent "H3" gives "h3"
        ' for both the selector and the heading element.
        headingColor(item.OwnerItem.Text.ToLower)
    End Sub

    Private Sub RedToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RedToolStripMenuItem1.Click
        ' Checking first keeps LastIndexOf from returning -1, which Remove would reject. The 7 is
        ' the length of "</head>".
        If RichTextBox1.Text.Contains("</head>") = True Then
            ' Only the closing head tag itself goes; bodyBgColor writes it again after the style.
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "red"
        bodyBgColor()
    End Sub
    ''' <summary>
    ''' Callers must set color and remove the trailing "&lt;/head&gt;" first. Otherwise the style
    ''' lands after the old closing tag and a second one is added. Each call appends another block
    ''' and none is removed, so under CSS cascade order the last body rule wins.
    ''' </summary>
    Sub bodyBgColor()
        ' color "blue" gives a block whose rule line is "background-color:blue;".
        bodyBgColorcode = "<style>" & vbNewLine & "body" & vbNewLine & "{" & vbNewLine & "background-color:" & color & ";" & vbNewLine & "}" & vbNewLine & "</style>"
        ' The removed tag's preceding newline stays in place, so the new block starts on its own
        ' line.
        RichTextBox1.Text = RichTextBox1.Text & bodyBgColorcode
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & "</head>"

        ' 8 is one more than the seven characters of "</head>", so the caret lands just before the
        ' character that precedes the tag, and the view scrolls to the new style.
        RichTextBox1.SelectionStart = RichTextBox1.Text.Length - 8
        RichTextBox1.ScrollToCaret()
        RichTextBox1.Focus()

        ' The preview is refreshed only when the selected tab's caption is exactly "Live Preview "
        ' with its trailing space. Otherwise it keeps showing older text.
        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text & RichTextBox2.Text
        End If
    End Sub

    Private Sub BToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BToolStripMenuItem.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "blue"
        bodyBgColor()
    End Sub

    Private Sub YellowToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles YellowToolStripMenuItem1.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "yellow"
        bodyBgColor()
    End Sub

    Private Sub OrangeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OrangeToolStripMenuItem1.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "orange"
        bodyBgColor()
    End Sub

    Private Sub BlackToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem1.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "black"
        bodyBgColor()
    End Sub

    Private Sub PurpleToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PurpleToolStripMenuItem1.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "purple"
        bodyBgColor()
    End Sub

    Private Sub RedToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles RedToolStripMenuItem2.Click
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = "orange"
        bodyTextColor()

    End Sub

    ''' <summary>
    ''' The other colours of Global > Body BgColor, Text Color and Paragraph Background: the
    ''' clicked item's text is the colour and its parent chooses the style written.
    ''' </summary>
    Private Sub GlobalColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles _
        WhiteToolStripMenuItem.Click, PinkToolStripMenuItem.Click, GreenToolStripMenuItem.Click, SilverToolStripMenuItem.Click, _
        GrayToolStripMenuItem.Click, YellowToolStripMenuItem2.Click, BlackToolStripMenuItem2.Click, YellowToolStripMenuItem5.Click, _
        PurpleToolStripMenuItem2.Click, WhiteToolStripMenuItem1.Click, PinkToolStripMenuItem1.Click, GreenToolStripMenuItem1.Click, _
        SilverToolStripMenuItem1.Click, GrayToolStripMenuItem1.Click, BlackToolStripMenuItem4.Click, YellowToolStripMenuItem7.Click, _
        PurpleToolStripMenuItem4.Click, WhiteToolStripMenuItem3.Click, PinkToolStripMenuItem3.Click, GreenToolStripMenuItem3.Click, _
        SilverToolStripMenuItem3.Click, GrayToolStripMenuItem3.Click
        Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' The tag is removed before any branch is chosen, so every builder below receives the head
        ' box without its trailing closing tag.
        If RichTextBox1.Text.Contains("</head>") = True Then
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf("</head>"), 7)
        End If
        color = item.Text.ToLower
        ' The parent is compared by reference with the two menu items, not by caption.
        If item.OwnerItem Is BodyBgColorToolStripMenuItem Then
            bodyBgColor()
        ElseIf item.OwnerItem Is TextColorToolStripMenuItem Then
            bodyTextColor()
        Else
            ' Any parent other than the two checked above leads here.
            Paragraphbackcolor()
        End If
    End Sub

End Class
