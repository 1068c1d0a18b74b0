' Stand-in for the outside chart library, which can't be had: what its seven chart controls share.
' It keeps the appearance properties that the designers set, and paints the background, the
' shadow, titles, legends and curves; the controls of the three namespaces draw their own data.
Public MustInherit Class DasChartControl(Of TBkGradient, TBorderGradient, TBorderShape)
    Inherits Control

    Private mBkGradient As Boolean
    Private mControlShadow As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property BkGradient As Boolean
        Get
            Return mBkGradient
        End Get
        Set(ByVal value As Boolean)
            Redraw(mBkGradient, value)
        End Set
    End Property

    Public Property ControlShadow As Boolean
        Get
            Return mControlShadow
        End Get
        Set(ByVal value As Boolean)
            Redraw(mControlShadow, value)
        End Set
    End Property

    Public Property BkGradientColor As Color
    Public Property BorderExteriorColor As Color
    Public Property InnerBorderDarkColor As Color
    Public Property InnerBorderLightColor As Color
    Public Property MiddleBorderColor As Color
    Public Property OuterBorderDarkColor As Color
    Public Property OuterBorderLightColor As Color
    Public Property ShadowColor As Color
    Public Property BkGradientType As TBkGradient
    Public Property BorderGradientType As TBorderGradient
    Public Property BorderShape As TBorderShape
    Public Property BkGradientAngle As Integer
    Public Property BorderExteriorLength As Integer
    Public Property BorderGradientAngle As Integer
    Public Property InnerBorderLength As Integer
    Public Property MiddleBorderLength As Integer
    Public Property OuterBorderLength As Integer
    Public Property Precision As Integer
    Public Property RoundRadius As Integer
    Public Property ShadowDepth As Integer
    Public Property BkShinePosition As Single
    Public Property BkTransparency As Single
    Public Property BorderGradientLightPos1 As Single
    Public Property BorderGradientLightPos2 As Single
    Public Property BorderLightIntermediateBrightness As Single
    Public Property BkGradientRate As Single
    Public Property BorderGradientRate As Single
    Public Property ShadowRate As Single

    ''' <summary>Sets a drawn property and repaints the control.</summary>
    Friend Sub Redraw(Of T)(ByRef field As T, ByVal value As T)
        field = value
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        ' OnPaint covers the whole control.
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim body As Rectangle = ClientRectangle
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        If ControlShadow Then
            body.Width -= ShadowDepth
            body.Height -= ShadowDepth
            Using b As New SolidBrush(ShadowColor)
                g.FillRectangle(b, body.X + ShadowDepth, body.Y + ShadowDepth, body.Width, body.Height)
            End Using
        End If
        If body.Width <= 0 OrElse body.Height <= 0 Then Return
        g.SmoothingMode = SmoothingMode.AntiAlias
        PaintChart(g, body)
    End Sub

    ''' <summary>Draws the chart inside body, the control less its shadow.</summary>
    Friend Overridable Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
        PaintBackdrop(g, body, True)
    End Sub

    ''' <summary>BackColor over body, the BkGradient gradient too where gradient is True, then BackgroundImage.</summary>
    Friend Sub PaintBackdrop(ByVal g As Graphics, ByVal body As Rectangle, ByVal gradient As Boolean)
        Using b As New SolidBrush(BackColor)
            g.FillRectangle(b, body)
        End Using
        If gradient Then PaintGradient(g, body)
        If BackgroundImage IsNot Nothing Then g.DrawImage(BackgroundImage, body)
    End Sub

    ''' <summary>The linear gradient from BackColor to BkGradientColor at BkGradientAngle, where BkGradient is True.</summary>
    Friend Sub PaintGradient(ByVal g As Graphics, ByVal area As Rectangle)
        If Not BkGradient OrElse area.Width <= 0 OrElse area.Height <= 0 Then Return
        Using b As New LinearGradientBrush(area, BackColor, BkGradientColor, BkGradientAngle)
            g.FillRectangle(b, area)
        End Using
    End Sub

    ''' <summary>Draws a title across the top or the bottom of area and takes its height from area.</summary>
    Friend Shared Sub TakeTitle(ByVal g As Graphics, ByRef area As Rectangle, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal atTop As Boolean)
        If font Is Nothing Then Return
        Dim h As Integer = CInt(Math.Ceiling(g.MeasureString(text, font).Height))
        Dim strip As New Rectangle(area.X, If(atTop, area.Y, area.Bottom - h), area.Width, h)
        Using b As New SolidBrush(color), f As New StringFormat With {.Alignment = StringAlignment.Center}
            g.DrawString(text, font, b, strip, f)
        End Using
        If atTop Then area.Y += h
        area.Height -= h
    End Sub

    ''' <summary>
    ''' Draws each entry's text beside a box of its colour at the side of area that dock names, and
    ''' takes that room from area; DockStyle.None puts the legend inside area, at its top right.
    ''' </summary>
    Friend Sub TakeLegend(ByVal g As Graphics, ByRef area As Rectangle, ByVal entries As IList(Of KeyValuePair(Of String, Color)), ByVal dock As DockStyle, ByVal backColor As Color)
        If entries.Count = 0 Then Return
        Dim lineH As Integer = Font.Height + 4
        Dim widths As New List(Of Integer)
        For Each entry As KeyValuePair(Of String, Color) In entries
            widths.Add(CInt(Math.Ceiling(g.MeasureString(entry.Key, Font).Width)) + 22)
        Next
        Dim inRow As Boolean = dock = DockStyle.Top OrElse dock = DockStyle.Bottom
        Dim size As Size = If(inRow, New Size(widths.Sum() + 6, lineH + 6), New Size(widths.Max() + 6, lineH * entries.Count + 6))
        Dim box As Rectangle
        Select Case dock
            Case DockStyle.Left
                box = New Rectangle(area.X, area.Y + (area.Height - size.Height) \ 2, size.Width, size.Height)
                area.X += size.Width + 4
                area.Width -= size.Width + 4
            Case DockStyle.Right
                box = New Rectangle(area.Right - size.Width, area.Y + (area.Height - size.Height) \ 2, size.Width, size.Height)
                area.Width -= size.Width + 4
            Case DockStyle.Top
                box = New Rectangle(area.X + (area.Width - size.Width) \ 2, area.Y, size.Width, size.Height)
                area.Y += size.Height + 4
                area.Height -= size.Height + 4
            Case DockStyle.Bottom
                box = New Rectangle(area.X + (area.Width - size.Width) \ 2, area.Bottom - size.Height, size.Width, size.Height)
                area.Height -= size.Height + 4
            Case Else
                box = New Rectangle(area.Right - size.Width - 4, area.Y + 4, size.Width, size.Height)
        End Select
        Using back As New SolidBrush(backColor), text As New SolidBrush(ForeColor)
            g.FillRectangle(back, box)
            g.DrawRectangle(Pens.Gray, box)
            Dim x As Integer = box.X + 3, y As Integer = box.Y + 3
            For i As Integer = 0 To entries.Count - 1
                Using mark As New SolidBrush(entries(i).Value)
                    g.FillRectangle(mark, x + 2, y + (lineH - 10) \ 2, 10, 10)
                End Using
                g.DrawString(entries(i).Key, Font, text, x + 16, y + 2)
                If inRow Then x += widths(i) Else y += lineH
            Next
        End Using
    End Sub

    ''' <summary>A line through points where the style's line is visible, and its marker at each point.</summary>
    Friend Shared Sub DrawCurve(ByVal g As Graphics, ByVal points As PointF(), ByVal style As CurveStyle)
        If style.LineVisible AndAlso points.Length > 1 Then
            Using p As Pen = style.Pen()
                g.DrawLines(p, points)
            End Using
        End If
        For Each point As PointF In points
            DrawMarker(g, point, style.Size, style.Color, style.Shape)
        Next
    End Sub

    Friend Shared Sub DrawMarker(ByVal g As Graphics, ByVal c As PointF, ByVal size As Integer, ByVal color As Color, ByVal shape As Marker)
        Dim r As Single = size / 2.0F
        Dim outline As PointF() = Nothing
        Select Case shape
            Case Marker.Square, Marker.SolidSquare
                outline = {New PointF(c.X - r, c.Y - r), New PointF(c.X + r, c.Y - r), New PointF(c.X + r, c.Y + r), New PointF(c.X - r, c.Y + r)}
            Case Marker.Diamond, Marker.SolidDiamond
                outline = {New PointF(c.X, c.Y - r), New PointF(c.X + r, c.Y), New PointF(c.X, c.Y + r), New PointF(c.X - r, c.Y)}
            Case Marker.TriangleUp, Marker.SolidTriangleUp
                outline = {New PointF(c.X, c.Y - r), New PointF(c.X + r, c.Y + r), New PointF(c.X - r, c.Y + r)}
            Case Marker.TriangleDown, Marker.SolidTriangleDown
                outline = {New PointF(c.X - r, c.Y - r), New PointF(c.X + r, c.Y - r), New PointF(c.X, c.Y + r)}
        End Select
        Using b As New SolidBrush(color), p As New Pen(color)
            Select Case shape
                Case Marker.Circle
                    g.DrawEllipse(p, c.X - r, c.Y - r, size, size)
                Case Marker.SolidCircle
                    g.FillEllipse(b, c.X - r, c.Y - r, size, size)
                Case Marker.Square, Marker.Diamond, Marker.TriangleUp, Marker.TriangleDown
                    g.DrawPolygon(p, outline)
                Case Marker.SolidSquare, Marker.SolidDiamond, Marker.SolidTriangleUp, Marker.SolidTriangleDown
                    g.FillPolygon(b, outline)
                Case Marker.Star, Marker.Cross
                    g.DrawLine(p, c.X - r, c.Y - r, c.X + r, c.Y + r)
                    g.DrawLine(p, c.X - r, c.Y + r, c.X + r, c.Y - r)
            End Select
            If shape = Marker.Star OrElse shape = Marker.Plus OrElse shape = Marker.Vertical Then g.DrawLine(p, c.X, c.Y - r, c.X, c.Y + r)
            If shape = Marker.Star OrElse shape = Marker.Plus OrElse shape = Marker.Minus Then g.DrawLine(p, c.X - r, c.Y, c.X + r, c.Y)
        End Using
    End Sub
