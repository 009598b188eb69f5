''' <summary>
''' Opens the settings window from a freshly started main window and checks that its balance slider
''' drives the player's balance. MoveSlider sets the slider's value and then raises Scroll itself,
''' because setting a TrackBar's Value in code does not raise Scroll. The slider's minimum must give
''' a balance of -100, and ticking the reset box must centre both the slider and the balance.
''' </summary>
Public Class FormSettingTests
    Inherits WindowTest

    Private ReadOnly main As Global.LordaTra.PlayeriNaVB = StartMainForm()
    Private ReadOnly settings As Global.LordaTra.FormSetting

    Public Sub New()
        main.SettingsToolStripMenuItem.PerformClick()
        settings = Global.LordaTra.My.MyProject.Forms.FormSetting
    End Sub

    Private Sub MoveSlider(value As Integer)
        settings.TBALANCE.Value = value
        Raise(settings.TBALANCE, "OnScroll", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub SliderSetsThePlayersBalance()
        MoveSlider(35)
        Assert.Equal(35, main.AxWindowsMediaPlayer1.settings.balance)

        MoveSlider(settings.TBALANCE.Minimum)
        Assert.Equal(-100, main.AxWindowsMediaPlayer1.settings.balance)
    End Sub

    <Fact>
    Public Sub TickingResetPutsTheBalanceAndTheSliderBackToTheCentre()
        MoveSlider(35)
        settings.CRESET.Checked = True
        Assert.Equal(0, main.AxWindowsMediaPlayer1.settings.balance)
        Assert.Equal(0, settings.TBALANCE.Value)
    End Sub
End Class
