''' <summary>
''' Checks whether a newer version of Me.Code exists. The newest version number is read as plain
''' text (such as "1.2") from the address in the UpdateUrl setting and compared with this program's
''' own version.
''' </summary>
Public Class Update_Manager

    Private Sub Update_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Current_Version As Version = GetType(Update_Manager).Assembly.GetName().Version
        Dim Latest_Text As String
        Dim Latest_Version As Version = Nothing
        Try
            Latest_Text = New System.Net.WebClient().DownloadString(System.Configuration.ConfigurationManager.AppSettings("UpdateUrl")).Trim()
        Catch ex As Exception
            Label1.Text = "The update check failed: " & ex.Message
            Return
        End Try
        If Not Version.TryParse(Latest_Text, Latest_Version) Then
            Label1.Text = "The update check failed: """ & Latest_Text & """ is no version number."
            Return
        End If
        ' "1.2" parses with its missing parts as -1, which would sort below 1.2.0.0.
        Latest_Version = New Version(Latest_Version.Major, Latest_Version.Minor, Math.Max(Latest_Version.Build, 0), Math.Max(Latest_Version.Revision, 0))
        If Latest_Version > Current_Version Then
            Label1.Text = "Version " & Latest_Text & " of Me.Code is available."
        Else
            Label1.Text = "Me.Code " & Current_Version.ToString(2) & " is up to date."
        End If
    End Sub
End Class
