' Stand-in for Bunifu's BunifuLabel, which no package registry here serves: a label that shows its Text in its
' Font and ForeColor over whatever lies behind it. Only the members that Form1.Designer.vb uses.
Namespace UI.WinForms

    Public Class BunifuLabel
        Inherits Label

        Public Enum TextFormattingOptions
            [Default]
        End Enum

        Public Sub New()
            BackColor = Color.Transparent
        End Sub

        ' The cursor over the label; Nothing leaves the default.
        Public Property CursorType As Cursor
            Get
                Return Cursor
            End Get
            Set(value As Cursor)
                If value IsNot Nothing Then Cursor = value
            End Set
        End Property

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        Public Property TextFormat As TextFormattingOptions

    End Class

End Namespace
