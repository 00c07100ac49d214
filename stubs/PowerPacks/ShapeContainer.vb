' Stands in for Microsoft.VisualBasic.PowerPacks ShapeContainer, ShapeCollection, Shape and RectangleShape
' (line and shape controls drawn on a form), which cannot be had here.
' The container is a control that draws its shapes' outlines; added last to the form, it lies behind the others.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New ShapeCollection()

        Public Sub New()
            Me.SetStyle(System.Windows.Forms.ControlStyles.ResizeRedraw Or System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ' The form's autoscaling moves and sizes the shapes with the container.
        Protected Overrides Sub ScaleControl(ByVal factor As System.Drawing.SizeF, ByVal specified As System.Windows.Forms.BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each item As Shape In Me.Shapes
                item.Scale(factor)
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Me.Shapes
                item.Draw(e.Graphics)
            Next
        End Sub

    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Public Sub AddRange(ByVal shapes As Shape())
            For Each item As Shape In shapes
                Me.Add(item)
            Next
        End Sub

    End Class

    Public MustInherit Class Shape

        Public Property Name As String

        Friend MustOverride Sub Draw(ByVal g As System.Drawing.Graphics)

        Friend MustOverride Sub Scale(ByVal factor As System.Drawing.SizeF)

    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As System.Drawing.Point

        Public Property Size As System.Drawing.Size

        Friend Overrides Sub Draw(ByVal g As System.Drawing.Graphics)
            g.DrawRectangle(System.Drawing.Pens.Black, New System.Drawing.Rectangle(Me.Location, Me.Size))
        End Sub

        Friend Overrides Sub Scale(ByVal factor As System.Drawing.SizeF)
            Me.Location = New System.Drawing.Point(CInt(Me.Location.X * factor.Width), CInt(Me.Location.Y * factor.Height))
            Me.Size = New System.Drawing.Size(CInt(Me.Size.Width * factor.Width), CInt(Me.Size.Height * factor.Height))
        End Sub

    End Class

End Namespace
