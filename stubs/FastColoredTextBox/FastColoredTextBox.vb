' Stand-in for the FastColoredTextBox editor control, which no package registry here serves.
' It holds only the members that Me.Code calls, built on WinForms' RichTextBox so that typing,
' selection, undo/redo and the clipboard are the toolkit's own. It does no syntax colouring: the
' look-and-feel properties that the designer sets are plain properties.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Namespace FastColoredTextBoxNS

    Public Enum Language
        CSharp
        VB
        HTML
        XML
        SQL
        PHP
        JS
        Lua
    End Enum

    <Serializable>
    Public Class ServiceColors
    End Class

    Public Class TextChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class FastColoredTextBox
        Inherits RichTextBox
        Implements ISupportInitialize

        ''' <summary>Raised with a TextChangedEventArgs on every edit.</summary>
        Public Shadows Event TextChanged As EventHandler(Of TextChangedEventArgs)

        Public Property Language As Language
        Public Property AutoCompleteBrackets As Boolean
        Public Property AutoCompleteBracketsList As Char()
        Public Property AutoScrollMinSize As Size
        Public Property BackBrush As Brush
        Public Property BookmarkColor As Color
        Public Property CharHeight As Integer
        Public Property CharWidth As Integer
        Public Property DisabledColor As Color
        Public Property IndentBackColor As Color
        Public Property IsReplaceMode As Boolean
        Public Property Paddings As Padding
        Public Shadows Property SelectionColor As Color
        Public Property ServiceColors As ServiceColors
        Public Property SourceTextBox As FastColoredTextBox
        Public Property Zoom As Integer

        ' The editor shows its selection (a search match, say) while another control has the focus.
        Public Sub New()
            HideSelection = False
        End Sub

        ''' <summary>A new text (an opened file, a cleared editor) starts a new undo history.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                ClearUndo()
            End Set
        End Property

        ''' <summary>Pastes the clipboard's plain text.</summary>
        Public Shadows Sub Paste()
            MyBase.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))
        End Sub

        Public Sub OpenFile(fileName As String)
            Text = File.ReadAllText(fileName)
        End Sub

        Public Sub SaveToFile(fileName As String, enc As Encoding)
            File.WriteAllText(fileName, Text, enc)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent TextChanged(Me, New TextChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
