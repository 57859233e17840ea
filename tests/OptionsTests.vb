''' <summary>
''' Checks two Options effects while the main window is open. CheckWindows must write and remove a
''' Jubiho value under the current user's Run key and set StartWindows. The gray theme and the
''' update check must hold across a restart, which is CloseForms then ShowMain, so JMain_Load reads
''' the saved settings: gray toolbar images, and About shown because AutoUpdate is set.
''' </summary>
Public Class OptionsTests
    Inherits FormsTest

    <Fact>
    Public Sub StartWithWindowsWritesAndRemovesTheRunValue()
        ' The key that Windows always has; Mono's own registry lacks it. Each check opens it anew,
        ' as Options closes its own handle.
        Const run = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"
        ' Creating the key first gives GetValue a key to read on a registry that starts without
        ' it.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").Close()
        ShowMain()
        Dim options = Global.Jubiho.My.MyProject.Forms.Options
        options.Show()

        options.CheckWindows.Checked = True
        Assert.EndsWith("Jubiho.exe", CStr(Microsoft.Win32.Registry.GetValue(run, "Jubiho", Nothing)))
        Assert.True(Global.Jubiho.My.MySettings.Default.StartWindows)
        options.CheckWindows.Checked = False
        Assert.Null(Microsoft.Win32.Registry.GetValue(run, "Jubiho", Nothing))
    End Sub

    <Fact>
    Public Sub ChosenThemeAndUpdateCheckAreShownAfterARestart()
        Dim main = ShowMain()
        Dim options = Global.Jubiho.My.MyProject.Forms.Options
        options.Show()
        options.ThemeGray.PerformClick()
        options.cUpdates.Checked = True
        ' Options changes the open main window's image at once, before any restart.
        Assert.Equal(Gray, PixelOf(main))
        Assert.Equal("ThemeGray", Global.Jubiho.My.MySettings.Default.CTheme)

        CloseForms()
        main = ShowMain()
        Assert.Equal(Gray, PixelOf(main))
        Assert.True(Global.Jubiho.My.MyProject.Forms.About.Visible)
        options = Global.Jubiho.My.MyProject.Forms.Options
        options.Show()
        Assert.True(options.ThemeGray.Checked)
        Assert.True(options.cUpdates.Checked)
    End Sub

    ''' <summary>
    ''' Colors are compared as ARGB integers because Color equality also compares names, and
    ''' GetPixel returns an unnamed color.
    ''' </summary>
    Private ReadOnly Gray As Integer = Color.FromArgb(128, 128, 128).ToArgb()

    Private Function PixelOf(ByVal main As Global.Jubiho.JMain) As Integer
        ' Reads one point of the bottom toolbar's image, which both JMain_Load and Options set
        ' from the theme.
        Return CType(main.ToolStrip2.BackgroundImage, Bitmap).GetPixel(8, 8).ToArgb()
    End Function
End Class
