''' <summary>
''' Shows the running executable's icon when the form loads, and opens a web page in the default
''' browser when either link label is clicked; every error in these steps is silently ignored.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            picIcon.Image = Icon.ExtractAssociatedIcon(Application.ExecutablePath).ToBitmap()
        Catch
        End Try
    End Sub

    Private Sub lnkWebsite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWebsite.LinkClicked
        Try
            ' UseShellExecute must be True so the shell hands the URL to the default browser,
            ' rather than trying to run it as a program.
            Process.Start(New ProcessStartInfo("https://brightfield.example") With {.UseShellExecute = True})
        Catch
        End Try
    End Sub

    Private Sub lnkDeveloperWebsite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDeveloperWebsite.LinkClicked
        Try
            Process.Start(New ProcessStartInfo("https://jordanellis.example") With {.UseShellExecute = True})
        Catch
        End Try
    End Sub
End Class
