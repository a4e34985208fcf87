''' <summary>
''' Main window that applies the saved always-on-top flag and timer intervals when it loads, keeps
''' TopMost, the menu check and the saved flag in step, and opens the settings and about dialogs.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = My.Settings.AlwaysOnTop
        AlwaysOnTopToolStripMenuItem.Checked = My.Settings.AlwaysOnTop
        ' Interval settings hold strings such as "1234", which VB converts to Integer milliseconds
        ' on assignment.
        tmrNotifier.Interval = My.Settings.FacebookNotifierInterval
        tmrWeather.Interval = My.Settings.WeatherNotifierInterval
    End Sub

    Private Sub AlwaysOnTopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        ' CheckOnClick has already flipped Checked when Click is raised.
        Me.TopMost = AlwaysOnTopToolStripMenuItem.Checked
        My.Settings.AlwaysOnTop = AlwaysOnTopToolStripMenuItem.Checked
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim settings As New frmSettings
        ' Handing over this window lets the dialog push saved changes back onto it.
        settings.callingForm = Me
        settings.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub
End Class
