' Stand-in for DevComponents.DotNetBar, a commercial control library that no registry serves.
' It holds only the types and members that FormHelp uses, written from those callers.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar
    Public Enum eBallonStyle
        Alert
    End Enum

    Public Enum eAlertAnimation
        TopToBottom
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    <Flags()> Public Enum eBorderSide
        Left = 1
        Right = 2
        Bottom = 4
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eTabItemColor
        Yellow
    End Enum

    Public Class ColorEx
        Public Property Color As Color
    End Class

    Public Class ElementStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    ''' <summary>A tab of a TabControl: its header's text and colours, and the panel it shows.</summary>
    Public Class TabItem
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property Text As String
        Public Property AttachedControl As Control
        Public Property BackColor As Color = SystemColors.ControlLightLight
        Public Property BackColor2 As Color = SystemColors.Control
        Public Property TextColor As Color = SystemColors.ControlText
        ''' <summary>
        ''' Stored only: this stub paints headers from BackColor, BackColor2 and TextColor, while
        ''' DotNetBar applies a preset colour scheme chosen by this value.
        ''' </summary>
        Public Property PredefinedColor As eTabItemColor

        Public ReadOnly Property IsSelected As Boolean
            Get
                Dim owner = TryCast(AttachedControl?.Parent, TabControl)
                Return owner IsNot Nothing AndAlso owner.SelectedTab Is Me
            End Get
        End Property
    End Class

    ''' <summary>Draws a header for each tab and shows the selected tab's panel below them.</summary>
    Public Class TabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderWidth As Integer = 80, HeaderHeight As Integer = 26
        Private initializing As Boolean
        Private index As Integer

        ''' <summary>
        ''' Ignored here, so headers cannot be dragged; in DotNetBar, True lets the user reorder
        ''' tabs by dragging them.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        ''' <summary>
        ''' Ignored here, where every header is 80 pixels wide with no navigation box; DotNetBar
        ''' lays the tabs out by this value.
        ''' </summary>
        Public Property TabLayoutType As eTabLayoutType
        Public ReadOnly Property Tabs As New List(Of TabItem)

        ' The designer sets the index before it adds the tabs: it is applied at EndInit.
        Public Property SelectedTabIndex As Integer
            Get
                Return index
            End Get
            Set(value As Integer)
                index = value
                If Not initializing Then ShowSelected()
            End Set
        End Property

        Friend ReadOnly Property SelectedTab As TabItem
            Get
                Return If(index >= 0 AndAlso index < Tabs.Count, Tabs(index), Nothing)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, HeaderHeight, Width, Math.Max(0, Height - HeaderHeight))
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            For Each item In Tabs
                item.AttachedControl.Visible = item Is SelectedTab
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Y < HeaderHeight AndAlso e.X \ HeaderWidth < Tabs.Count Then SelectedTabIndex = e.X \ HeaderWidth
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i = 0 To Tabs.Count - 1
                Dim item = Tabs(i)
                Dim header As New Rectangle(i * HeaderWidth, 0, HeaderWidth - 1, HeaderHeight - 1)
                Using brush As New LinearGradientBrush(header, item.BackColor, item.BackColor2, 90)
                    e.Graphics.FillRectangle(brush, header)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, header)
                Dim headerFont = If(item Is SelectedTab AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
                TextRenderer.DrawText(e.Graphics, item.Text, headerFont, header, item.TextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
    End Class

    ''' <summary>The panel of a tab, painted in its Style's gradient and border.</summary>
    Public Class TabControlPanel
        Inherits Panel

        Public Property DisabledBackColor As Color
        Public Property TabItem As TabItem
        Public ReadOnly Property Style As New ElementStyle

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim r = ClientRectangle
            If r.Width = 0 OrElse r.Height = 0 Then Return
            Using brush As New LinearGradientBrush(r, Style.BackColor1.Color, Style.BackColor2.Color, Style.GradientAngle)
                e.Graphics.FillRectangle(brush, r)
            End Using
            If Style.Border <> eBorderType.SingleLine Then Return
            Using pen As New Pen(Style.BorderColor.Color)
                If Style.BorderSide.HasFlag(eBorderSide.Left) Then e.Graphics.DrawLine(pen, 0, 0, 0, r.Bottom - 1)
                If Style.BorderSide.HasFlag(eBorderSide.Right) Then e.Graphics.DrawLine(pen, r.Right - 1, 0, r.Right - 1, r.Bottom - 1)
                If Style.BorderSide.HasFlag(eBorderSide.Bottom) Then e.Graphics.DrawLine(pen, 0, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub
    End Class

    Namespace Controls
        Public Class TextBoxX
            Inherits TextBox

            ''' <summary>
            ''' Never drawn here, so the box shows a plain TextBox border; DotNetBar's TextBoxX
            ''' draws its border from this style.
            ''' </summary>
            Public ReadOnly Property Border As New ElementStyle
        End Class
    End Namespace

    ''' <summary>Holds the balloon settings that are set on it; nothing registers a control with it.</summary>
    Public Class BalloonTip
        Inherits Component

        ''' <summary>
        ''' Never raised by this stub; DotNetBar's BalloonTip raises it before it shows a balloon.
        ''' </summary>
        Public Event BalloonDisplaying As EventHandler
        Public Property AutoCloseTimeOut As Integer
        Public Property CaptionImage As Image
        Public Property Enabled As Boolean
        Public Property ShowBalloonOnFocus As Boolean
        ''' <summary>
        ''' Always Nothing here, as nothing sets it; in DotNetBar it gives the balloon being shown.
        ''' </summary>
        Public ReadOnly Property BalloonControl As Balloon
    End Class

    ''' <summary>A small window, owned by Owner, with a caption image, caption and text.</summary>
    Public Class Balloon
        Inherits Form

        Private ReadOnly closeTimer As New Timer
        Private takeFocus As Boolean = True

        Public Property Style As eBallonStyle
        Public Property CaptionImage As Image
        Public Property CaptionText As String
        Public Property AlertAnimation As eAlertAnimation
        Public Property AutoClose As Boolean
        Public Property AutoCloseTimeOut As Integer
        ''' <summary>
        ''' These and AlertAnimation are stored but unused: this stub draws a plain rectangle that
        ''' neither animates nor points, unlike DotNetBar's Balloon, which draws a tip toward its
        ''' control.
        ''' </summary>
        Public Property TipOffset As Integer
        Public Property TipLength As Integer

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.Manual
            ShowInTaskbar = False
            BackColor = SystemColors.Info
            AddHandler closeTimer.Tick, Sub() Close()
            AddHandler FormClosed, Sub() closeTimer.Dispose()
        End Sub

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Math.Max(If(CaptionImage Is Nothing, 0, CaptionImage.Height), Font.Height) + 8
            End Get
        End Property

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return Not takeFocus
            End Get
        End Property

        Public Sub AutoResize()
            Dim textSize = TextRenderer.MeasureText(Text, Font, New Size(300, 0), TextFormatFlags.WordBreak)
            ClientSize = New Size(Math.Max(textSize.Width, 200) + 16, CaptionHeight + textSize.Height + 16)
        End Sub

        ' Opens beside the part of the control that its parent shows, on its left, so as not to cover it.
        Public Overloads Sub Show(referenceControl As Control, balloonFocus As Boolean)
            Dim parent = referenceControl.Parent
            Dim shown = Rectangle.Intersect(referenceControl.Bounds, parent.ClientRectangle)
            Location = parent.PointToScreen(New Point(shown.Left - Width, shown.Top))
            takeFocus = balloonFocus
            If AutoClose Then
                closeTimer.Interval = AutoCloseTimeOut * 1000
                closeTimer.Start()
            End If
            Show()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim left = 8
            If CaptionImage IsNot Nothing Then
                e.Graphics.DrawImage(CaptionImage, 8, 8)
                left += CaptionImage.Width + 4
            End If
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, CaptionText, bold, New Point(left, 8), ForeColor)
            End Using
            Dim body As New Rectangle(8, CaptionHeight + 8, ClientSize.Width - 16, ClientSize.Height - CaptionHeight - 16)
            TextRenderer.DrawText(e.Graphics, Text, Font, body, ForeColor, TextFormatFlags.WordBreak)
            e.Graphics.DrawRectangle(SystemPens.InfoText, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Sub
    End Class
End Namespace
