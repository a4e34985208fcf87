<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests write the shared My.Settings, which is why the assembly attribute above runs them one at a
''' time.
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub ShownMainWindowAppliesSavedSettingsAndTogglesAlwaysOnTop()
        ' Set before the form exists, because Show raises Load, which reads them.
        My.Settings.AlwaysOnTop = True
        My.Settings.FacebookNotifierInterval = "1234"
        My.Settings.WeatherNotifierInterval = "5678"
        Using main As New frmMain
            main.Show()
            Assert.True(main.TopMost)
            Assert.True(main.AlwaysOnTopToolStripMenuItem.Checked)
            Assert.Equal(1234, main.tmrNotifier.Interval)
            Assert.Equal(5678, main.tmrWeather.Interval)

            ' Click arrives after the check has flipped, so each click toggles TopMost and the
            ' saved flag together.
            main.AlwaysOnTopToolStripMenuItem.PerformClick()
            Assert.False(main.TopMost)
            Assert.False(My.Settings.AlwaysOnTop)
            main.AlwaysOnTopToolStripMenuItem.PerformClick()
            Assert.True(main.TopMost)
            Assert.True(My.Settings.AlwaysOnTop)
        End Using
    End Sub
End Class
