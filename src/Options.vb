' Loads saved preferences into the form's controls and writes each change back as a control is
' toggled. The startup box adds or removes a value named Jubiho under the current user's Run
' registry key, pointing at the executable in the app's base directory. The update box saves
' AutoUpdate at once. The theme radio buttons restyle JMain's two tool strips with stretched
' images and record the choice in CTheme, which Options_Load reads back to pick a button.
Imports Microsoft.Win32

Public Class Options

    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failing step is skipped, so the form still opens with whatever settings did load.
        On Error Resume Next
        ' Assigning Checked raises CheckWindows_CheckedChanged when the value changes, so loading
        ' can write or delete the Run entry.
        CheckWindows.Checked = My.Settings.StartWindows
        cUpdates.Checked = My.Settings.AutoUpdate
        ' The saved theme's button is checked here, not in the designer, where checking Yellow
        ' would raise its handler and overwrite CTheme before this line reads it.
        If My.Settings.CTheme = "ThemeGray" Then ThemeGray.Checked = True Else ThemeYellow.Checked = True
        NoteTitles.Text = "Sample Title"
        NoteTitles2.Text = "Sample Title"
    End Sub

    Private Sub CheckWindows_CheckedChanged(sender As Object, e As EventArgs) Handles CheckWindows.CheckedChanged

        If CheckWindows.Checked = True Then
            My.Settings.StartWindows = CheckWindows.Checked
            AddCurrentKey("Jubiho", AppDomain.CurrentDomain.BaseDirectory + "Jubiho.exe")
        ElseIf CheckWindows.Checked = False Then
            My.Settings.StartWindows = CheckWindows.Checked
            RemoveCurrentKey("Jubiho")
        End If

    End Sub

    Private Sub AddCurrentKey(name As String, path As String)

        Dim startup As Microsoft.Win32.RegistryKey
        ' The True argument opens the key writable, which SetValue needs; an existing value with
        ' the same name is overwritten.
        startup = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        startup.SetValue(name, path)
        startup.Close()

    End Sub
    Private Sub RemoveCurrentKey(name As String)

        Dim startup As Microsoft.Win32.RegistryKey = _
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' The False argument means no exception when the value is already absent.
        startup.DeleteValue(name, False)
        startup.Close()

    End Sub


    Private Sub cUpdates_CheckedChanged(sender As Object, e As EventArgs) Handles cUpdates.CheckedChanged

        If cUpdates.Checked = True Then
            My.Settings.AutoUpdate = cUpdates.Checked
            My.Settings.Save()

        ElseIf cUpdates.Checked = False Then
            My.Settings.AutoUpdate = cUpdates.Checked
            My.Settings.Save()
        End If

    End Sub

    Private Sub ThemeYellow_CheckedChanged_1(sender As Object, e As EventArgs) Handles ThemeYellow.CheckedChanged

        ' Switching themes raises this on the button being unchecked too; only the newly checked
        ' button applies images.
        If ThemeYellow.Checked = True Then
            JMain.ToolStrip1.BackgroundImage = My.Resources.yellow_top
            JMain.ToolStrip1.BackgroundImageLayout = ImageLayout.Stretch
            JMain.ToolStrip2.BackgroundImage = My.Resources.yellow_bottom
            JMain.ToolStrip2.BackgroundImageLayout = ImageLayout.Stretch
            My.Settings.CTheme = "ThemeYellow"
        End If

    End Sub

    Private Sub ThemeGray_CheckedChanged(sender As Object, e As EventArgs) Handles ThemeGray.CheckedChanged

        If ThemeGray.Checked = True Then
            JMain.ToolStrip1.BackgroundImage = My.Resources.gray_top
            JMain.ToolStrip1.BackgroundImageLayout = ImageLayout.Stretch
            JMain.ToolStrip2.BackgroundImage = My.Resources.gray_bottom
            JMain.ToolStrip2.BackgroundImageLayout = ImageLayout.Stretch
            My.Settings.CTheme = "ThemeGray"
        End If

    End Sub

End Class
