' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry serves here: only the shapes and
' members that Form1 uses. A ShapeContainer paints its visible LineShapes behind the form's other
' controls, with the form's background showing around them.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private _visible As Boolean = True
        Friend Container As ShapeContainer

        Public Property Name As String

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        ''' <summary>
        ''' Setting BorderColor, BorderWidth or an end point here does not invalidate the container,
        ''' so the line redraws only on the container's next paint, unlike PowerPacks, where a
        ''' LineShape repaints itself when these properties change.
        ''' </summary>
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1
        ''' <summary>The colour of the shape when it is selected in a designer; only held here.</summary>
        Public Property SelectionColor As Color = SystemColors.Highlight
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using linePen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(linePen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each item As Shape In shapes
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Container = _owner
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                If item.Visible Then item.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
