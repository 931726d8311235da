' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks), which no
' package serves: a ShapeContainer is a transparent control that draws the lines it holds, and a
' LineShape is one line from (X1, Y1) to (X2, Y2) in the container's coordinates.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _parent As ShapeContainer

        Public Property Name As String
        Public Property BorderColor As System.Drawing.Color = System.Drawing.SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                _parent = value
                If value IsNot Nothing AndAlso Not value.Shapes.Contains(Me) Then value.Shapes.Add(Me)
            End Set
        End Property

        Friend MustOverride Sub Draw(g As System.Drawing.Graphics)

        Friend MustOverride Sub Scale(factor As System.Drawing.SizeF)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As System.Drawing.Graphics)
            Using p As New System.Drawing.Pen(BorderColor, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub

        Friend Overrides Sub Scale(factor As System.Drawing.SizeF)
            X1 = CInt(X1 * factor.Width) : X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height) : Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor, True)
            BackColor = System.Drawing.Color.Transparent
        End Sub

        ' The lines follow the container when the form scales its controls to the screen's font.
        ' Mono calls this twice, for the location and then for the size, each with the whole
        ' factor (.NET once, for both), so the lines are scaled with the size alone.
        Protected Overrides Sub ScaleControl(factor As System.Drawing.SizeF, specified As System.Windows.Forms.BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            If (specified And System.Windows.Forms.BoundsSpecified.Size) = 0 Then Return
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
