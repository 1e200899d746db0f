<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents H1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GlobalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodyBgColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ParagraphBackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParagraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParagraphToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FRAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorisontalLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextAreaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents METAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAGLISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilverToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebpageTitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodyPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInFirefoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInInternetExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInOperaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInGoogleChromeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWebpageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoBodyCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoHeadCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoBodyCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyInHeadCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColorBlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ReplaceTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectHeadCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectBodyCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertDateTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordWrapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetBackgroundColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectedBackgroundColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProblemWithHighlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HTMLTutorialToolStripMenuItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSSBeginnerTutorialToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JavaScriptTutorialToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectHeadCodeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectBodyCodeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    Private starthtml As String
    Private addstyle As String
    Private bodyBgColorcode As String
    Private bodypcolor As String
    Private unique As Integer
    Private quote As String = """"
    Private color As String
    Private endhead As String
    Private endhtml As String
    Private fileText As String
    Private word As String
    Private readSoFar As String
    Private search As String
    Private stripped As String
    Private lengthRich1 As Integer
    Private lengthRich2 As Integer
    Private highlighting As Boolean
End Class
