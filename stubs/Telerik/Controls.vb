' Stand-in for Telerik UI for WinForms: the controls the designers create, each the Windows Forms
' control that does its work, with the extra properties the designers set. Themes are looks only.
Namespace Telerik.WinControls

    Public Enum ElementVisibility
        Visible
        Hidden
        Collapsed
    End Enum

    ''' <summary>An element inside a control; the designers only set its padding or cast it.</summary>
    Public Class RadElement
        Public Property Padding As Padding
    End Class

    ''' <summary>A status-strip item: text, image and Click.</summary>
    Public Class RadItem
        Inherits ToolStripLabel

        Public Property TextWrap As Boolean

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' Hidden and Collapsed both just hide the item, and the getter reports any hidden item as
        ''' Hidden. In Telerik, Hidden keeps the item's space in the layout and only Collapsed gives
        ''' it up.
        ''' </summary>
        Public Property Visibility As ElementVisibility
            Get
                Return If(Visible, ElementVisibility.Visible, ElementVisibility.Hidden)
            End Get
            Set(value As ElementVisibility)
                Visible = (value = ElementVisibility.Visible)
            End Set
        End Property
    End Class

End Namespace

Namespace Telerik.WinControls.Themes

    Public Class Windows7Theme
        Inherits Component
    End Class

    Public Class AquaTheme
        Inherits Component
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    Public Enum TreeLineStyle
        Solid
        Dot
        Dash
    End Enum

    Public Enum StripViewButtons
        None = 0
        All = -1
    End Enum

    Public Enum AlertScreenPosition
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
        Manual
    End Enum

    Public Class RadLabelElement
        Inherits RadItem
    End Class

    Public Class RadButtonElement
        Inherits RadItem
    End Class

    Public Class RadPageViewStripElement
        Inherits RadElement
        ''' <summary>
        ''' This is only stored, so no strip buttons appear or vanish, unlike in Telerik.
        ''' </summary>
        Public Property StripButtons As StripViewButtons
    End Class

    Public Class RadLabel
        Inherits Label
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadTextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property ThemeName As String
        Public ReadOnly Property RootElement As New RadElement

        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Holds the borderless form's controls and gives the form a close button.</summary>
    Public Class RadTitleBar
        Inherits Panel
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub New()
            Dim closeButton As New Button With {.Text = "X", .Size = New Size(24, 22), .FlatStyle = FlatStyle.Flat,
                .Anchor = AnchorStyles.Top Or AnchorStyles.Right, .TabStop = False, .Name = "CloseButton"}
            AddHandler closeButton.Click, Sub() FindForm()?.Close()
            Controls.Add(closeButton)
            AddHandler Layout, Sub()
                                   closeButton.Location = New Point(ClientSize.Width - closeButton.Width - 2, 2)
                                   closeButton.BringToFront()
                               End Sub
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPageViewPage
        Inherits TabPage
    End Class

    Public Class RadPageView
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly strip As New RadPageViewStripElement

        Public Property SelectedPage As RadPageViewPage
            Get
                Return TryCast(SelectedTab, RadPageViewPage)
            End Get
            Set(value As RadPageViewPage)
                SelectedTab = value
            End Set
        End Property

        ''' <summary>
        ''' The index is ignored and the same strip element comes back every time, whereas Telerik
        ''' returns the child element at that index.
        ''' </summary>
        Public Function GetChildAt(index As Integer) As RadElement
            Return strip
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadStatusStrip
        Inherits StatusStrip
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub New()
            ' Items that do not fit on one row wrap to the next instead of being hidden.
            LayoutStyle = ToolStripLayoutStyle.Flow
            AutoSize = False
        End Sub

        ''' <summary>
        ''' Spring here only turns AutoSize off so the item keeps its set width, whereas Telerik
        ''' stretches a spring item over the strip's free space.
        ''' </summary>
        Public Sub SetSpring(item As RadItem, spring As Boolean)
            item.AutoSize = Not spring
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
