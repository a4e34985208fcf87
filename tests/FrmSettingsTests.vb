''' <summary>
''' Drives the settings dialog through its buttons and checks the saved settings, the main window it
''' was handed, and the Windows Run registry value. Each test seeds the settings it checks, because
''' saved values carry over from other tests. The dialog is shown modelessly so a test can keep
''' working with it.
''' </summary>
Public Class FrmSettingsTests

    ''' <summary>
    ''' The main window is shown first, so its Load has applied the saved settings before the dialog
    ''' opens.
    ''' </summary>
    Private Shared Function OpenSettings(main As frmMain) As frmSettings
        main.Show()
        Dim settings As New frmSettings
        settings.callingForm = main
        settings.Show()
        Return settings
    End Function

    <Fact>
    Public Sub OkSavesAndPushesToTheMainWindowAndCancelSavesNothing()
        My.Settings.AlwaysOnTop = False
        My.Settings.NotifyPoke = True
        My.Settings.FacebookNotifierInterval = "1000"
        My.Settings.WeatherNotifierInterval = "2000"
        Using main As New frmMain
            Dim settings = OpenSettings(main)
            settings.chkOnTop.Checked = True
            settings.chkNotifyPokes.Checked = False
            settings.FacebookNotifierInterval.Value = 3000
            settings.WeatherNotifierInterval.Value = 4000
            settings.btnOK.PerformClick()
            ' A form closed after a modeless Show is disposed, so this proves OK closed the
            ' dialog.
            Assert.True(settings.IsDisposed)
            Assert.True(My.Settings.AlwaysOnTop)
            Assert.False(My.Settings.NotifyPoke)
            Assert.Equal("3000", My.Settings.FacebookNotifierInterval)
            Assert.Equal("4000", My.Settings.WeatherNotifierInterval)
            ' The saved values must also reach the open main window, not only My.Settings.
            Assert.True(main.TopMost)
            Assert.True(main.AlwaysOnTopToolStripMenuItem.Checked)
            Assert.Equal(3000, main.tmrNotifier.Interval)
            Assert.Equal(4000, main.tmrWeather.Interval)

            settings = OpenSettings(main)
            settings.chkOnTop.Checked = False
            settings.FacebookNotifierInterval.Value = 5000
            ' Cancel leaves the values from the earlier OK in place, both saved and on the main
            ' window.
            settings.btnCancel.PerformClick()
            Assert.True(settings.IsDisposed)
            Assert.True(My.Settings.AlwaysOnTop)
            Assert.Equal("3000", My.Settings.FacebookNotifierInterval)
            Assert.True(main.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub ApplySavesAndStaysOpenAndAChangeEnablesItAgain()
        My.Settings.NotifyShare = True
        Using main As New frmMain
            Dim settings = OpenSettings(main)
            settings.chkNotifyShares.Checked = False
            settings.btnApply.PerformClick()
            Assert.False(My.Settings.NotifyShare)
            ' Apply greys out once nothing is unsaved, and any later edit turns it on again.
            Assert.False(settings.btnApply.Enabled)
            Assert.False(settings.IsDisposed)

            settings.chkNotifyShares.Checked = True
            Assert.True(settings.btnApply.Enabled)
            settings.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutAMainWindowApplySavesTheIntervalsAndTheDialogCloses()
        My.Settings.FacebookNotifierInterval = "1000"
        ' No callingForm is set, so Apply has no window to update and must still save.
        Dim settings As New frmSettings
        settings.Show()
        settings.FacebookNotifierInterval.Value = 2500
        settings.btnApply.PerformClick()
        Assert.Equal("2500", My.Settings.FacebookNotifierInterval)
        settings.Close()
        Assert.True(settings.IsDisposed)
    End Sub

    <Fact>
    Public Sub MaximizedMainWindowIsNormalWhileTheDialogIsOpen()
        Using main As New frmMain
            ' Not shown: Mono on 64-bit reads a shown window's state back from X as Normal.
            main.WindowState = FormWindowState.Maximized
            Dim settings As New frmSettings
            settings.callingForm = main
            settings.Show()
            ' A maximized main window is set to Normal while the dialog is open and goes back to
            ' Maximized when it closes, even by Cancel.
            Assert.Equal(FormWindowState.Normal, main.WindowState)
            settings.btnCancel.PerformClick()
            Assert.Equal(FormWindowState.Maximized, main.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackAfterAReload()
        ' As at a first start: no user.config yet, so every setting holds its default.
        For Each config In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            ' Only config files whose path holds this name are deleted.
            If config.Contains("FacebookIntoDektop.Tests") Then IO.File.Delete(config)
        Next
        ' Reload rereads from disk, so values left in memory by earlier tests give way to
        ' defaults.
        My.Settings.Reload()
        Using main As New frmMain
            Dim settings = OpenSettings(main)
            settings.chkNotifyMessage.Checked = False
            settings.FacebookNotifierInterval.Value = 1500
            settings.btnOK.PerformClick()
        End Using
        ' Reloading after OK shows the values were written to user.config, not just held in
        ' memory.
        My.Settings.Reload()
        Assert.False(My.Settings.NotifyMessage)
        Assert.Equal("1500", My.Settings.FacebookNotifierInterval)
        ' This setting was never changed, so it comes back as its default, which reaches the file
        ' through the SettingsSaving handler in MySettings.
        Assert.Equal("2000000", My.Settings.WeatherNotifierInterval)
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesAndRemovesTheUsersRunValue()
        My.Settings.StartWithWindows = False
        Using main As New frmMain
            Dim settings = OpenSettings(main)
            settings.chkStartWithWindows.Checked = True
            settings.btnOK.PerformClick()
            Assert.True(My.Settings.StartWithWindows)
            ' The current user's Run key lists programs started at logon, and OK with the box
            ' checked writes this program's full path there.
            Dim run = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
            Assert.Equal(Application.StartupPath & "\" & IO.Path.GetFileName(Application.ExecutablePath), run.GetValue("FacebookIntoDesktop"))

            settings = OpenSettings(main)
            settings.chkStartWithWindows.Checked = False
            settings.btnOK.PerformClick()
            ' Unchecking and pressing OK deletes the value again.
            Assert.Null(run.GetValue("FacebookIntoDesktop"))
        End Using
    End Sub
End Class
