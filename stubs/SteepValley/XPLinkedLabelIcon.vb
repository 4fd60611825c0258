' Stand-in for the SteepValley.Windows.Forms XP controls, a UI library that no package registry
' serves: a link text with a small icon before it. A click on the link raises LinkClicked while
' the control is enabled; a disabled control shows the link in DisabledLinkColor.
Namespace SteepValley.Windows.Forms

    Public Class XPLinkedLabelIcon
        Inherits System.Windows.Forms.UserControl

        Public Event LinkClicked As EventHandler

        Private mIcon As Icon
        Private ReadOnly picIcon As New PictureBox
        Private WithEvents lnkText As New LinkLabel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            ' Mono draws no line of text that doesn't fit whole; the forms size these links 13 high.
            MinimumSize = New Size(0, 18)
            picIcon.Dock = DockStyle.Left
            picIcon.Width = 18
            picIcon.SizeMode = PictureBoxSizeMode.CenterImage
            picIcon.BackColor = Color.Transparent
            lnkText.Dock = DockStyle.Fill
            lnkText.TextAlign = ContentAlignment.MiddleLeft
            lnkText.BackColor = Color.Transparent
            Controls.Add(lnkText)
            Controls.Add(picIcon)
        End Sub

        Public Property Icon() As Icon
            Get
                Return mIcon
            End Get
            Set(ByVal value As Icon)
                mIcon = value
                If value Is Nothing Then
                    picIcon.Image = Nothing
                Else
                    picIcon.Image = New Icon(value, 16, 16).ToBitmap()
                End If
            End Set
        End Property

        Public Overrides Property Text() As String
            Get
                Return lnkText.Text
            End Get
            Set(ByVal value As String)
                lnkText.Text = value
            End Set
        End Property

        Public Property LinkArea() As LinkArea
            Get
                Return lnkText.LinkArea
            End Get
            Set(ByVal value As LinkArea)
                lnkText.LinkArea = value
            End Set
        End Property

        Public Property LinkColor() As Color
            Get
                Return lnkText.LinkColor
            End Get
            Set(ByVal value As Color)
                lnkText.LinkColor = value
            End Set
        End Property

        Public Property VisitedLinkColor() As Color
            Get
                Return lnkText.VisitedLinkColor
            End Get
            Set(ByVal value As Color)
                lnkText.VisitedLinkColor = value
            End Set
        End Property

        Public Property DisabledLinkColor() As Color
            Get
                Return lnkText.DisabledLinkColor
            End Get
            Set(ByVal value As Color)
                lnkText.DisabledLinkColor = value
            End Set
        End Property

        Private Sub lnkText_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkText.LinkClicked
            If Me.Enabled Then RaiseEvent LinkClicked(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>A plain panel; the gradient of the original is not drawn.</summary>
    Public Class XPGradientPanel
        Inherits System.Windows.Forms.Panel
    End Class

End Namespace
