' Writes per-user shell settings, picked with two checkboxes, into HKEY_CURRENT_USER and offers a
' separate Explorer restart so they take effect. Apply writes only the checked options and puts
' either a success note or the exception message in lblStatus. Unchecked boxes leave existing
' values untouched.
Imports Microsoft.Win32

Public Class Form1
    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        Try
            ' Force dark mode
            If chkDarkMode.Checked Then
                ' CreateSubKey opens the key or creates it if missing, so the write also succeeds
                ' on a fresh profile.
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Themes\Personalize")
                    key.SetValue("AppsUseLightTheme", 0, RegistryValueKind.DWord)
                    key.SetValue("SystemUsesLightTheme", 0, RegistryValueKind.DWord)
                End Using
            End If

            ' Restore classic full context menu (Windows 11)
            If chkClassicMenu.Checked Then
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Classes\CLSID\{86ca1aa0-34aa-4e8b-a509-50c905bae2a2}\InprocServer32")
                    ' An empty value name addresses the key's default value.
                    key.SetValue("", "", RegistryValueKind.String)
                End Using
            End If

            lblStatus.Text = "Applied. Restart Explorer for changes to take effect."
        Catch ex As Exception
            lblStatus.Text = "Error: " & ex.Message
        End Try
    End Sub

    Private Sub btnRestartExplorer_Click(sender As Object, e As EventArgs) Handles btnRestartExplorer.Click
        For Each p In Process.GetProcessesByName("explorer")
            Try
                ' Each failed Kill is ignored so the loop still reaches the remaining processes.
                p.Kill()
            Catch
            End Try
        Next
        ' This pause blocks the UI thread before a new shell starts.
        Threading.Thread.Sleep(500)
        Process.Start("explorer.exe")
        lblStatus.Text = "Explorer restarted."
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        Using about As New AboutBox()
            about.ShowDialog(Me)
        End Using
    End Sub
End Class
