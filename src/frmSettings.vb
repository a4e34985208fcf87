' Edits the program's user settings in a dialog. Load copies My.Settings into check boxes and two
' interval controls. Every change handler bumps a counter and enables Apply. Sacuvaj writes back
' only the values that differ, then saves and disables Apply. When callingForm is set, changes are
' also pushed live into it: its topmost flag, its menu check and the intervals of its two timers.
' callingForm must be assigned before the dialog loads, because Load un-maximizes it and
' FormClosed restores the remembered state.
Imports Microsoft.Win32
Public Class frmSettings
    ''' <summary>
    ''' Counts change events since the last save; Sacuvaj resets it to zero.
    ''' </summary>
    Dim _brojPromena As Integer = 0
    ''' <summary>
    ''' Set by the opener before showing the dialog; every use checks for Nothing, so the dialog
    ''' also runs without a caller.
    ''' </summary>
    Public callingForm As frmMain
    ''' <summary>
    ''' Window state to restore on close. It is written only when the caller was maximized;
    ''' otherwise it keeps the enum default, Normal.
    ''' </summary>
    Dim callingFormSize As Windows.Forms.FormWindowState
    ''' <summary>
    ''' Each setting is written only when its control differs from the stored value. The caller's
    ''' window, menu item and timers are updated immediately, so only the proxy option needs a
    ''' restart.
    ''' </summary>
    Private Sub Sacuvaj()
        If My.Settings.AlwaysOnTop = chkOnTop.CheckState Then
        Else
            My.Settings.AlwaysOnTop = chkOnTop.CheckState
            ' The caller's topmost flag and its menu check are kept in step with the setting.
            If callingForm IsNot Nothing Then
                callingForm.TopMost = My.Settings.AlwaysOnTop
                callingForm.AlwaysOnTopToolStripMenuItem.Checked = My.Settings.AlwaysOnTop
            End If

        End If
        If My.Settings.StartWithWindows = chkStartWithWindows.CheckState Then
        Else
            My.Settings.StartWithWindows = chkStartWithWindows.CheckState
            ' Writes to the current user's Run key, so Windows starts the program at this user's
            ' logon; unlike LocalMachine, any user may write it.
            Dim registryKey As RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)

            ' Checked stores the full executable path under a fixed value name. Unchecked deletes
            ' that value, passing False so that a missing value raises no error.
            If chkStartWithWindows.CheckState = CheckState.Checked Then
                ' add to windows startup
                registryKey.SetValue("FacebookIntoDesktop", (Application.StartupPath & "\" & System.IO.Path.GetFileName(Application.ExecutablePath)))
                registryKey.Close()
            Else
                ' remove from windows startup
                Try
                    registryKey.DeleteValue("FacebookIntoDesktop", False)
                Catch ex As Exception

                End Try
                registryKey.Close()

            End If
        End If
        If My.Settings.NotifyFriend = chkNotifyFriendRequests.CheckState Then
        Else
            My.Settings.NotifyFriend = chkNotifyFriendRequests.CheckState
        End If

        If My.Settings.NotifyMessage = chkNotifyMessage.CheckState Then
        Else
            My.Settings.NotifyMessage = chkNotifyMessage.CheckState
        End If

        If My.Settings.NotifyNotification = chkNotifyNotification.CheckState Then
        Else
            My.Settings.NotifyNotification = chkNotifyNotification.CheckState
        End If

        If My.Settings.NotifyPoke = chkNotifyPokes.CheckState Then
        Else
            My.Settings.NotifyPoke = chkNotifyPokes.CheckState
        End If

        If My.Settings.NotifyShare = chkNotifyShares.CheckState Then
        Else
            My.Settings.NotifyShare = chkNotifyShares.CheckState
        End If

        If My.Settings.FacebookNotifierInterval = FacebookNotifierInterval.Value Then
        Else
            My.Settings.FacebookNotifierInterval = FacebookNotifierInterval.Value
            ' The new interval goes straight into the caller's timer, so the next tick uses it
            ' without a restart.
            If callingForm IsNot Nothing Then callingForm.tmrNotifier.Interval = FacebookNotifierInterval.Value
        End If

        If My.Settings.WeatherNotifierInterval = WeatherNotifierInterval.Value Then
        Else
            My.Settings.WeatherNotifierInterval = WeatherNotifierInterval.Value
            If callingForm IsNot Nothing Then callingForm.tmrWeather.Interval = WeatherNotifierInterval.Value
        End If
        Dim boolTmp As Boolean
        ' Only Checked and Unchecked set boolTmp; an indeterminate box leaves it at its default,
        ' False.
        If chkUseBuiltInProxy.CheckState = CheckState.Checked Then
            boolTmp = True
        ElseIf chkUseBuiltInProxy.CheckState = CheckState.Unchecked Then
            boolTmp = False
        End If
        ' The proxy choice is not pushed to the caller; the user is told to restart instead.
        If My.Settings.UseBuiltInProxy <> boolTmp Then
            My.Settings.UseBuiltInProxy = boolTmp
            MsgBox("Changes will take effect when you restart FaceBook @DeskTop!!")
        End If
        ' Persists the settings to the user config. Clearing the counter and disabling Apply mark
        ' the dialog as matching the stored values.
        My.Settings.Save()
        _brojPromena = 0
        btnApply.Enabled = False
    End Sub
    ''' <summary>
    ''' OK saves and then closes the dialog.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Sacuvaj()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving; nothing is stored until Sacuvaj runs, so the edits are dropped.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves but keeps the dialog open for further edits.
    ''' </summary>
    Private Sub btnApply_Click(sender As System.Object, e As System.EventArgs) Handles btnApply.Click
        Sacuvaj()
    End Sub

    Private Sub frmSettings_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Restores the state saved in Load. For a caller that was not maximized, this sets Normal.
        If callingForm IsNot Nothing Then callingForm.WindowState = callingFormSize
    End Sub

    Private Sub frmSettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If callingForm IsNot Nothing Then
            ' The caller is un-maximized while the dialog is open, and its previous state is
            ' remembered for FormClosed.
            If callingForm.WindowState = FormWindowState.Maximized Then
                callingFormSize = callingForm.WindowState
                callingForm.WindowState = FormWindowState.Normal
            End If

        End If
        ' The boxes mirror the stored values. The CheckedChanged handlers are wired with Handles,
        ' so any box whose state changes here also counts as a change and enables Apply.
        If My.Settings.AlwaysOnTop = True Then
            chkOnTop.CheckState = CheckState.Checked

        Else
            chkOnTop.CheckState = CheckState.Unchecked
        End If
        If My.Settings.StartWithWindows = True Then
            chkStartWithWindows.CheckState = CheckState.Checked

        Else
            chkStartWithWindows.CheckState = CheckState.Unchecked
        End If
        '  END "General"

        ' BEGIN "Notifications"


        If My.Settings.NotifyFriend = True Then
            chkNotifyFriendRequests.CheckState = CheckState.Checked

        Else
            chkNotifyFriendRequests.CheckState = CheckState.Unchecked
        End If

        If My.Settings.NotifyMessage = True Then
            chkNotifyMessage.CheckState = CheckState.Checked

        Else
            chkNotifyMessage.CheckState = CheckState.Unchecked
        End If

        If My.Settings.NotifyNotification = True Then
            chkNotifyNotification.CheckState = CheckState.Checked

        Else
            chkNotifyNotification.CheckState = CheckState.Unchecked
        End If

        If My.Settings.NotifyPoke = True Then
            chkNotifyPokes.CheckState = CheckState.Checked

        Else
            chkNotifyPokes.CheckState = CheckState.Unchecked
        End If

        If My.Settings.NotifyShare = True Then
            chkNotifyShares.CheckState = CheckState.Checked

        Else
            chkNotifyShares.CheckState = CheckState.Unchecked
        End If
        ' END "Notification"

        ' BEGIN "Connection"
        ToolTip1.SetToolTip(chkUseBuiltInProxy, "* Slower loading of Facebook." & vbNewLine & "* Some options are disabled (i.e chat).")
        If My.Settings.UseBuiltInProxy = True Then
            chkUseBuiltInProxy.CheckState = CheckState.Checked

        Else
            chkUseBuiltInProxy.CheckState = CheckState.Unchecked
        End If
        ' END "Connection"
        FacebookNotifierInterval.Value = My.Settings.FacebookNotifierInterval
        WeatherNotifierInterval.Value = My.Settings.WeatherNotifierInterval

    End Sub

    ''' <summary>
    ''' One handler serves every check box except start-with-Windows; any edit enables Apply.
    ''' </summary>
    Private Sub chkOnTop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkOnTop.CheckedChanged, chkNotifyFriendRequests.CheckedChanged, chkNotifyMessage.CheckedChanged, chkNotifyNotification.CheckedChanged, chkNotifyPokes.CheckedChanged, chkNotifyShares.CheckedChanged, chkUseBuiltInProxy.CheckedChanged
        _brojPromena = _brojPromena + 1
        btnApply.Enabled = True

    End Sub

    Private Sub chkStartWithWindows_CheckedChanged(sender As Object, e As EventArgs) Handles chkStartWithWindows.CheckedChanged
        _brojPromena = _brojPromena + 1
        btnApply.Enabled = True
    End Sub

    ''' <summary>
    ''' Shared by both interval controls, so changing either enables Apply.
    ''' </summary>
    Private Sub FacebookNotifierInterval_ValueChanged(sender As System.Object, e As System.EventArgs) Handles FacebookNotifierInterval.ValueChanged, WeatherNotifierInterval.ValueChanged
        _brojPromena = _brojPromena + 1
        btnApply.Enabled = True
    End Sub

    Private Sub chkUseBuiltInProxy_MouseHover(sender As Object, e As EventArgs) Handles chkUseBuiltInProxy.MouseHover
        ' Switching the tooltip off and on resets it, so the proxy hint shows again on each hover.
        ToolTip1.Active = False
        ToolTip1.Active = True
    End Sub
End Class
