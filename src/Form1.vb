' Runs a code editor window in which a FastColoredTextBox holds the text, and each text change is
' pushed into a WebBrowser as an HTML page for a live preview. Toolbar buttons, the main menus and
' the editor's context menu call the same editor operations (open, save, undo, clipboard, clear),
' so several handlers do identical work and must be changed together. The coloring language is
' chosen either from the toolbar combo box or from the language menu, and both write straight to
' the editor's Language property. Two theme handlers recolor a fixed list of controls, and the
' search button selects the first match in the editor.
Imports FastColoredTextBoxNS

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the selected item raises SelectedIndexChanged when "HTML" is in the combo box
        ' list, so the handler below sets HTML coloring at start-up.
        ToolStripComboBox1.SelectedItem = "HTML"
        ' Mono lays a toolbar text box out at the width of its text, so an empty search box would
        ' have no width at all; the minimum keeps the width that the designer gives it.
        ToolStripTextBox1.TextBox.MinimumSize = New Size(ToolStripTextBox1.Width, 0)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Toolbar Clear; the Edit menu and context menu Clear items make the same call.
        FastColoredTextBox1.Clear()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim Open_Dialog As New OpenFileDialog
        Open_Dialog.Title = "Select a file to Open."
        ' Each filter entry is a description, a pipe, then its patterns, with several patterns
        ' joined by semicolons; the same string is repeated in the menu Open handler and in both
        ' typed Save handlers, so a new file type must be added to all four.
        Open_Dialog.Filter = "HyperText Markup Language [HTML] | *.html; *.htm | Hypertext Preprocessor [PHP] | *.php | Extensible Markup Language [XML] | *.xml | JavaScript [JS] | *.js; *.javascript| Lua | *.lua | Visual Basic [VB] | *.vb | Structured Query Language [SQL] | *.sql | CSharp [C#] | *.cs"
        ' Any result other than OK, such as Cancel, leaves the editor untouched.
        If Open_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The file's extension does not change the coloring language; it stays as last chosen
            ' in the combo box or language menu.
            FastColoredTextBox1.OpenFile(Open_Dialog.FileName)
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Dim Save_Dialog As New SaveFileDialog
        Save_Dialog.Title = "Save File."
        Save_Dialog.Filter = "HyperText Markup Language [HTML] | *.html; *.htm | Hypertext Preprocessor [PHP] | *.php | Extensible Markup Language [XML] | *.xml | JavaScript [JS] | *.js; *.javascript| Lua | *.lua | Visual Basic [VB] | *.vb | Structured Query Language [SQL] | *.sql | CSharp [C#] | *.cs"
        If Save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes the whole editor text as UTF-8 to the chosen path, whichever filter entry was
            ' picked.
            FastColoredTextBox1.SaveToFile(Save_Dialog.FileName, System.Text.Encoding.UTF8)
        End If
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' SelectedItem is compared as text with each name in turn, and an item matching none of
        ' them leaves the language as it was. The display names differ from the enum in places;
        ' for example "JavaScript" gives Language.JS and "CSharp" gives Language.CSharp.
        If ToolStripComboBox1.SelectedItem = "HTML" Then
            FastColoredTextBox1.Language = Language.HTML

        ElseIf ToolStripComboBox1.SelectedItem = "PHP" Then
            FastColoredTextBox1.Language = Language.PHP
        ElseIf ToolStripComboBox1.SelectedItem = "VB" Then
            FastColoredTextBox1.Language = Language.VB

        ElseIf ToolStripComboBox1.SelectedItem = "JavaScript" Then
            FastColoredTextBox1.Language = Language.JS
        ElseIf ToolStripComboBox1.SelectedItem = "XML" Then
            FastColoredTextBox1.Language = Language.XML

        ElseIf ToolStripComboBox1.SelectedItem = "CSharp" Then
            FastColoredTextBox1.Language = Language.CSharp

        ElseIf ToolStripComboBox1.SelectedItem = "SQL" Then
            FastColoredTextBox1.Language = Language.SQL
        ElseIf ToolStripComboBox1.SelectedItem = "Lua" Then
            FastColoredTextBox1.Language = Language.Lua

        End If
    End Sub

    Private Sub FastColoredTextBox1_TextChanged(sender As Object, e As TextChangedEventArgs) Handles FastColoredTextBox1.TextChanged
        ' Runs on each change and loads the full text into the browser as an HTML page, whatever
        ' the coloring language. It also runs while the preview is hidden, because hiding only
        ' sets Visible.
        WebBrowser1.DocumentText = FastColoredTextBox1.Text
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        ' Edit menu Undo; the toolbar and context menu Undo items run the same call.
        FastColoredTextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click
        FastColoredTextBox1.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        FastColoredTextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        FastColoredTextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        FastColoredTextBox1.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        FastColoredTextBox1.SelectAll()
    End Sub

    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
        FastColoredTextBox1.Clear()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' No save prompt is given here, so text not yet saved is gone once the form closes.
        Me.Close()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim Open_Dialog As New OpenFileDialog
        Open_Dialog.Title = "Select a file to Open."
        ' Same filter as the toolbar Open handler and both typed Save handlers, so keep all four
        ' identical.
        Open_Dialog.Filter = "HyperText Markup Language [HTML] | *.html; *.htm | Hypertext Preprocessor [PHP] | *.php | Extensible Markup Language [XML] | *.xml | JavaScript [JS] | *.js; *.javascript| Lua | *.lua | Visual Basic [VB] | *.vb | Structured Query Language [SQL] | *.sql | CSharp [C#] | *.cs"
        If Open_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            FastColoredTextBox1.OpenFile(Open_Dialog.FileName)
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim Save_Dialog As New SaveFileDialog
        Save_Dialog.Title = "Save File."
        Save_Dialog.Filter = "HyperText Markup Language [HTML] | *.html; *.htm | Hypertext Preprocessor [PHP] | *.php | Extensible Markup Language [XML] | *.xml | JavaScript [JS] | *.js; *.javascript| Lua | *.lua | Visual Basic [VB] | *.vb | Structured Query Language [SQL] | *.sql | CSharp [C#] | *.cs"
        If Save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            FastColoredTextBox1.SaveToFile(Save_Dialog.FileName, System.Text.Encoding.UTF8)
        End If
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim Save_Dialog As New SaveFileDialog
        Save_Dialog.Title = "Save File."
        ' Offers every file type, so the user can save under any extension; this handler and Save
        ' As do the same work.
        Save_Dialog.Filter = "All Files | *.*"
        If Save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            FastColoredTextBox1.SaveToFile(Save_Dialog.FileName, System.Text.Encoding.UTF8)
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim Save_Dialog As New SaveFileDialog
        Save_Dialog.Title = "Save File."
        Save_Dialog.Filter = "All Files | *.*"
        If Save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            FastColoredTextBox1.SaveToFile(Save_Dialog.FileName, System.Text.Encoding.UTF8)
        End If
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ' Toolbar Undo, matching the Edit menu and context menu items.
        FastColoredTextBox1.Undo()
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        FastColoredTextBox1.Redo()
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        FastColoredTextBox1.Cut()
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        FastColoredTextBox1.Copy()
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        FastColoredTextBox1.Paste()
    End Sub

    Private Sub PHPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PHPToolStripMenuItem.Click
        ' Language menu items set the editor's language directly and do not update the toolbar
        ' combo box, so the box can show a different language from the one in use.
        FastColoredTextBox1.Language = Language.PHP
    End Sub

    Private Sub HTMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.HTML
    End Sub

    Private Sub JavaScriptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JavaScriptToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.JS
    End Sub

    Private Sub VBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VBToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.VB
    End Sub

    Private Sub CSharpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSharpToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.CSharp
    End Sub

    Private Sub XMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XMLToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.XML
    End Sub

    Private Sub SQLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SQLToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.SQL
    End Sub

    Private Sub LuaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LuaToolStripMenuItem.Click
        FastColoredTextBox1.Language = Language.Lua
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem1.Click
        ' The context menu copies of the Edit commands start here; each calls the same editor
        ' method as its Edit menu twin.
        FastColoredTextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem1.Click
        FastColoredTextBox1.Redo()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem1.Click
        FastColoredTextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click
        FastColoredTextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click
        FastColoredTextBox1.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem1.Click
        FastColoredTextBox1.SelectAll()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Show does not wait for the update window to close, so the editor stays usable while it
        ' is open.
        Update_Manager.Show()
    End Sub

    Private Sub HideHTMLPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideHTMLPreviewToolStripMenuItem.Click
        ' Hiding only sets Visible, so the TextChanged handler keeps loading the browser.
        WebBrowser1.Visible = False
        ' Enabling Show and disabling Hide leaves just one of the two Options items usable at a
        ' time.
        ShowHTMLPreviewToolStripMenuItem.Enabled = True
        HideHTMLPreviewToolStripMenuItem.Enabled = False
        SplitContainer1.Panel1.Dock = DockStyle.Fill
        FastColoredTextBox1.Dock = DockStyle.Fill
    End Sub

    Private Sub ShowHTMLPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowHTMLPreviewToolStripMenuItem.Click
        ' The browser is made invisible here and visible again at the end, so it ends shown and
        ' the Dock changes in between run while it is hidden.
        WebBrowser1.Visible = False
        ShowHTMLPreviewToolStripMenuItem.Enabled = False
        HideHTMLPreviewToolStripMenuItem.Enabled = True
        ' Both panels go back to Dock None, undoing the Fill that Hide set on Panel1; the editor
        ' keeps the Fill it got from Hide.
        SplitContainer1.Panel1.Dock = DockStyle.None
        SplitContainer1.Panel2.Dock = DockStyle.None
        WebBrowser1.Visible = True
    End Sub

    ''' <summary>
    ''' The context menu's Show and Hide items update the Options menu items and never change the
    ''' enabled state of the context menu items.
    ''' </summary>
    Private Sub ShowHTMLPreviewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ShowHTMLPreviewToolStripMenuItem1.Click
        ' Same steps as the Options Show item, so the two must be changed together.
        WebBrowser1.Visible = False
        ShowHTMLPreviewToolStripMenuItem.Enabled = False
        HideHTMLPreviewToolStripMenuItem.Enabled = True
        SplitContainer1.Panel1.Dock = DockStyle.None
        SplitContainer1.Panel2.Dock = DockStyle.None
        WebBrowser1.Visible = True
    End Sub

    Private Sub HideHTMLPreviewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HideHTMLPreviewToolStripMenuItem1.Click
        ' Same steps as the Options Hide item, so the two must be changed together.
        WebBrowser1.Visible = False
        ShowHTMLPreviewToolStripMenuItem.Enabled = True
        HideHTMLPreviewToolStripMenuItem.Enabled = False
        SplitContainer1.Panel1.Dock = DockStyle.Fill
        FastColoredTextBox1.Dock = DockStyle.Fill
    End Sub

    Private Sub ClearToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem1.Click
        ' Context menu Clear, identical to the toolbar and Edit menu Clear.
        FastColoredTextBox1.Clear()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Dim sTextToFind As String = ToolStripTextBox1.Text
        ' InStr gives the 1-based position of the first match, or 0 (read as False) when there is
        ' none. An empty search text would give 1, so it is reported as not found.
        Dim iMatchPosition As Integer = InStr(FastColoredTextBox1.Text, sTextToFind)
        ' Only the first match is ever found, because the search always starts at the beginning of
        ' the text; pressing the button again selects the same match.
        If sTextToFind <> "" AndAlso iMatchPosition Then
            ' Focus comes first so that the selection shows in the editor rather than in the
            ' search box.
            FastColoredTextBox1.Focus()
            ' InStr counts from 1 but the editor counts from 0, so searching "abc" for "b" gives
            ' 2, the selection starts at 1 and it spans Len("b") = 1 character.
            FastColoredTextBox1.SelectionStart = (iMatchPosition - 1)
            FastColoredTextBox1.SelectionLength = Len(sTextToFind)
            MsgBox("Text found!", MsgBoxStyle.Information, "Success!")
        Else
            MsgBox("We couldn't find the text you are looking for!", MsgBoxStyle.Information, "Text not Found!")
        End If
    End Sub

    ''' <summary>
    ''' Sets colors on a fixed list of controls, and Light below sets the same list, so a control
    ''' added to one must be added to the other or a theme switch leaves it in the other theme's
    ''' colors.
    ''' </summary>
    Private Sub DarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DarkToolStripMenuItem.Click
        'Menus
        MenuStrip1.BackColor = Color.FromArgb(50, 50, 50)
        ' Only these five top-level menu items get the coral text here.
        FileToolStripMenuItem.ForeColor = Color.Coral
        EditToolStripMenuItem.ForeColor = Color.Coral
        ProgrammingLanguagesToolStripMenuItem.ForeColor = Color.Coral
        ThemesToolStripMenuItem.ForeColor = Color.Coral
        OptionsToolStripMenuItem.ForeColor = Color.Coral

        'ToolStrip etc.
        ToolStrip1.BackColor = Color.FromArgb(50, 50, 50)
        ToolStripLabel1.ForeColor = Color.Coral

        'The Editor
        FastColoredTextBox1.BackColor = Color.FromArgb(35, 35, 35)
        ' The editor body uses the darker gray 35,35,35, while IndentBackColor colors the left
        ' margin in the bars' 50,50,50 so the margin stands apart from the text area.
        FastColoredTextBox1.IndentBackColor = Color.FromArgb(50, 50, 50)
        FastColoredTextBox1.ForeColor = Color.White

        'RightClick Menu
        ContextMenuStrip1.BackColor = Color.FromArgb(50, 50, 50)
        ' Context menu items are colored one by one, so an item left out of this list keeps its
        ' old color.
        UndoToolStripMenuItem1.ForeColor = Color.Coral
        RedoToolStripMenuItem1.ForeColor = Color.Coral
        CutToolStripMenuItem1.ForeColor = Color.Coral
        CopyToolStripMenuItem1.ForeColor = Color.Coral
        PasteToolStripMenuItem1.ForeColor = Color.Coral
        SelectAllToolStripMenuItem1.ForeColor = Color.Coral
        ClearToolStripMenuItem1.ForeColor = Color.Coral
        ShowHTMLPreviewToolStripMenuItem1.ForeColor = Color.Coral
        HideHTMLPreviewToolStripMenuItem1.ForeColor = Color.Coral
        'ProgrammingLanguages
        ToolStripComboBox1.BackColor = Color.FromArgb(50, 50, 50)
        ToolStripComboBox1.ForeColor = Color.Coral

        ' The search box gets the same colors as the combo box.
        ToolStripTextBox1.BackColor = Color.FromArgb(50, 50, 50)
        ToolStripTextBox1.ForeColor = Color.Coral
    End Sub

    ''' <summary>
    ''' Sets the same controls as Dark: the bars and editor become GhostWhite, while the context
    ''' menu, combo box and search box use plain White.
    ''' </summary>
    Private Sub LightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LightToolStripMenuItem.Click
        'Menus
        MenuStrip1.BackColor = Color.GhostWhite
        FileToolStripMenuItem.ForeColor = Color.Black
        EditToolStripMenuItem.ForeColor = Color.Black
        ProgrammingLanguagesToolStripMenuItem.ForeColor = Color.Black
        ThemesToolStripMenuItem.ForeColor = Color.Black
        OptionsToolStripMenuItem.ForeColor = Color.Black

        'ToolStrip etc.
        ToolStrip1.BackColor = Color.GhostWhite
        ToolStripLabel1.ForeColor = Color.Black

        'The Editor
        FastColoredTextBox1.BackColor = Color.GhostWhite
        ' WhiteSmoke is a little darker than GhostWhite, which keeps the margin visible against
        ' the text area.
        FastColoredTextBox1.IndentBackColor = Color.WhiteSmoke
        FastColoredTextBox1.ForeColor = Color.Black

        'RightClick Menu
        ContextMenuStrip1.BackColor = Color.White
        UndoToolStripMenuItem1.ForeColor = Color.Black
        RedoToolStripMenuItem1.ForeColor = Color.Black
        CutToolStripMenuItem1.ForeColor = Color.Black
        CopyToolStripMenuItem1.ForeColor = Color.Black
        PasteToolStripMenuItem1.ForeColor = Color.Black
        SelectAllToolStripMenuItem1.ForeColor = Color.Black
        ClearToolStripMenuItem1.ForeColor = Color.Black
        ShowHTMLPreviewToolStripMenuItem1.ForeColor = Color.Black
        HideHTMLPreviewToolStripMenuItem1.ForeColor = Color.Black
        'ProgrammingLanguages
        ToolStripComboBox1.BackColor = Color.White
        ToolStripComboBox1.ForeColor = Color.Black

        ' Matches the combo box colors set just above.
        ToolStripTextBox1.BackColor = Color.White
        ToolStripTextBox1.ForeColor = Color.Black
    End Sub
End Class
