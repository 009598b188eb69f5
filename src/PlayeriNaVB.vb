''' <summary>
''' Main window whose Settings and About menu items each show, without blocking, the default
''' instance of the settings window or the help window.
''' </summary>
Public Class PlayeriNaVB

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        FormSetting.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        FormHelp.Show()
    End Sub
End Class
