' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: only the members that
' the designers set. The container draws its lines; nothing else of the library is provided.
Imports System.Collections.ObjectModel

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1
        Friend MustOverride Sub Disegna(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Disegna(ByVal g As Graphics)
            Using Penna As New Pen(BorderColor, BorderWidth)
                g.DrawLine(Penna, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Public Sub AddRange(ByVal Forme As Shape())
            For Each Forma As Shape In Forme
                Add(Forma)
            Next
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New ShapeCollection

        ''' <summary>
        ''' Shapes are painted only here, in collection order; unlike PowerPacks, these shapes raise
        ''' no click or mouse events of their own.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Forma As Shape In Shapes
                Forma.Disegna(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
