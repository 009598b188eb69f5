' Runs a help window whose contributor label scrolls upward on a timer. Hovering over the label
' pauses the scrolling, turns the label red and pops up a balloon tip. Moving the mouse away
' restarts the scrolling and turns the label black again. Clicking the label opens a web address.
Imports System.Windows.Forms
Imports System.Resources

Public Class FormHelp
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub FormHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In VB, CInt(True) is -1, so the index set here is -1 when TabItem1 is selected and 0
        ' otherwise.
        TabControl1.SelectedTabIndex = CInt(TabItem1.IsSelected = True)
    End Sub
    Private Sub TCONTRIBUTE_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCONTRIBUTE.Tick
        ' Each tick moves the label up one pixel. Once its top reaches -490, it jumps down 750
        ' pixels to 260 and starts scrolling again.
        If Label7.Top > -490 Then
            Label7.Top = Label7.Top - 1
        Else
            Label7.Top = Label7.Top + 750
        End If
    End Sub


    Private Sub Label7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseHover
        balloonTipFocus.Enabled = True
        BalloonTipHover.Enabled = True

        Dim balloon1 As New DevComponents.DotNetBar.Balloon

        balloon1.Style = DevComponents.DotNetBar.eBallonStyle.Alert
        balloon1.CaptionImage = CType(balloonTipFocus.CaptionImage.Clone(), Image)
        balloon1.CaptionText = "Tips and Information :)"
        balloon1.Text = "Do you want your name and your web/blog URL here? Make a donation and please click this link."
        balloon1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom

        balloon1.AutoResize()
        balloon1.AutoClose = True
        balloon1.AutoCloseTimeOut = 7
        balloon1.Owner = Me

        balloon1.Show(Label7, False)
        ' Stopping the timer holds the label still while the mouse is over it; Label7_MouseLeave
        ' turns it back on.
        TCONTRIBUTE.Enabled = False
        Label7.ForeColor = System.Drawing.Color.Red
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        TCONTRIBUTE.Enabled = True
        Label7.ForeColor = System.Drawing.Color.Black
    End Sub
    Private Sub BalloonTipHover_BalloonDisplaying(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalloonTipHover.BalloonDisplaying
        Dim p As Point = System.Windows.Forms.Control.MousePosition
        ' Moving left by the tip offset and down by the tip length plus 4 places the balloon's tip
        ' just below the cursor.
        p.Offset(-BalloonTipHover.BalloonControl.TipOffset, (BalloonTipHover.BalloonControl.TipLength + 4))
        BalloonTipHover.BalloonControl.Location = p
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        System.Diagnostics.Process.Start("https://www.vendor.example/kontak")
    End Sub
End Class
