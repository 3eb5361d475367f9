' Stand-in for Microsoft.VisualBasic.PowerPacks (not available on this machine), written for this program.
' It holds only what the program uses: rectangle, oval and line shapes painted by a ShapeContainer.

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Friend Container As ShapeContainer
        Public Property Name As String
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1

        ' Repaint the container after a change made while the program runs.
        Protected Sub Changed()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
        Friend MustOverride Sub Scale(f As SizeF)
    End Class

    ' Rectangle and oval: back colour, fill colour and border within Location and Size.
    Public MustInherit Class SimpleShape
        Inherits Shape
        Private _BackColor, _FillColor As Color
        Public Property BackStyle As BackStyle
        Public Property FillStyle As FillStyle
        Public Property Location As Point
        Public Property Size As Size

        ' The program changes these two colours at run time (score light, answer panel).
        Public Property BackColor As Color
            Get
                Return _BackColor
            End Get
            Set(value As Color)
                _BackColor = value
                Changed()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _FillColor
            End Get
            Set(value As Color)
                _FillColor = value
                Changed()
            End Set
        End Property

        Friend MustOverride Function Outline(r As Rectangle) As GraphicsPath

        Friend Overrides Sub Scale(f As SizeF)
            Location = New Point(CInt(Location.X * f.Width), CInt(Location.Y * f.Height))
            Size = New Size(CInt(Size.Width * f.Width), CInt(Size.Height * f.Height))
        End Sub

        Friend Overrides Sub Draw(g As Graphics)
            Using path As GraphicsPath = Outline(New Rectangle(Location, Size)), pen As New Pen(BorderColor, BorderWidth)
                If BackStyle = BackStyle.Opaque Then
                    Using b As New SolidBrush(BackColor)
                        g.FillPath(b, path)
                    End Using
                End If
                If FillStyle = FillStyle.Solid Then
                    Using b As New SolidBrush(FillColor)
                        g.FillPath(b, path)
                    End Using
                End If
                g.DrawPath(pen, path)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits SimpleShape
        Public Property CornerRadius As Integer

        Friend Overrides Function Outline(r As Rectangle) As GraphicsPath
            Dim p As New GraphicsPath, d As Integer = CornerRadius * 2
            If d = 0 Then p.AddRectangle(r) : Return p
            p.AddArc(r.X, r.Y, d, d, 180, 90)
            p.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            p.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            p.CloseFigure()
            Return p
        End Function
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Friend Overrides Function Outline(r As Rectangle) As GraphicsPath
            Dim p As New GraphicsPath
            p.AddEllipse(r)
            Return p
        End Function
    End Class

    ' A line from (X1,Y1) to (X2,Y2) in BorderColor.
    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub

        Friend Overrides Sub Scale(f As SizeF)
            X1 = CInt(X1 * f.Width) : X2 = CInt(X2 * f.Width)
            Y1 = CInt(Y1 * f.Height) : Y2 = CInt(Y2 * f.Height)
        End Sub
    End Class

    ' A transparent control, added last to its parent so it lies behind the other controls,
    ' that paints its shapes in order. A shape learns its container at the first paint.
    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        ' The shapes follow the form's scaling to its font, as the other controls do.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Shape In Shapes
                s.Container = Me
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