End Class

''' <summary>The plain marker shapes that the stand-in draws for the curves' point styles.</summary>
Friend Enum Marker
    None
    Circle
    SolidCircle
    Square
    SolidSquare
    Diamond
    SolidDiamond
    TriangleUp
    SolidTriangleUp
    TriangleDown
    SolidTriangleDown
    Star
    Cross
    Plus
    Minus
    Vertical
End Enum

''' <summary>How a curve is drawn, read off the curve structure of each control.</summary>
Friend Structure CurveStyle
    Friend Name As String
    Friend Color As Color
    Friend Dash As DashStyle
    Friend Width As Integer
    Friend LineVisible As Boolean
    Friend Shape As Marker
    Friend Size As Integer

    Friend Function Pen() As Pen
        Return New Pen(Color, Math.Max(Width, 1)) With {.DashStyle = Dash}
    End Function
End Structure

''' <summary>A curve's settings and points, under the key it was added with.</summary>
Friend Class ChartCurve(Of T)
    Friend Key As String
    Friend Settings As T
    Friend ReadOnly X As New List(Of Double)
    Friend ReadOnly Y As New List(Of Double)
End Class

''' <summary>A chart's curves in the order added.</summary>
Friend Class CurveList(Of T)
    Inherits List(Of ChartCurve(Of T))

    Friend Overloads Sub Add(ByVal key As String, ByVal settings As T)
        Add(New ChartCurve(Of T) With {.Key = key, .Settings = settings})
    End Sub

    Friend Function Named(ByVal key As String) As ChartCurve(Of T)
        Return First(Function(c) c.Key = key)
    End Function

    ''' <summary>The settings of the curve added under key; the empty settings where there is none yet.</summary>
    Friend Function SettingsOf(ByVal key As String) As T
        Dim curve As ChartCurve(Of T) = Find(Function(c) c.Key = key)
        Return If(curve Is Nothing, Nothing, curve.Settings)
    End Function

    ''' <summary>Replaces the settings of the curve added under key, where there is one.</summary>
    Friend Sub Update(ByVal key As String, ByVal settings As T)
        Dim curve As ChartCurve(Of T) = Find(Function(c) c.Key = key)
        If curve IsNot Nothing Then curve.Settings = settings
    End Sub
End Class
