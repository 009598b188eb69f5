Public Class FormSetting

    Private Sub TBALANCE_Scroll(sender As Object, e As EventArgs) Handles TBALANCE.Scroll
        Try
            ' Slider spans -100 (left) to 100 (right), as the balance does.
            PlayeriNaVB.AxWindowsMediaPlayer1.settings.balance = TBALANCE.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CRESET_CheckedChanged(sender As Object, e As EventArgs) Handles CRESET.CheckedChanged
        Try
            ' Ticking recentres the balance and the slider; unticking leaves both.
            If CRESET.Checked Then
                TBALANCE.Value = 0
                PlayeriNaVB.AxWindowsMediaPlayer1.settings.balance = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
