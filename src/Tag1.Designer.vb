<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tag1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tag1))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Silver
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"<!-- -->", "", "<!doctype>", "", "<a> </a>", "", "<abbr> </abbr>", "", "<acronym> </acronym>", "", "<address> </address>", "", "<area  />", "", "<b> </b>", "", "<base  />", "", "<bdo> </bdo>", "", "<big> </big>", "", "<blockquote> </blockquote>", "", "<body> </body>", "", "<br/>", "", "<button> </button>", "", "<caption> </caption>", "", "<cite> </cite>", "", "<code> </code>", "", "<col  />", "", "<colgroup> </colgroup>", "", "<dd> </dd>", "", "<del> </del>", "", "<dfn> </dfn>", "", "<div> </div>", "", "<dl> </dl>", "", "<dt> </dt>", "", "<em> </em>", "", "<fieldset> </fieldset>", " ", "<form> </form>", "", "<frame  />", "", "<frameset> </frameset>", "", "<h1> </h1>", "", "<h2> </h2>", "", "<h3> </h3>", "", "<h4> </h4>", "", "<h5> </h5>", "", "<h6> </h6>", "", "<head> </head>", "", "<hr  />", "", "<html> </html>", "", "<i> </i>", "", "<iframe> </iframe>", "", "<img  />", "", "<input  />", "", "<ins> </ins>", "", "<kbd> </kbd>", "", "<label> </label>", "", "<legend> </legend>", "", "<li> </li>", "", "<link  />", "", "<map> </map>", "", "<meta  />", "", "<noframes> </noframes>", "", "<noscript> </noscript>", "", "<object> </object>", "", "<ol> </ol>", "", "<optgroup> </optgroup>", "", "<option> </option>", "", "<p> </p>", "", "<param  />", "", "<pre> </pre>", "", "<q> </q>", "", "<samp> </samp>", "", "<script> </script>", "", "<select> </select>", "", "<small> </small>", "", "<span> </span>", "", "<strong> </strong>", "", "<style> </style>", "", "<sub> </sub>", "", "<sup> </sup>", "", "<table> </table>", "", "<tbody> </tbody>", "", "<td> </td>", "", "<textarea> </textarea>", "", "<tfoot> </tfoot>", "", "<th> </th>", "", "<thead> </thead>", "", "<title> </title>", "", "<tr> </tr>", "", "<tt> </tt>", "", "<ul> </ul>", "", "<var> </var>"})
        Me.ListBox1.Location = New System.Drawing.Point(1, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(283, 264)
        Me.ListBox1.TabIndex = 0
        '
        'Tag1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.ListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tag1"
        Me.ShowInTaskbar = False
        Me.Text = "Tag List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
