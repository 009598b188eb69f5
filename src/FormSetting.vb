Public Class FormSetting

    Private Sub TBALANCE_Scroll(sender As Object, e As EventArgs) Handles TBALANCE.Scroll
        Try
            ' Slider spans 0 to 100, so balance moves only from centre to right.
            PlayeriNaVB.AxWindowsMediaPlayer1.settings.balance = TBALANCE.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CRESET_CheckedChanged(sender As Object, e As EventArgs) Handles CRESET.CheckedChanged
        Try
            ' Unticking also recentres; the slider keeps its position.
            PlayeriNaVB.AxWindowsMediaPlayer1.settings.balance = 0
        Catch ex As Exception

        End Try
    End Sub
End Class
