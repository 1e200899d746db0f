' Builds an HTML page in two panes from menu and list actions: RichTextBox1 holds the head part
' and RichTextBox2 holds the body part, and the page is always the head text followed by the body
' text. The colour items remove the last closing head tag, append a style block built from the
' shared color field, and then put the closing head tag back. Each tag insertion runs
' CancelEnding, then appends the element, then runs AddEnding, so the closing body and html tags
' stay at the end of the body pane. The combined text is shown in WebBrowser1 while the "Live
' Preview " tab is selected, or is written to a temporary file and opened in an external browser.
' The body pane's TextChanged handler keeps the undo and redo items and the status counts current,
' and can shade the line that holds the caret.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim pageStart As Integer

#Region "Live Preview Changes"
    ''' <summary>
    ''' Appends a rule setting the body text colour from the shared color field, then appends a new
    ''' closing head tag. The caller must remove the old closing head tag first; otherwise the pane
    ''' holds two of them, and the earlier one comes before the new rule.
    ''' </summary>
    Sub bodyTextColor()

        bodypcolor = "<style>" + vbNewLine + "body" + vbNewLine + "{" + vbNewLine + "color:" + color + ";" + vbNewLine + "}" + vbNewLine + "</style>"
        RichTextBox1.Text += bodypcolor
        RichTextBox1.Text += vbNewLine + "</head>"
        ' Puts the caret eight characters from the end: the seven of the closing head tag, plus
        ' one more back into the line break written before it.
        RichTextBox1.SelectionStart = RichTextBox1.Text.Length - 8
        RichTextBox1.ScrollToCaret()
        RichTextBox1.Focus()
        ' The tab text is compared including its trailing space. The preview re-renders only while
        ' that tab is selected.
        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
        End If
    End Sub

    ''' <summary>
    ''' Sets orange for the paragraph background. LastIndexOf means only the final closing head tag
    ''' is removed when there are several. If there is none, nothing is removed, and
    ''' Paragraphbackcolor still appends one.
    ''' </summary>
    Private Sub RedToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles RedToolStripMenuItem3.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "orange"
        Paragraphbackcolor()
    End Sub
    ''' <summary>
    ''' Follows the same steps as bodyTextColor, but writes a background-color rule for the p
    ''' selector. Each call adds a new style block instead of changing an earlier one, so under the
    ''' CSS cascade the block appended last takes effect.
    ''' </summary>
    Sub Paragraphbackcolor()
        RichTextBox1.Text += "<style>" + vbNewLine + "p" + vbNewLine + "{" + vbNewLine + "background-color:" + color + ";" + vbNewLine + "}" + vbNewLine + "</style>"
        RichTextBox1.Text += vbNewLine + "</head>"
        RichTextBox1.SelectionStart = RichTextBox1.Text.Length - 8
        RichTextBox1.ScrollToCaret()
        RichTextBox1.Focus()
        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
        End If
    End Sub
    Private Sub BlueToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem2.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "blue"
        Paragraphbackcolor()
    End Sub

    ''' <summary>
    ''' Uses the same removal step, then sets red as the paragraph background.
    ''' </summary>
    Private Sub YellowToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles YellowToolStripMenuItem3.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "red"
        Paragraphbackcolor()
    End Sub
    ''' <summary>
    ''' Uses the same removal step, then sets orange, which Paragraphcolor applies to the paragraph
    ''' text colour rather than its background.
    ''' </summary>
    Private Sub RedToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles RedToolStripMenuItem4.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "orange"
        Paragraphcolor()
    End Sub
    ''' <summary>
    ''' Writes a color rule for the p selector. Like the other two builders, it depends on the
    ''' caller having removed the closing head tag first.
    ''' </summary>
    Sub Paragraphcolor()
        RichTextBox1.Text += "<style>" + vbNewLine + "p" + vbNewLine + "{" + vbNewLine + "color:" + color + ";" + vbNewLine + "}" + vbNewLine + "</style>"
        RichTextBox1.Text += vbNewLine + "</head>"
        RichTextBox1.SelectionStart = RichTextBox1.Text.Length - 8
        RichTextBox1.ScrollToCaret()
        RichTextBox1.Focus()
        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
        End If
    End Sub
    Private Sub BlueToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem3.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "blue"
        Paragraphcolor()

    End Sub

    Private Sub YellowToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles YellowToolStripMenuItem4.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "red"
        Paragraphcolor()
    End Sub

