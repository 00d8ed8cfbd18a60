' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry serves: only the
' members that frmMain's designer code calls. The container paints its lines itself.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Public MustInherit Class Shape
    Public Property Name As String
End Class

Public Class LineShape
    Inherits Shape
    Public Property X1 As Integer
    Public Property X2 As Integer
    Public Property Y1 As Integer
    Public Property Y2 As Integer
End Class

Public Class ShapeContainer
    Inherits Control
    Public ReadOnly Property Shapes As New List(Of Shape)

    ' The lines scale with the form, as the controls around them do.
    Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        For Each line As LineShape In Shapes
            line.X1 = CInt(line.X1 * factor.Width) : line.X2 = CInt(line.X2 * factor.Width)
            line.Y1 = CInt(line.Y1 * factor.Height) : line.Y2 = CInt(line.Y2 * factor.Height)
        Next
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each line As LineShape In Shapes
            e.Graphics.DrawLine(Pens.Black, line.X1, line.Y1, line.X2, line.Y2)
        Next
    End Sub
End Class
