' Stand-in for Microsoft.VisualBasic.PowerPacks ShapeContainer, Shape and LineShape: a transparent
' control that draws the straight lines put into it.
Imports System.Drawing
Imports System.Windows.Forms

Public Class ShapeContainer
    Inherits UserControl

    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each line As LineShape In Shapes.OfType(Of LineShape)()
            Using pen As New Pen(line.BorderColor)
                e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
            End Using
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits List(Of Shape)

    Private ReadOnly _owner As Control

    Friend Sub New(ByVal owner As Control)
        _owner = owner
    End Sub

    Public Overloads Sub AddRange(ByVal shapes As Shape())
        MyBase.AddRange(shapes)
        _owner.Invalidate()
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
    Public Property BorderColor As Color = Color.Black
    Public Property AccessibleRole As AccessibleRole
End Class

Public Class LineShape
    Inherits Shape
    Public Property X1 As Integer
    Public Property X2 As Integer
    Public Property Y1 As Integer
    Public Property Y2 As Integer
End Class
