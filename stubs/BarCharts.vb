' Stand-in for the outside chart library, which can't be had: its two bar chart controls. Each
' keeps its bar items and groups under the keys they were added with, a value a group for each
' item, and draws them as bars between Min and Max; the flat bar chart adds curves over them.
Namespace DasNetBarChart

    Public Enum DAS_Bar3DType
        BAR3D_RIGHT
        BAR3D_UP
    End Enum

    Public Enum DAS_BarGradientDirection
        Bar_Gradient_V
        Bar_Gradient_H
        Bar_Gradient_Rad
        BAR_GRADIENT_BOTTOM_TO_TOP
        BAR_GRADIENT_RIGHT_TO_LEFT
        BAR_GRADIENT_TOP_TO_BOTTOM
    End Enum

    Public Enum DAS_BkGradientStyle
        BkSOLID_COLOR
        BkLINEAR_GRADIENT_TYPE2
        Bk_HCenter
    End Enum

    Public Enum DAS_BorderGradientStyle
        BorderType_None
        BorderType_Flat
        BorderType_Ring
        BorderType_Linear
        BorderType_Linear2
        BorderType_Path
        BORDER_DESCENDING_EDGE_VERT
        BORDER_LIGHT_HALFPIPE_VERT
        BORDER_LIGHT_SHINE
        BORDER_LIGHT_SHINE2
        BORDER_NOGRADIENT
    End Enum

    Public Enum DAS_BorderStyle
        Border_Rectangular
        BOARD_RIGHT_T
        BOARD_ROUND_RECT
    End Enum

    Public Enum DAS_FlatBarCurveType
        Curve_BarToBar_Value
        Curve_AxesToBar_Value
    End Enum

    Public Enum DAS_FlatBarPointStyle
        PointStyle_Triangle
        PointStyle_Star
        PointStyle_4Star
        PointStyle_VerticalLines
    End Enum

    Public Enum DAS_LegendPosition
        Legend_Right
        Legend_Left
        Legend_Top
        Legend_Bottom
        Legend_Inside
    End Enum

    Public Enum DAS_ValueDisplayPos
        VALUE_ABOVE
        VALUE_BELOW
        Value_Left
        Value_Right
    End Enum

    Public Enum DAS_ValueShowType
        Value_Both
        Value_Percentage
    End Enum

    ''' <summary>A bar item: its name, colours, hatching, and the values its bar runs between.</summary>
    Friend Class BarItem
        Friend Key As String
        Friend Name As String
        Friend BackColor As Color
        Friend TextColor As Color
        Friend Hatch As Boolean
        Friend HatchColor As Color
        Friend HatchStyle As HatchStyle
        Friend Hi As Double
        Friend Low As Double
    End Class

    ''' <summary>A group: its text, and the values each item has in it.</summary>
    Friend Class BarGroup
        Friend Key As String
        Friend Text As String
        Friend ReadOnly Hi As New Dictionary(Of String, Double)
        Friend ReadOnly Low As New Dictionary(Of String, Double)
    End Class

    ''' <summary>A bar as laid out: along the category axis From and Width, along the value axis Low to Hi.</summary>
    Friend Class BarSlot
        Friend Item As BarItem
        Friend Group As BarGroup
        Friend From As Single
        Friend Width As Single
        Friend Low As Double
        Friend Hi As Double
        Friend Value As Double
    End Class

    ''' <summary>What the two bar controls share: items, groups, and how bars are laid out and drawn.</summary>
    Public MustInherit Class BarChartBase
        Inherits DasChartControl(Of DAS_BkGradientStyle, DAS_BorderGradientStyle, DAS_BorderStyle)

        Friend ReadOnly Items As New List(Of BarItem)
        Friend ReadOnly Groups As New List(Of BarGroup)

        Private mActualValueVisible As Boolean
        Private mBarGradient As Boolean
        Private mGridVisible As Boolean
        Private mGroupMode As Boolean
        Private mLegendVisible As Boolean
        Private mScalePercentage As Boolean
        Private mSingleGroupBar As Boolean
        Private mVertical As Boolean
        Private mBarGradientDirection As DAS_BarGradientDirection
        Private mBarGap As Integer
        Private mGroupGap As Integer

        Public Property ActualValueVisible As Boolean
            Get
                Return mActualValueVisible
            End Get
            Set(ByVal value As Boolean)
                Redraw(mActualValueVisible, value)
            End Set
        End Property

        Public Property BarGradient As Boolean
            Get
                Return mBarGradient
            End Get
            Set(ByVal value As Boolean)
                Redraw(mBarGradient, value)
            End Set
        End Property

        Public Property GridVisible As Boolean
            Get
                Return mGridVisible
            End Get
            Set(ByVal value As Boolean)
                Redraw(mGridVisible, value)
            End Set
        End Property

        Public Property GroupMode As Boolean
            Get
                Return mGroupMode
            End Get
            Set(ByVal value As Boolean)
                Redraw(mGroupMode, value)
            End Set
        End Property

        Public Property LegendVisible As Boolean
            Get
                Return mLegendVisible
            End Get
            Set(ByVal value As Boolean)
                Redraw(mLegendVisible, value)
            End Set
        End Property

        Public Property ScalePercentage As Boolean
            Get
                Return mScalePercentage
            End Get
            Set(ByVal value As Boolean)
                Redraw(mScalePercentage, value)
            End Set
        End Property

        Public Property SingleGroupBar As Boolean
            Get
                Return mSingleGroupBar
            End Get
            Set(ByVal value As Boolean)
                Redraw(mSingleGroupBar, value)
            End Set
        End Property

        Public Property Vertical As Boolean
            Get
                Return mVertical
            End Get
            Set(ByVal value As Boolean)
                Redraw(mVertical, value)
            End Set
        End Property

        Public Property BarGradientDirection As DAS_BarGradientDirection
            Get
                Return mBarGradientDirection
            End Get
            Set(ByVal value As DAS_BarGradientDirection)
                Redraw(mBarGradientDirection, value)
            End Set
        End Property

        Public Property BarGap As Integer
            Get
                Return mBarGap
            End Get
            Set(ByVal value As Integer)
                Redraw(mBarGap, value)
            End Set
        End Property

        Public Property GroupGap As Integer
            Get
                Return mGroupGap
            End Get
            Set(ByVal value As Integer)
                Redraw(mGroupGap, value)
            End Set
        End Property

        Public Property BkRestrictedToChartPanel As Boolean
        Public Property BarBorderColor As Color
        Public Property BarGradientColor As Color
        Public Property ChartPanelBackColor As Color
        Public Property GridColor As Color
        Public Property LegendBkColor As Color
        Public Property ScaleTextColor As Color
        Public Property TickerLineColor As Color
        Public Property GridSubTicker As Integer
        Public Property ScalePrecision As Integer
        Public Property BarGradientRate As Single
        Public Property ChartPanelBkTransparency As Single

        Public Sub AddGroup(ByVal key As String, ByVal text As String)
            Dim group As New BarGroup With {.Key = key, .Text = text}
            For Each item As BarItem In Items
                group.Hi(item.Key) = item.Hi
                group.Low(item.Key) = item.Low
            Next
            Groups.Add(group)
        End Sub

        Friend Sub SetBarValue(ByVal key As String, ByVal hi As Double, ByVal low As Double, ByVal refresh As Boolean)
            Dim item As BarItem = Items.First(Function(i) i.Key = key)
            item.Hi = hi
            item.Low = low
            If refresh Then Invalidate()
        End Sub

        Friend Sub SetGroupValue(ByVal groupKey As String, ByVal itemKey As String, ByVal hi As Double, ByVal low As Double, ByVal refresh As Boolean)
            Dim group As BarGroup = Groups.First(Function(x) x.Key = groupKey)
            group.Hi(itemKey) = hi
            group.Low(itemKey) = low
            If refresh Then Invalidate()
        End Sub

        Friend MustOverride Function ScaleMin() As Double
        Friend MustOverride Function ScaleMax() As Double
        ''' <summary>The value between two grid lines.</summary>
        Friend MustOverride Function GridStep() As Double
        Friend MustOverride Function GridDash() As DashStyle

        ''' <summary>Draws what stands around the plot, the legend at the right, and takes its room from area.</summary>
        Friend Overridable Sub TakeFrame(ByVal g As Graphics, ByRef area As Rectangle)
            If LegendVisible Then TakeLegend(g, area, LegendEntries(), DockStyle.Right, LegendBkColor)
        End Sub

        ''' <summary>Draws what stands over the bars; the bar chart has nothing there.</summary>
        Friend Overridable Sub DrawOver(ByVal g As Graphics, ByVal slots As List(Of BarSlot), ByVal plot As Rectangle)
        End Sub

        Friend Function LegendEntries() As List(Of KeyValuePair(Of String, Color))
            Return Items.ConvertAll(Function(i) New KeyValuePair(Of String, Color)(i.Name, i.BackColor))
        End Function

        ''' <summary>The value a bar shows: its high end, or its low end where it lies below zero.</summary>
        Friend Shared Function BarValue(ByVal hi As Double, ByVal low As Double) As Double
            Return If(hi <> 0, hi, low)
        End Function

        ''' <summary>
        ''' GroupMode: a cluster a group, in the order added, of a bar an item, or of one stack where
        ''' SingleGroupBar is True; else a bar an item. GroupGap and BarGap space them along length.
        ''' </summary>
        Friend Function Arrange(ByVal length As Single) As List(Of BarSlot)
            Dim slots As New List(Of BarSlot)
            Dim clusters As Integer = If(GroupMode, Groups.Count, Items.Count)
            Dim perCluster As Integer = If(GroupMode AndAlso Not SingleGroupBar, Items.Count, 1)
            If clusters = 0 OrElse Items.Count = 0 Then Return slots
            Dim width As Single = Math.Max((length - GroupGap * (clusters + 1) - BarGap * (perCluster - 1) * clusters) / (clusters * perCluster), 1)
            Dim at As Single = GroupGap
            For c As Integer = 0 To clusters - 1
                If Not GroupMode Then
                    Dim item As BarItem = Items(c)
                    slots.Add(New BarSlot With {.Item = item, .From = at, .Width = width, .Low = item.Low, .Hi = item.Hi, .Value = BarValue(item.Hi, item.Low)})
                    at += width + GroupGap
                    Continue For
                End If
                Dim group As BarGroup = Groups(c)
                Dim up As Double = 0, down As Double = 0
                For Each item As BarItem In Items
                    Dim hi As Double = If(group.Hi.ContainsKey(item.Key), group.Hi(item.Key), item.Hi)
                    Dim low As Double = If(group.Low.ContainsKey(item.Key), group.Low(item.Key), item.Low)
                    Dim slot As New BarSlot With {.Item = item, .Group = group, .From = at, .Width = width, .Low = low, .Hi = hi, .Value = BarValue(hi, low)}
                    If SingleGroupBar Then
                        slot.Low = If(slot.Value < 0, down + slot.Value, up)
                        slot.Hi = If(slot.Value < 0, down, up + slot.Value)
                        If slot.Value < 0 Then down += slot.Value Else up += slot.Value
                    Else
                        at += width + BarGap
                    End If
                    slots.Add(slot)
                Next
                at += If(SingleGroupBar, width, -BarGap) + GroupGap
            Next
            Return slots
        End Function

        ''' <summary>Where value stands along the value axis of plot, kept between Min and Max.</summary>
        Friend Function ValueAt(ByVal value As Double, ByVal plot As Rectangle) As Single
            Dim f As Double = (Math.Min(Math.Max(value, ScaleMin()), ScaleMax()) - ScaleMin()) / (ScaleMax() - ScaleMin())
            Return CSng(If(Vertical, plot.Bottom - f * plot.Height, plot.Left + f * plot.Width))
        End Function

        ''' <summary>The point at offset along the category axis and value along the value axis.</summary>
        Friend Function PointAt(ByVal offset As Single, ByVal value As Double, ByVal plot As Rectangle) As PointF
            Return If(Vertical, New PointF(plot.X + offset, ValueAt(value, plot)), New PointF(ValueAt(value, plot), plot.Y + offset))
        End Function

        Friend Overrides Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
            PaintBackdrop(g, body, Not BkRestrictedToChartPanel)
            Dim area As Rectangle = Rectangle.Inflate(body, -6, -6)
            TakeFrame(g, area)
            Dim plot As Rectangle = If(Vertical, New Rectangle(area.X + 44, area.Y + 8, area.Width - 50, area.Height - 28), New Rectangle(area.X + 64, area.Y + 8, area.Width - 72, area.Height - 28))
            If plot.Width <= 0 OrElse plot.Height <= 0 OrElse ScaleMax() <= ScaleMin() Then Return
            If BkRestrictedToChartPanel Then PaintGradient(g, plot)
            DrawScale(g, plot)
            Dim slots As List(Of BarSlot) = Arrange(If(Vertical, plot.Width, plot.Height))
            For Each slot As BarSlot In slots
                Dim a As PointF = PointAt(slot.From, slot.Low, plot), b As PointF = PointAt(slot.From + slot.Width, slot.Hi, plot)
                FillBar(g, RectangleF.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y)), slot.Item)
            Next
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                If ActualValueVisible Then
                    For Each slot As BarSlot In slots
                        Dim ends As Double = If(slot.Value < 0, slot.Low, slot.Hi)
                        Dim at As PointF = PointAt(slot.From + slot.Width / 2, ends, plot)
                        Dim away As Single = If(slot.Value < 0, 1, -1) * (Font.Height \ 2 + 2)
                        If Vertical Then at.Y += away Else at.X -= away * 2
                        Using b As New SolidBrush(slot.Item.TextColor)
                            g.DrawString(slot.Value.ToString("F" & Precision), Font, b, at, f)
                        End Using
                    Next
                End If
                Using b As New SolidBrush(ForeColor)
                    For Each label As IGrouping(Of Object, BarSlot) In slots.GroupBy(Function(s) If(GroupMode, CObj(s.Group), s.Item))
                        Dim middle As Single = (label.Min(Function(s) s.From) + label.Max(Function(s) s.From + s.Width)) / 2
                        Dim text As String = If(GroupMode, label.First().Group.Text, label.First().Item.Name)
                        If Vertical Then
                            g.DrawString(text, Font, b, plot.X + middle, plot.Bottom + Font.Height, f)
                        Else
                            g.DrawString(text, Font, b, New RectangleF(area.X, plot.Y + middle - Font.Height, plot.X - area.X - 2, 2 * Font.Height), f)
                        End If
                    Next
                End Using
            End Using
            g.DrawRectangle(Pens.Gray, plot)
            DrawOver(g, slots, plot)
        End Sub

        ''' <summary>Grid lines in GridColor where GridVisible is True, and the scale labels, as a percentage of Max where ScalePercentage is True.</summary>
        Friend Sub DrawScale(ByVal g As Graphics, ByVal plot As Rectangle)
            Dim stepValue As Double = GridStep()
            If stepValue <= 0 Then Return
            Using p As New Pen(GridColor) With {.DashStyle = GridDash()}, b As New SolidBrush(ScaleTextColor)
                Dim count As Integer = CInt(Math.Floor((ScaleMax() - ScaleMin()) / stepValue + 0.000001))
                For i As Integer = 0 To count
                    Dim value As Double = ScaleMin() + i * stepValue
                    Dim at As Single = ValueAt(value, plot)
                    Dim text As String = If(ScalePercentage, (100 * value / ScaleMax()).ToString("F" & ScalePrecision) & "%", value.ToString("F" & ScalePrecision))
                    Dim size As SizeF = g.MeasureString(text, Font)
                    If Vertical Then
                        If GridVisible Then g.DrawLine(p, plot.Left, at, plot.Right, at)
                        g.DrawString(text, Font, b, plot.X - size.Width - 2, at - size.Height / 2)
                    Else
                        If GridVisible Then g.DrawLine(p, at, plot.Top, at, plot.Bottom)
                        g.DrawString(text, Font, b, at - size.Width / 2, plot.Bottom + 2)
                    End If
                Next
            End Using
        End Sub

        ''' <summary>A bar in its item's colour: hatched where the item is, else a gradient to BarGradientColor where BarGradient is True.</summary>
        Friend Sub FillBar(ByVal g As Graphics, ByVal r As RectangleF, ByVal item As BarItem)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim across As Boolean = BarGradientDirection = DAS_BarGradientDirection.Bar_Gradient_H
            Using b As Brush = If(item.Hatch, New HatchBrush(item.HatchStyle, item.HatchColor, item.BackColor),
                                 If(BarGradient, New LinearGradientBrush(r, item.BackColor, BarGradientColor, If(across = Vertical, 0.0F, 90.0F)),
                                    CType(New SolidBrush(item.BackColor), Brush)))
                g.FillRectangle(b, r)
            End Using
        End Sub
    End Class

    Public Class DAS_Net_BarChart
        Inherits BarChartBase

        Public Structure DAS_BarChartItem
            Public bHatch As Boolean
            Public strName As String
            Public cBackColor As Color
            Public cTextColor As Color
            Public dblValue As Double
        End Structure

        Public Property Bar3D As Boolean
        Public Property BarShadow As Boolean
        Public Property Grid3D As Boolean
        Public Property GroupBarInSingleRow As Boolean
        Public Property BarShadowColor As Color
        Public Property Bar3DType As DAS_Bar3DType
        Public Property BarValuePos As DAS_ValueDisplayPos
        Public Property GridDashStyle As DashStyle
        Public Property Bar3DShiftH As Integer
        Public Property Bar3DShiftW As Integer
        Public Property BarBorderWidth As Integer
        Public Property BarShadowDepth As Integer
        Public Property GridTicker As Integer
        Public Property Max As Integer
        Public Property Min As Integer
        Public Property BarTransparency As Single

        Public Sub AddBarItem(ByVal key As String, ByVal item As DAS_BarChartItem)
            AddBarItem(key, item.strName, item.cBackColor, item.cTextColor, item.dblValue)
        End Sub

        Public Sub AddBarItem(ByVal key As String, ByVal name As String, ByVal backColor As Color, ByVal textColor As Color, ByVal value As Double)
            Items.Add(New BarItem With {.Key = key, .Name = name, .BackColor = backColor, .TextColor = textColor, .Hi = value})
        End Sub

        Public Sub UpdateGroupItemValue(ByVal groupKey As String, ByVal itemKey As String, ByVal value As Double, ByVal bRefresh As Boolean)
            SetGroupValue(groupKey, itemKey, value, 0, bRefresh)
        End Sub

        Public Sub UpdateBarValue(ByVal key As String, ByVal value As Double, ByVal bRefresh As Boolean)
            SetBarValue(key, value, 0, bRefresh)
        End Sub

        Friend Overrides Function ScaleMin() As Double
            Return Min
        End Function

        Friend Overrides Function ScaleMax() As Double
            Return Max
        End Function

        Friend Overrides Function GridStep() As Double
            Return If(GridTicker > 0, (Max - Min) / GridTicker, 0)
        End Function

        Friend Overrides Function GridDash() As DashStyle
            Return GridDashStyle
        End Function
    End Class

    Public Class DAS_Net_FlatBarChart
        Inherits BarChartBase

        Public Structure DAS_FlatBarChartItem
            Public bHatch As Boolean
            Public strName As String
            Public cBackColor As Color
            Public cTextColor As Color
            Public dblHiVal As Double
            Public dblLowVal As Double
            Public cHatchColor As Color
            Public eHatchStyle As HatchStyle
        End Structure

        Public Structure DAS_FlatBarCurve
            Public strBarKey As String
            Public cColor As Color
            Public strCurveName As String
            Public eLineStyle As DashStyle
            Public bLineVisible As Boolean
            Public eCurveType As DAS_FlatBarCurveType
            Public dblPercentage As Double
            Public iPointSize As Integer
            Public iLineWidth As Integer
            Public ePointStyle As DAS_FlatBarPointStyle
            Public bVisible As Boolean
        End Structure

        Friend ReadOnly Curves As New CurveList(Of DAS_FlatBarCurve)

        Private mFooterVisible As Boolean
        Private mHeaderVisible As Boolean
        Private mLegendPosition As DAS_LegendPosition

        Public Property FooterVisible As Boolean
            Get
                Return mFooterVisible
            End Get
            Set(ByVal value As Boolean)
                Redraw(mFooterVisible, value)
            End Set
        End Property

        Public Property HeaderVisible As Boolean
            Get
                Return mHeaderVisible
            End Get
            Set(ByVal value As Boolean)
                Redraw(mHeaderVisible, value)
            End Set
        End Property

        Public Property LegendPosition As DAS_LegendPosition
            Get
                Return mLegendPosition
            End Get
            Set(ByVal value As DAS_LegendPosition)
                Redraw(mLegendPosition, value)
            End Set
        End Property

        Public Property FooterColor As Color
        Public Property HeaderColor As Color
        Public Property ValueShowPos As DAS_ValueDisplayPos
        Public Property ValueShowType As DAS_ValueShowType
        Public Property GridStyle As DashStyle
        Public Property GridScaleDiff As Double
        Public Property Max As Double
        Public Property Min As Double
        Public Property Origin As Double
        Public Property FooterFont As Font
        Public Property HeaderFont As Font
        Public Property BarBorderDepth As Integer
        Public Property SingleGroupBarShift As Integer
        Public Property FooterTitle As String
        Public Property HeaderTitle As String

        Public Sub AddBarItem(ByVal key As String, ByVal item As DAS_FlatBarChartItem)
            Items.Add(New BarItem With {.Key = key, .Name = item.strName, .BackColor = item.cBackColor, .TextColor = item.cTextColor,
                                        .Hatch = item.bHatch, .HatchColor = item.cHatchColor, .HatchStyle = item.eHatchStyle, .Hi = item.dblHiVal, .Low = item.dblLowVal})
        End Sub

        Public Sub UpdateGroupItemValue(ByVal groupKey As String, ByVal itemKey As String, ByVal hiValue As Double, ByVal lowValue As Double, ByVal bRefresh As Boolean)
            SetGroupValue(groupKey, itemKey, hiValue, lowValue, bRefresh)
        End Sub

        Public Sub UpdateBarValue(ByVal key As String, ByVal hiValue As Double, ByVal lowValue As Double, ByVal bRefresh As Boolean)
            SetBarValue(key, hiValue, lowValue, bRefresh)
        End Sub

        Public Sub AddCurve(ByVal key As String, ByVal curve As DAS_FlatBarCurve)
            Curves.Add(key, curve)
        End Sub

        Public Function GetCurveProperty(ByVal key As String) As DAS_FlatBarCurve
            Return Curves.SettingsOf(key)
        End Function

        Public Sub UpdateCurveProperty(ByVal key As String, ByVal curve As DAS_FlatBarCurve)
            Curves.Update(key, curve)
            Invalidate()
        End Sub

        Friend Overrides Function ScaleMin() As Double
            Return Min
        End Function

        Friend Overrides Function ScaleMax() As Double
            Return Max
        End Function

        Friend Overrides Function GridStep() As Double
            Return GridScaleDiff
        End Function

        Friend Overrides Function GridDash() As DashStyle
            Return GridStyle
        End Function

        Friend Overrides Sub TakeFrame(ByVal g As Graphics, ByRef area As Rectangle)
            If HeaderVisible Then TakeTitle(g, area, HeaderTitle, HeaderFont, HeaderColor, True)
            If FooterVisible Then TakeTitle(g, area, FooterTitle, FooterFont, FooterColor, False)
            If LegendVisible AndAlso LegendPosition <> DAS_LegendPosition.Legend_Inside Then
                Dim docks As DockStyle() = {DockStyle.Right, DockStyle.Left, DockStyle.Top, DockStyle.Bottom}
                TakeLegend(g, area, LegendEntries(), docks(LegendPosition), LegendBkColor)
            End If
        End Sub

        ''' <summary>
        ''' Each visible curve: a point a bar of its strBarKey, at dblPercentage per cent of that bar's
        ''' value, joined bar to bar or each drawn from the axis; then the legend placed inside.
        ''' </summary>
        Friend Overrides Sub DrawOver(ByVal g As Graphics, ByVal slots As List(Of BarSlot), ByVal plot As Rectangle)
            Dim shapes As Marker() = {Marker.SolidTriangleUp, Marker.Star, Marker.Plus, Marker.Vertical}
            For Each curve As ChartCurve(Of DAS_FlatBarCurve) In Curves
                Dim c As DAS_FlatBarCurve = curve.Settings
                If Not c.bVisible Then Continue For
                Dim points As PointF() = slots.Where(Function(s) s.Item.Key = c.strBarKey).Select(Function(s) PointAt(s.From + s.Width / 2, s.Value * c.dblPercentage / 100, plot)).ToArray()
                Dim style As New CurveStyle With {.Name = c.strCurveName, .Color = c.cColor, .Dash = c.eLineStyle, .Width = c.iLineWidth, .Shape = shapes(c.ePointStyle), .Size = c.iPointSize,
                                                  .LineVisible = c.bLineVisible AndAlso c.eCurveType = DAS_FlatBarCurveType.Curve_BarToBar_Value}
                If c.eCurveType = DAS_FlatBarCurveType.Curve_AxesToBar_Value AndAlso c.bLineVisible Then
                    Using p As Pen = style.Pen()
                        For Each point As PointF In points
                            g.DrawLine(p, If(Vertical, New PointF(point.X, ValueAt(0, plot)), New PointF(ValueAt(0, plot), point.Y)), point)
                        Next
                    End Using
                End If
                DrawCurve(g, points, style)
            Next
            If LegendVisible AndAlso LegendPosition = DAS_LegendPosition.Legend_Inside Then TakeLegend(g, plot, LegendEntries(), DockStyle.None, LegendBkColor)
        End Sub
    End Class
End Namespace
