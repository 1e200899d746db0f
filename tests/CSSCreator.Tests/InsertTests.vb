' Runs each insert route of Form1, menu items and ToolBox entries double-clicked by caption, fills
' the dialog that opens through Fill(Of T), and checks the resulting text. Body inserts are
' checked with AssertInserted, and head changes such as meta tags, the title and style blocks are
' checked on Head. Every test starts from NewPage, so the empty meta tags and the bare <body> tag
' are there to be filled or replaced.
Imports CSS_Creator

''' <summary>Insert HTML, the ToolBox list, their dialogs and the Insert CSS items.</summary>
Public Class InsertTests

    ''' <summary>The body pane ends with the new code, then the closing tags.</summary>
    Private Shared Sub AssertInserted(f As Form1, code As String)
        Assert.EndsWith(NL & code & NL & "</body>" & NL & "</html>", Body(f))
        ' The start is checked as well, so code that lands ahead of <body> fails.
        Assert.StartsWith("<body>", Body(f))
    End Sub

    <Fact>
    Sub MenuAndToolBoxTagsGoBeforeTheClosingTags()
        Dim f = NewPage()
        f.BoldToolStripMenuItem.PerformClick()
        AssertInserted(f, "<b></b>")
        DoubleClickToolBox(f, "Input Type: Textbox")
        AssertInserted(f, "<input type= ""text"" name= """" value= """" size= """"></input>")
        ' The second insert goes after the first, so <b></b> stays and is followed directly by the
        ' input.
        Assert.Contains("<b></b>" & NL & "<input", Body(f))
        ' Splitting on "</body>" and counting the pieces minus one gives the number of closing
        ' body tags; exactly one means the ending was not doubled by two inserts.
        Assert.Equal(1, Body(f).Split({"</body>"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Sub ParagraphDialog()
        Dim f = NewPage()
        Answer(Sub() f.ParagraphToolStripMenuItem1.PerformClick(), Fill(Of Insert)(Sub(d)
                                                                                      d.TextBox1.Text = "Hi"
                                                                                      d.TextBox2.Text = "3"
                                                                                      ' Index 2 of the colour list gives "Orange", and
                                                                                      ' TextBox2 is the size.
                                                                                      d.ComboBox1.SelectedIndex = 2
                                                                                  End Sub))
        AssertInserted(f, "<p><font color =""Orange"" size=""3"">Hi</font></p>")
    End Sub

    <Fact>
    Sub LinkDialog()
        Dim f = NewPage()
        Answer(Sub() f.LinksToolStripMenuItem.PerformClick(), Fill(Of Insert1)(Sub(d)
                                                                                  d.TextBox1.Text = "http://localhost/a.html"
                                                                                  d.TextBox2.Text = "A"
                                                                              End Sub))
        AssertInserted(f, "<a href=""http://localhost/a.html"">A</a>")
    End Sub

    <Fact>
    Sub FontDialog()
        Dim f = NewPage()
        Answer(Sub() DoubleClickToolBox(f, "Font"), Fill(Of Insert2)(Sub(d)
                                                                        d.TextBox1.Text = "Big"
                                                                        d.TextBox2.Text = "Arial"
                                                                        ' SelectedItem is set by value, so the colour list
                                                                        ' must hold the string "Blue".
                                                                        d.ComboBox1.SelectedItem = "Blue"
                                                                        d.TextBox3.Text = "5"
                                                                    End Sub))
        AssertInserted(f, "<font face=""Arial"" color=""Blue"" size=""5"">Big</font>")
    End Sub

    <Fact>
    Sub ImageDialog()
        Dim f = NewPage()
        Answer(Sub() f.ImageToolStripMenuItem.PerformClick(), Fill(Of Insert3)(Sub(d)
                                                                                  d.TextBox1.Text = "cat.png"
                                                                                  d.TextBox2.Text = "40"
                                                                                  d.TextBox3.Text = "30"
                                                                              End Sub))
        AssertInserted(f, "<img src=""cat.png"" width=""40"" height=""30"">")
    End Sub

    <Fact>
    Sub ListDialogOrderedAndUnordered()
        Dim f = NewPage()
        ' The items are typed one a line, with Enter between them.
        Answer(Sub() f.ListToolStripMenuItem.PerformClick(), Fill(Of Insert4)(Sub(d)
                                                                                 d.RadioButton1.Checked = True
                                                                                 ' The doubled {ENTER} leaves a blank line between
                                                                                 ' Cake and Milk, which Insert4 skips, so three items
                                                                                 ' result.
                                                                                 TypeKeys(d.TextBox1, "Bread{ENTER}Cake{ENTER}{ENTER}Milk")
                                                                                 ' Enter in the box must add lines rather than close
                                                                                 ' the dialog.
                                                                                 Assert.True(d.Visible)
                                                                             End Sub))
        AssertInserted(f, "<ol>" & NL & "<li>Bread</li>" & NL & "<li>Cake</li>" & NL & "<li>Milk</li>" & NL & "</ol>")
        Answer(Sub() DoubleClickToolBox(f, "Insert List"), Fill(Of Insert4)(Sub(d)
                                                                               d.RadioButton2.Checked = True
                                                                               d.TextBox1.Text = "x"
                                                                           End Sub))
        AssertInserted(f, "<ul>" & NL & "<li>x</li>" & NL & "</ul>")
        ' The earlier ordered list stays, followed on the next line by the new unordered one.
        Assert.Contains("</ol>" & NL, Body(f))
    End Sub

    <Fact>
    Sub DivDialog()
        Dim f = NewPage()
        Answer(Sub() DoubleClickToolBox(f, "Insert Div"), Fill(Of Insert6)(Sub(d) d.TextBox1.Text = "box"))
        AssertInserted(f, "<div>box</div>")
    End Sub

    <Fact>
    Sub SpanDialog()
        Dim f = NewPage()
        Answer(Sub() f.SpanToolStripMenuItem.PerformClick(), Fill(Of Insert7)(Sub(d)
                                                                                 d.TextBox1.Text = "s"
                                                                                 d.ComboBox1.SelectedItem = "Green"
                                                                             End Sub))
        AssertInserted(f, "<span style=""color:Green"">s</span>")
    End Sub

    <Fact>
    Sub IFrameDialog()
        Dim f = NewPage()
        Answer(Sub() DoubleClickToolBox(f, "Insert iFrame"), Fill(Of Insert8)(Sub(d)
                                                                                 d.TextBox1.Text = "in.html"
                                                                                 d.TextBox2.Text = "300"
                                                                                 d.TextBox3.Text = "200"
                                                                             End Sub))
        AssertInserted(f, "<iframe src=""in.html"" width=""300"" height=""200""></iframe>")
    End Sub

    <Fact>
    Sub HeadingDialog()
        Dim f = NewPage()
        Answer(Sub() f.HeadingToolStripMenuItem1.PerformClick(), Fill(Of Insert9)(Sub(d)
                                                                                     d.ComboBox1.SelectedItem = "H3"
                                                                                     d.TextBox1.Text = "Title"
                                                                                 End Sub))
        AssertInserted(f, "<h3>Title</h3>")
    End Sub

    <Fact>
    Sub TableDialog()
        Dim f = NewPage()
        Answer(Sub() DoubleClickToolBox(f, "Insert Table"), Fill(Of Table)(Sub(d)
                                                                              ' 2 rows by 3 columns gives two <tr> lines of three
                                                                              ' empty cells each.
                                                                              d.NumericUpDown1.Value = 2
                                                                              d.NumericUpDown2.Value = 3
                                                                          End Sub))
        AssertInserted(f, "<table border=""1"">" & NL & "<tr><td></td><td></td><td></td></tr>" & NL & "<tr><td></td><td></td><td></td></tr>" & NL & "</table>")
    End Sub

    <Fact>
    Sub MetaDialogFillsTheEmptyMetaTags()
        Dim f = NewPage()
        Answer(Sub() DoubleClickToolBox(f, "Meta"), Fill(Of Meta1)(Sub(d)
                                                                      d.TextBox1.Text = "About cats"
                                                                      d.TextBox2.Text = "cats,pets"
                                                                      d.TextBox3.Text = "Ann"
                                                                      d.TextBox4.Text = "utf-8"
                                                                  End Sub))
        ' The four values fill the empty meta tags in place and keep their order just before
        ' </head>.
        Assert.Contains("<meta name=""description"" content=""About cats"">" & NL & "<meta name=""keywords"" content=""cats,pets"">" & NL & "<meta name=""author"" content=""Ann"">" & NL & "<meta charset=""utf-8"">" & NL & "</head>", Head(f))
        Answer(Sub() f.METAToolStripMenuItem.PerformClick(), Fill(Of Meta1)(Sub(d) d.TextBox3.Text = "Bob"))
        ' A second run finds no empty author tag, so Bob is not written and Ann remains.
        Assert.Contains("<meta name=""author"" content=""Ann"">", Head(f))
    End Sub

    <Fact>
    Sub BodyPropertiesSetTheBodyTag()
        Dim f = NewPage()
        Answer(Sub() f.BodyPropertiesToolStripMenuItem.PerformClick(), Fill(Of Body1)(Sub(d)
                                                                                         d.ComboBox1.Text = "Yellow"
                                                                                         d.ComboBox2.Text = "Navy"
                                                                                     End Sub))
        ' Both colours replace the bare <body> tag.
        Assert.Equal("<body bgcolor=""Yellow"" text=""Navy"">" & NL & "</body>" & NL & "</html>", Body(f))
        Answer(Sub() DoubleClickToolBox(f, "Body Properties"), Fill(Of Body1)(Sub(d) d.ComboBox1.Text = "Red"))
        ' Load resets the text colour to Black, so a second run that changes only the background
        ' writes Black over Navy.
        Assert.StartsWith("<body bgcolor=""Red"" text=""Black"">" & NL & "</body>", Body(f))
    End Sub

    <Fact>
    Sub WebpageTitleAndTagList()
        Dim f = NewPage()
        Answer(Sub() f.WebpageTitleToolStripMenuItem.PerformClick(), Fill(Of Title1)(Sub(d) d.TextBox1.Text = "Home"))
        ' The title is expected with a space on each side.
        Assert.Contains(NL & "<title> Home </title>" & NL, Head(f))
        f.RichTextBox2.Select(0, 0)
        ' With the caret at the start of the body, a double-clicked entry in the modeless Tag List
        ' window is inserted there, ahead of <body>.
        DoubleClickToolBox(f, "Tag List")
        Dim tags As Tag1 = CSS_Creator.My.MyProject.Forms.Tag1
        Assert.True(tags.Visible)
        tags.ListBox1.SelectedItem = "<b> </b>"
        DoubleClick(tags.ListBox1)
        Assert.StartsWith("<b> </b><body>", Body(f))
        tags.Close()
    End Sub

    <Fact>
    Sub HeadingColourItem()
        Dim f = NewPage()
        f.OrangeToolStripMenuItem.PerformClick()
        ' The number in the h1 class selector of the style block and the span's class must be
        ' equal, for example "h1 .123" with class "123"; both are captured and compared.
        Dim m = Text.RegularExpressions.Regex.Match(Body(f), "<style>\nh1 \.(\d+)\n\{\ncolor:orange;\n\}\n</style>\n<h1><span class=""(\d+)"">Edit in Code!</span></h1>\n</body>\n</html>$")
        Assert.True(m.Success, Body(f))
        Assert.Equal(m.Groups(1).Value, m.Groups(2).Value)
    End Sub

    <Theory>
    <InlineData("RedToolStripMenuItem1", "body", "background-color:red;")>
    <InlineData("RedToolStripMenuItem2", "body", "color:orange;")>
    <InlineData("RedToolStripMenuItem3", "p", "background-color:orange;")>
    <InlineData("BlackToolStripMenuItem3", "p", "color:black;")>
    Sub GlobalColourItemsAddAStyleBeforeClosingHead(itemName As String, selector As String, rule As String)
        Dim f = NewPage()
        Item(f, itemName).PerformClick()
        ' The style block must sit after the last meta tag and directly before </head>.
        Assert.EndsWith("<meta charset="""">" & NL & "<style>" & NL & selector & NL & "{" & NL & rule & NL & "}" & NL & "</style>" & NL & "</head>", Head(f))
    End Sub
End Class
