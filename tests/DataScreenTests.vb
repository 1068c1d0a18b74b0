Imports DasNetDataChart

''' <summary>The X-Y and angular screens: their curves and points, what a tick does, and both option panels.</summary>
Public Class DataScreenTests

    ''' <summary>
    ''' One hundredth of a turn in radians. With the curves' step of 5 per point, point k = 5 sits
    ''' at Phase * 25, which is a quarter turn, so 90 * sin gives 90.
    ''' </summary>
    Private Const Phase As Double = 2 * Math.PI / 100
    ''' <summary>
    ''' Converts degrees to radians for the angular curves, whose X values are in degrees.
    ''' </summary>
    Private Const Degree As Double = Math.PI / 180

    ''' <summary>
    ''' Both coordinate lists must hold exactly count points. Each point is compared to x(k) and
    ''' y(k) to 9 decimal places, which absorbs rounding in the sine and cosine sums.
    ''' </summary>
    Private Shared Sub AssertPoints(Of T)(ByVal curve As ChartCurve(Of T), ByVal x As Func(Of Integer, Double), ByVal y As Func(Of Integer, Double), ByVal count As Integer)
        Assert.Equal(count, curve.X.Count)
        Assert.Equal(count, curve.Y.Count)
        For k As Integer = 0 To count - 1
            Assert.Equal(x(k), curve.X(k), 9)
            Assert.Equal(y(k), curve.Y(k), 9)
        Next
    End Sub

    ''' <summary>The point style that every curve of the chart has; it fails where they differ.</summary>
    Private Shared Function PointStyle(Of T)(ByVal curves As CurveList(Of T), ByVal read As Func(Of T, DAS_CurvePointStyle)) As Object
        ' Distinct().Single() also throws when the list has no curves. The result is boxed so that
        ' AssertMaps can compare it with the boxed enum values it expects.
        Return curves.Select(Function(c) read(c.Settings)).Distinct().Single()
    End Function

    ''' <summary>Each item of a list that names the enum value it selects, then the value for no selection.</summary>
    Private Shared Function Named(Of TEnum)(ByVal list As ComboBox, ByVal none As TEnum) As Object()
        ' Enum.Parse requires each item's text to be an exact enum name of TEnum and throws
        ' otherwise. The none value goes last, where AssertMaps looks for the no-selection case.
        ' The result can be passed straight as its ParamArray.
        Return list.Items.Cast(Of String)().Select(Function(s) [Enum].Parse(GetType(TEnum), s)).Concat({CObj(none)}).ToArray()
    End Function

    ''' <summary>
    ''' Checks the curves the X-Y screen loads, then follows them through successive ticks: shifted
    ''' waves on charts 1 and 2, and a growing curve pair on chart 3 that restarts after 21 points.
    ''' </summary>
    <Fact>
    Public Sub XYScreenLoadsCurvesAndATickReplacesTheirPoints()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmXYChart = OpenScreen(Of frmXYChart)(main, "lblXYChart")
            Dim one As CurveList(Of DAS_Net_XYChart.DAS_XYCurveVariable) = screen.DaS_Net_XYChart1.Curves
            Dim two As CurveList(Of DAS_Net_XYChart.DAS_XYCurveVariable) = screen.DaS_Net_XYChart2.Curves
            Dim three As CurveList(Of DAS_Net_XYChart.DAS_XYCurveVariable) = screen.DaS_Net_XYChart3.Curves
            Assert.Equal({"Cur1", "Cur2", "Cur3"}, one.Select(Function(c) c.Key))
            Assert.Equal({"Curve1", "Curve2", "Curve3"}, one.Select(Function(c) c.Settings.strCurveName))
            Assert.Equal(New Color() {Color.LightGreen, Color.Red, Color.Blue}, one.Select(Function(c) c.Settings.cColor).ToArray())
            Assert.Equal({"Cur1", "Cur2"}, two.Select(Function(c) c.Key))
            Assert.Equal({"Cur1", "Cur2"}, three.Select(Function(c) c.Key))
            Assert.Equal(DAS_CurvePointStyle.BPTS_NONE, two(1).Settings.ePointStyle)
            Assert.True(one(1).Settings.iCurPriority = 1 AndAlso Not one(1).Settings.bYAtStart AndAlso one(2).Settings.bYAtStart AndAlso one(0).Settings.iLineWidth = 3)
            ' Twenty points with X from 0 to 95 in steps of 5. At k = 5 the Y value is 90 * sin(pi
            ' / 2) = 90.
            AssertPoints(one(0), Function(k) 5 * k, Function(k) 90 * Math.Sin(Phase * 5 * k), 20)
            AssertPoints(one(2), Function(k) 5 * k, Function(k) 45 * (Math.Sin(Phase * 5 * k) + Math.Cos(Phase * 5 * k)), 20)
            ' On chart 2, X runs from -90 to 100 in steps of 10, while Y still uses the
            ' 5-per-point phase.
            AssertPoints(two(1), Function(k) 10 * k - 90, Function(k) 80 * Math.Cos(Phase * 5 * k), 20)
            ' Chart 3's first curve starts with no points; the ticks fill it.
            Assert.Empty(three(0).X)

            Tick(screen)
            AssertPoints(one(1), Function(k) 5 * k, Function(k) 90 * Math.Cos(Phase * 5 * k), 20)
            ' After two ticks each point keeps its X but takes the Y that point k + 1 had at load,
            ' which is one step of 5 along the wave.
            Tick(screen)
            AssertPoints(one(0), Function(k) 5 * k, Function(k) 90 * Math.Sin(Phase * 5 * (k + 1)), 20)
            For k As Integer = 0 To 19
                ' Chart 2's first curve may stray up to 10 from the plain sine.
                Assert.InRange(two(0).Y(k) - 80 * Math.Sin(Phase * 5 * (k + 1)), -10, 10)
                ' The difference between the two curves is exact. Chart 2's second curve is
                ' therefore the first one's stray plus 80 * cos, with the same stray at each k.
                Assert.Equal(80 * (Math.Sin(Phase * 5 * (k + 1)) - Math.Cos(Phase * 5 * (k + 1))), two(0).Y(k) - two(1).Y(k), 9)
            Next
            ' Two ticks so far have given chart 3 two points, one per tick.
            Assert.Equal(2, three(0).X.Count)
            ' Ticks 3 through 21 each add one point to both chart 3 curves, so the counts follow
            ' the tick number.
            For t As Integer = 3 To 21
                Tick(screen)
                Assert.Equal(t, three(0).X.Count)
                Assert.Equal(t, three(1).Y.Count)
            Next
            ' After 21 ticks, point k is 30 * sin(Phase * 5 * (k + 21)) plus a rise of 3 per
            ' point. For k = 4 the angle is Phase * 125, which is two and a half half-turns, so Y
            ' = 30 + 12 = 42.
            AssertPoints(three(0), Function(k) 5 * k, Function(k) 30 * Math.Sin(Phase * 5 * (k + 21)) + 3 * k, 21)
            ' The 22nd tick leaves a single point in each chart 3 curve, so the curves start over
            ' after 21 points.
            Tick(screen)
            Assert.Single(three(0).X)
            Assert.Single(three(1).X)
        End Using
    End Sub

    <Fact>
    Public Sub XYPanelChangesChart1()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmXYChart = OpenScreen(Of frmXYChart)(main, "lblXYChart")
            Dim chart As DAS_Net_XYChart = screen.DaS_Net_XYChart1
            ' Eight boxes are toggled here.
            AssertFollows(chart, New Dictionary(Of CheckBox, String) From {
                {screen.ChkBKGradientMode, "BkGradient"}, {screen.ChkOnlyChartArea, "BkRestrictedToChartPanel"}, {screen.ChkHeaderVisible, "HeaderVisible"},
                {screen.ChkFooterVisible, "FooterVisible"}, {screen.ChkLegendVisible, "LegendVisible"}, {screen.chkCoordinate, "CoordinateAxesVisible"},
                {screen.ChkXScaleVisible, "XScaleVisible"}, {screen.chkShadow, "ControlShadow"}})

            ' Keeps each curve's settings before the two boxes change, to compare against below.
            Dim loaded As DAS_Net_XYChart.DAS_XYCurveVariable() = chart.Curves.Select(Function(c) c.Settings).ToArray()
            screen.ChkAreaMode.Checked = True
            screen.chkDisplayPnt.Checked = False
            For i As Integer = 0 To 2
                ' Area mode on and points off must change only bAreaMode and ePointStyle in each
                ' curve.
                Dim changed As DAS_Net_XYChart.DAS_XYCurveVariable = loaded(i)
                changed.bAreaMode = True
                changed.ePointStyle = DAS_CurvePointStyle.BPTS_NONE
                Assert.Equal(changed, chart.Curves(i).Settings)
            Next
            screen.ChkAreaMode.Checked = False
            screen.chkDisplayPnt.Checked = True
            ' Undoing both boxes must give back each curve's settings exactly as they loaded.
            Assert.Equal(loaded, chart.Curves.Select(Function(c) c.Settings))

            ' Each item of the point style list sets that style on every curve, and PointStyle
            ' fails if the curves disagree. No selection gives BPTS_VERTICAL.
            AssertMaps(screen.CmbPntSyle, Function() PointStyle(chart.Curves, Function(c) c.ePointStyle), Named(screen.CmbPntSyle, DAS_CurvePointStyle.BPTS_VERTICAL))
            AssertMaps(screen.CmbLegend, Function() chart.LegendPosition, Named(screen.CmbLegend, DAS_LegendPosition.LP_Inner))
            ' Four items are listed; no selection gives DD_BottomToTop, the same value as the last
            ' item.
            AssertMaps(screen.cmbDrawDir, Function() chart.DrawDirection,
                       DAS_DrawDirection.DD_LeftToRight, DAS_DrawDirection.DD_RightToLeft, DAS_DrawDirection.DD_TopToBottom, DAS_DrawDirection.DD_BottomToTop, DAS_DrawDirection.DD_BottomToTop)
            ' Six items are listed; no selection gives BGST_Flat, the same value as item 0.
            AssertMaps(screen.ComboBox1, Function() chart.BorderGradientType,
                       DAS_BorderGradientStyle.BGST_Flat, DAS_BorderGradientStyle.BGST_Ring, DAS_BorderGradientStyle.BGST_Linear, DAS_BorderGradientStyle.BGST_Path,
                       DAS_BorderGradientStyle.BGST_Linear2, DAS_BorderGradientStyle.BGST_Linear3, DAS_BorderGradientStyle.BGST_Flat)
        End Using
    End Sub

    ''' <summary>
    ''' Checks the angular screen's three curves from Load and shows that two ticks move each curve
    ''' one 18-degree step along its wave.
    ''' </summary>
    <Fact>
    Public Sub AngularScreenLoadsThreeCurvesThatATickTurns18Degrees()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmAngularChart = OpenScreen(Of frmAngularChart)(main, "lblAngleChart")
            Dim curves As CurveList(Of DAS_Net_AngularChart.DAS_AngleCurve) = screen.DaS_Net_AngularChart1.Curves
            Assert.Equal({"Cur1", "Cur2", "Cur3"}, curves.Select(Function(c) c.Key))
            Assert.Equal({"Curve1", "Curve2", "Curve3"}, curves.Select(Function(c) c.Settings.strCurveName))
            Assert.Equal(New Color() {Color.LightGreen, Color.Red, Color.Blue}, curves.Select(Function(c) c.Settings.cColor).ToArray())
            Assert.All(curves, Sub(c) Assert.True(c.Settings.ePointStyle = DAS_CurvePointStyle.BPTS_BALL AndAlso c.Settings.iPointSize = 6 AndAlso c.Settings.bVisible))
            ' Twenty points cover 0 to 342 degrees in steps of 18, with Y between 0 and 90. At k =
            ' 5, X is 90 degrees and Y is 90.
            AssertPoints(curves(0), Function(k) 18 * k, Function(k) 45 * (1 + Math.Sin(Degree * 18 * k)), 20)
            ' The third curve averages the sine and cosine curves around 45 each. At k = 0 it is
            ' 45 * 3 / 2 = 67.5.
            AssertPoints(curves(2), Function(k) 18 * k, Function(k) 45 * (2 + Math.Sin(Degree * 18 * k) + Math.Cos(Degree * 18 * k)) / 2, 20)

            Tick(screen)
            AssertPoints(curves(1), Function(k) 18 * k, Function(k) 45 * (1 + Math.Cos(Degree * 18 * k)), 20)
            Tick(screen)
            ' After two ticks the angles stay fixed while each radius takes the value of the next
            ' 18-degree step.
            AssertPoints(curves(0), Function(k) 18 * k, Function(k) 45 * (1 + Math.Sin(Degree * 18 * (k + 1))), 20)
            AssertPoints(curves(1), Function(k) 18 * k, Function(k) 45 * (1 + Math.Cos(Degree * 18 * (k + 1))), 20)
        End Using
    End Sub

    <Fact>
    Public Sub AngularPanelChangesTheChart()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmAngularChart = OpenScreen(Of frmAngularChart)(main, "lblAngleChart")
            Dim chart As DAS_Net_AngularChart = screen.DaS_Net_AngularChart1
            ' Nine boxes are toggled, including the auxiliary text box.
            AssertFollows(chart, New Dictionary(Of CheckBox, String) From {
                {screen.ChkBKGradientMode, "BkGradient"}, {screen.ChkOnlyChartArea, "BkRestrictedToChartPanel"}, {screen.ChkHeaderVisible, "HeaderVisible"},
                {screen.ChkFooterVisible, "FooterVisible"}, {screen.ChkLegendVisible, "LegendVisible"}, {screen.ChkGridVisible, "GridVisible"},
                {screen.ChkScaleVisible, "ScaleVisible"}, {screen.chkShadow, "ControlShadow"}, {screen.ChkAuxVisible, "ShowAuxTexts"}})

            Dim loaded As DAS_Net_AngularChart.DAS_AngleCurve() = chart.Curves.Select(Function(c) c.Settings).ToArray()
            ' Clearing the points box must change only ePointStyle, to BPTS_NONE, in each of the
            ' three curves.
            screen.chkDisplayPnt.Checked = False
            For i As Integer = 0 To 2
                Dim changed As DAS_Net_AngularChart.DAS_AngleCurve = loaded(i)
                changed.ePointStyle = DAS_CurvePointStyle.BPTS_NONE
                Assert.Equal(changed, chart.Curves(i).Settings)
            Next
            screen.chkDisplayPnt.Checked = True
            ' Checking it again must give back the loaded settings exactly.
            Assert.Equal(loaded, chart.Curves.Select(Function(c) c.Settings))

            AssertMaps(screen.CmbPntSyle, Function() PointStyle(chart.Curves, Function(c) c.ePointStyle), Named(screen.CmbPntSyle, DAS_CurvePointStyle.BPTS_VERTICAL))
            AssertMaps(screen.CmbLegend, Function() chart.LegendPosition, Named(screen.CmbLegend, DAS_LegendPosition.Legend_Inner))
            ' Here the border list is also read through Named, so its item texts must be exact
            ' enum names; no selection gives BorderType_None.
            AssertMaps(screen.ComboBox1, Function() chart.BorderGradientType, Named(screen.ComboBox1, DAS_BorderGradientStyle.BorderType_None))
        End Using
    End Sub
End Class
