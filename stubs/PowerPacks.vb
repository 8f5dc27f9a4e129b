' Stand-in for Microsoft.VisualBasic.PowerPacks, which cannot be had here: only the members that
' Posta.Designer.vb sets. The container draws each of its lines with its colour and width.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Forma In Shapes
                Forma.Disegna(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Friend MustOverride Sub Disegna(ByVal Grafica As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Disegna(ByVal Grafica As Graphics)
            Using Penna As New Pen(BorderColor, BorderWidth)
                Grafica.DrawLine(Penna, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class
End Namespace
