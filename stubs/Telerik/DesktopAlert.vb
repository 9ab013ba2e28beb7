' Stand-in for Telerik UI for WinForms: RadDesktopAlert. Show pops up a small window with the
' caption, text and image near the bottom right of the screen and closes it after
' AutoCloseDelay seconds. The animation, button and theme settings are accepted and unused.
Namespace Telerik.WinControls.UI

    ''' <summary>
    ''' Placed 8 pixels in from the bottom right of the primary screen's working area whatever
    ''' ScreenPosition holds, and Opacity is never applied; Telerik's RadDesktopAlert uses both.
    ''' </summary>
    Public Class RadDesktopAlert
        Inherits Component

        Public Property AutoCloseDelay As Integer = 5
        Public Property CaptionText As String = ""
        Public Property ContentText As String = ""
        Public Property ContentImage As Image
        Public Property FadeAnimationFrames As Integer
        Public Property FadeAnimationSpeed As Integer
        Public Property Opacity As Single = 1
        Public Property RightToLeft As RightToLeft
        Public Property ScreenPosition As AlertScreenPosition = AlertScreenPosition.BottomRight
        Public Property ShowCloseButton As Boolean
        Public Property ShowOptionsButton As Boolean
        Public Property ShowPinButton As Boolean
        Public Property ThemeName As String

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Show()
            Dim window As New AlertWindow With {.Text = CaptionText, .RightToLeft = RightToLeft}
            window.Controls.Add(New Label With {.Text = ContentText, .Dock = DockStyle.Fill, .Name = "ContentText",
                .TextAlign = ContentAlignment.MiddleCenter})
            window.Controls.Add(New PictureBox With {.Image = ContentImage, .Dock = DockStyle.Left, .Width = 48,
                .SizeMode = PictureBoxSizeMode.CenterImage})
            Dim area = Screen.PrimaryScreen.WorkingArea
            window.Location = New Point(area.Right - window.Width - 8, area.Bottom - window.Height - 8)
            Dim timer As New Timer With {.Interval = Math.Max(1, AutoCloseDelay) * 1000}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       window.Close()
                                   End Sub
            window.Show()
            timer.Start()
        End Sub

        Private Class AlertWindow
            Inherits Form

            Public Sub New()
                FormBorderStyle = FormBorderStyle.FixedToolWindow
                StartPosition = FormStartPosition.Manual
                Size = New Size(320, 110)
                ShowInTaskbar = False
                TopMost = True
            End Sub

            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property
        End Class
    End Class

End Namespace
