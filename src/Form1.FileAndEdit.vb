' Handles the editor's file, edit, search, colour and help commands for a form that keeps an HTML
' page split across two rich text panes: RichTextBox1 holds the text up to and including the
' closing head tag, and RichTextBox2 holds the rest. The save, browser preview and print buttons
' join the two panes head first, then body, which is the order that opening a file splits them in.
' Opening walks the file one character at a time through readSoFar and fileText, which are
' declared outside these methods. Find and replace take their search text and options from the
' Find_Text and Replace1 forms. The paragraph colour items set the shared color field before they
' call Paragraphcolor.
Imports System.IO
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the joined head and body text to a fixed file in the user's temp folder, overwriting
    ''' any earlier copy, then asks the system to start the browser executable with that path. If
    ''' the executable cannot be started, Process.Start throws and the message is shown. A failure
    ''' while writing the file is outside the Try and is not caught here.
    ''' </summary>
    Private Sub ViewInOperaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewInOperaToolStripMenuItem.Click


        ' Head pane first, then body, so the file matches the page as it was split on opening.
        Dim alltext As String = RichTextBox1.Text + RichTextBox2.Text
        Dim td As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\testwebpage" + ".html"  'The temp path were we save the file to view it in the browser
        ' False as the second argument truncates the file, so each preview shows only the current
        ' text and nothing left from an earlier one.
        Using WriteFile As StreamWriter = New StreamWriter(td, False)
            WriteFile.Write(alltext)
            WriteFile.Dispose()
        End Using

        Try
            ' The path is quoted, as for Firefox, so that it reaches the browser as one argument.
            System.Diagnostics.Process.Start("opera.exe", """" + td + """")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same steps as the other browser preview and the same temp file, so the two previews
    ''' overwrite each other's copy.
    ''' </summary>
    Private Sub ViewInGoogleChromeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewInGoogleChromeToolStripMenuItem.Click


        Dim alltext As String = RichTextBox1.Text + RichTextBox2.Text
        Dim td As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\testwebpage" + ".html"  'The temp path were we save the file to view it in the browser
        Using WriteFile As StreamWriter = New StreamWriter(td, False)
            WriteFile.Write(alltext)
            WriteFile.Dispose()
        End Using

        Try
            ' In VB, """" is a string holding a single double-quote character, so the path is sent
            ' wrapped in quotes, e.g. "C:\Temp Folder\testwebpage.html", and a space in the folder
            ' name does not split it.
            System.Diagnostics.Process.Start("chrome.exe", """" + td + """")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation, lets the user pick a file, then clears both panes and rebuilds the
    ''' head/body split from the file's text. The two branches of the outer If run the same steps,
    ''' so whether the panes already hold text makes no difference to the outcome. Answering No, or
    ''' cancelling the file dialog, leaves the panes as they were.
    ''' </summary>
    Private Sub OpenWebpageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWebpageToolStripMenuItem.Click
        If RichTextBox1.Text.Length > 0 Or RichTextBox2.Text.Length > 0 Then
            Dim answer As DialogResult

            answer = MessageBox.Show("Are you sure you want to open a file?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = System.Windows.Forms.DialogResult.Yes Then

                ' The status bar reads Waiting while the dialog is open and goes back to Ready
                ' after a cancel or after a finished load.
                ToolStripStatusLabel1.Text = "  Waiting"
                ' The filter string alternates description and pattern, separated by '|', so its
                ' seven pairs give seven choices in the file type list.
                Me.OpenFileDialog1.Filter = "Html-Files(*.html)|*.html|Html-Files(*.htm)|*.htm|Active Server Pages (.asp)|.asp|Apache Files (.php)|.php|Perl Script (.pl)|.pl|Text files (*.txt)|*.txt|All files (*.*)|*.*"
                ' Clearing FileName first lets the empty test below detect a cancel: ShowDialog's
                ' return value is not checked, and a cancelled dialog leaves FileName as it was
                ' set here.
                OpenFileDialog1.FileName = ""
                OpenFileDialog1.ShowDialog()
                Dim filePath As String = OpenFileDialog1.FileName
                If OpenFileDialog1.FileName = "" Then
                    ToolStripStatusLabel1.Text = "  Ready"
                Else
                    ' Both panes and the accumulator readSoFar are reset so the new file doesn't
                    ' append to the old text.
                    RichTextBox1.Text = ""
                    RichTextBox2.Text = ""
                    readSoFar = ""

                    ' Create an instance of StreamReader to read from a file.

                    Using sr As StreamReader = New StreamReader(filePath)

                        ' The whole file is read into memory first; the split below works on
                        ' fileText and not on the stream.
                        fileText = sr.ReadToEnd()

                        ' Splits the file at the first "</head>". Characters go to the head pane
                        ' until readSoFar contains it. The ">" that completes the match lands in the
                        ' body pane, and on the next character it is moved back. Example:
                        ' "<head></head><p>" gives head "<head></head>" and body "<p>". The match
                        ' is case-sensitive, so a file with only "</HEAD>", or no closing head
                        ' tag, goes wholly to the head pane.
                        For Each c As Char In fileText
                            ' readSoFar grows to hold the whole file, so Contains rescans the full
                            ' prefix on every character. Once the tag has appeared it stays found,
                            ' so every later character goes to the body pane.
                            readSoFar = readSoFar & c
                            If readSoFar.Contains("</head>") Then
                                If RichTextBox2.Text.Length = 1 And RichTextBox2.Text = ">" Then 'Check if this char was belong to <head> tag ex. [<head>] add the last caracter ">" in head textbox.
                                    RichTextBox1.Text = RichTextBox1.Text & ">"
                                    RichTextBox2.Text = ""
                                End If
                                RichTextBox2.Text = RichTextBox2.Text & c  'Send next texts to body textbox.
                                ' The wait cursor is set inside the loop and goes back to the
                                ' arrow only after the whole file has been split.
                                Cursor.Current = Cursors.WaitCursor
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & c 'Send initial texts to head textbox to first Textbox when </head> not exist.
                                Cursor.Current = Cursors.WaitCursor
                            End If
                        Next
                        sr.Close()
                    End Using
                    Cursor.Current = Cursors.Arrow
                    ToolStripStatusLabel1.Text = "  Ready"
                    ' The preview control is refreshed only while the Live Preview tab is
                    ' selected. The tab text is compared exactly, including its trailing space.
                    If TabControl1.SelectedTab.Text = "Live Preview " Then
                        WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
                    End If
                    ' The window title shows only the file name, taken from the chosen path,
                    ' without its folder.
                    Me.Text = "CSS HTML Notepad - " & Path.GetFileName(filePath)

                End If
            Else

            End If
        Else
            ' When both panes are empty the same prompt still appears, and the steps below repeat
            ' the branch above.
            Dim answer As DialogResult

            answer = MessageBox.Show("Are you sure you want to open a file?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = System.Windows.Forms.DialogResult.Yes Then

                ToolStripStatusLabel1.Text = "  Waiting"
                Me.OpenFileDialog1.Filter = "Html-Files(*.html)|*.html|Html-Files(*.htm)|*.htm|Active Server Pages (.asp)|.asp|Apache Files (.php)|.php|Perl Script (.pl)|.pl|Text files (*.txt)|*.txt|All files (*.*)|*.*"
                OpenFileDialog1.FileName = ""
                OpenFileDialog1.ShowDialog()
                Dim filePath As String = OpenFileDialog1.FileName
                If OpenFileDialog1.FileName = "" Then
                    ToolStripStatusLabel1.Text = "  Ready"
                Else
                    RichTextBox1.Text = ""
                    RichTextBox2.Text = ""
                    readSoFar = ""
                    ' Create an instance of StreamReader to read from a file.

                    Using sr As StreamReader = New StreamReader(filePath)

                        fileText = sr.ReadToEnd()

                        ' Traced for "<html><head></head><body>": the ">" that completes "</head>"
                        ' first lands alone in the body pane, the next "<" moves it back, and the
                        ' panes end as "<html><head></head>" and "<body>". If the file ends right
                        ' after "</head>", no next character arrives, so that ">" stays alone in
                        ' the body pane.
                        For Each c As Char In fileText
                            readSoFar = readSoFar & c
                            If readSoFar.Contains("</head>") Then
                                If RichTextBox2.Text.Length = 1 And RichTextBox2.Text = ">" Then 'Check if this char was belong to <head> tag ex. [<head>] add the last caracter ">" in head textbox.
                                    RichTextBox1.Text = RichTextBox1.Text & ">"
                                    RichTextBox2.Text = ""
                                End If
                                RichTextBox2.Text = RichTextBox2.Text & c  'Send next texts to body textbox.
                                Cursor.Current = Cursors.WaitCursor
                            Else
                                RichTextBox1.Text = RichTextBox1.Text & c 'Send initial texts to head textbox to first Textbox when </head> not exist.
                                Cursor.Current = Cursors.WaitCursor
                            End If
                        Next
                        sr.Close()
                    End Using
                    Cursor.Current = Cursors.Arrow
                    ToolStripStatusLabel1.Text = "  Ready"
                    If TabControl1.SelectedTab.Text = "Live Preview " Then
                        WebBrowser1.DocumentText = RichTextBox1.Text + RichTextBox2.Text
                    End If
                    Me.Text = "CSS HTML Notepad - " & Path.GetFileName(filePath)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this handler returns only after Body1 has been closed. The title and
    ''' meta items below work the same way.
    ''' </summary>
    Private Sub BodyPropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyPropertiesToolStripMenuItem.Click
        Body1.ShowDialog()
    End Sub

    Private Sub WebpageTitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebpageTitleToolStripMenuItem.Click
        Title1.ShowDialog()
    End Sub
    Private Sub METAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles METAToolStripMenuItem.Click
        Meta1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Undo and redo each act on one pane: the head items on RichTextBox1 and the body items on
    ''' RichTextBox2. The CanUndo and CanRedo checks make an empty history do nothing.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If RichTextBox1.CanUndo Then
            RichTextBox1.Undo()
        End If
    End Sub
    Private Sub UndoBodyCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoBodyCodeToolStripMenuItem.Click
        If RichTextBox2.CanUndo Then
            RichTextBox2.Undo()
        End If
    End Sub

    Private Sub RedoHeadCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoHeadCodeToolStripMenuItem.Click
        If RichTextBox1.CanRedo Then
            RichTextBox1.Redo()
        End If
    End Sub
    Private Sub RedoBodyCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoBodyCodeToolStripMenuItem.Click
        If RichTextBox2.CanRedo Then
            RichTextBox2.Redo()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the menu item and a toolbar button. If the focused pane has no selection, nothing
    ''' is copied and the clipboard keeps its old content.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click, ToolStripButton7.Click

        Try
            ' Only the pane that has focus is cut, as Paste pastes only into it: a selection left
            ' in the other pane stays.
            If RichTextBox1.Focused And RichTextBox1.SelectedText.Length > 0 Then
                ' The text goes to the clipboard before it is removed, so if SetText throws, the
                ' selection stays in the pane and the error message is shown.
                My.Computer.Clipboard.SetText(RichTextBox1.SelectedText)
                RichTextBox1.SelectedText = ""
            End If
            If RichTextBox2.Focused And RichTextBox2.SelectedText.Length > 0 Then
                My.Computer.Clipboard.SetText(RichTextBox2.SelectedText)
                RichTextBox2.SelectedText = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Follows the same focus rule as Cut, but the selection stays in the pane.
    ''' </summary>
    Private Sub CopyInHeadCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyInHeadCodeToolStripMenuItem.Click, ToolStripButton8.Click

        Try

            If RichTextBox1.Focused And RichTextBox1.SelectedText.Length > 0 Then
                My.Computer.Clipboard.SetText(RichTextBox1.SelectedText)
            End If
            If RichTextBox2.Focused And RichTextBox2.SelectedText.Length > 0 Then
                My.Computer.Clipboard.SetText(RichTextBox2.SelectedText)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the clipboard once, before the Try, and pastes only text. Assigning SelectedText
    ''' replaces the current selection, or inserts at the caret when nothing is selected. Other
    ''' clipboard formats are ignored, and an error inside the Try shows no message.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, ToolStripButton9.Click
        Dim iData As IDataObject = Clipboard.GetDataObject
        Try
            If iData.GetDataPresent(DataFormats.Text) Then
                If RichTextBox1.Focused Then
                    RichTextBox1.SelectedText = CType(iData.GetData(DataFormats.Text), String)
                End If
                If RichTextBox2.Focused Then
                    RichTextBox2.SelectedText = CType(iData.GetData(DataFormats.Text), String)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the toolbar Find button's handler, so both open the same Find_Text form.
    ''' </summary>
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        ToolStripButton5_Click(sender, New EventArgs())

    End Sub

    ''' <summary>
    ''' Both panes' selections are set to black first, and they stay black if the colour dialog is
    ''' cancelled; on OK both take the picked colour.
    ''' </summary>
    Private Sub TextColorBlackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextColorBlackToolStripMenuItem.Click

        RichTextBox1.SelectionColor = System.Drawing.Color.Black
        RichTextBox2.SelectionColor = System.Drawing.Color.Black

        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionColor = ColorDialog1.Color

            RichTextBox2.SelectionColor = ColorDialog1.Color

        End If

    End Sub

    ''' <summary>
    ''' Does nothing when both panes are empty. Otherwise it writes head then body to the chosen
    ''' path, replacing any file already there, and puts the file name in the title bar.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem1.Click


        If RichTextBox1.Text.Length > 0 Or RichTextBox2.Text.Length > 0 Then


            Dim FileName As String
            Dim dialog As SaveFileDialog = New SaveFileDialog()


            dialog.Filter = "HTML Files (.htm)|.htm|Active Server Pages (.asp)|.asp|Apache Files (.php)|.php|Perl Script (.pl)|.pl|All Files|"

            ' DefaultExt is given without a dot. A name typed without an extension gets ".htm"
            ' added while the dialog's AddExtension is on, which is its default.
            dialog.DefaultExt = "htm"


            ' The dialog's result is not checked. A cancel leaves FileName empty, and the test
            ' below then writes nothing.
            dialog.ShowDialog()

            Dim alltext As String = RichTextBox1.Text + RichTextBox2.Text
            FileName = dialog.FileName
            If dialog.FileName = "" Then

            Else
                Using WriteFile As StreamWriter = New StreamWriter(FileName, False)
                    WriteFile.Write(alltext)
                    WriteFile.Dispose()
                    ' The title changes only after the writer has opened the file. If the
                    ' StreamWriter constructor throws, the title stays as it was.
                    Me.Text = "CSS HTML Notepad - " & Path.GetFileName(FileName)
                End Using

            End If


        End If
    End Sub

    ''' <summary>
    ''' Prints by writing the joined text to a .txt file in the temp folder and starting that file
    ''' with the shell's Print verb, so the program associated with .txt files does the printing.
    ''' PrintDocument1 is not used on this path.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click


        Dim alltext As String = RichTextBox1.Text + RichTextBox2.Text
        Dim td As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\testwebpage" + ".txt"  'The temp path were we save the file to view it in the browser
        Using WriteFile As StreamWriter = New StreamWriter(td, False)
            WriteFile.Write(alltext)
            WriteFile.Dispose()
        End Using
        If System.IO.File.Exists(td) Then
            Dim p As New System.Diagnostics.Process()
            p.StartInfo.FileName = td
            ' The Print verb is looked up through the file type's association, which is why the
            ' text is saved with a .txt extension rather than as .html.
            p.StartInfo.Verb = "Print"
            p.StartInfo.CreateNoWindow = True
            p.Start()
        End If


    End Sub

    ''' <summary>
    ''' Works out how many lines of RichTextBox1's font fit between the top and bottom margins,
    ''' draws the margin rectangle, then counts lines from pageStart. It asks for another page each
    ''' time a page's worth of lines has been counted.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim i As Integer
        Dim lnText As Font
        Dim count As Integer

        Dim pageHeight As Integer
        Dim linesPerPage As Integer

        lnText = RichTextBox1.Font

        ' For example, a paper height of 1100 with top and bottom margins of 100 each gives 900.
        pageHeight = PrintDocument1.DefaultPageSettings.PaperSize.Height - PrintDocument1.DefaultPageSettings.Margins.Top - PrintDocument1.DefaultPageSettings.Margins.Bottom
        ' The division is done in floating point and the result is rounded when it is stored in
        ' the Integer, so 900 / 15 + 0.025 = 60.025 gives 60 lines per page.
        linesPerPage = pageHeight / lnText.Height + 0.025

        ' The margin rectangle is drawn in red on each page that this handler is called for.
        e.Graphics.DrawRectangle(Pens.Red, e.MarginBounds)
        ' pageStart is a form field, so each page resumes where the last one stopped. Example:
        ' with pageStart = 0 and 60 lines, count passes 59 at i = 59, so pageStart = 59 and another
        ' page is requested. When the count reaches 100 without filling a page, HasMorePages stays
        ' False and printing ends.
        For i = pageStart To 100
            count = count + 1
            If count > linesPerPage - 1 Then
                pageStart = i
                e.HasMorePages = True
                Exit Sub

            End If
        Next i
    End Sub

    ''' <summary>
    ''' Toolbar save: the same empty check, dialog and write as Save As, but the window title is not
    ''' updated.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If RichTextBox1.Text.Length > 0 Or RichTextBox2.Text.Length > 0 Then

            Dim FileName As String
            Dim dialog As SaveFileDialog = New SaveFileDialog()

            dialog.Filter = "HTML Files (.htm)|.htm|Active Server Pages (.asp)|.asp|Apache Files (.php)|.php|Perl Script (.pl)|.pl|All Files|"

            dialog.DefaultExt = "htm"


            dialog.ShowDialog()

            Dim alltext As String = RichTextBox1.Text + RichTextBox2.Text
            FileName = dialog.FileName
            If dialog.FileName = "" Then

            Else
                Using WriteFile As StreamWriter = New StreamWriter(FileName, False)
                    WriteFile.Write(alltext)
                    WriteFile.Dispose()
                End Using

            End If

        End If
    End Sub

    ''' <summary>
    ''' Toolbar open: runs the menu's open handler, confirmation prompt included.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        OpenWebpageToolStripMenuItem_Click(sender, New EventArgs())
    End Sub

    ''' <summary>
    ''' Empties both panes and then runs Form1_Load again with the same sender and arguments, so the
    ''' new page starts as whatever Form1_Load sets up.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        RichTextBox1.Text = ""
        RichTextBox2.Text = ""
        Form1_Load(sender, e)


    End Sub

    ''' <summary>
    ''' Opens Find_Text modally. find reads that form's TextBox1 as the search text and ComboBox1 as
    ''' the colour choice.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        Find_Text.ShowDialog()

    End Sub

    ''' <summary>
    ''' Colours each case-sensitive match of Find_Text's search text, first in the head pane and
    ''' then in the body pane. Earlier colouring is not cleared, so matches from a previous search
    ''' keep their colour.
    ''' </summary>
    Sub find()
        ' Nothing is searched for an empty Find What: Mono's RichTextBox.Find throws on it.
        If Find_Text.TextBox1.Text = "" Then Exit Sub
        ' Every match in both panes takes the colour picked in Find_Text (indexes 0–3).
        Dim findColor As System.Drawing.Color = System.Drawing.Color.Red
        If Find_Text.ComboBox1.SelectedIndex = 1 Then
            findColor = System.Drawing.Color.Blue
        ElseIf Find_Text.ComboBox1.SelectedIndex = 2 Then
            findColor = System.Drawing.Color.Green
        ElseIf Find_Text.ComboBox1.SelectedIndex = 3 Then
            findColor = System.Drawing.Color.Orange
        End If
        lengthRich1 = RichTextBox1.Text.Length
        RichTextBox1.Focus()
        ' Each match is selected and SelectionColor then colours that selection. The search is
        ' case-sensitive.
        Dim indx As Integer = RichTextBox1.Find(Find_Text.TextBox1.Text, RichTextBoxFinds.MatchCase)
        While indx >= 0
            ' Mono's Find returns the index of the match without selecting it, so the match is
            ' selected here for SelectionColor to act on.
            RichTextBox1.Select(indx, Find_Text.TextBox1.Text.Length)
            RichTextBox1.SelectionColor = findColor
            ' Searching again from indx + 1 also finds overlapping matches: in "aaa", searching
            ' for "aa" finds 0 and then 1, and the search from 2 returns -1, which ends the loop.
            indx = RichTextBox1.Find(Find_Text.TextBox1.Text, indx + 1, RichTextBoxFinds.MatchCase)
        End While
        lengthRich2 = RichTextBox2.Text.Length
        RichTextBox2.Focus()
        Dim indx2 As Integer = RichTextBox2.Find(Find_Text.TextBox1.Text, RichTextBoxFinds.MatchCase)
        While indx2 >= 0
            RichTextBox2.Select(indx2, Find_Text.TextBox1.Text.Length)
            RichTextBox2.SelectionColor = findColor
            indx2 = RichTextBox2.Find(Find_Text.TextBox1.Text, indx2 + 1, RichTextBoxFinds.MatchCase)
        End While

    End Sub


    ''' <summary>
    ''' Opens Replace1 modally. replaceText uses its TextBox1 as the search text and TextBox2 as the
    ''' replacement.
    ''' </summary>
    Private Sub ReplaceTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceTextToolStripMenuItem.Click
        Replace1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Replaces case-sensitive matches of Replace1's search text, first in the head pane and then
    ''' in the body pane. The Contains test gates each pane, so a pane without the text is not
    ''' focused or changed. Each replacement is made by selecting the match and assigning
    ''' SelectedText.
    ''' </summary>
    Sub replaceText()
        ' Nothing is replaced for an empty search text, which Contains finds everywhere and Mono's
        ' Find throws on.
        If Replace1.TextBox1.Text = "" Then Exit Sub
        Dim indx As Integer
        If RichTextBox1.Text.Contains(Replace1.TextBox1.Text) Then
            RichTextBox1.Focus()
            indx = RichTextBox1.Find(Replace1.TextBox1.Text, RichTextBoxFinds.MatchCase)
            If indx >= 0 Then RichTextBox1.Select(indx, Replace1.TextBox1.Text.Length)
            ' The match is selected (Mono's Find does not select it), so assigning SelectedText
            ' replaces exactly that match.
            RichTextBox1.SelectedText = Replace1.TextBox2.Text
            ' Worked case: replacing "ab" with "xyz" in "ab ab" turns the first match at 0 into
            ' "xyz ab". The next search starts at 0 + 3 and finds the second match at 4.
            While indx >= 0
                ' The search goes on right after the text just put in, so a replacement that holds
                ' the searched text is not searched again.
                indx = RichTextBox1.Find(Replace1.TextBox1.Text, indx + Replace1.TextBox2.Text.Length, RichTextBoxFinds.MatchCase)
                If indx >= 0 Then RichTextBox1.Select(indx, Replace1.TextBox1.Text.Length)
                If indx <= 0 Then
                    RichTextBox1.SelectedText = ""
                Else
                    RichTextBox1.SelectedText = Replace1.TextBox2.Text
                End If
            End While
        End If
        Dim indx2 As Integer
        ' The body pane is handled the same way, whether or not the head pane had a match.
        If RichTextBox2.Text.Contains(Replace1.TextBox1.Text) Then
            RichTextBox2.Focus()
            indx2 = RichTextBox2.Find(Replace1.TextBox1.Text, RichTextBoxFinds.MatchCase)
            If indx2 >= 0 Then RichTextBox2.Select(indx2, Replace1.TextBox1.Text.Length)
            RichTextBox2.SelectedText = Replace1.TextBox2.Text
            While indx2 >= 0
                indx2 = RichTextBox2.Find(Replace1.TextBox1.Text, indx2 + Replace1.TextBox2.Text.Length, RichTextBoxFinds.MatchCase)
                If indx2 >= 0 Then RichTextBox2.Select(indx2, Replace1.TextBox1.Text.Length)
                If indx2 <= 0 Then
                    RichTextBox2.SelectedText = ""
                Else
                    RichTextBox2.SelectedText = Replace1.TextBox2.Text
                End If
            End While
        End If
    End Sub

    ''' <summary>
    ''' Shows ContextMenuStrip1 near the mouse. MousePosition is in screen coordinates, and
    ''' subtracting the form's Location makes the point relative to the form; the extra 5 and 23
    ''' shift it left and up. A mouse at (400, 300) with the form at (100, 50) gives (295, 227).
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        Dim x As Integer = MousePosition.X - Me.Location.X - 5
        Dim y As Integer = MousePosition.Y - Me.Location.Y - 23
        Dim contextLoc As New Point(x, y)
        ContextMenuStrip1.Show(Me, contextLoc)

    End Sub

    Private Sub ToolStripButton6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton6.MouseDown
    End Sub

    ''' <summary>
    ''' Shared by two menu items. Focus comes first so the selection shows; a selection from 0 over
    ''' the full text length covers the whole pane, and an empty pane gives an empty selection.
    ''' </summary>
    Private Sub SelectHeadCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectHeadCodeToolStripMenuItem.Click, SelectHeadCodeToolStripMenuItem1.Click

        RichTextBox1.Focus()
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectionLength = RichTextBox1.Text.Length

    End Sub

    Private Sub SelectBodyCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBodyCodeToolStripMenuItem.Click, SelectBodyCodeToolStripMenuItem1.Click

        RichTextBox2.Focus()
        RichTextBox2.SelectionStart = 0
        RichTextBox2.SelectionLength = RichTextBox2.Text.Length

    End Sub

    ''' <summary>
    ''' BackColor changes the whole pane, unlike the SelectionBackColor item, which colours only
    ''' selected text. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub SetBackgroundColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBackgroundColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.BackColor = ColorDialog1.Color
            RichTextBox2.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' ForeColor recolours all text in both panes. Cancelling the dialog leaves them as they were.
    ''' </summary>
    Private Sub TextColorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextColorToolStripMenuItem1.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.ForeColor = ColorDialog1.Color
            RichTextBox2.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Both panes follow the menu item's Checked state as it stands when the click is handled, so
    ''' the two panes always wrap alike.
    ''' </summary>
    Private Sub WordWrapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordWrapToolStripMenuItem.Click

        If WordWrapToolStripMenuItem.Checked = True Then
            RichTextBox1.WordWrap = True
            RichTextBox2.WordWrap = True
        Else
            RichTextBox1.WordWrap = False
            RichTextBox2.WordWrap = False
        End If

    End Sub

    Private Sub InsertDateTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertDateTimeToolStripMenuItem.Click

        ' The stamp goes at the very start of the head pane, ahead of <html>, with nothing selected
        ' so that no text is replaced. DateTime.ToString uses the current culture's format.
        RichTextBox1.Select(0, 0)
        RichTextBox1.SelectedText = "<!--" & (System.DateTime.Now).ToString & "-->" & vbCrLf
    End Sub

    ''' <summary>
    ''' Close raises the form's closing events, so any handlers for them still run before the form
    ''' goes away.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' As with the text colour item, both selections are first set to white, and they stay white if
    ''' the dialog is cancelled.
    ''' </summary>
    Private Sub SelectedBackgroundColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectedBackgroundColorToolStripMenuItem.Click

        RichTextBox1.SelectionBackColor = System.Drawing.Color.White
        RichTextBox2.SelectionBackColor = System.Drawing.Color.White

        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionBackColor = ColorDialog1.Color

            RichTextBox2.SelectionBackColor = ColorDialog1.Color

        End If

    End Sub

    ''' <summary>
    ''' Shared by the About menu item and a toolbar button; Help is shown modally.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click, ToolStripButton10.Click
        Help.ShowDialog()
    End Sub

    Private Sub ProblemWithHighlightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProblemWithHighlightToolStripMenuItem.Click
        HighlightHelp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser. The two tutorial items below work the same way.
    ''' </summary>
    Private Sub HTMLTutorialToolStripMenuItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTMLTutorialToolStripMenuItemToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.w3schools.com/html/default.asp")
    End Sub

    Private Sub JavaScriptTutorialToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JavaScriptTutorialToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.w3schools.com/js/default.asp")
    End Sub

    Private Sub CSSBeginnerTutorialToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSSBeginnerTutorialToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.htmldog.com/guides/cssbeginner/")
    End Sub


    ''' <summary>
    ''' Resets the panes to an empty page skeleton: RichTextBox1 gets the head section ending in
    ''' "&lt;/head&gt;", and RichTextBox2 gets the body and the closing html tag. This keeps the
    ''' same split that opening a file produces. starthtml, endhead and endhtml are not local
    ''' variables.
    ''' </summary>
    Private Sub ClearTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTextToolStripMenuItem.Click
        ' Each attribute value is put between quotes.
        starthtml = "<html>" & vbCrLf & "<head>" & vbCrLf & "<title></title>" & vbCrLf & "<meta name=" & quote & "description" & quote & " content=" & quote & quote & ">" & vbCrLf & "<meta name=" & quote & "keywords" & quote & " content=" & quote & quote & ">" & vbCrLf & "<meta name=" & quote & "author" & quote & " content=" & quote & quote & ">" & vbCrLf & "<meta charset=" & quote & quote & ">" & vbCrLf
        endhead = "</head>"

        endhtml = vbCrLf & "</body></html>"

        ' This assignment replaces the one just above, so the body pane gets "<body>", "</body>"
        ' and "</html>" on separate lines.
        endhtml = "<body>" & vbCrLf & "</body>" & vbCrLf & "</html>"


        ' The head pane ends up with <html>, <head>, an empty <title>, three named meta tags and a
        ' charset meta, each on its own line, followed by </head>.
        RichTextBox1.Text = starthtml & endhead


        RichTextBox2.Text = ""

        RichTextBox2.Text = RichTextBox2.Text & endhtml

    End Sub


    ''' <summary>
    ''' Each colour item removes the head pane's last "&lt;/head&gt;" if there is one, sets color,
    ''' then calls Paragraphcolor. If the head pane has no closing tag, nothing is removed and
    ''' Paragraphcolor is still called.
    ''' </summary>
    Private Sub BlackToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlackToolStripMenuItem3.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            ' Only the last closing head tag goes; Paragraphcolor writes it again after the style.
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        ' Paragraphcolor reads the colour name from this form field, so it must be set before the
        ' call. The other colour handlers follow the same order.
        color = "black"
        Paragraphcolor()


    End Sub

    ''' <summary>
    ''' Differs from the black item only in the name stored in color, as do the purple, white, pink,
    ''' green, silver and gray items below.
    ''' </summary>
    Private Sub YellowToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YellowToolStripMenuItem6.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            ' Contains has just found the tag, so LastIndexOf cannot return -1 and Remove always
            ' gets a valid start.
            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "yellow"
        Paragraphcolor()

    End Sub

    Private Sub PurpleToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurpleToolStripMenuItem3.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "purple"
        Paragraphcolor()

    End Sub

    Private Sub WhiteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhiteToolStripMenuItem2.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "white"
        Paragraphcolor()

    End Sub

    Private Sub PinkToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PinkToolStripMenuItem2.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "pink"
        Paragraphcolor()

    End Sub

    Private Sub GreenToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenToolStripMenuItem2.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "green"
        Paragraphcolor()

    End Sub

    Private Sub SilverToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SilverToolStripMenuItem2.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "silver"
        Paragraphcolor()

    End Sub

    Private Sub GrayToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrayToolStripMenuItem2.Click

        If RichTextBox1.Text.Contains("</head>") Then

            Dim LookFor As String = "</head>"

            RichTextBox1.Text = RichTextBox1.Text.Remove(RichTextBox1.Text.LastIndexOf(LookFor), LookFor.Length)

        End If

        color = "gray"
        Paragraphcolor()

    End Sub

    Private Sub ParagraphBackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParagraphBackToolStripMenuItem.Click

    End Sub

End Class
