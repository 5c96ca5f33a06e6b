Imports FastColoredTextBoxNS
Imports [Me].Code

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of the main window, each going through every place (menu bar, toolbar, context
''' menu) where the job's command stands.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test gets its own
    ''' window and its own temporary folder, and Dispose removes both afterwards.
    ''' </summary>
    Private ReadOnly Main_Form As New Form1
    Private ReadOnly Temp_Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(Temp_Folder)
        ' Show creates the window's controls, and DoEvents runs the messages still queued. The
        ' first assertions then see the laid-out window; the search box's width is one example.
        Main_Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main_Form.Dispose()
        ' The True argument deletes the files that the Open and Save tests wrote as well as the
        ' folder.
        IO.Directory.Delete(Temp_Folder, True)
    End Sub

    Private ReadOnly Property Editor As FastColoredTextBox
        Get
            Return Main_Form.FastColoredTextBox1
        End Get
    End Property

    ''' <summary>Clicks Item and hands the modal window that it opens (a dialog or message box) to Answer.</summary>
    Private Sub Click_And_Answer(Item As ToolStripItem, Answer As Action(Of Form))
        ' PerformClick on an item that opens a modal window returns only when that window closes.
        ' The timer is started before the click, and its ticks are handled by the modal window's
        ' message loop, so it can find the window every 50 ms and answer it.
        Using Window_Timer As New Timer With {.Interval = 50}
            AddHandler Window_Timer.Tick,
                Sub()
                    ' Any open form whose Modal is True is taken as the window to answer.
                    Dim Window As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If Window IsNot Nothing Then
                        ' The timer stops before Answer runs, so a later tick can't answer the
                        ' same window twice or act while it is closing.
                        Window_Timer.Stop()
                        Answer(Window)
                    End If
                End Sub
            Window_Timer.Start()
            Item.PerformClick()
        End Using
    End Sub

    ''' <summary>Clicks Item, types File_Name into the file dialog that opens and presses Open or Save; gives the dialog's file type.</summary>
    Private Function Use_File_Dialog(Item As ToolStripItem, File_Name As String) As String
        Dim File_Type As String = Nothing
        Click_And_Answer(Item,
            Sub(Dialog)
                ' Only controls whose type is exactly ComboBox are kept. Of those, the first is
                ' read as the file type and the second gets the file name.
                Dim Boxes = Dialog.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).ToList()
                File_Type = Boxes(0).Text
                Boxes(1).Text = File_Name
                ' A button captioned Open or Save is pressed, so the same code serves both
                ' dialogs.
                Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
            End Sub)
        ' File_Type was set inside the answer, which ran before PerformClick returned. It stays
        ' Nothing if no modal window appeared.
        Return File_Type
    End Function

    ''' <summary>Clicks Item and closes the message box that it shows; gives the box's caption.</summary>
    Private Function Message_Caption(Item As ToolStripItem) As String
        Dim Caption As String = Nothing
        Click_And_Answer(Item,
            Sub(Box)
                ' A message box's caption is its Form.Text.
                Caption = Box.Text
                Box.Close()
            End Sub)
        Return Caption
    End Function

    <Fact>
    Public Sub Start_SelectsHtmlInTheLanguageBoxAndTheEditor()
        Assert.Equal("Me.Code | v1.1", Main_Form.Text)
        Assert.Equal("HTML", Main_Form.ToolStripComboBox1.SelectedItem)
        Assert.Equal(Language.HTML, Editor.Language)
    End Sub

    <Fact>
    Public Sub NewAndClear_EmptyTheEditor()
        ' The text is set again before each item, so each of the three places must empty a
        ' non-empty editor on its own.
        For Each Item As ToolStripItem In {Main_Form.ToolStripButton1, Main_Form.ClearToolStripMenuItem, Main_Form.ClearToolStripMenuItem1}
            Editor.Text = "<p>text</p>"
            Item.PerformClick()
            Assert.Equal("", Editor.Text)
        Next
    End Sub

    <Fact>
    Public Sub Open_LoadsTheChosenFileThroughTheLanguageFilter()
        For Each Item As ToolStripItem In {Main_Form.OpenToolStripMenuItem, Main_Form.ToolStripButton2}
            ' Each place writes a file named after it, with its own content, so a load left over
            ' from the previous pass can't make the check pass.
            Dim File_Name As String = IO.Path.Combine(Temp_Folder, Item.Name & ".html")
            IO.File.WriteAllText(File_Name, "<b>" & Item.Name & "</b>")
            ' The editor is emptied first, so the equality below holds only if the file was really
            ' loaded.
            Editor.Clear()
            Assert.StartsWith("HyperText Markup Language [HTML]", Use_File_Dialog(Item, File_Name))
            Assert.Equal("<b>" & Item.Name & "</b>", Editor.Text)
        Next
    End Sub

    <Fact>
    Public Sub SaveAndSaveAs_WriteTheEditorsTextAsUtf8()
        ' The two Save places should open the dialog with the HTML type chosen, and the two Save
        ' As places with All Files.
        Dim Places = {Tuple.Create(CType(Main_Form.SaveToolStripMenuItem, ToolStripItem), "HyperText Markup Language [HTML]"),
                      Tuple.Create(CType(Main_Form.ToolStripButton3, ToolStripItem), "HyperText Markup Language [HTML]"),
                      Tuple.Create(CType(Main_Form.SaveAsToolStripMenuItem, ToolStripItem), "All Files"),
                      Tuple.Create(CType(Main_Form.ToolStripButton4, ToolStripItem), "All Files")}
        For Each Place In Places
            Dim File_Name As String = IO.Path.Combine(Temp_Folder, Place.Item1.Name & ".html")
            ' The "é" has no ASCII form, so reading the file back as UTF-8 gives the same text
            ' only if it was written as UTF-8.
            Editor.Text = "<p>café " & Place.Item1.Name & "</p>"
            Assert.StartsWith(Place.Item2, Use_File_Dialog(Place.Item1, File_Name))
            Assert.Equal(Editor.Text, IO.File.ReadAllText(File_Name, Text.Encoding.UTF8))
        Next
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        Main_Form.ExitToolStripMenuItem.PerformClick()
        ' Closing a shown, non-modal form disposes it, so IsDisposed tells that the window closed.
        Assert.True(Main_Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub UndoAndRedo_TakeBackAndRedoAnEdit()
        ' The CType makes the toolbar pair a ToolStripItem array, so all three pairs share one
        ' element type.
        Dim Places = {({Main_Form.UndoToolStripMenuItem, Main_Form.RedoToolStripMenuItem}),
                      ({CType(Main_Form.ToolStripButton7, ToolStripItem), Main_Form.ToolStripButton8}),
                      ({Main_Form.UndoToolStripMenuItem1, Main_Form.RedoToolStripMenuItem1})}
        For Each Place As ToolStripItem() In Places
            ' Setting Text starts a new undo history, so the insertion below is the only edit that
            ' Undo can take back: "abc" with "d" inserted at index 3 becomes "abcd".
            Editor.Text = "abc"
            Editor.SelectionStart = 3
            Editor.SelectedText = "d"
            Place(0).PerformClick()
            Assert.Equal("abc", Editor.Text)
            Place(1).PerformClick()
            Assert.Equal("abcd", Editor.Text)
        Next
    End Sub

    <Fact>
    Public Sub CutCopyPaste_GoThroughTheClipboard()
        Dim Places = {({Main_Form.CutToolStripMenuItem, Main_Form.CopyToolStripMenuItem, Main_Form.PasteToolStripMenuItem}),
                      ({CType(Main_Form.ToolStripButton11, ToolStripItem), Main_Form.ToolStripButton9, Main_Form.ToolStripButton10}),
                      ({Main_Form.CutToolStripMenuItem1, Main_Form.CopyToolStripMenuItem1, Main_Form.PasteToolStripMenuItem1})}
        For Each Place As ToolStripItem() In Places
            Editor.Text = "abc"
            ' Trace: copying "a" leaves the text as "abc". Cutting "b" gives "ac" and puts "b" on
            ' the clipboard. Pasting at index 2 gives "acb".
            Editor.Select(0, 1)
            Place(1).PerformClick()
            Assert.Equal("a", Clipboard.GetText())
            Editor.Select(1, 1)
            Place(0).PerformClick()
            Assert.Equal("ac", Editor.Text)
            Assert.Equal("b", Clipboard.GetText())
            Editor.Select(2, 0)
            Place(2).PerformClick()
            Assert.Equal("acb", Editor.Text)
        Next
    End Sub

    <Fact>
    Public Sub SelectAll_SelectsTheWholeText()
        For Each Item As ToolStripItem In {Main_Form.SelectAllToolStripMenuItem, Main_Form.SelectAllToolStripMenuItem1}
            Editor.Text = "<p>all</p>"
            ' The selection starts empty, so the test passes only if the item selects the whole
            ' text.
            Editor.Select(0, 0)
            Item.PerformClick()
            Assert.Equal(Editor.Text, Editor.SelectedText)
        Next
    End Sub

    <Fact>
    Public Sub Language_IsSetByTheLanguageBoxAndTheMenu()
        ' Each tuple holds a language box entry, its menu item and the expected editor language;
        ' note that "JavaScript" maps to Language.JS.
        Dim Languages = {Tuple.Create("CSharp", Main_Form.CSharpToolStripMenuItem, Language.CSharp),
                         Tuple.Create("HTML", Main_Form.HTMLToolStripMenuItem, Language.HTML),
                         Tuple.Create("JavaScript", Main_Form.JavaScriptToolStripMenuItem, Language.JS),
                         Tuple.Create("Lua", Main_Form.LuaToolStripMenuItem, Language.Lua),
                         Tuple.Create("PHP", Main_Form.PHPToolStripMenuItem, Language.PHP),
                         Tuple.Create("SQL", Main_Form.SQLToolStripMenuItem, Language.SQL),
                         Tuple.Create("VB", Main_Form.VBToolStripMenuItem, Language.VB),
                         Tuple.Create("XML", Main_Form.XMLToolStripMenuItem, Language.XML)}
        For Each Choice In Languages
            ' Setting SelectedItem in code raises the same selection change as a user's pick.
            Main_Form.ToolStripComboBox1.SelectedItem = Choice.Item1
            Assert.Equal(Choice.Item3, Editor.Language)
        Next
        For Each Choice In Languages
            Choice.Item2.PerformClick()
            Assert.Equal(Choice.Item3, Editor.Language)
        Next
    End Sub

    ''' <summary>
    ''' When the preview is shown, the browser is visible, Show is disabled and Hide is enabled;
    ''' when it is hidden, all three are reversed.
    ''' </summary>
    Private Sub Assert_Preview_Shown(Shown As Boolean)
        Assert.Equal(Shown, Main_Form.WebBrowser1.Visible)
        Assert.Equal(Not Shown, Main_Form.ShowHTMLPreviewToolStripMenuItem.Enabled)
        Assert.Equal(Shown, Main_Form.HideHTMLPreviewToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub Preview_IsHiddenAndShownByTheOptionsAndContextMenus()
        ' Hide and Show alternate, so each click must change the state the assertions see, first
        ' from the Options menu and then from the context menu.
        Main_Form.HideHTMLPreviewToolStripMenuItem.PerformClick()
        Assert_Preview_Shown(False)
        Main_Form.ShowHTMLPreviewToolStripMenuItem.PerformClick()
        Assert_Preview_Shown(True)
        Main_Form.HideHTMLPreviewToolStripMenuItem1.PerformClick()
        Assert_Preview_Shown(False)
        Main_Form.ShowHTMLPreviewToolStripMenuItem1.PerformClick()
        Assert_Preview_Shown(True)
    End Sub

    <Fact>
    Public Sub Search_SelectsTheFirstMatchOrSaysItIsNotThere()
        ' A non-zero width shows that the search box was laid out in the shown window.
        Assert.NotEqual(0, Main_Form.ToolStripTextBox1.Bounds.Width)
        Editor.Text = "<p>one two two</p>"
        Main_Form.ToolStripTextBox1.Text = "two"
        Assert.Equal("Success!", Message_Caption(Main_Form.ToolStripButton5))
        ' "<p>one " is 7 characters long, so index 7 is the first "two" and not the second one at
        ' 11.
        Assert.Equal(7, Editor.SelectionStart)
        Assert.Equal("two", Editor.SelectedText)
        Main_Form.ToolStripTextBox1.Text = "three"
        Assert.Equal("Text not Found!", Message_Caption(Main_Form.ToolStripButton5))
    End Sub

    Private Sub Assert_Theme(Back As Color, Editor_Back As Color, Fore As Color)
        ' Colours are compared as ARGB values because Color equality also compares names, so
        ' Color.Coral would not equal a colour made by FromArgb with the same value.
        Assert.Equal(Back.ToArgb(), Main_Form.MenuStrip1.BackColor.ToArgb())
        Assert.Equal(Fore.ToArgb(), Main_Form.OptionsToolStripMenuItem.ForeColor.ToArgb())
        Assert.Equal(Back.ToArgb(), Main_Form.ToolStrip1.BackColor.ToArgb())
        Assert.Equal(Editor_Back.ToArgb(), Editor.BackColor.ToArgb())
        Assert.Equal(Fore.ToArgb(), Main_Form.HideHTMLPreviewToolStripMenuItem1.ForeColor.ToArgb())
        Assert.Equal(Fore.ToArgb(), Main_Form.ToolStripComboBox1.ForeColor.ToArgb())
        Assert.Equal(Fore.ToArgb(), Main_Form.ToolStripTextBox1.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub Themes_RecolourTheWindow()
        Main_Form.DarkToolStripMenuItem.PerformClick()
        Assert_Theme(Color.FromArgb(50, 50, 50), Color.FromArgb(35, 35, 35), Color.Coral)
        ' The context menu is checked apart from the others because the light theme colours it
        ' White, not GhostWhite.
        Assert.Equal(Color.FromArgb(50, 50, 50).ToArgb(), Main_Form.ContextMenuStrip1.BackColor.ToArgb())
        Main_Form.LightToolStripMenuItem.PerformClick()
        Assert_Theme(Color.GhostWhite, Color.GhostWhite, Color.Black)
        Assert.Equal(Color.White.ToArgb(), Main_Form.ContextMenuStrip1.BackColor.ToArgb())
    End Sub
End Class