#End Region



#Region "Main Tags"
#Region "Text"

    ''' <summary>
    ''' Every simple tag item uses the same order. CancelEnding strips the closing body and html
    ''' tags, the element is appended to the end of the body pane, and AddEnding puts the tags back
    ''' after it. Appending without the first step would place the element after the closing html
    ''' tag.
    ''' </summary>
    Private Sub BoldToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BoldToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<b></b>")
        Call AddEnding()
    End Sub

    Private Sub ItalicToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ItalicToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<i></i>")
        Call AddEnding()
    End Sub

    Private Sub UnderlineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UnderlineToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<u></u>")
        Call AddEnding()
    End Sub

    Private Sub CodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CodeToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<code></code>")
        Call AddEnding()
    End Sub

#End Region

#Region "Inputs"
    Private Sub NewLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewLineToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<br>")
        Call AddEnding()
    End Sub

    Private Sub HorisontalLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HorisontalLineToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<hr>")
        Call AddEnding()
    End Sub


    Private Sub TextBoxToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextBoxToolStripMenuItem.Click
        Call CancelEnding()
        ' Attribute values are put between quotes and left empty for the user to fill in.
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<input type= " + quote + "text" + quote + " name= " + quote + quote + " value= " + quote + quote + " size= " + quote + quote + "></input>"
        Call AddEnding()
    End Sub

    Private Sub PasswordToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasswordToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<input type= " + quote + "password" + quote + " name= " + quote + quote + " value= " + quote + quote + " size= " + quote + quote + "></input>"
        Call AddEnding()
    End Sub

    Private Sub RadioButtonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RadioButtonToolStripMenuItem.Click
        Call CancelEnding()
        ' Radio and checkbox inputs get only empty name and value attributes, with no size.
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<input type= " + quote + "radio" + quote + " name= " + quote + quote + " value= " + quote + quote + "></input>"
        Call AddEnding()
    End Sub

    Private Sub CheckboxToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CheckboxToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<input type= " + quote + "checkbox" + quote + " name= " + quote + quote + " value= " + quote + quote + "></input>"
        Call AddEnding()
    End Sub

    Private Sub TextAreaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextAreaToolStripMenuItem.Click
        Call CancelEnding()
        ' A textarea takes cols and rows, left empty, in place of the size attribute the text
        ' inputs use.
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<textarea name= " + quote + quote + " cols=" + quote + quote + " rows=" + quote + quote + "></textarea>"
        Call AddEnding()
    End Sub

    Private Sub SubmitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SubmitToolStripMenuItem.Click
        Call CancelEnding()
        ' The submit input comes with its value already set to the word Submit, and it has no name
        ' attribute.
        RichTextBox2.Text = RichTextBox2.Text + vbNewLine + "<input type= " + quote + "submit" + quote + " value=" + quote + "Submit" + quote + "></input>"
        Call AddEnding()
    End Sub
#End Region

    Private Sub ParagraphToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ParagraphToolStripMenuItem1.Click
        ' ShowDialog is modal, so this handler returns only after the dialog closes. Anything
        ' written to the panes is done by the dialog itself.
        Insert.ShowDialog()
    End Sub

    Private Sub LinksToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LinksToolStripMenuItem.Click
        Insert1.ShowDialog()
    End Sub
    Private Sub FontToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Insert2.ShowDialog()
    End Sub

    Private Sub TableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TableToolStripMenuItem.Click
        Table.ShowDialog()
    End Sub

    Private Sub ImageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImageToolStripMenuItem.Click
        Insert3.ShowDialog()
    End Sub

    Private Sub CommentsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CommentsToolStripMenuItem.Click
        Call CancelEnding()
        ' The comment's placeholder text goes between the markers so that the inserted line is
        ' visible in the editor.
        RichTextBox2.Text += (vbNewLine + "<!--Edit here-->")
        Call AddEnding()
    End Sub

