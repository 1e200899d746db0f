Imports CSS_Creator

''' <summary>
''' Reaches the program's own default instances and answers the modal windows that a job opens
''' (message boxes, file and colour dialogs, the program's dialogs) as a user would.
''' </summary>
Module Ui
    Public ReadOnly NL As String = vbLf

    ''' <summary>My.Forms.Form1 as the program uses it, shown so that its Load has run.</summary>
    Function Main() As Form1
        Dim f As Form1 = CSS_Creator.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ''' <summary>Main() with a new page in both panes (toolbar New).</summary>
    Function NewPage() As Form1
        Dim f As Form1 = Main()
        f.HighToolStripMenuItem.Checked = False
        f.TabControl1.SelectedIndex = 1
        f.ToolStripButton1.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Runs job; each modal window it opens is handed, in order, to the next of answers.
    ''' </summary>
    Sub Answer(job As Action, ParamArray answers As Action(Of Form)())
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim failure As Exception = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If known.Contains(w) OrElse Not w.Visible OrElse pending.Count = 0 Then Continue For
                                   known.Add(w)
                                   Try
                                       pending.Dequeue()(w)
                                   Catch ex As Exception
                                       failure = ex
                                       w.Close()
                                   End Try
                               Next
                           End Sub
        t.Start()
        Try
            job()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        If failure IsNot Nothing Then Throw failure
        Assert.Empty(pending)
    End Sub

    ''' <summary>Clicks the button of a message box or dialog whose text is caption.</summary>
    Function Press(caption As String) As Action(Of Form)
        Return Sub(w) FindButton(w, caption).PerformClick()
    End Function

    ''' <summary>Types path into a file dialog's file name box and presses its Open or Save.</summary>
    Function FileName(path As String) As Action(Of Form)
        Return Sub(w)
                   w.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = path
                   w.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    ''' <summary>Fills one of the program's dialogs, then presses its Button1.</summary>
    Function Fill(Of T As Form)(fields As Action(Of T)) As Action(Of Form)
        Return Sub(w)
                   fields(DirectCast(w, T))
                   w.Controls.OfType(Of Button)().Single(Function(b) b.Name = "Button1").PerformClick()
               End Sub
    End Function

    Private Function FindButton(c As Control, caption As String) As Button
        For Each k As Control In c.Controls
            If TypeOf k Is Button AndAlso k.Text.Replace("&", "") = caption Then Return DirectCast(k, Button)
            Dim inner As Button = FindButton(k, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Double-clicks the ToolBox entry whose text is entry.</summary>
    Sub DoubleClickToolBox(f As Form1, entry As String)
        f.ListView1.SelectedItems.Clear()
        f.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = entry).Selected = True
        DoubleClick(f.ListView1)
    End Sub

    ''' <summary>Raises a control's MouseDoubleClick, as a double-click on its selected item.</summary>
    Sub DoubleClick(c As Control)
        GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    ''' <summary>Sends c the left button's down and up at point at, as the window system does.</summary>
    Sub Click(c As Control, at As Point)
        Dim wndProc As Reflection.MethodInfo = c.GetType().GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim where As New IntPtr(at.Y << 16 Or at.X)
        wndProc.Invoke(c, {Message.Create(c.Handle, &H201, New IntPtr(1), where)})
        wndProc.Invoke(c, {Message.Create(c.Handle, &H202, IntPtr.Zero, where)})
        Application.DoEvents()
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11" (name As IntPtr) As IntPtr
    Private Declare Function XSetInputFocus Lib "libX11" (display As IntPtr, window As IntPtr, revertTo As Integer, time As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11" (display As IntPtr) As Integer

    ''' <summary>
    ''' Types keys into control c with SendKeys. Under Xvfb no window manager gives c's window
    ''' the input focus that SendKeys needs, so it is given here as a user's click would.
    ''' </summary>
    Sub TypeKeys(c As Control, keys As String)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(display, c.FindForm().Handle, 1, IntPtr.Zero)
        XCloseDisplay(display)
        Dim wait As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While Form.ActiveForm IsNot c.FindForm() AndAlso wait.ElapsedMilliseconds < 2000
            Application.DoEvents()
        End While
        c.Focus()
        SendKeys.SendWait(keys)
        Application.DoEvents()
    End Sub

    ''' <summary>The menu or toolbar item of Form1 that has this name.</summary>
    Function Item(f As Form1, name As String) As ToolStripItem
        Return DirectCast(GetType(Form1).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripItem)
    End Function

    ''' <summary>The body pane's text with line breaks as a plain LF.</summary>
    Function Body(f As Form1) As String
        Return f.RichTextBox2.Text.Replace(vbCr, "")
    End Function

    Function Head(f As Form1) As String
        Return f.RichTextBox1.Text.Replace(vbCr, "")
    End Function
End Module
