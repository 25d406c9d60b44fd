' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here. It is not that
' library: it holds only the ShapeContainer, Shape and LineShape members that 005_Vectors1 uses.
' The container draws its visible lines.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Shapes As New ShapeCollection(Me)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly m_Container As ShapeContainer

        Public Sub New(container As ShapeContainer)
            m_Container = container
        End Sub

        Public Overloads Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                s.Parent = m_Container
                Add(s)
            Next
            m_Container.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' This stub's shapes only draw themselves and raise no Click, mouse or focus events, unlike
    ''' PowerPacks shapes, which do; moving, hiding or restyling a line repaints only through Hide
    ''' or AddRange.
    ''' </summary>
    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Parent As ShapeContainer
        Public Property Visible As Boolean = True

        Public Sub Hide()
            Visible = False
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
