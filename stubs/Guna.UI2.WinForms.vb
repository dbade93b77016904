' Stand-in for the Guna.UI2.WinForms control library, which no registry here serves: each control is
' the Windows Forms control it stands for, with only the members that this program's designers use.
' FillColor is the background and HoverState's colours show while the mouse is over a button; rounded
' corners, animation and shadows are held, not drawn.
Namespace Global.Guna.UI2.WinForms

    ''' <summary>The colours of a control in one state, and the control they belong to.</summary>
    Public Class StateColors
        Public Property Parent As Control
        Public Property FillColor As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property PlaceholderForeColor As Color
    End Class

    Public Class ShadowDecoration
        Public Property Parent As Control
        Public Property Mode As Enums.ShadowMode
    End Class

    Public Class Guna2Button
        Inherits Button

        Private normalFore As Color

        Public ReadOnly Property CheckedState As New StateColors()
        Public ReadOnly Property CustomImages As New StateColors()
        Public ReadOnly Property HoverState As New StateColors()
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderRadius As Integer
        Public Property UseTransparentBackground As Boolean
        Public Property Animated As Boolean
        Public Property BorderStyle As Drawing2D.DashStyle

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
        End Sub

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                BackColor = value
            End Set
        End Property
        Private _fillColor As Color

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            normalFore = ForeColor
            If Not HoverState.FillColor.IsEmpty Then BackColor = HoverState.FillColor
            If Not HoverState.ForeColor.IsEmpty Then ForeColor = HoverState.ForeColor
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            BackColor = FillColor
            ForeColor = normalFore
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    Public Class Guna2CircleButton
        Inherits Guna2Button
    End Class

    ''' <summary>A group box whose header strip is filled with CustomBorderColor and shows its Text.</summary>
    Public Class Guna2GroupBox
        Inherits GroupBox

        Private Const HeaderHeight As Integer = 40

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property CustomBorderColor As Color = SystemColors.Control

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using header As New SolidBrush(CustomBorderColor), border As New Pen(BorderColor)
                e.Graphics.FillRectangle(header, 0, 0, Width, HeaderHeight)
                e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(8, 0, Width - 16, HeaderHeight), ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

    Public Class Guna2TextBox
        Inherits TextBox

        Public ReadOnly Property DisabledState As New StateColors()
        Public ReadOnly Property FocusedState As New StateColors()
        Public ReadOnly Property HoverState As New StateColors()
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()
        Public Property Animated As Boolean
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property PlaceholderText As String

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace Global.Guna.UI2.WinForms.Enums
    Public Enum ShadowMode
        Circle
    End Enum
End Namespace
