Partial Public Class Form1

    ''' <summary>
    ''' The update check: compares this version (an 8-digit string, two digits each for major, minor,
    ''' build and revision) with the newest published one, read from the file that the app.config setting
    ''' "update_version_file" names. A newer one shows in Label156; otherwise, or when it can't be read,
    ''' Label156 says there is no update.
    ''' </summary>
    Sub download_update(ByVal version As String)
        Dim latest As String = ""
        Try
            latest = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _
                System.Configuration.ConfigurationManager.AppSettings("update_version_file"))).Trim
        Catch ex As Exception
        End Try
        If IsNumeric(latest) AndAlso Long.Parse(latest) > Long.Parse(version) Then
            Label156.Text = "| Νέα έκδοση: " & latest
        Else
            Label156.Text = "| Χωρίς update..."
        End If
    End Sub

End Class