#End Region
    ''' <summary>
    ''' Removes every closing body and html tag from the body pane, together with the line break
    ''' just before each one, and builds the result in the shared stripped field. Example:
    ''' "&lt;p&gt;x&lt;/p&gt;" + CRLF + "&lt;/body&gt;" + CRLF + "&lt;/html&gt;". When the body tag
    ''' is completed, stripped is cut back to "&lt;p&gt;x&lt;/p&gt;" plus a CRLF, and then the CRLF
    ''' is dropped. The html tag is then handled the same way, leaving "&lt;p&gt;x&lt;/p&gt;".
    ''' </summary>
    Sub CancelEnding()
        Dim length As Integer = 0
        Dim c As Char
        stripped = ""
        ' The loop runs over the string read when it starts; the box is written once, after it.
        For Each c In RichTextBox2.Text
            ' The counter length always equals stripped.Length, so Remove(length - 7, 7) cuts out
            ' the seven-character tag that was just completed.
            length = length + 1
            stripped = stripped & c
            If stripped.Contains("</body>") Then
                length = (length - 7)
                stripped = stripped.Remove(length, 7)
                ' The line break that AddEnding wrote before the tag goes with it.
                If stripped.EndsWith(vbLf) Then stripped = stripped.Remove(stripped.Length - 1)
                ' This is tested after the LF, so a CRLF pair and a lone LF are both dropped. A
                ' lone CR is dropped as well.
                If stripped.EndsWith(vbCr) Then stripped = stripped.Remove(stripped.Length - 1)
                ' Resets the counter to the shortened string's length, so the next Remove index is
                ' still counted from the true end.
                length = stripped.Length
            End If
            ' This test is separate from the body tag test, so both tags are removed whatever
            ' order they appear in. Text that follows either tag is kept in its place.
            If stripped.Contains("</html>") Then
                length = (length - 7)
                stripped = stripped.Remove(length, 7)
                If stripped.EndsWith(vbLf) Then stripped = stripped.Remove(stripped.Length - 1)
                If stripped.EndsWith(vbCr) Then stripped = stripped.Remove(stripped.Length - 1)
                length = stripped.Length
            End If
        Next
        ' The box is rewritten, with what followed the tags, only when a closing tag was removed.
        ' If neither tag is present, the text is left untouched.
        If stripped <> RichTextBox2.Text Then RichTextBox2.Text = stripped
    End Sub
    ''' <summary>
    ''' Appends each closing tag only if the body pane does not already contain it, so calling this
    ''' twice does not add duplicates. It then refreshes the preview in the same way as the style
    ''' builders.
    ''' </summary>
    Sub AddEnding()
        If RichTextBox2.Text.Contains("</body>") = True Then
        Else

            RichTextBox2.Text += (vbNewLine + "</body>")
        End If

        If RichTextBox2.Text.Contains("</html>") = True Then
        Else
            RichTextBox2.Text += (vbNewLine + "</html>")
        End If

        ' The count of 16 covers the two seven-character tags and the line break between them. The
        ' caret therefore lands at or just before the closing body tag, right after the element
        ' that was just inserted.
        RichTextBox2.SelectionStart = RichTextBox2.Text.Length - 16
        RichTextBox2.ScrollToCaret()
        RichTextBox2.Focus()

        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
        End If
    End Sub

    Private Sub ListToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ListToolStripMenuItem.Click
        Insert4.ShowDialog()
    End Sub

    Private Sub GenerateTableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Table.ShowDialog()
    End Sub

    Private Sub DIVToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DIVToolStripMenuItem.Click
        Insert6.ShowDialog()
    End Sub

    Private Sub SpanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpanToolStripMenuItem.Click
        Insert7.ShowDialog()
    End Sub

    Private Sub FRAMEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FRAMEToolStripMenuItem.Click
        Insert8.ShowDialog()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        ListView1.Columns.Item(0).ImageKey = "0"
    End Sub

    ''' <summary>
    ''' Runs an action for every selected item, matching its text exactly and with case sensitivity.
    ''' An item whose text matches none of these strings does nothing. Simple tags go through the
    ''' same menu handlers, so they follow the same CancelEnding and AddEnding order.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        Dim item As ListViewItem
        For Each item In ListView1.SelectedItems
            If item.Text = "Meta" Then
                Meta1.ShowDialog()
            ElseIf item.Text = "Text: Bold" Then
                ' A new EventArgs is passed in. The handlers called here use neither argument, so
                ' the result is the same as choosing the menu item.
                BoldToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Text: Italic" Then
                ItalicToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Text: Underline" Then
                UnderlineToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Text: Code" Then
                CodeToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Font" Then
                Insert2.ShowDialog()
            ElseIf item.Text = "Insert Table" Then
                Table.ShowDialog()
            ElseIf item.Text = "Insert Image" Then
                Insert3.ShowDialog()
            ElseIf item.Text = "Insert Paragraph" Then
                Insert.ShowDialog()
            ElseIf item.Text = "Insert Div" Then
                Insert6.ShowDialog()
            ElseIf item.Text = "Span" Then
                Insert7.ShowDialog()
            ElseIf item.Text = "Insert iFrame" Then
                Insert8.ShowDialog()
            ElseIf item.Text = "Comment" Then
                CommentsToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Insert Link" Then
                Insert1.ShowDialog()
            ElseIf item.Text = "New Line" Then
                NewLineToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Horizontal Line" Then
                HorisontalLineToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Input Type: Textbox" Then
                TextBoxToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Input Type: Password" Then
                PasswordToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Radio" Then
                RadioButtonToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Input Type: Checkbox" Then
                CheckboxToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Input Type: Text Area" Then
                TextAreaToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Input Type: Submit" Then
                SubmitToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Insert List" Then
                Insert4.ShowDialog()
            ElseIf item.Text = "Center" Then
                CenterToolStripMenuItem_Click(sender, New System.EventArgs)
            ElseIf item.Text = "Insert Heading" Then
                Insert9.ShowDialog()
            ElseIf item.Text = "Webpage Title" Then
                Title1.ShowDialog()
            ElseIf item.Text = "Body Properties" Then
                Body1.ShowDialog()
            ElseIf item.Text = "Tag List" Then
                ' Show, unlike ShowDialog, returns at once and leaves the window open next to the
                ' form.
                Tag1.Show()
            End If
        Next item
    End Sub

    ''' <summary>
    ''' A space is left between the center tags, so the element shows as an empty gap the user can
    ''' type into.
    ''' </summary>
    Private Sub CenterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CenterToolStripMenuItem.Click
        Call CancelEnding()
        RichTextBox2.Text += (vbNewLine + "<center> </center>")
        Call AddEnding()
    End Sub

    Private Sub HeadingToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HeadingToolStripMenuItem1.Click
        Insert9.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rendering again on every switch to the preview tab means the preview never shows text older
    ''' than the panes.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab.Text = "Live Preview " Then
            WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text

        End If
    End Sub
    Private Sub RefreshToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RefreshToolStripMenuItem1.Click
        ' The Live Preview tab is shown, with the page as the panes hold it now.
        TabControl1.SelectedIndex = 0
        ' Setting SelectedIndex raises SelectedIndexChanged only when the tab actually changes.
        ' This line covers the case where the preview was already showing.
        WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
    End Sub

    ''' <summary>
    ''' Clears both panes only after the user answers Yes. The head pane is rebuilt with the opening
    ''' html and head tags followed by the closing head tag. The body pane stays empty until the
    ''' next insert, when AddEnding adds the closing tags.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim answer As DialogResult
        answer = MessageBox.Show("Do you want to clear the html code?", "Clearing", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If answer = Windows.Forms.DialogResult.Yes Then
            RichTextBox1.Clear()
            RichTextBox2.Clear()
            starthtml = "<html>" + vbNewLine + "<head>" + vbNewLine
            endhead = "</head>"
            endhtml = vbNewLine + "</body>" + vbNewLine + "</html>"

            RichTextBox1.Text = starthtml + endhead
            RichTextBox2.Text = RichTextBox2.Text
        End If
    End Sub
#Region "Extra Options"



    ''' <summary>
    ''' Uses the same removal step, then sets blue for the body text through bodyTextColor.
    ''' </summary>
    Private Sub BlueToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem1.Click
        If RichTextBox1.Text.Contains("</head>") Then
            Dim LookFor As String = "</head>"
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)
        End If
        color = "blue"
        bodyTextColor()
        Exit Sub
    End Sub

    Private Sub RichTextBox2_Click(sender As System.Object, e As System.EventArgs) Handles RichTextBox2.Click
        ' A click resets the typing colour, so text typed at the caret is black.
        ' Under Mono, a second click at the same place leaves the caret where SelectionColor cannot
        ' find it until it is selected again.
        RichTextBox2.Select(RichTextBox2.SelectionStart, RichTextBox2.SelectionLength)
        RichTextBox2.SelectionColor = System.Drawing.Color.Black
    End Sub
