Imports FastColoredTextBoxNS
Imports [Me].Code

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Main_Form As New Form1

    Public Sub New()
        Main_Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main_Form.Dispose()
    End Sub

    <Fact>
    Public Sub Start_SelectsHtmlInTheLanguageBoxAndTheEditor()
        Assert.Equal("Me.Code | v1.1", Main_Form.Text)
        Assert.Equal("HTML", Main_Form.ToolStripComboBox1.SelectedItem)
        Assert.Equal(Language.HTML, Main_Form.FastColoredTextBox1.Language)
    End Sub
End Class
