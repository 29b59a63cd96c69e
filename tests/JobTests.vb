''' <summary>
''' Drives the theme fixer's main window through its buttons and checks the status text and the
''' HKEY_CURRENT_USER values that Apply Fixes writes. Apply and RemoveKeys share the key paths in
''' the constants: each apply starts with both keys removed, and the dark-mode and classic-menu
''' tests remove them again in Finally so later tests start from the same state. The About test
''' reaches the dialog through a timer, and the restart test starts its own explorer process and
''' ends every explorer process afterwards.
''' </summary>
Public Class JobTests
    Private Const PersonalizeKey As String = "Software\Microsoft\Windows\CurrentVersion\Themes\Personalize"
    Private Const ClsidKey As String = "Software\Classes\CLSID\{86ca1aa0-34aa-4e8b-a509-50c905bae2a2}"
    Private Const ClassicMenuKey As String = ClsidKey & "\InprocServer32"
    ''' <summary>
    ''' Expected status after any apply, including one with nothing ticked.
    ''' </summary>
    Private Const Applied As String = "Applied. Restart Explorer for changes to take effect."

    ' Ticks the given boxes on a shown main window, clicks Apply Fixes and returns the status text.
    Private Shared Function Apply(darkMode As Boolean, classicMenu As Boolean) As String
        ' Clearing first means leftover values cannot make the registry assertions pass.
        RemoveKeys()
        Using form As New Form1()
            form.Show()
            form.chkDarkMode.Checked = darkMode
            form.chkClassicMenu.Checked = classicMenu
            form.btnApply.PerformClick()
            Return form.lblStatus.Text
        End Using
    End Function

    Private Shared Sub RemoveKeys()
        ' Passing False makes a missing key a no-op instead of an exception.
        Registry.CurrentUser.DeleteSubKeyTree(PersonalizeKey, False)
        ' Deleting the CLSID key also removes its InprocServer32 subkey.
        Registry.CurrentUser.DeleteSubKeyTree(ClsidKey, False)
    End Sub

    <Fact>
    Public Sub MainWindowOpens()
        Using form As New Form1()
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal("Rectify11 - Theme Fixer", form.Text)
            Assert.Equal("Ready.", form.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ForceDarkModeWritesBothValuesAsDWordZero()
        Try
            Assert.Equal(Applied, Apply(True, False))
            Using key = Registry.CurrentUser.OpenSubKey(PersonalizeKey)
                For Each name In {"AppsUseLightTheme", "SystemUsesLightTheme"}
                    Assert.Equal(0, key.GetValue(name))
                    Assert.Equal(RegistryValueKind.DWord, key.GetValueKind(name))
                Next
            End Using
            ' Ticking only dark mode must leave the classic menu key absent.
            Assert.Null(Registry.CurrentUser.OpenSubKey(ClassicMenuKey))
        Finally
            RemoveKeys()
        End Try
    End Sub

    <Fact>
    Public Sub ClassicMenuWritesEmptyDefaultValue()
        Try
            Assert.Equal(Applied, Apply(False, True))
            Using key = Registry.CurrentUser.OpenSubKey(ClassicMenuKey)
                ' An empty name reads the key's default value.
                Assert.Equal("", key.GetValue(""))
                Assert.Equal(RegistryValueKind.String, key.GetValueKind(""))
            End Using
            Assert.Null(Registry.CurrentUser.OpenSubKey(PersonalizeKey))
        Finally
            RemoveKeys()
        End Try
    End Sub

    <Fact>
    Public Sub ApplyWithNothingTickedWritesNoKey()
        Assert.Equal(Applied, Apply(False, False))
        Assert.Null(Registry.CurrentUser.OpenSubKey(PersonalizeKey))
        Assert.Null(Registry.CurrentUser.OpenSubKey(ClassicMenuKey))
    End Sub

    <Fact>
    Public Sub AboutOpensWithIconAndOkClosesIt()
        Dim seen As AboutBox = Nothing
        Dim hadIcon As Boolean = False
        ' The About box is inspected from a Windows Forms timer tick, which runs while the
        ' btnAbout click has not yet returned. The timer polls every 200 ms until a visible
        ' AboutBox exists, records whether its picture has an image, then clicks OK to close it.
        Using form As New Form1(), timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    seen = Application.OpenForms.OfType(Of AboutBox)().FirstOrDefault()
                    If seen Is Nothing OrElse Not seen.Visible Then Return
                    timer.Stop()
                    hadIcon = seen.picIcon.Image IsNot Nothing
                    seen.btnOK.PerformClick()
                End Sub
            form.Show()
            timer.Start()
            form.btnAbout.PerformClick()
        End Using
        Assert.NotNull(seen)
        Assert.True(hadIcon)
        Assert.False(seen.Visible)
    End Sub

    <Fact>
    Public Sub RestartExplorerReplacesTheRunningExplorer()
        Dim running = Process.Start("explorer.exe")
        Try
            Using form As New Form1()
                form.Show()
                form.btnRestartExplorer.PerformClick()
                Assert.Equal("Explorer restarted.", form.lblStatus.Text)
            End Using
            ' The instance started above must exit within 5000 ms.
            Assert.True(running.WaitForExit(5000))
            ' Another explorer process must exist, so a new one was started.
            Assert.Contains(Process.GetProcessesByName("explorer"), Function(p) p.Id <> running.Id)
        Finally
            ' Ends the replacement too, so no explorer stays running after the test.
            For Each p In Process.GetProcessesByName("explorer")
                p.Kill()
            Next
        End Try
    End Sub
End Class
