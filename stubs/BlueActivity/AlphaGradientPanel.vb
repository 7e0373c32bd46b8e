' Stands in for BlueActivity.Controls (AlphaGradientPanel, ColorWithAlpha and the enums Corner and ImagePosition),
' a third-party control library that is not available here. The panel paints its colours, as a solid fill or as a
' linear gradient, inside an outline whose chosen corners may be rounded, with an optional border and image.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace Global.BlueActivity.Controls

    <Flags()>
    Public Enum Corner
        TopLeft = 1
        TopRight = 2
        BottomLeft = 4
        BottomRight = 8
    End Enum

    Public Enum ImagePosition
        TopLeft
        TopRight
        BottomLeft
        BottomRight
        Centre
        Stretch
    End Enum

    ' One colour of a panel, with its opacity (0-255). Changing it repaints the panel it belongs to.
    Public Class ColorWithAlpha
        Private mColor As Color = Color.White
        Private mAlpha As Integer = 255

        Public Property Parent As AlphaGradientPanel

        Public Property Color As Color
            Get
                Return mColor
            End Get
            Set(ByVal value As Color)
                mColor = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property Alpha As Integer
            Get
                Return mAlpha
            End Get
            Set(ByVal value As Integer)
                mAlpha = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property
    End Class

    Public Class AlphaGradientPanel
        Inherits Panel

        Public Sub New()
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                        ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Colors As New List(Of ColorWithAlpha)
        Public Property Gradient As Boolean = True
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Vertical
        ' The size of one gradient band; Size.Empty spans the panel. GradientOffset scales that band.
        Public Property GradientSize As Size
        Public Property GradientOffset As Single = 1.0!
        Public Property GradientWrapMode As WrapMode = WrapMode.Tile
        Public Property Grayscale As Boolean
        Public Property Rounded As Boolean = True
        Public Property Corners As Corner = Corner.TopLeft Or Corner.TopRight Or Corner.BottomLeft Or Corner.BottomRight
        Public Property CornerRadius As Integer = 20
        Public Property Border As Boolean = True
        Public Property BorderColor As Color = SystemColors.ActiveBorder
        Public Property Image As Image
        Public Property ImageAlpha As Integer = 255
        Public Property ImagePadding As Padding
        Public Property ImagePosition As ImagePosition = ImagePosition.Centre
        Public Property ImageSize As Size

        Public Property ContentPadding As Padding
            Get
                Return Me.Padding
            End Get
            Set(ByVal value As Padding)
                Me.Padding = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
            If area.Width <= 0 OrElse area.Height <= 0 Then Exit Sub
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using outline As GraphicsPath = MakeOutline(area)
                If Colors.Count > 0 Then
                    Using fill As Brush = MakeBrush(area)
                        e.Graphics.FillPath(fill, outline)
                    End Using
                End If
                If Image IsNot Nothing Then DrawImage(e.Graphics, area)
                If Border Then
                    Using pen As New Pen(Shade(BorderColor))
                        e.Graphics.DrawPath(pen, outline)
                    End Using
                End If
            End Using
        End Sub

        Private Function MakeOutline(ByVal area As Rectangle) As GraphicsPath
            Dim outline As New GraphicsPath
            Dim d As Integer = Math.Min(CornerRadius * 2, Math.Min(area.Width, area.Height))
            Dim round As Boolean = Rounded AndAlso d > 0
            If round AndAlso (Corners And Corner.TopLeft) <> 0 Then outline.AddArc(area.X, area.Y, d, d, 180, 90) Else outline.AddLine(area.X, area.Y, area.X, area.Y)
            If round AndAlso (Corners And Corner.TopRight) <> 0 Then outline.AddArc(area.Right - d, area.Y, d, d, 270, 90) Else outline.AddLine(area.Right, area.Y, area.Right, area.Y)
            If round AndAlso (Corners And Corner.BottomRight) <> 0 Then outline.AddArc(area.Right - d, area.Bottom - d, d, d, 0, 90) Else outline.AddLine(area.Right, area.Bottom, area.Right, area.Bottom)
            If round AndAlso (Corners And Corner.BottomLeft) <> 0 Then outline.AddArc(area.X, area.Bottom - d, d, d, 90, 90) Else outline.AddLine(area.X, area.Bottom, area.X, area.Bottom)
            outline.CloseFigure()
            Return outline
        End Function

        Private Function MakeBrush(ByVal area As Rectangle) As Brush
            Dim shades(Colors.Count - 1) As Color
            For i As Integer = 0 To Colors.Count - 1
                shades(i) = Color.FromArgb(Math.Max(0, Math.Min(255, Colors(i).Alpha)), Shade(Colors(i).Color))
            Next
            If Not Gradient OrElse shades.Length = 1 Then Return New SolidBrush(shades(0))
            Dim band As Size = If(GradientSize.Width > 0 AndAlso GradientSize.Height > 0, GradientSize, area.Size)
            band = New Size(Math.Max(1, CInt(band.Width * GradientOffset)), Math.Max(1, CInt(band.Height * GradientOffset)))
            Dim brush As New LinearGradientBrush(New Rectangle(area.Location, band), shades(0), shades(shades.Length - 1), GradientMode)
            Dim blend As New ColorBlend(shades.Length)
            For i As Integer = 0 To shades.Length - 1
                blend.Colors(i) = shades(i)
                blend.Positions(i) = CSng(i / (shades.Length - 1))
            Next
            brush.InterpolationColors = blend
            If GradientWrapMode <> WrapMode.Clamp Then brush.WrapMode = GradientWrapMode
            Return brush
        End Function

        Private Function Shade(ByVal c As Color) As Color
            If Not Grayscale Then Return c
            Dim g As Integer = CInt(c.R * 0.3 + c.G * 0.59 + c.B * 0.11)
            Return Color.FromArgb(c.A, g, g, g)
        End Function

        Private Sub DrawImage(ByVal g As Graphics, ByVal area As Rectangle)
            Dim inner As Rectangle = Rectangle.FromLTRB(area.Left + ImagePadding.Left, area.Top + ImagePadding.Top,
                                                        area.Right - ImagePadding.Right, area.Bottom - ImagePadding.Bottom)
            Dim sz As Size = If(ImageSize.IsEmpty, Image.Size, ImageSize)
            Dim place As Rectangle
            Select Case ImagePosition
                Case ImagePosition.Stretch : place = inner
                Case ImagePosition.TopRight : place = New Rectangle(inner.Right - sz.Width, inner.Top, sz.Width, sz.Height)
                Case ImagePosition.BottomLeft : place = New Rectangle(inner.Left, inner.Bottom - sz.Height, sz.Width, sz.Height)
                Case ImagePosition.BottomRight : place = New Rectangle(inner.Right - sz.Width, inner.Bottom - sz.Height, sz.Width, sz.Height)
                Case ImagePosition.Centre : place = New Rectangle(inner.Left + (inner.Width - sz.Width) \ 2, inner.Top + (inner.Height - sz.Height) \ 2, sz.Width, sz.Height)
                Case Else : place = New Rectangle(inner.Location, sz)
            End Select
            Dim matrix As New ColorMatrix With {.Matrix33 = Math.Max(0, Math.Min(255, ImageAlpha)) / 255.0!}
            Using attributes As New ImageAttributes
                attributes.SetColorMatrix(matrix)
                g.DrawImage(Image, place, 0, 0, Image.Width, Image.Height, GraphicsUnit.Pixel, attributes)
            End Using
        End Sub
    End Class

End Namespace
