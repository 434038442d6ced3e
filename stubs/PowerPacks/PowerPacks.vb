' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs line shapes), which no
' package registry serves. It holds only what frm_mission's designer calls: a ShapeContainer control
' that draws its shapes, and LineShape with its two end points.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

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
            g.DrawLine(SystemPens.ControlText, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
