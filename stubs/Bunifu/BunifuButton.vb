' Stand-in for Bunifu's BunifuButton, which no package registry here serves: a rounded button that paints
' its ButtonText on its idle fill, on the onHoverState fill while the mouse is over it, and on the Disabled*
' colours when disabled. Only the members that Form1.Designer.vb uses.
Namespace UI.WinForms.BunifuButton

    Public Class BunifuButton
        Inherits Control

        ' The fill and border that the button takes in one of its states.
        Public Class StateProperties
            Public Property BorderColor As Color
            Public Property BorderRadius As Integer
            Public Property BorderThickness As Integer
            Public Property FillColor As Color
            Public Property IconLeftImage As Image
            Public Property IconRightImage As Image
        End Class

        Private hovered As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property ButtonTextMarginLeft As Integer
        Public Property DisabledBorderColor As Color
        Public Property DisabledFillColor As Color
        Public Property DisabledForecolor As Color
        Public Property IconLeftCursor As Cursor
        Public Property IconPadding As Integer
        Public Property IconRightCursor As Cursor
        Public Property IdleBorderColor As Color
        Public Property IdleBorderRadius As Integer
        Public Property IdleBorderThickness As Integer
        Public Property IdleFillColor As Color
        Public Property IdleIconLeftImage As Image
        Public Property IdleIconRightImage As Image
        Public Property onHoverState As New StateProperties()
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim fill As Color = IdleFillColor, border As Color = IdleBorderColor, textColor As Color = ForeColor
            Dim radius As Integer = IdleBorderRadius, thickness As Integer = IdleBorderThickness
            If Not Enabled Then
                fill = DisabledFillColor
                border = DisabledBorderColor
                textColor = DisabledForecolor
            ElseIf hovered Then
                fill = onHoverState.FillColor
                border = onHoverState.BorderColor
                radius = onHoverState.BorderRadius
                thickness = onHoverState.BorderThickness
            End If
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using shape As GraphicsPath = Outline(New Rectangle(0, 0, Width - 1, Height - 1), radius), brush As New SolidBrush(fill)
                e.Graphics.FillPath(brush, shape)
                If thickness > 0 Then
                    Using pen As New Pen(border, thickness)
                        e.Graphics.DrawPath(pen, shape)
                    End Using
                End If
            End Using
            ' ContentAlignment holds one bit of 4 * row + column, where row and column count Near, Center and Far.
            Dim bit As Integer = CInt(Math.Log(TextAlign, 2))
            Using format As New StringFormat() With {.Alignment = CType(bit Mod 4, StringAlignment), .LineAlignment = CType(bit \ 4, StringAlignment)},
                  brush As New SolidBrush(textColor)
                e.Graphics.DrawString(ButtonText, Font, brush, New RectangleF(0, 0, Width, Height), format)
            End Using
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
