Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Meta", 0)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text: Bold", 4)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text: Italic", 4)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text: Underline", 4)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Text: Code", 4)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Font", 6)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Table", 11)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Image", 2)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Paragraph", 4)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Div")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Span", 4)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert iFrame")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Comment", 3)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Link", 7)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("New Line")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Horizontal Line")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Input Type: Textbox")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Input Type: Password", 9)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Radio", 10)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Input Type: Checkbox", 1)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Input Type: Text Area", 12)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Input Type: Submit")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert List", 8)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Center")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Insert Heading")
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Webpage Title")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Body Properties")
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tag List", 5)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenWebpageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewInFirefoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewInInternetExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewInOperaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewInGoogleChromeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoHeadCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoBodyCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoBodyCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyInHeadCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplaceTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectHeadCodeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectBodyCodeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColorBlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectedBackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HighToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WordWrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetBackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.H1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.H2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.H3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.H4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.H5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.H6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BodyBgColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OrangeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ParagraphBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ParagraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PinkToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SilverToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.METAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItalicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParagraphToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FRAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HorisontalLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InputTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RadioButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubmitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeadingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WebpageTitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BodyPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TAGLISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProblemWithHighlightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HTMLTutorialToolStripMenuItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSSBeginnerTutorialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.JavaScriptTutorialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectHeadCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectBodyCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(273, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(692, 519)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(684, 486)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Live Preview "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(678, 480)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(684, 486)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Code"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 225)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(673, 261)
        Me.RichTextBox2.TabIndex = 3
        Me.RichTextBox2.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Body Code"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Head Code"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 24)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(673, 182)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.TestToolStripMenuItem, Me.FormatToolStripMenuItem, Me.AddToolStripMenuItem, Me.InsertHTMLToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(955, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem1, Me.OpenWebpageToolStripMenuItem, Me.ViewInFirefoxToolStripMenuItem, Me.ViewInInternetExplorerToolStripMenuItem, Me.ViewInOperaToolStripMenuItem, Me.ViewInGoogleChromeToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Image = My.Resources.Resources.Save_32
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save As ..."
        '
        'OpenWebpageToolStripMenuItem
        '
        Me.OpenWebpageToolStripMenuItem.Image = My.Resources.Resources.Folder_48
        Me.OpenWebpageToolStripMenuItem.Name = "OpenWebpageToolStripMenuItem"
        Me.OpenWebpageToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.OpenWebpageToolStripMenuItem.Text = "Open Webpage"
        '
        'ViewInFirefoxToolStripMenuItem
        '
        Me.ViewInFirefoxToolStripMenuItem.Image = My.Resources.Resources.Firefox_icon
        Me.ViewInFirefoxToolStripMenuItem.Name = "ViewInFirefoxToolStripMenuItem"
        Me.ViewInFirefoxToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ViewInFirefoxToolStripMenuItem.Text = "View in Firefox"
        '
        'ViewInInternetExplorerToolStripMenuItem
        '
        Me.ViewInInternetExplorerToolStripMenuItem.Image = My.Resources.Resources.Internet_Explorer_icon
        Me.ViewInInternetExplorerToolStripMenuItem.Name = "ViewInInternetExplorerToolStripMenuItem"
        Me.ViewInInternetExplorerToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ViewInInternetExplorerToolStripMenuItem.Text = "View in Internet Explorer"
        '
        'ViewInOperaToolStripMenuItem
        '
        Me.ViewInOperaToolStripMenuItem.Image = My.Resources.Resources.Opera_icon
        Me.ViewInOperaToolStripMenuItem.Name = "ViewInOperaToolStripMenuItem"
        Me.ViewInOperaToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ViewInOperaToolStripMenuItem.Text = "View in Opera"
        '
        'ViewInGoogleChromeToolStripMenuItem
        '
        Me.ViewInGoogleChromeToolStripMenuItem.Image = My.Resources.Resources.Google_Chrome_icon
        Me.ViewInGoogleChromeToolStripMenuItem.Name = "ViewInGoogleChromeToolStripMenuItem"
        Me.ViewInGoogleChromeToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ViewInGoogleChromeToolStripMenuItem.Text = "View in Google Chrome"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.Button_Close_icon
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoHeadCodeToolStripMenuItem, Me.UndoBodyCodeToolStripMenuItem, Me.RedoBodyCodeToolStripMenuItem, Me.CutToolStripMenuItem, Me.CopyInHeadCodeToolStripMenuItem, Me.PasteToolStripMenuItem, Me.FindToolStripMenuItem, Me.ReplaceTextToolStripMenuItem, Me.ClearTextToolStripMenuItem, Me.SelectToolStripMenuItem, Me.TextColorBlackToolStripMenuItem, Me.SelectedBackgroundColorToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Undo_icon
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.UndoToolStripMenuItem.Text = "Undo Head Code"
        '
        'RedoHeadCodeToolStripMenuItem
        '
        Me.RedoHeadCodeToolStripMenuItem.Image = My.Resources.Resources.Redo_icon
        Me.RedoHeadCodeToolStripMenuItem.Name = "RedoHeadCodeToolStripMenuItem"
        Me.RedoHeadCodeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RedoHeadCodeToolStripMenuItem.Text = "Redo Head Code"
        '
        'UndoBodyCodeToolStripMenuItem
        '
        Me.UndoBodyCodeToolStripMenuItem.Image = My.Resources.Resources.Undo_icon
        Me.UndoBodyCodeToolStripMenuItem.Name = "UndoBodyCodeToolStripMenuItem"
        Me.UndoBodyCodeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.UndoBodyCodeToolStripMenuItem.Text = "Undo Body Code"
        '
        'RedoBodyCodeToolStripMenuItem
        '
        Me.RedoBodyCodeToolStripMenuItem.Image = My.Resources.Resources.Redo_icon
        Me.RedoBodyCodeToolStripMenuItem.Name = "RedoBodyCodeToolStripMenuItem"
        Me.RedoBodyCodeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RedoBodyCodeToolStripMenuItem.Text = "Redo Body Code"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.Cut_32
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyInHeadCodeToolStripMenuItem
        '
        Me.CopyInHeadCodeToolStripMenuItem.Image = My.Resources.Resources.Copy_32
        Me.CopyInHeadCodeToolStripMenuItem.Name = "CopyInHeadCodeToolStripMenuItem"
        Me.CopyInHeadCodeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CopyInHeadCodeToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.Paste_32
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Image = My.Resources.Resources.Find_Search_32
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.FindToolStripMenuItem.Text = "Find Text"
        '
        'ReplaceTextToolStripMenuItem
        '
        Me.ReplaceTextToolStripMenuItem.Image = My.Resources.Resources.Actions_find_and_replace_icon
        Me.ReplaceTextToolStripMenuItem.Name = "ReplaceTextToolStripMenuItem"
        Me.ReplaceTextToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ReplaceTextToolStripMenuItem.Text = "Replace Text"
        '
        'ClearTextToolStripMenuItem
        '
        Me.ClearTextToolStripMenuItem.Image = My.Resources.Resources.Gnome_Edit_Select_All_32
        Me.ClearTextToolStripMenuItem.Name = "ClearTextToolStripMenuItem"
        Me.ClearTextToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClearTextToolStripMenuItem.Text = "Clear Text"
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectHeadCodeToolStripMenuItem1, Me.SelectBodyCodeToolStripMenuItem1})
        Me.SelectToolStripMenuItem.Image = My.Resources.Resources.Gnome_Edit_Select_All_32
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SelectToolStripMenuItem.Text = "Select "
        '
        'SelectHeadCodeToolStripMenuItem1
        '
        Me.SelectHeadCodeToolStripMenuItem1.Name = "SelectHeadCodeToolStripMenuItem1"
        Me.SelectHeadCodeToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.SelectHeadCodeToolStripMenuItem1.Text = "Select Head Code"
        '
        'SelectBodyCodeToolStripMenuItem1
        '
        Me.SelectBodyCodeToolStripMenuItem1.Name = "SelectBodyCodeToolStripMenuItem1"
        Me.SelectBodyCodeToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.SelectBodyCodeToolStripMenuItem1.Text = "Select Body Code"
        '
        'TextColorBlackToolStripMenuItem
        '
        Me.TextColorBlackToolStripMenuItem.Image = My.Resources.Resources.black
        Me.TextColorBlackToolStripMenuItem.Name = "TextColorBlackToolStripMenuItem"
        Me.TextColorBlackToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.TextColorBlackToolStripMenuItem.Text = "Selected Color: Black"
        '
        'SelectedBackgroundColorToolStripMenuItem
        '
        Me.SelectedBackgroundColorToolStripMenuItem.Image = My.Resources.Resources.white
        Me.SelectedBackgroundColorToolStripMenuItem.Name = "SelectedBackgroundColorToolStripMenuItem"
        Me.SelectedBackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SelectedBackgroundColorToolStripMenuItem.Text = "Selected Bg Color: White "
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighToolStripMenuItem, Me.RefreshToolStripMenuItem1})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.TestToolStripMenuItem.Text = "View"
        '
        'HighToolStripMenuItem
        '
        Me.HighToolStripMenuItem.CheckOnClick = True
        Me.HighToolStripMenuItem.Image = My.Resources.Resources.Actions_select_all_icon
        Me.HighToolStripMenuItem.Name = "HighToolStripMenuItem"
        Me.HighToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.HighToolStripMenuItem.Text = "Highlight Current Line"
        '
        'RefreshToolStripMenuItem1
        '
        Me.RefreshToolStripMenuItem1.Image = My.Resources.Resources.refresh_icon
        Me.RefreshToolStripMenuItem1.Name = "RefreshToolStripMenuItem1"
        Me.RefreshToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.RefreshToolStripMenuItem1.Text = "Refresh"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertDateTimeToolStripMenuItem, Me.WordWrapToolStripMenuItem, Me.SetBackgroundColorToolStripMenuItem, Me.TextColorToolStripMenuItem1})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FormatToolStripMenuItem.Text = "Format"
        '
        'InsertDateTimeToolStripMenuItem
        '
        Me.InsertDateTimeToolStripMenuItem.Image = My.Resources.Resources.event_icon
        Me.InsertDateTimeToolStripMenuItem.Name = "InsertDateTimeToolStripMenuItem"
        Me.InsertDateTimeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.InsertDateTimeToolStripMenuItem.Text = "Insert Date and Time"
        '
        'WordWrapToolStripMenuItem
        '
        Me.WordWrapToolStripMenuItem.CheckOnClick = True
        Me.WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem"
        Me.WordWrapToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.WordWrapToolStripMenuItem.Text = "Word Wrap"
        '
        'SetBackgroundColorToolStripMenuItem
        '
        Me.SetBackgroundColorToolStripMenuItem.Image = My.Resources.Resources.color
        Me.SetBackgroundColorToolStripMenuItem.Name = "SetBackgroundColorToolStripMenuItem"
        Me.SetBackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SetBackgroundColorToolStripMenuItem.Text = "Set Background Color"
        '
        'TextColorToolStripMenuItem1
        '
        Me.TextColorToolStripMenuItem1.Image = My.Resources.Resources.color
        Me.TextColorToolStripMenuItem1.Name = "TextColorToolStripMenuItem1"
        Me.TextColorToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.TextColorToolStripMenuItem1.Text = "Text Color"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeadingToolStripMenuItem, Me.GlobalToolStripMenuItem})
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.AddToolStripMenuItem.Text = "Insert CSS"
        '
        'HeadingToolStripMenuItem
        '
        Me.HeadingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.H1ToolStripMenuItem, Me.H2ToolStripMenuItem, Me.H3ToolStripMenuItem, Me.H4ToolStripMenuItem, Me.H5ToolStripMenuItem, Me.H6ToolStripMenuItem})
        Me.HeadingToolStripMenuItem.Name = "HeadingToolStripMenuItem"
        Me.HeadingToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.HeadingToolStripMenuItem.Text = "Heading"
        '
        'H1ToolStripMenuItem
        '
        Me.H1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem, Me.BlueToolStripMenuItem, Me.RedToolStripMenuItem, Me.BlackToolStripMenuItem, Me.YellowToolStripMenuItem, Me.PurpleToolStripMenuItem, Me.WhiteToolStripMenuItem4, Me.PinkToolStripMenuItem4, Me.GreenToolStripMenuItem4, Me.SilverToolStripMenuItem4, Me.GrayToolStripMenuItem4})
        Me.H1ToolStripMenuItem.Name = "H1ToolStripMenuItem"
        Me.H1ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H1ToolStripMenuItem.Text = "H1"
        '
        'OrangeToolStripMenuItem
        '
        Me.OrangeToolStripMenuItem.Name = "OrangeToolStripMenuItem"
        Me.OrangeToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem.Text = "Orange"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem.Text = "Blue"
        '
        'RedToolStripMenuItem
        '
        Me.RedToolStripMenuItem.Name = "RedToolStripMenuItem"
        Me.RedToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem.Text = "Red"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem.Text = "Black"
        '
        'YellowToolStripMenuItem
        '
        Me.YellowToolStripMenuItem.Name = "YellowToolStripMenuItem"
        Me.YellowToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem.Text = "Yellow"
        '
        'PurpleToolStripMenuItem
        '
        Me.PurpleToolStripMenuItem.Name = "PurpleToolStripMenuItem"
        Me.PurpleToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem.Text = "Purple"
        '
        'WhiteToolStripMenuItem4
        '
        Me.WhiteToolStripMenuItem4.Name = "WhiteToolStripMenuItem4"
        Me.WhiteToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem4.Text = "White"
        '
        'PinkToolStripMenuItem4
        '
        Me.PinkToolStripMenuItem4.Name = "PinkToolStripMenuItem4"
        Me.PinkToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem4.Text = "Pink"
        '
        'GreenToolStripMenuItem4
        '
        Me.GreenToolStripMenuItem4.Name = "GreenToolStripMenuItem4"
        Me.GreenToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem4.Text = "Green"
        '
        'SilverToolStripMenuItem4
        '
        Me.SilverToolStripMenuItem4.Name = "SilverToolStripMenuItem4"
        Me.SilverToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem4.Text = "Silver"
        '
        'GrayToolStripMenuItem4
        '
        Me.GrayToolStripMenuItem4.Name = "GrayToolStripMenuItem4"
        Me.GrayToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem4.Text = "Gray"
        '
        'H2ToolStripMenuItem
        '
        Me.H2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem2, Me.BlueToolStripMenuItem4, Me.RedToolStripMenuItem5, Me.BlackToolStripMenuItem5, Me.YellowToolStripMenuItem8, Me.PurpleToolStripMenuItem5, Me.WhiteToolStripMenuItem5, Me.PinkToolStripMenuItem5, Me.GreenToolStripMenuItem5, Me.SilverToolStripMenuItem5, Me.GrayToolStripMenuItem5})
        Me.H2ToolStripMenuItem.Name = "H2ToolStripMenuItem"
        Me.H2ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H2ToolStripMenuItem.Text = "H2"
        '
        'OrangeToolStripMenuItem2
        '
        Me.OrangeToolStripMenuItem2.Name = "OrangeToolStripMenuItem2"
        Me.OrangeToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem2.Text = "Orange"
        '
        'BlueToolStripMenuItem4
        '
        Me.BlueToolStripMenuItem4.Name = "BlueToolStripMenuItem4"
        Me.BlueToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem4.Text = "Blue"
        '
        'RedToolStripMenuItem5
        '
        Me.RedToolStripMenuItem5.Name = "RedToolStripMenuItem5"
        Me.RedToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem5.Text = "Red"
        '
        'BlackToolStripMenuItem5
        '
        Me.BlackToolStripMenuItem5.Name = "BlackToolStripMenuItem5"
        Me.BlackToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem5.Text = "Black"
        '
        'YellowToolStripMenuItem8
        '
        Me.YellowToolStripMenuItem8.Name = "YellowToolStripMenuItem8"
        Me.YellowToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem8.Text = "Yellow"
        '
        'PurpleToolStripMenuItem5
        '
        Me.PurpleToolStripMenuItem5.Name = "PurpleToolStripMenuItem5"
        Me.PurpleToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem5.Text = "Purple"
        '
        'WhiteToolStripMenuItem5
        '
        Me.WhiteToolStripMenuItem5.Name = "WhiteToolStripMenuItem5"
        Me.WhiteToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem5.Text = "White"
        '
        'PinkToolStripMenuItem5
        '
        Me.PinkToolStripMenuItem5.Name = "PinkToolStripMenuItem5"
        Me.PinkToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem5.Text = "Pink"
        '
        'GreenToolStripMenuItem5
        '
        Me.GreenToolStripMenuItem5.Name = "GreenToolStripMenuItem5"
        Me.GreenToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem5.Text = "Green"
        '
        'SilverToolStripMenuItem5
        '
        Me.SilverToolStripMenuItem5.Name = "SilverToolStripMenuItem5"
        Me.SilverToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem5.Text = "Silver"
        '
        'GrayToolStripMenuItem5
        '
        Me.GrayToolStripMenuItem5.Name = "GrayToolStripMenuItem5"
        Me.GrayToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem5.Text = "Gray"
        '
        'H3ToolStripMenuItem
        '
        Me.H3ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem3, Me.BlueToolStripMenuItem5, Me.RedToolStripMenuItem6, Me.BlackToolStripMenuItem6, Me.YellowToolStripMenuItem9, Me.PurpleToolStripMenuItem6, Me.WhiteToolStripMenuItem6, Me.PinkToolStripMenuItem6, Me.GreenToolStripMenuItem6, Me.SilverToolStripMenuItem6, Me.GrayToolStripMenuItem6})
        Me.H3ToolStripMenuItem.Name = "H3ToolStripMenuItem"
        Me.H3ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H3ToolStripMenuItem.Text = "H3"
        '
        'OrangeToolStripMenuItem3
        '
        Me.OrangeToolStripMenuItem3.Name = "OrangeToolStripMenuItem3"
        Me.OrangeToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem3.Text = "Orange"
        '
        'BlueToolStripMenuItem5
        '
        Me.BlueToolStripMenuItem5.Name = "BlueToolStripMenuItem5"
        Me.BlueToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem5.Text = "Blue"
        '
        'RedToolStripMenuItem6
        '
        Me.RedToolStripMenuItem6.Name = "RedToolStripMenuItem6"
        Me.RedToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem6.Text = "Red"
        '
        'BlackToolStripMenuItem6
        '
        Me.BlackToolStripMenuItem6.Name = "BlackToolStripMenuItem6"
        Me.BlackToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem6.Text = "Black"
        '
        'YellowToolStripMenuItem9
        '
        Me.YellowToolStripMenuItem9.Name = "YellowToolStripMenuItem9"
        Me.YellowToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem9.Text = "Yellow"
        '
        'PurpleToolStripMenuItem6
        '
        Me.PurpleToolStripMenuItem6.Name = "PurpleToolStripMenuItem6"
        Me.PurpleToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem6.Text = "Purple"
        '
        'WhiteToolStripMenuItem6
        '
        Me.WhiteToolStripMenuItem6.Name = "WhiteToolStripMenuItem6"
        Me.WhiteToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem6.Text = "White"
        '
        'PinkToolStripMenuItem6
        '
        Me.PinkToolStripMenuItem6.Name = "PinkToolStripMenuItem6"
        Me.PinkToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem6.Text = "Pink"
        '
        'GreenToolStripMenuItem6
        '
        Me.GreenToolStripMenuItem6.Name = "GreenToolStripMenuItem6"
        Me.GreenToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem6.Text = "Green"
        '
        'SilverToolStripMenuItem6
        '
        Me.SilverToolStripMenuItem6.Name = "SilverToolStripMenuItem6"
        Me.SilverToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem6.Text = "Silver"
        '
        'GrayToolStripMenuItem6
        '
        Me.GrayToolStripMenuItem6.Name = "GrayToolStripMenuItem6"
        Me.GrayToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem6.Text = "Gray"
        '
        'H4ToolStripMenuItem
        '
        Me.H4ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem4, Me.BlueToolStripMenuItem6, Me.RedToolStripMenuItem7, Me.BlackToolStripMenuItem7, Me.YellowToolStripMenuItem10, Me.PurpleToolStripMenuItem7, Me.WhiteToolStripMenuItem7, Me.PinkToolStripMenuItem7, Me.GreenToolStripMenuItem7, Me.SilverToolStripMenuItem7, Me.GrayToolStripMenuItem7})
        Me.H4ToolStripMenuItem.Name = "H4ToolStripMenuItem"
        Me.H4ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H4ToolStripMenuItem.Text = "H4"
        '
        'OrangeToolStripMenuItem4
        '
        Me.OrangeToolStripMenuItem4.Name = "OrangeToolStripMenuItem4"
        Me.OrangeToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem4.Text = "Orange"
        '
        'BlueToolStripMenuItem6
        '
        Me.BlueToolStripMenuItem6.Name = "BlueToolStripMenuItem6"
        Me.BlueToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem6.Text = "Blue"
        '
        'RedToolStripMenuItem7
        '
        Me.RedToolStripMenuItem7.Name = "RedToolStripMenuItem7"
        Me.RedToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem7.Text = "Red"
        '
        'BlackToolStripMenuItem7
        '
        Me.BlackToolStripMenuItem7.Name = "BlackToolStripMenuItem7"
        Me.BlackToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem7.Text = "Black"
        '
        'YellowToolStripMenuItem10
        '
        Me.YellowToolStripMenuItem10.Name = "YellowToolStripMenuItem10"
        Me.YellowToolStripMenuItem10.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem10.Text = "Yellow"
        '
        'PurpleToolStripMenuItem7
        '
        Me.PurpleToolStripMenuItem7.Name = "PurpleToolStripMenuItem7"
        Me.PurpleToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem7.Text = "Purple"
        '
        'WhiteToolStripMenuItem7
        '
        Me.WhiteToolStripMenuItem7.Name = "WhiteToolStripMenuItem7"
        Me.WhiteToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem7.Text = "White"
        '
        'PinkToolStripMenuItem7
        '
        Me.PinkToolStripMenuItem7.Name = "PinkToolStripMenuItem7"
        Me.PinkToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem7.Text = "Pink"
        '
        'GreenToolStripMenuItem7
        '
        Me.GreenToolStripMenuItem7.Name = "GreenToolStripMenuItem7"
        Me.GreenToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem7.Text = "Green"
        '
        'SilverToolStripMenuItem7
        '
        Me.SilverToolStripMenuItem7.Name = "SilverToolStripMenuItem7"
        Me.SilverToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem7.Text = "Silver"
        '
        'GrayToolStripMenuItem7
        '
        Me.GrayToolStripMenuItem7.Name = "GrayToolStripMenuItem7"
        Me.GrayToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem7.Text = "Gray"
        '
        'H5ToolStripMenuItem
        '
        Me.H5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem5, Me.BlueToolStripMenuItem7, Me.RedToolStripMenuItem8, Me.BlackToolStripMenuItem8, Me.YellowToolStripMenuItem11, Me.PurpleToolStripMenuItem8, Me.WhiteToolStripMenuItem8, Me.PinkToolStripMenuItem8, Me.GreenToolStripMenuItem8, Me.SilverToolStripMenuItem8, Me.GrayToolStripMenuItem8})
        Me.H5ToolStripMenuItem.Name = "H5ToolStripMenuItem"
        Me.H5ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H5ToolStripMenuItem.Text = "H5"
        '
        'OrangeToolStripMenuItem5
        '
        Me.OrangeToolStripMenuItem5.Name = "OrangeToolStripMenuItem5"
        Me.OrangeToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem5.Text = "Orange"
        '
        'BlueToolStripMenuItem7
        '
        Me.BlueToolStripMenuItem7.Name = "BlueToolStripMenuItem7"
        Me.BlueToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem7.Text = "Blue"
        '
        'RedToolStripMenuItem8
        '
        Me.RedToolStripMenuItem8.Name = "RedToolStripMenuItem8"
        Me.RedToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem8.Text = "Red"
        '
        'BlackToolStripMenuItem8
        '
        Me.BlackToolStripMenuItem8.Name = "BlackToolStripMenuItem8"
        Me.BlackToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem8.Text = "Black"
        '
        'YellowToolStripMenuItem11
        '
        Me.YellowToolStripMenuItem11.Name = "YellowToolStripMenuItem11"
        Me.YellowToolStripMenuItem11.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem11.Text = "Yellow"
        '
        'PurpleToolStripMenuItem8
        '
        Me.PurpleToolStripMenuItem8.Name = "PurpleToolStripMenuItem8"
        Me.PurpleToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem8.Text = "Purple"
        '
        'WhiteToolStripMenuItem8
        '
        Me.WhiteToolStripMenuItem8.Name = "WhiteToolStripMenuItem8"
        Me.WhiteToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem8.Text = "White"
        '
        'PinkToolStripMenuItem8
        '
        Me.PinkToolStripMenuItem8.Name = "PinkToolStripMenuItem8"
        Me.PinkToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem8.Text = "Pink"
        '
        'GreenToolStripMenuItem8
        '
        Me.GreenToolStripMenuItem8.Name = "GreenToolStripMenuItem8"
        Me.GreenToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem8.Text = "Green"
        '
        'SilverToolStripMenuItem8
        '
        Me.SilverToolStripMenuItem8.Name = "SilverToolStripMenuItem8"
        Me.SilverToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem8.Text = "Silver"
        '
        'GrayToolStripMenuItem8
        '
        Me.GrayToolStripMenuItem8.Name = "GrayToolStripMenuItem8"
        Me.GrayToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem8.Text = "Gray"
        '
        'H6ToolStripMenuItem
        '
        Me.H6ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrangeToolStripMenuItem6, Me.BlueToolStripMenuItem8, Me.RedToolStripMenuItem9, Me.BlackToolStripMenuItem9, Me.YellowToolStripMenuItem12, Me.PurpleToolStripMenuItem9, Me.WhiteToolStripMenuItem9, Me.PinkToolStripMenuItem9, Me.GreenToolStripMenuItem9, Me.SilverToolStripMenuItem9, Me.GrayToolStripMenuItem9})
        Me.H6ToolStripMenuItem.Name = "H6ToolStripMenuItem"
        Me.H6ToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.H6ToolStripMenuItem.Text = "H6"
        '
        'OrangeToolStripMenuItem6
        '
        Me.OrangeToolStripMenuItem6.Name = "OrangeToolStripMenuItem6"
        Me.OrangeToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem6.Text = "Orange"
        '
        'BlueToolStripMenuItem8
        '
        Me.BlueToolStripMenuItem8.Name = "BlueToolStripMenuItem8"
        Me.BlueToolStripMenuItem8.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem8.Text = "Blue"
        '
        'RedToolStripMenuItem9
        '
        Me.RedToolStripMenuItem9.Name = "RedToolStripMenuItem9"
        Me.RedToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem9.Text = "Red"
        '
        'BlackToolStripMenuItem9
        '
        Me.BlackToolStripMenuItem9.Name = "BlackToolStripMenuItem9"
        Me.BlackToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem9.Text = "Black"
        '
        'YellowToolStripMenuItem12
        '
        Me.YellowToolStripMenuItem12.Name = "YellowToolStripMenuItem12"
        Me.YellowToolStripMenuItem12.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem12.Text = "Yellow"
        '
        'PurpleToolStripMenuItem9
        '
        Me.PurpleToolStripMenuItem9.Name = "PurpleToolStripMenuItem9"
        Me.PurpleToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem9.Text = "Purple"
        '
        'WhiteToolStripMenuItem9
        '
        Me.WhiteToolStripMenuItem9.Name = "WhiteToolStripMenuItem9"
        Me.WhiteToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem9.Text = "White"
        '
        'PinkToolStripMenuItem9
        '
        Me.PinkToolStripMenuItem9.Name = "PinkToolStripMenuItem9"
        Me.PinkToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem9.Text = "Pink"
        '
        'GreenToolStripMenuItem9
        '
        Me.GreenToolStripMenuItem9.Name = "GreenToolStripMenuItem9"
        Me.GreenToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem9.Text = "Green"
        '
        'SilverToolStripMenuItem9
        '
        Me.SilverToolStripMenuItem9.Name = "SilverToolStripMenuItem9"
        Me.SilverToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem9.Text = "Silver"
        '
        'GrayToolStripMenuItem9
        '
        Me.GrayToolStripMenuItem9.Name = "GrayToolStripMenuItem9"
        Me.GrayToolStripMenuItem9.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem9.Text = "Gray"
        '
        'GlobalToolStripMenuItem
        '
        Me.GlobalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BodyBgColorToolStripMenuItem, Me.TextColorToolStripMenuItem, Me.ParagraphBackToolStripMenuItem, Me.ParagraphToolStripMenuItem})
        Me.GlobalToolStripMenuItem.Name = "GlobalToolStripMenuItem"
        Me.GlobalToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.GlobalToolStripMenuItem.Text = "Global "
        '
        'BodyBgColorToolStripMenuItem
        '
        Me.BodyBgColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedToolStripMenuItem1, Me.BToolStripMenuItem, Me.YellowToolStripMenuItem1, Me.OrangeToolStripMenuItem1, Me.BlackToolStripMenuItem1, Me.PurpleToolStripMenuItem1, Me.WhiteToolStripMenuItem, Me.PinkToolStripMenuItem, Me.GreenToolStripMenuItem, Me.SilverToolStripMenuItem, Me.GrayToolStripMenuItem})
        Me.BodyBgColorToolStripMenuItem.Image = My.Resources.Resources.color
        Me.BodyBgColorToolStripMenuItem.Name = "BodyBgColorToolStripMenuItem"
        Me.BodyBgColorToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.BodyBgColorToolStripMenuItem.Text = "Body BgColor"
        '
        'RedToolStripMenuItem1
        '
        Me.RedToolStripMenuItem1.Name = "RedToolStripMenuItem1"
        Me.RedToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem1.Text = "Red"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BToolStripMenuItem.Text = "Blue"
        '
        'YellowToolStripMenuItem1
        '
        Me.YellowToolStripMenuItem1.Name = "YellowToolStripMenuItem1"
        Me.YellowToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem1.Text = "Yellow"
        '
        'OrangeToolStripMenuItem1
        '
        Me.OrangeToolStripMenuItem1.Name = "OrangeToolStripMenuItem1"
        Me.OrangeToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.OrangeToolStripMenuItem1.Text = "Orange"
        '
        'BlackToolStripMenuItem1
        '
        Me.BlackToolStripMenuItem1.Name = "BlackToolStripMenuItem1"
        Me.BlackToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem1.Text = "Black"
        '
        'PurpleToolStripMenuItem1
        '
        Me.PurpleToolStripMenuItem1.Name = "PurpleToolStripMenuItem1"
        Me.PurpleToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem1.Text = "Purple"
        '
        'WhiteToolStripMenuItem
        '
        Me.WhiteToolStripMenuItem.Name = "WhiteToolStripMenuItem"
        Me.WhiteToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem.Text = "White"
        '
        'PinkToolStripMenuItem
        '
        Me.PinkToolStripMenuItem.Name = "PinkToolStripMenuItem"
        Me.PinkToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem.Text = "Pink"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem.Text = "Green"
        '
        'SilverToolStripMenuItem
        '
        Me.SilverToolStripMenuItem.Name = "SilverToolStripMenuItem"
        Me.SilverToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem.Text = "Silver"
        '
        'GrayToolStripMenuItem
        '
        Me.GrayToolStripMenuItem.Name = "GrayToolStripMenuItem"
        Me.GrayToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem.Text = "Gray"
        '
        'TextColorToolStripMenuItem
        '
        Me.TextColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedToolStripMenuItem2, Me.BlueToolStripMenuItem1, Me.YellowToolStripMenuItem2, Me.BlackToolStripMenuItem2, Me.YellowToolStripMenuItem5, Me.PurpleToolStripMenuItem2, Me.WhiteToolStripMenuItem1, Me.PinkToolStripMenuItem1, Me.GreenToolStripMenuItem1, Me.SilverToolStripMenuItem1, Me.GrayToolStripMenuItem1})
        Me.TextColorToolStripMenuItem.Image = My.Resources.Resources.color
        Me.TextColorToolStripMenuItem.Name = "TextColorToolStripMenuItem"
        Me.TextColorToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TextColorToolStripMenuItem.Text = "Text Color"
        '
        'RedToolStripMenuItem2
        '
        Me.RedToolStripMenuItem2.Name = "RedToolStripMenuItem2"
        Me.RedToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem2.Text = "Orange"
        '
        'BlueToolStripMenuItem1
        '
        Me.BlueToolStripMenuItem1.Name = "BlueToolStripMenuItem1"
        Me.BlueToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem1.Text = "Blue"
        '
        'YellowToolStripMenuItem2
        '
        Me.YellowToolStripMenuItem2.Name = "YellowToolStripMenuItem2"
        Me.YellowToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem2.Text = "Red"
        '
        'BlackToolStripMenuItem2
        '
        Me.BlackToolStripMenuItem2.Name = "BlackToolStripMenuItem2"
        Me.BlackToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem2.Text = "Black"
        '
        'YellowToolStripMenuItem5
        '
        Me.YellowToolStripMenuItem5.Name = "YellowToolStripMenuItem5"
        Me.YellowToolStripMenuItem5.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem5.Text = "Yellow"
        '
        'PurpleToolStripMenuItem2
        '
        Me.PurpleToolStripMenuItem2.Name = "PurpleToolStripMenuItem2"
        Me.PurpleToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem2.Text = "Purple"
        '
        'WhiteToolStripMenuItem1
        '
        Me.WhiteToolStripMenuItem1.Name = "WhiteToolStripMenuItem1"
        Me.WhiteToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem1.Text = "White"
        '
        'PinkToolStripMenuItem1
        '
        Me.PinkToolStripMenuItem1.Name = "PinkToolStripMenuItem1"
        Me.PinkToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem1.Text = "Pink"
        '
        'GreenToolStripMenuItem1
        '
        Me.GreenToolStripMenuItem1.Name = "GreenToolStripMenuItem1"
        Me.GreenToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem1.Text = "Green"
        '
        'SilverToolStripMenuItem1
        '
        Me.SilverToolStripMenuItem1.Name = "SilverToolStripMenuItem1"
        Me.SilverToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem1.Text = "Silver"
        '
        'GrayToolStripMenuItem1
        '
        Me.GrayToolStripMenuItem1.Name = "GrayToolStripMenuItem1"
        Me.GrayToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem1.Text = "Gray"
        '
        'ParagraphBackToolStripMenuItem
        '
        Me.ParagraphBackToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedToolStripMenuItem3, Me.BlueToolStripMenuItem2, Me.YellowToolStripMenuItem3, Me.BlackToolStripMenuItem4, Me.YellowToolStripMenuItem7, Me.PurpleToolStripMenuItem4, Me.WhiteToolStripMenuItem3, Me.PinkToolStripMenuItem3, Me.GreenToolStripMenuItem3, Me.SilverToolStripMenuItem3, Me.GrayToolStripMenuItem3})
        Me.ParagraphBackToolStripMenuItem.Image = My.Resources.Resources.color
        Me.ParagraphBackToolStripMenuItem.Name = "ParagraphBackToolStripMenuItem"
        Me.ParagraphBackToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ParagraphBackToolStripMenuItem.Text = "Paragraph Background"
        '
        'RedToolStripMenuItem3
        '
        Me.RedToolStripMenuItem3.Name = "RedToolStripMenuItem3"
        Me.RedToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem3.Text = "Orange"
        '
        'BlueToolStripMenuItem2
        '
        Me.BlueToolStripMenuItem2.Name = "BlueToolStripMenuItem2"
        Me.BlueToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem2.Text = "Blue"
        '
        'YellowToolStripMenuItem3
        '
        Me.YellowToolStripMenuItem3.Name = "YellowToolStripMenuItem3"
        Me.YellowToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem3.Text = "Red"
        '
        'BlackToolStripMenuItem4
        '
        Me.BlackToolStripMenuItem4.Name = "BlackToolStripMenuItem4"
        Me.BlackToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem4.Text = "Black"
        '
        'YellowToolStripMenuItem7
        '
        Me.YellowToolStripMenuItem7.Name = "YellowToolStripMenuItem7"
        Me.YellowToolStripMenuItem7.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem7.Text = "Yellow"
        '
        'PurpleToolStripMenuItem4
        '
        Me.PurpleToolStripMenuItem4.Name = "PurpleToolStripMenuItem4"
        Me.PurpleToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem4.Text = "Purple"
        '
        'WhiteToolStripMenuItem3
        '
        Me.WhiteToolStripMenuItem3.Name = "WhiteToolStripMenuItem3"
        Me.WhiteToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem3.Text = "White"
        '
        'PinkToolStripMenuItem3
        '
        Me.PinkToolStripMenuItem3.Name = "PinkToolStripMenuItem3"
        Me.PinkToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem3.Text = "Pink"
        '
        'GreenToolStripMenuItem3
        '
        Me.GreenToolStripMenuItem3.Name = "GreenToolStripMenuItem3"
        Me.GreenToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem3.Text = "Green"
        '
        'SilverToolStripMenuItem3
        '
        Me.SilverToolStripMenuItem3.Name = "SilverToolStripMenuItem3"
        Me.SilverToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem3.Text = "Silver"
        '
        'GrayToolStripMenuItem3
        '
        Me.GrayToolStripMenuItem3.Name = "GrayToolStripMenuItem3"
        Me.GrayToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem3.Text = "Gray"
        '
        'ParagraphToolStripMenuItem
        '
        Me.ParagraphToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedToolStripMenuItem4, Me.BlueToolStripMenuItem3, Me.YellowToolStripMenuItem4, Me.BlackToolStripMenuItem3, Me.YellowToolStripMenuItem6, Me.PurpleToolStripMenuItem3, Me.WhiteToolStripMenuItem2, Me.PinkToolStripMenuItem2, Me.GreenToolStripMenuItem2, Me.SilverToolStripMenuItem2, Me.GrayToolStripMenuItem2})
        Me.ParagraphToolStripMenuItem.Image = My.Resources.Resources.color
        Me.ParagraphToolStripMenuItem.Name = "ParagraphToolStripMenuItem"
        Me.ParagraphToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ParagraphToolStripMenuItem.Text = "Paragraph Color"
        '
        'RedToolStripMenuItem4
        '
        Me.RedToolStripMenuItem4.Name = "RedToolStripMenuItem4"
        Me.RedToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.RedToolStripMenuItem4.Text = "Orange"
        '
        'BlueToolStripMenuItem3
        '
        Me.BlueToolStripMenuItem3.Name = "BlueToolStripMenuItem3"
        Me.BlueToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.BlueToolStripMenuItem3.Text = "Blue"
        '
        'YellowToolStripMenuItem4
        '
        Me.YellowToolStripMenuItem4.Name = "YellowToolStripMenuItem4"
        Me.YellowToolStripMenuItem4.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem4.Text = "Red"
        '
        'BlackToolStripMenuItem3
        '
        Me.BlackToolStripMenuItem3.Name = "BlackToolStripMenuItem3"
        Me.BlackToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.BlackToolStripMenuItem3.Text = "Black"
        '
        'YellowToolStripMenuItem6
        '
        Me.YellowToolStripMenuItem6.Name = "YellowToolStripMenuItem6"
        Me.YellowToolStripMenuItem6.Size = New System.Drawing.Size(113, 22)
        Me.YellowToolStripMenuItem6.Text = "Yellow"
        '
        'PurpleToolStripMenuItem3
        '
        Me.PurpleToolStripMenuItem3.Name = "PurpleToolStripMenuItem3"
        Me.PurpleToolStripMenuItem3.Size = New System.Drawing.Size(113, 22)
        Me.PurpleToolStripMenuItem3.Text = "Purple"
        '
        'WhiteToolStripMenuItem2
        '
        Me.WhiteToolStripMenuItem2.Name = "WhiteToolStripMenuItem2"
        Me.WhiteToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.WhiteToolStripMenuItem2.Text = "White"
        '
        'PinkToolStripMenuItem2
        '
        Me.PinkToolStripMenuItem2.Name = "PinkToolStripMenuItem2"
        Me.PinkToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.PinkToolStripMenuItem2.Text = "Pink"
        '
        'GreenToolStripMenuItem2
        '
        Me.GreenToolStripMenuItem2.Name = "GreenToolStripMenuItem2"
        Me.GreenToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.GreenToolStripMenuItem2.Text = "Green"
        '
        'SilverToolStripMenuItem2
        '
        Me.SilverToolStripMenuItem2.Name = "SilverToolStripMenuItem2"
        Me.SilverToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.SilverToolStripMenuItem2.Text = "Silver"
        '
        'GrayToolStripMenuItem2
        '
        Me.GrayToolStripMenuItem2.Name = "GrayToolStripMenuItem2"
        Me.GrayToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.GrayToolStripMenuItem2.Text = "Gray"
        '
        'InsertHTMLToolStripMenuItem
        '
        Me.InsertHTMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.METAToolStripMenuItem, Me.TextToolStripMenuItem, Me.FontToolStripMenuItem, Me.TableToolStripMenuItem, Me.ImageToolStripMenuItem, Me.ParagraphToolStripMenuItem1, Me.DIVToolStripMenuItem, Me.SpanToolStripMenuItem, Me.FRAMEToolStripMenuItem, Me.CommentsToolStripMenuItem, Me.LinksToolStripMenuItem, Me.NewLineToolStripMenuItem, Me.HorisontalLineToolStripMenuItem, Me.InputTypeToolStripMenuItem, Me.ListToolStripMenuItem, Me.CenterToolStripMenuItem, Me.HeadingToolStripMenuItem1, Me.WebpageTitleToolStripMenuItem, Me.BodyPropertiesToolStripMenuItem, Me.TAGLISTToolStripMenuItem})
        Me.InsertHTMLToolStripMenuItem.Name = "InsertHTMLToolStripMenuItem"
        Me.InsertHTMLToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.InsertHTMLToolStripMenuItem.Text = "Insert HTML"
        '
        'METAToolStripMenuItem
        '
        Me.METAToolStripMenuItem.Image = My.Resources.Resources.Ball_info_32
        Me.METAToolStripMenuItem.Name = "METAToolStripMenuItem"
        Me.METAToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.METAToolStripMenuItem.Text = "Meta"
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoldToolStripMenuItem, Me.ItalicToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.CodeToolStripMenuItem})
        Me.TextToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.TextToolStripMenuItem.Name = "TextToolStripMenuItem"
        Me.TextToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TextToolStripMenuItem.Text = "Text"
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.BoldToolStripMenuItem.Text = "Bold"
        '
        'ItalicToolStripMenuItem
        '
        Me.ItalicToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.ItalicToolStripMenuItem.Name = "ItalicToolStripMenuItem"
        Me.ItalicToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ItalicToolStripMenuItem.Text = "Italic"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.UnderlineToolStripMenuItem.Text = "Underline"
        '
        'CodeToolStripMenuItem
        '
        Me.CodeToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.CodeToolStripMenuItem.Name = "CodeToolStripMenuItem"
        Me.CodeToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.CodeToolStripMenuItem.Text = "Code"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Image = My.Resources.Resources.Font_32
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'TableToolStripMenuItem
        '
        Me.TableToolStripMenuItem.Image = My.Resources.Resources.Table_32
        Me.TableToolStripMenuItem.Name = "TableToolStripMenuItem"
        Me.TableToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TableToolStripMenuItem.Text = "Table"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Image = My.Resources.Resources.BMP_Image_32
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'ParagraphToolStripMenuItem1
        '
        Me.ParagraphToolStripMenuItem1.Image = My.Resources.Resources.File_text_32
        Me.ParagraphToolStripMenuItem1.Name = "ParagraphToolStripMenuItem1"
        Me.ParagraphToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ParagraphToolStripMenuItem1.Text = "Paragraph"
        '
        'DIVToolStripMenuItem
        '
        Me.DIVToolStripMenuItem.Name = "DIVToolStripMenuItem"
        Me.DIVToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DIVToolStripMenuItem.Text = "DIV"
        '
        'SpanToolStripMenuItem
        '
        Me.SpanToolStripMenuItem.Image = My.Resources.Resources.File_text_32
        Me.SpanToolStripMenuItem.Name = "SpanToolStripMenuItem"
        Me.SpanToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.SpanToolStripMenuItem.Text = "Span"
        '
        'FRAMEToolStripMenuItem
        '
        Me.FRAMEToolStripMenuItem.Name = "FRAMEToolStripMenuItem"
        Me.FRAMEToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FRAMEToolStripMenuItem.Text = "iFRAME"
        '
        'CommentsToolStripMenuItem
        '
        Me.CommentsToolStripMenuItem.Image = My.Resources.Resources.comment_32
        Me.CommentsToolStripMenuItem.Name = "CommentsToolStripMenuItem"
        Me.CommentsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.CommentsToolStripMenuItem.Text = "Comments"
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.Image = My.Resources.Resources.link_32
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        Me.LinksToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.LinksToolStripMenuItem.Text = "Links"
        '
        'NewLineToolStripMenuItem
        '
        Me.NewLineToolStripMenuItem.Name = "NewLineToolStripMenuItem"
        Me.NewLineToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NewLineToolStripMenuItem.Text = "New Line"
        '
        'HorisontalLineToolStripMenuItem
        '
        Me.HorisontalLineToolStripMenuItem.Name = "HorisontalLineToolStripMenuItem"
        Me.HorisontalLineToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HorisontalLineToolStripMenuItem.Text = "Horizontal Line"
        '
        'InputTypeToolStripMenuItem
        '
        Me.InputTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextBoxToolStripMenuItem, Me.PasswordToolStripMenuItem, Me.RadioButtonToolStripMenuItem, Me.CheckboxToolStripMenuItem, Me.TextAreaToolStripMenuItem, Me.SubmitToolStripMenuItem})
        Me.InputTypeToolStripMenuItem.Name = "InputTypeToolStripMenuItem"
        Me.InputTypeToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.InputTypeToolStripMenuItem.Text = "Input Type"
        '
        'TextBoxToolStripMenuItem
        '
        Me.TextBoxToolStripMenuItem.Name = "TextBoxToolStripMenuItem"
        Me.TextBoxToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.TextBoxToolStripMenuItem.Text = "TextBox"
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.Image = My.Resources.Resources.Password_protection_32
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        Me.PasswordToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.PasswordToolStripMenuItem.Text = "Password"
        '
        'RadioButtonToolStripMenuItem
        '
        Me.RadioButtonToolStripMenuItem.Image = My.Resources.Resources.Radiobutton_32
        Me.RadioButtonToolStripMenuItem.Name = "RadioButtonToolStripMenuItem"
        Me.RadioButtonToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.RadioButtonToolStripMenuItem.Text = "Radio"
        '
        'CheckboxToolStripMenuItem
        '
        Me.CheckboxToolStripMenuItem.Image = My.Resources.Resources.apply_32
        Me.CheckboxToolStripMenuItem.Name = "CheckboxToolStripMenuItem"
        Me.CheckboxToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.CheckboxToolStripMenuItem.Text = "Checkbox"
        '
        'TextAreaToolStripMenuItem
        '
        Me.TextAreaToolStripMenuItem.Image = My.Resources.Resources.Text_Area_32
        Me.TextAreaToolStripMenuItem.Name = "TextAreaToolStripMenuItem"
        Me.TextAreaToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.TextAreaToolStripMenuItem.Text = "Text Area"
        '
        'SubmitToolStripMenuItem
        '
        Me.SubmitToolStripMenuItem.Name = "SubmitToolStripMenuItem"
        Me.SubmitToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.SubmitToolStripMenuItem.Text = "Submit"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.Image = My.Resources.Resources.List_32
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ListToolStripMenuItem.Text = "List"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.CenterToolStripMenuItem.Text = "Center"
        '
        'HeadingToolStripMenuItem1
        '
        Me.HeadingToolStripMenuItem1.Name = "HeadingToolStripMenuItem1"
        Me.HeadingToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.HeadingToolStripMenuItem1.Text = "Heading"
        '
        'WebpageTitleToolStripMenuItem
        '
        Me.WebpageTitleToolStripMenuItem.Name = "WebpageTitleToolStripMenuItem"
        Me.WebpageTitleToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.WebpageTitleToolStripMenuItem.Text = "Webpage Title"
        '
        'BodyPropertiesToolStripMenuItem
        '
        Me.BodyPropertiesToolStripMenuItem.Name = "BodyPropertiesToolStripMenuItem"
        Me.BodyPropertiesToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.BodyPropertiesToolStripMenuItem.Text = "Body Properties"
        '
        'TAGLISTToolStripMenuItem
        '
        Me.TAGLISTToolStripMenuItem.Image = My.Resources.Resources.folder_32
        Me.TAGLISTToolStripMenuItem.Name = "TAGLISTToolStripMenuItem"
        Me.TAGLISTToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TAGLISTToolStripMenuItem.Text = "TAG LIST"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ProblemWithHighlightToolStripMenuItem, Me.TutorialsToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.Ball_info_32
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ProblemWithHighlightToolStripMenuItem
        '
        Me.ProblemWithHighlightToolStripMenuItem.Image = My.Resources.Resources.Ball_info_32
        Me.ProblemWithHighlightToolStripMenuItem.Name = "ProblemWithHighlightToolStripMenuItem"
        Me.ProblemWithHighlightToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ProblemWithHighlightToolStripMenuItem.Text = "Problem with Highlight"
        '
        'TutorialsToolStripMenuItem1
        '
        Me.TutorialsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLTutorialToolStripMenuItemToolStripMenuItem, Me.CSSBeginnerTutorialToolStripMenuItem1, Me.JavaScriptTutorialToolStripMenuItem1})
        Me.TutorialsToolStripMenuItem1.Image = My.Resources.Resources.world_icon
        Me.TutorialsToolStripMenuItem1.Name = "TutorialsToolStripMenuItem1"
        Me.TutorialsToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.TutorialsToolStripMenuItem1.Text = "Tutorials"
        '
        'HTMLTutorialToolStripMenuItemToolStripMenuItem
        '
        Me.HTMLTutorialToolStripMenuItemToolStripMenuItem.Name = "HTMLTutorialToolStripMenuItemToolStripMenuItem"
        Me.HTMLTutorialToolStripMenuItemToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.HTMLTutorialToolStripMenuItemToolStripMenuItem.Text = "HTML Tutorial"
        '
        'CSSBeginnerTutorialToolStripMenuItem1
        '
        Me.CSSBeginnerTutorialToolStripMenuItem1.Name = "CSSBeginnerTutorialToolStripMenuItem1"
        Me.CSSBeginnerTutorialToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.CSSBeginnerTutorialToolStripMenuItem1.Text = "CSS Beginner Tutorial"
        '
        'JavaScriptTutorialToolStripMenuItem1
        '
        Me.JavaScriptTutorialToolStripMenuItem1.Name = "JavaScriptTutorialToolStripMenuItem1"
        Me.JavaScriptTutorialToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.JavaScriptTutorialToolStripMenuItem1.Text = "JavaScript Tutorial"
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28})
        Me.ListView1.Location = New System.Drawing.Point(0, 55)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(274, 518)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 30
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ToolBox"
        Me.ColumnHeader1.Width = 300
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Ball-info-32.png")
        Me.ImageList1.Images.SetKeyName(1, "apply-32.png")
        Me.ImageList1.Images.SetKeyName(2, "BMP Image-32.png")
        Me.ImageList1.Images.SetKeyName(3, "comment-32.png")
        Me.ImageList1.Images.SetKeyName(4, "File-text-32.png")
        Me.ImageList1.Images.SetKeyName(5, "folder-32.png")
        Me.ImageList1.Images.SetKeyName(6, "Font-32.png")
        Me.ImageList1.Images.SetKeyName(7, "link-32.png")
        Me.ImageList1.Images.SetKeyName(8, "List-32.png")
        Me.ImageList1.Images.SetKeyName(9, "Password-protection-32.png")
        Me.ImageList1.Images.SetKeyName(10, "Radiobutton-32.png")
        Me.ImageList1.Images.SetKeyName(11, "Table-32.png")
        Me.ImageList1.Images.SetKeyName(12, "Text-Area-32.png")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 575)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(955, 22)
        Me.StatusStrip1.TabIndex = 31
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel1.Text = "  Ready"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(179, 17)
        Me.ToolStripStatusLabel2.Text = "                            Number of lines:"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel3.Text = "0"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(310, 17)
        Me.ToolStripStatusLabel4.Text = "                                                                          Docume" & _
            "nt size:"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel5.Text = "0"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel6.Text = "byte(s)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(955, 25)
        Me.ToolStrip1.TabIndex = 32
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.New_32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "New"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Folder_48
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Open"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Save_32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Save As ... "
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.Print_32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Print"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Find_Search_32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Find"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.Gnome_Edit_Select_All_32
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Select"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.Cut_32
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Cut"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.Copy_32
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Copy"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Resources.Paste_32
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Paste"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Resources.Ball_info_32
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Help"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectHeadCodeToolStripMenuItem, Me.SelectBodyCodeToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(168, 48)
        '
        'SelectHeadCodeToolStripMenuItem
        '
        Me.SelectHeadCodeToolStripMenuItem.Name = "SelectHeadCodeToolStripMenuItem"
        Me.SelectHeadCodeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectHeadCodeToolStripMenuItem.Text = "Select Head Code"
        '
        'SelectBodyCodeToolStripMenuItem
        '
        Me.SelectBodyCodeToolStripMenuItem.Name = "SelectBodyCodeToolStripMenuItem"
        Me.SelectBodyCodeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectBodyCodeToolStripMenuItem.Text = "Select Body Code"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(955, 597)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "CSS HTML Notepad"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
