' Stand-in for DevComponents DotNetBar's TextBoxX, with the members frmMain sets: a TextBox
' that shows a watermark (picture and text) while it is empty and has no focus.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Inherit
        Square
        Rounded
        Diagonal
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType = eCornerType.Inherit
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly watermark As New Label With {.Dock = DockStyle.Fill, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleLeft, .ForeColor = SystemColors.GrayText, .BackColor = SystemColors.Window}

        Public Sub New()
            Controls.Add(watermark)
            AddHandler watermark.Click, Sub() Focus()
        End Sub

        Public ReadOnly Property Border As New ElementStyle

        Public Property WatermarkFont As Font
            Get
                Return watermark.Font
            End Get
            Set(ByVal value As Font)
                watermark.Font = value
            End Set
        End Property

        Public Property WatermarkImage As Image
            Get
                Return watermark.Image
            End Get
            Set(ByVal value As Image)
                watermark.Image = value
            End Set
        End Property

        Public Property WatermarkText As String
            Get
                Return watermark.Text
            End Get
            Set(ByVal value As String)
                watermark.Text = value
            End Set
        End Property

        Private Sub ShowWatermark()
            watermark.Visible = Text = "" AndAlso Not Focused
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            ShowWatermark()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            ShowWatermark()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            ShowWatermark()
        End Sub

    End Class

End Namespace
