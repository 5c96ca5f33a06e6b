Imports [Me].Code

''' <summary>
''' Options > Update, against a version served on 127.0.0.1:8766, where the tests' App.config
''' points UpdateUrl.
''' </summary>
Public Class Update_ManagerTests
    Implements IDisposable

    Private ReadOnly Main_Form As New Form1

    Public Sub New()
        Main_Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main_Form.Dispose()
    End Sub

    ''' <summary>Clicks Options > Update while Served (if any) answers the check; gives what the window says.</summary>
    Private Function Check_For_Update(Served As String) As String
        ' When Served is Nothing, the listener never starts, so the download gets a connection
        ' error and the window shows the failure text.
        Dim Server As New Net.HttpListener
        Server.Prefixes.Add("http://127.0.0.1:8766/")
        If Served IsNot Nothing Then
            Server.Start()
            ' GetContext blocks until the window's request arrives, so the reply runs on a pool
            ' thread while the UI thread is inside PerformClick.
            Threading.Tasks.Task.Run(
                Sub()
                    Dim Request = Server.GetContext()
                    Dim Body = Text.Encoding.UTF8.GetBytes(Served)
                    Request.Response.OutputStream.Write(Body, 0, Body.Length)
                    Request.Response.Close()
                End Sub)
        End If
        Try
            Main_Form.UpdateToolStripMenuItem.PerformClick()
            ' Single fails the test unless exactly one Update_Manager is open. Using disposes it,
            ' so the next check finds only its own window.
            Using Window As Update_Manager = Application.OpenForms.OfType(Of Update_Manager)().Single()
                Return Window.Label1.Text
            End Using
        Finally
            ' Closing the listener frees the port for the next call.
            Server.Close()
        End Try
    End Function

    <Fact>
    Public Sub Update_TellsANewerVersionFromTheSameOne()
        ' The served line feed is trimmed before parsing, so "1.2" parses and ranks above the
        ' program's 1.1.
        Assert.Equal("Version 1.2 of Me.Code is available.", Check_For_Update("1.2" & vbLf))
        Assert.Equal("Me.Code 1.1 is up to date.", Check_For_Update("1.1"))
    End Sub

    <Fact>
    Public Sub Update_SaysWhenTheCheckFails()
        Assert.StartsWith("The update check failed: ", Check_For_Update(Nothing))
        Assert.Equal("The update check failed: ""soon"" is no version number.", Check_For_Update("soon"))
    End Sub
End Class