#End Region

    ''' <summary>
    ''' When highlighting is on, sets the whole pane's background back to white. It then selects
    ''' from the start up to the old caret and writes that text back over itself. The caret ends up
    ''' after the rewritten text, which is where it was before. Example: with the caret at 12,
    ''' characters 0 to 11 are rewritten and the caret returns to 12.
    ''' </summary>
    Private Sub RichTextBox2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2.KeyUp
        If HighToolStripMenuItem.Checked Then
            Dim cursorPos As Integer = RichTextBox2.SelectionStart
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = RichTextBox2.Text.Length
            RichTextBox2.SelectionBackColor = System.Drawing.Color.White
            RichTextBox2.SelectionLength = cursorPos
            RichTextBox2.SelectedText = RichTextBox2.SelectedText
        End If
    End Sub

    ''' <summary>
    ''' Does the same white reset as KeyUp, so clicking away from a shaded line clears its grey
    ''' background.
    ''' </summary>
    Private Sub RichTextBox2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox2.MouseClick
        If HighToolStripMenuItem.Checked Then
            Dim cursorPos As Integer = RichTextBox2.SelectionStart
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = RichTextBox2.Text.Length
            RichTextBox2.SelectionBackColor = System.Drawing.Color.White
            RichTextBox2.SelectionLength = cursorPos
            RichTextBox2.SelectedText = RichTextBox2.SelectedText
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to the body pane, including changes made by the inserts and by
    ''' CancelEnding and AddEnding.
    ''' </summary>
    Private Sub RichTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox2.TextChanged
        Dim count As Integer = 0
        Dim textLength As Integer
        Dim cursorPos As Integer
        Dim lineIndex As Integer
        Dim currentLine As String
        ' The undo and redo items follow the pane's own undo state, so they are enabled only when
        ' there is something to undo or redo.
        If RichTextBox2.CanUndo Then
            UndoBodyCodeToolStripMenuItem.Enabled = True
        Else
            UndoBodyCodeToolStripMenuItem.Enabled = False
        End If
        If RichTextBox2.CanRedo Then
            RedoBodyCodeToolStripMenuItem.Enabled = True
        Else
            RedoBodyCodeToolStripMenuItem.Enabled = False
        End If
        textLength = RichTextBox2.Text.Length
        ' Typing colour goes back to black when the length differs from lengthRich2. Under Mono,
        ' Redo leaves the caret where SelectionColor cannot find it until the caret is put back.
        If textLength <> lengthRich2 Then
            RichTextBox2.Select(RichTextBox2.SelectionStart, 0)
            RichTextBox2.SelectionColor = System.Drawing.Color.Black
        End If
        ' The line and character counts cover both panes together. The integers are converted to
        ' text when they are assigned.
        ToolStripStatusLabel3.Text = RichTextBox1.Lines.Length + RichTextBox2.Lines.Length
        ToolStripStatusLabel5.Text = RichTextBox1.Text.Length + RichTextBox2.Text.Length
        ' Under Mono, writing SelectedText back over itself raises TextChanged again, so the
        ' repaint does not start again from inside itself.
        If HighToolStripMenuItem.Checked And Not highlighting Then
            highlighting = True
            cursorPos = RichTextBox2.SelectionStart
            ' The line index is taken before the white reset, from the caret position saved just
            ' above.
            lineIndex = RichTextBox2.GetLineFromCharIndex(cursorPos)
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = RichTextBox2.Text.Length
            RichTextBox2.SelectionBackColor = System.Drawing.Color.White
            RichTextBox2.SelectionLength = cursorPos
            RichTextBox2.SelectedText = RichTextBox2.SelectedText
            ' Skips shading when the index has no entry in Lines. For example, in an empty pane
            ' Lines has length 0 and the index is 0.
            If lineIndex < RichTextBox2.Lines.Length Then
                currentLine = RichTextBox2.Lines(lineIndex)
                ' Only the number of passes matters here. Each pass widens the shaded selection by
                ' one character, so the final pass covers the whole current line; a
                ' seven-character line such as "<b></b>" takes seven passes.
                For Each ch As String In currentLine
                    count = count + 1
                    ' The caret was set back to cursorPos at the end of the previous pass, so each
                    ' pass measures from the start of the same line.
                    RichTextBox2.SelectionStart = RichTextBox2.GetFirstCharIndexOfCurrentLine()
                    RichTextBox2.SelectionLength = count
                    RichTextBox2.SelectionBackColor = System.Drawing.Color.LightGray
                    RichTextBox2.SelectedText = RichTextBox2.SelectedText
                    RichTextBox2.SelectionStart = cursorPos
                    RichTextBox2.SelectionLength = 0
                Next
            End If
            highlighting = False
        End If
    End Sub

    Private Sub TAGLISTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TAGLISTToolStripMenuItem.Click
        Tag1.Show()
    End Sub

    ''' <summary>
    ''' Writes the combined head and body text to a fixed file in the temporary folder, replacing
    ''' any earlier copy, and then opens that file in the browser.
    ''' </summary>
    Private Sub ViewInFirefoxToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewInFirefoxToolStripMenuItem.Click
        Dim filePath As String
        Dim pageCode As String = RichTextBox1.Text + RichTextBox2.Text
        ' Each call uses the same file name, so only the most recent page is kept.
        filePath = My.Computer.FileSystem.SpecialDirectories.Temp + "\testwebpage.html"
        Using writer As New StreamWriter(filePath, False)
            writer.Write(pageCode)
            writer.Dispose()
        End Using
        Try
            ' The path is wrapped in quotes so that a temporary folder path containing spaces
            ' reaches the browser as one argument. Only the browser start is inside Try; an error
            ' while writing the file is not caught here.
            Process.Start("firefox.exe", """" + filePath + """")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the same temporary file as the Firefox item and opens it with iexplore.exe instead. A
    ''' failure to start the browser is shown in a message box.
    ''' </summary>
    Private Sub ViewInInternetExplorerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewInInternetExplorerToolStripMenuItem.Click
        Dim filePath As String
        Dim pageCode As String = RichTextBox1.Text + RichTextBox2.Text
        filePath = My.Computer.FileSystem.SpecialDirectories.Temp + "\testwebpage.html"
        Using writer As New StreamWriter(filePath, False)
            writer.Write(pageCode)
            writer.Dispose()
        End Using
        Try
            Process.Start("iexplore.exe", """" + filePath + """")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
