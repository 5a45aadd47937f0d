' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry serves: only the members
' that the form's designer uses. A ShapeContainer draws its lines on its parent, beneath the
' parent's other controls (Mono paints a transparent control over its siblings), and stays hidden.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf DrawShapes
        End Sub

        Private Sub DrawShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
            e.Graphics.ResetTransform()
        End Sub
    End Class

End Namespace
