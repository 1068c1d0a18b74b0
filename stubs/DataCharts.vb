' Stand-in for the outside chart library, which can't be had: its X-Y and angular chart controls.
' Each keeps its curves and their points under the keys they were added with, and draws them
' over its grid: the X-Y chart on X and Y axes, the angular chart as a polar plot.
Namespace DasNetDataChart

    Public Enum DAS_BkGradientStyle
        BGS_LeftRight
        BkType_LeftUp
    End Enum

    Public Enum DAS_BorderGradientStyle
        BorderType_None
        BorderType_Flat
        BorderType_Ring
        BorderType_Linear
        BorderType_Linear2
        BorderType_Path
        BGST_Flat
        BGST_Ring
        BGST_Linear
        BGST_Linear2
        BGST_Linear3
        BGST_Path
    End Enum

    Public Enum DAS_BorderStyle
        BS_None
        Border_Rect
    End Enum

    Public Enum DAS_CurvePointStyle
        BPTS_NONE
        BPTS_CIRCLE
        BPTS_SOLIDCIRCLE
        BPTS_BALL
        BPTS_SQURE
        BPTS_SOLIDSQURE
        BPTS_GRADIENTSQURE
        BPTS_DIAMOND
        BPTS_SOLIDDIAMOND
        BPTS_GRADIENTDIAMOND
        BPTS_TRIANGLEUP
        BPTS_TRIANGLEDOWN
        BPTS_SOLIDTRIANGLEUP
        BPTS_SOLIDTRIANGLEDOWN
        BPTS_GRADIENTTRIANGLEUP
        BPTS_GRADIENTTRIANGLEDOWN
        BPTS_STAR
        BPTS_X
        BPTS_PLUS
        BPTS_MINUS
        BPTS_VERTICAL
    End Enum

    Public Enum DAS_DrawDirection
        DD_LeftToRight
        DD_RightToLeft
        DD_TopToBottom
        DD_BottomToTop
    End Enum

    ''' <summary>The LP_ and Legend_ names are two names of each place.</summary>
    Public Enum DAS_LegendPosition
        LP_Left
        LP_Right
        LP_Top
        LP_Bottom
        LP_Inner
        Legend_Left = LP_Left
        Legend_Right = LP_Right
        Legend_Top = LP_Top
        Legend_Bottom = LP_Bottom
        Legend_Inner = LP_Inner
    End Enum

    ''' <summary>What the two data charts share: curves with their points, titles, legend and plot area.</summary>
    Public MustInherit Class DataChartBase(Of TCurve)
        Inherits DasChartControl(Of DAS_BkGradientStyle, DAS_BorderGradientStyle, DAS_BorderStyle)

        Friend ReadOnly Curves As New CurveList(Of TCurve)

        Public Property BkRestrictedToChartPanel As Boolean
        Public Property FooterVisible As Boolean
        Public Property GridVisible As Boolean
        Public Property HeaderVisible As Boolean
        Public Property LegendVisible As Boolean
        Public Property ChartPanelBackColor As Color
        Public Property FooterColor As Color
        Public Property GridColor As Color
        Public Property HeaderColor As Color
        Public Property LegendBkColor As Color
        Public Property LegendPosition As DAS_LegendPosition
        Public Property GridStyle As DashStyle
        Public Property FooterFont As Font
        Public Property HeaderFont As Font
        Public Property FooterTitle As String
        Public Property HeaderTitle As String

        Public Sub AddCurve(ByVal key As String, ByVal curve As TCurve)
            Curves.Add(key, curve)
        End Sub

        Public Sub AddCurvePoint(ByVal key As String, ByVal x As Double, ByVal y As Double)
            Curves.Named(key).X.Add(x)
            Curves.Named(key).Y.Add(y)
        End Sub

        ''' <summary>Replaces the curve's points: position k of xList pairs with position k of yList.</summary>
        Public Sub RefreshCurvePoint(ByVal key As String, ByVal xList As ArrayList, ByVal yList As ArrayList)
            Dim curve As ChartCurve(Of TCurve) = Curves.Named(key)
            curve.X.Clear()
            curve.Y.Clear()
            For k As Integer = 0 To Math.Min(xList.Count, yList.Count) - 1
                curve.X.Add(CDbl(xList(k)))
                curve.Y.Add(CDbl(yList(k)))
            Next
            Invalidate()
        End Sub

        Public Function GetCurveProperty(ByVal key As String) As TCurve
            Return Curves.SettingsOf(key)
        End Function

        Public Sub UpdateCurveProperty(ByVal key As String, ByVal curve As TCurve)
            Curves.Update(key, curve)
            Invalidate()
        End Sub

        ''' <summary>How a curve is drawn; Nothing where it is not visible.</summary>
        Friend MustOverride Function StyleOf(ByVal curve As TCurve) As CurveStyle?
        ''' <summary>Draws grid, scales and curves in plot.</summary>
        Friend MustOverride Sub DrawData(ByVal g As Graphics, ByVal plot As Rectangle)

        Friend Shared Function ShapeOf(ByVal style As DAS_CurvePointStyle) As Marker
            Select Case style
                Case DAS_CurvePointStyle.BPTS_CIRCLE : Return Marker.Circle
                Case DAS_CurvePointStyle.BPTS_SOLIDCIRCLE, DAS_CurvePointStyle.BPTS_BALL : Return Marker.SolidCircle
                Case DAS_CurvePointStyle.BPTS_SQURE : Return Marker.Square
                Case DAS_CurvePointStyle.BPTS_SOLIDSQURE, DAS_CurvePointStyle.BPTS_GRADIENTSQURE : Return Marker.SolidSquare
                Case DAS_CurvePointStyle.BPTS_DIAMOND : Return Marker.Diamond
                Case DAS_CurvePointStyle.BPTS_SOLIDDIAMOND, DAS_CurvePointStyle.BPTS_GRADIENTDIAMOND : Return Marker.SolidDiamond
                Case DAS_CurvePointStyle.BPTS_TRIANGLEUP : Return Marker.TriangleUp
                Case DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEUP, DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEUP : Return Marker.SolidTriangleUp
                Case DAS_CurvePointStyle.BPTS_TRIANGLEDOWN : Return Marker.TriangleDown
                Case DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEDOWN, DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEDOWN : Return Marker.SolidTriangleDown
                Case DAS_CurvePointStyle.BPTS_STAR : Return Marker.Star
                Case DAS_CurvePointStyle.BPTS_X : Return Marker.Cross
                Case DAS_CurvePointStyle.BPTS_PLUS : Return Marker.Plus
                Case DAS_CurvePointStyle.BPTS_MINUS : Return Marker.Minus
                Case DAS_CurvePointStyle.BPTS_VERTICAL : Return Marker.Vertical
            End Select
            Return Marker.None
        End Function

        Friend Overrides Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
            PaintBackdrop(g, body, Not BkRestrictedToChartPanel)
            Dim area As Rectangle = Rectangle.Inflate(body, -6, -6)
            If HeaderVisible Then TakeTitle(g, area, HeaderTitle, HeaderFont, HeaderColor, True)
            If FooterVisible Then TakeTitle(g, area, FooterTitle, FooterFont, FooterColor, False)
            Dim entries As New List(Of KeyValuePair(Of String, Color))
            For Each curve As ChartCurve(Of TCurve) In Curves
                Dim style As CurveStyle? = StyleOf(curve.Settings)
                If style.HasValue Then entries.Add(New KeyValuePair(Of String, Color)(style.Value.Name, style.Value.Color))
            Next
            Dim docks As DockStyle() = {DockStyle.Left, DockStyle.Right, DockStyle.Top, DockStyle.Bottom, DockStyle.None}
            If LegendVisible AndAlso LegendPosition <> DAS_LegendPosition.LP_Inner Then TakeLegend(g, area, entries, docks(LegendPosition), LegendBkColor)
            Dim plot As New Rectangle(area.X + 40, area.Y + 6, area.Width - 48, area.Height - 26)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            If BkRestrictedToChartPanel Then PaintGradient(g, plot)
            DrawData(g, plot)
            If LegendVisible AndAlso LegendPosition = DAS_LegendPosition.LP_Inner Then TakeLegend(g, plot, entries, DockStyle.None, LegendBkColor)
        End Sub
    End Class

    Public Class DAS_Net_XYChart
        Inherits DataChartBase(Of DAS_Net_XYChart.DAS_XYCurveVariable)

        Public Structure DAS_XYCurveVariable
            Public cColor As Color
            Public strCurveName As String
            Public eLineStyle As DashStyle
            Public bLineVisible As Boolean
            Public iPointNumber As Integer
            Public iPointSize As Integer
            Public iLineWidth As Integer
            Public ePointStyle As DAS_CurvePointStyle
            Public bVisible As Boolean
            Public iCurPriority As Integer
            Public dblMax As Double
            Public dblMin As Double
            Public bYScaleVisible As Boolean
            Public bYAtStart As Boolean
            Public bAreaMode As Boolean
            Public dblAreaBaseValue As Double
        End Structure

        Public Property CoordinateAxesVisible As Boolean
        Public Property XScaleVisible As Boolean
        Public Property CoordinateAxisColor As Color
        Public Property XScaleColor As Color
        Public Property DrawDirection As DAS_DrawDirection
        Public Property CoordinateXOrigin As Integer
        Public Property CoordinateYMax As Integer
        Public Property CoordinateYMin As Integer
        Public Property CoordinateYOrigin As Integer
        Public Property GridXSubTicker As Integer
        Public Property GridXTicker As Integer
        Public Property GridYSubTicker As Integer
        Public Property GridYTicker As Integer
        Public Property XMax As Integer
        Public Property XMin As Integer
        Public Property ChartPanelBkTransparency As Single

        Friend Overrides Function StyleOf(ByVal c As DAS_XYCurveVariable) As CurveStyle?
            If Not c.bVisible Then Return Nothing
            Return New CurveStyle With {.Name = c.strCurveName, .Color = c.cColor, .Dash = c.eLineStyle, .Width = c.iLineWidth, .LineVisible = c.bLineVisible, .Shape = ShapeOf(c.ePointStyle), .Size = c.iPointSize}
        End Function

        ''' <summary>
        ''' XMin..XMax across and CoordinateYMin..CoordinateYMax up for DD_LeftToRight; RightToLeft
        ''' mirrors X, TopToBottom and BottomToTop run X down or up the plot and Y across.
        ''' </summary>
        Friend Function Map(ByVal x As Double, ByVal y As Double, ByVal plot As Rectangle) As PointF
            Dim fx As Double = (x - XMin) / (XMax - XMin), fy As Double = (y - CoordinateYMin) / (CoordinateYMax - CoordinateYMin)
            Select Case DrawDirection
                Case DAS_DrawDirection.DD_RightToLeft
                    Return New PointF(CSng(plot.Right - fx * plot.Width), CSng(plot.Bottom - fy * plot.Height))
                Case DAS_DrawDirection.DD_TopToBottom
                    Return New PointF(CSng(plot.Left + fy * plot.Width), CSng(plot.Top + fx * plot.Height))
                Case DAS_DrawDirection.DD_BottomToTop
                    Return New PointF(CSng(plot.Left + fy * plot.Width), CSng(plot.Bottom - fx * plot.Height))
            End Select
            Return New PointF(CSng(plot.Left + fx * plot.Width), CSng(plot.Bottom - fy * plot.Height))
        End Function

        Friend Overrides Sub DrawData(ByVal g As Graphics, ByVal plot As Rectangle)
            If XMax = XMin OrElse CoordinateYMax = CoordinateYMin Then Return
            Dim across As Boolean = DrawDirection = DAS_DrawDirection.DD_LeftToRight OrElse DrawDirection = DAS_DrawDirection.DD_RightToLeft
            Using p As New Pen(GridColor) With {.DashStyle = GridStyle}, b As New SolidBrush(XScaleColor)
                For i As Integer = 0 To Math.Max(GridXTicker, 0)
                    Dim x As Double = XMin + (XMax - XMin) * i / Math.Max(GridXTicker, 1)
                    Dim a As PointF = Map(x, CoordinateYMin, plot)
                    If GridVisible Then g.DrawLine(p, a, Map(x, CoordinateYMax, plot))
                    If Not XScaleVisible Then Continue For
                    Dim text As String = x.ToString("0.##")
                    Dim size As SizeF = g.MeasureString(text, Font)
                    g.DrawString(text, Font, b, If(across, a.X - size.Width / 2, a.X - size.Width - 2), If(across, a.Y + 2, a.Y - size.Height / 2))
                Next
                For i As Integer = 0 To If(GridVisible, GridYTicker, -1)
                    Dim y As Double = CoordinateYMin + (CoordinateYMax - CoordinateYMin) * i / Math.Max(GridYTicker, 1)
                    g.DrawLine(p, Map(XMin, y, plot), Map(XMax, y, plot))
                Next
            End Using
            g.DrawRectangle(Pens.Gray, plot)
            If CoordinateAxesVisible Then
                Using p As New Pen(CoordinateAxisColor)
                    g.DrawLine(p, Map(CoordinateXOrigin, CoordinateYMin, plot), Map(CoordinateXOrigin, CoordinateYMax, plot))
                    g.DrawLine(p, Map(XMin, CoordinateYOrigin, plot), Map(XMax, CoordinateYOrigin, plot))
                End Using
            End If
            For Each curve As ChartCurve(Of DAS_XYCurveVariable) In Curves
                Dim style As CurveStyle? = StyleOf(curve.Settings)
                If Not style.HasValue OrElse curve.X.Count = 0 Then Continue For
                Dim points As PointF() = curve.X.Select(Function(x, k) Map(x, curve.Y(k), plot)).ToArray()
                If curve.Settings.bAreaMode Then
                    Dim baseValue As Double = curve.Settings.dblAreaBaseValue
                    Dim outline As PointF() = points.Concat({Map(curve.X.Last(), baseValue, plot), Map(curve.X.First(), baseValue, plot)}).ToArray()
                    Using b As New SolidBrush(Color.FromArgb(96, style.Value.Color))
                        g.FillPolygon(b, outline)
                    End Using
                End If
                DrawCurve(g, points, style.Value)
            Next
        End Sub
    End Class

    Public Class DAS_Net_AngularChart
        Inherits DataChartBase(Of DAS_Net_AngularChart.DAS_AngleCurve)

        Public Structure DAS_AngleCurve
            Public cColor As Color
            Public strCurveName As String
            Public eLineStyle As DashStyle
            Public bLineVisible As Boolean
            Public iPointNumber As Integer
            Public iPointSize As Integer
            Public iLineWidth As Integer
            Public ePointStyle As DAS_CurvePointStyle
            Public bVisible As Boolean
        End Structure

        Public Property AngleScaleMaxVisible As Boolean
        Public Property AngleScaleMinVisible As Boolean
        Public Property Clockwise As Boolean
        Public Property ScaleVisible As Boolean
        Public Property ShowAuxTexts As Boolean
        Public Property AuxColor As Color
        Public Property ScaleColor As Color
        Public Property AuxFont As Font
        Public Property AngleMax As Integer
        Public Property AngleMin As Integer
        Public Property ChartPanelBkTransparency As Integer
        Public Property QuadrantTickerNum As Integer
        Public Property QuantityMax As Integer
        Public Property QuantityMin As Integer
        Public Property QuantityTickerNum As Integer
        Public Property ZeroAngle As Integer

        Friend Overrides Function StyleOf(ByVal c As DAS_AngleCurve) As CurveStyle?
            If Not c.bVisible Then Return Nothing
            Return New CurveStyle With {.Name = c.strCurveName, .Color = c.cColor, .Dash = c.eLineStyle, .Width = c.iLineWidth, .LineVisible = c.bLineVisible, .Shape = ShapeOf(c.ePointStyle), .Size = c.iPointSize}
        End Function

        ''' <summary>
        ''' The point at angle and quantity: AngleMin..AngleMax is a full turn from ZeroAngle (counted
        ''' anticlockwise from three o'clock), run clockwise where Clockwise is True; QuantityMin is the centre.
        ''' </summary>
        Friend Function Polar(ByVal angle As Double, ByVal quantity As Double, ByVal center As PointF, ByVal radius As Single) As PointF
            Dim turn As Double = (angle - AngleMin) / (AngleMax - AngleMin) * 360
            Dim theta As Double = (ZeroAngle + If(Clockwise, -turn, turn)) * Math.PI / 180
            Dim r As Double = radius * Math.Max(quantity - QuantityMin, 0) / (QuantityMax - QuantityMin)
            Return New PointF(CSng(center.X + r * Math.Cos(theta)), CSng(center.Y - r * Math.Sin(theta)))
        End Function

        Friend Overrides Sub DrawData(ByVal g As Graphics, ByVal plot As Rectangle)
            If AngleMax = AngleMin OrElse QuantityMax = QuantityMin Then Return
            Dim center As New PointF(plot.X + plot.Width / 2.0F, plot.Y + plot.Height / 2.0F)
            Dim radius As Single = Math.Min(plot.Width, plot.Height) / 2.0F - 18
            If radius <= 0 Then Return
            Dim rings As Integer = Math.Max(QuantityTickerNum, 1), spokes As Integer = 4 * Math.Max(QuadrantTickerNum, 1)
            Using p As New Pen(GridColor) With {.DashStyle = GridStyle}, scale As New SolidBrush(ScaleColor), aux As New SolidBrush(AuxColor),
                  f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For i As Integer = 1 To If(GridVisible, rings, 0)
                    Dim r As Single = radius * i / rings
                    g.DrawEllipse(p, center.X - r, center.Y - r, 2 * r, 2 * r)
                Next
                For k As Integer = 0 To spokes - 1
                    Dim angle As Double = AngleMin + (AngleMax - AngleMin) * k / spokes
                    If GridVisible Then g.DrawLine(p, center, Polar(angle, QuantityMax, center, radius))
                    If ShowAuxTexts AndAlso AuxFont IsNot Nothing Then g.DrawString(angle.ToString("0.##"), AuxFont, aux, Polar(angle, QuantityMax, center, radius + 12), f)
                Next
                For i As Integer = 0 To If(ScaleVisible, rings, -1)
                    Dim quantity As Double = QuantityMin + (QuantityMax - QuantityMin) * i / rings
                    g.DrawString(quantity.ToString("0.##"), Font, scale, Polar(AngleMin, quantity, center, radius), f)
                Next
            End Using
            For Each curve As ChartCurve(Of DAS_AngleCurve) In Curves
                Dim style As CurveStyle? = StyleOf(curve.Settings)
                If Not style.HasValue Then Continue For
                DrawCurve(g, curve.X.Select(Function(a, k) Polar(a, curve.Y(k), center, radius)).ToArray(), style.Value)
            Next
        End Sub
    End Class
End Namespace
