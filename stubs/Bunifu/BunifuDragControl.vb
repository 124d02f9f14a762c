' Stand-in for Bunifu's BunifuDragControl, which no package registry here serves: dragging TargetControl with
' the left mouse button moves the form that it belongs to. Only the members that Form1.Designer.vb uses.
Namespace Framework.UI

    Public Class BunifuDragControl
        Inherits Component

        Private WithEvents target As Control
        Private grip As Point

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ' Keeps the form wholly on its screen's working area.
        Public Property Fixed As Boolean
        Public Property Horizontal As Boolean
        Public Property Vertical As Boolean

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                target = value
            End Set
        End Property

        Private Sub target_MouseDown(sender As Object, e As MouseEventArgs) Handles target.MouseDown
            If e.Button = MouseButtons.Left Then grip = e.Location
        End Sub

        Private Sub target_MouseMove(sender As Object, e As MouseEventArgs) Handles target.MouseMove
            If e.Button <> MouseButtons.Left Then Return
            Dim form As Form = target.FindForm()
            Dim x As Integer = form.Left, y As Integer = form.Top
            If Horizontal Then x += e.X - grip.X
            If Vertical Then y += e.Y - grip.Y
            If Fixed Then
                Dim area As Rectangle = Screen.FromControl(form).WorkingArea
                x = Math.Max(area.Left, Math.Min(x, area.Right - form.Width))
                y = Math.Max(area.Top, Math.Min(y, area.Bottom - form.Height))
            End If
            form.Location = New Point(x, y)
        End Sub

    End Class

End Namespace
