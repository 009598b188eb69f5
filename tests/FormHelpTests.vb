Imports DevComponents.DotNetBar

''' <summary>
''' Each test gets a new instance, so the help window is reopened through the main window's About
''' item every time, and WindowTest's Dispose closes every open form after each test.
''' </summary>
Public Class FormHelpTests
    Inherits WindowTest

    Private ReadOnly help As Global.LordaTra.FormHelp

    Public Sub New()
        StartMainForm().AboutToolStripMenuItem.PerformClick()
        help = Global.LordaTra.My.MyProject.Forms.FormHelp
    End Sub

    Private Sub ClickTabHeader(x As Integer)
        ' A y of 10 falls in the 26-pixel header strip, and the stub maps x to a tab by integer
        ' division by 80: x 120 selects index 1, x 40 selects index 0.
        Raise(help.TabControl1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, 10, 0))
    End Sub

    <Fact>
    Public Sub OpensOnAboutAndAHeaderClickShowsItsTab()
        Assert.True(help.TabItem1.IsSelected)
        Assert.True(help.TextBoxX1.Visible)
        Assert.False(help.TabControlPanel2.Visible)

        ClickTabHeader(120)
        Assert.True(help.TabItem2.IsSelected)
        Assert.True(help.TextBoxX2.Visible)
        Assert.False(help.TabControlPanel1.Visible)

        ClickTabHeader(40)
        Assert.True(help.TabControlPanel1.Visible)
    End Sub

    <Fact>
    Public Sub ContributorsMoveUpAPixelATickAndWrapPastMinus490()
        ' Stopping the timer keeps its own ticks from moving the label between reading Top and the
        ' check, so only the raised tick counts.
        help.TCONTRIBUTE.Stop()
        Dim top = help.Label7.Top
        Raise(help.TCONTRIBUTE, "OnTick", EventArgs.Empty)
        Assert.Equal(top - 1, help.Label7.Top)

        help.Label7.Top = -490
        Raise(help.TCONTRIBUTE, "OnTick", EventArgs.Empty)
        Assert.Equal(260, help.Label7.Top)
    End Sub

    <Fact>
    Public Sub HoverPausesInRedWithABalloonThatClosesAfter7SecondsAndLeaveResumes()
        Raise(help.Label7, "OnMouseHover", EventArgs.Empty)
        Assert.False(help.TCONTRIBUTE.Enabled)
        Assert.Equal(Color.Red, help.Label7.ForeColor)
        Dim balloon = help.OwnedForms.OfType(Of Balloon).Single()
        Assert.True(balloon.Visible)
        Assert.NotNull(balloon.CaptionImage)
        Assert.Equal("Tips and Information :)", balloon.CaptionText)
        Assert.Contains("donation", balloon.Text)

        ' Pumping messages lets the balloon's close timer fire; ten seconds caps the wait, and the
        ' range of 6.5 to 8 seconds allows for timer and polling delay around 7 seconds.
        Dim clock = Stopwatch.StartNew()
        While Not balloon.IsDisposed AndAlso clock.Elapsed.TotalSeconds < 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Assert.True(balloon.IsDisposed)
        Assert.InRange(clock.Elapsed.TotalSeconds, 6.5, 8)

        Raise(help.Label7, "OnMouseLeave", EventArgs.Empty)
        Assert.True(help.TCONTRIBUTE.Enabled)
        Assert.Equal(Color.Black, help.Label7.ForeColor)
    End Sub
End Class
