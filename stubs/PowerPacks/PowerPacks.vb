' Stand-in for the Visual Basic PowerPacks line shapes, so that the forms that the designer gave
' lines build and show them on Linux. It has only what the form designers use: a ShapeContainer (a
' control that the form holds behind its other controls) whose Shapes are LineShapes, each drawn
' as a one-pixel line in the window text colour from (X1, Y1) to (X2, Y2) on the container.

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each shape As Shape In Shapes
            Dim line As LineShape = TryCast(shape, LineShape)
            If line IsNot Nothing Then e.Graphics.DrawLine(SystemPens.WindowText, line.X1, line.Y1, line.X2, line.Y2)
        Next
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
End Class
