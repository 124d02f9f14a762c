' Stand-in for Bunifu's BunifuElipse, which no package registry here serves: it rounds the corners of
' TargetControl by giving it a Region, again whenever the control is resized. Only the members that
' Form1.Designer.vb uses.
Namespace Framework.UI

    Public Class BunifuElipse
        Inherits Component

        Private WithEvents target As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ' The width of the ellipse whose quarters cut the corners.
        Public Property ElipseRadius As Integer

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                target = value
                target_Resize(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub target_Resize(sender As Object, e As EventArgs) Handles target.Resize
            target.Region = New Region(Outline(New Rectangle(0, 0, target.Width, target.Height), ElipseRadius))
        End Sub

    End Class

End Namespace
