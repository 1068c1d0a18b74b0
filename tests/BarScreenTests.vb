Imports DasNetBarChart

''' <summary>The bar and flat bar screens: what Load gives the charts, what a tick does, and the flat bar option panel.</summary>
Public Class BarScreenTests

    ''' <summary>Each item as key:name:high/low, in the order added.</summary>
    Private Shared Function Bars(ByVal chart As BarChartBase) As String
        ' Hi and Low are joined with & and so use the default text of each number. A bar at 50
        ' with no negative part prints as "A:A:50/0". Any change of item order changes the string
        ' and fails the comparison.
        Return String.Join(" ", chart.Items.Select(Function(i) i.Key & ":" & i.Name & ":" & i.Hi & "/" & i.Low))
    End Function

    ''' <summary>Each group's values as key:high/low, in the order added.</summary>
    Private Shared Function GroupValues(ByVal group As BarGroup) As String
        ' Low is read with each key taken from Hi, so the string holds only the keys that Hi has,
        ' in Hi's key order. For a group whose A is 50/0, the first entry reads "A:50/0".
        Return String.Join(" ", group.Hi.Keys.Select(Function(k) k & ":" & group.Hi(k) & "/" & group.Low(k)))
    End Function

    ''' <summary>
    ''' Opens the bar screen, checks what its Load put into all nine charts, then runs one tick and
    ''' checks the repaints and the new value ranges.
    ''' </summary>
    <Fact>
    Public Sub BarScreenLoadsGroupedAndSingleChartsAndATickKeepsValuesInTheirRanges()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmBarChart = OpenScreen(Of frmBarChart)(main, "lblBarChart")
            ' Charts 1, 2, 5, 7, 8 and 9 are read by name through Part. The order of this array
            ' sets the indexes used below: grouped(0) is chart 1 and grouped(5) is chart 9.
            Dim grouped As DAS_Net_BarChart() = {1, 2, 5, 7, 8, 9}.Select(Function(i) Part(Of DAS_Net_BarChart)(screen, "DaS_Net_BarChart" & i)).ToArray()
            ' singles(0), singles(1) and singles(2) are charts 3, 4 and 6, in that order.
            Dim singles As DAS_Net_BarChart() = {screen.DaS_Net_BarChart3, screen.DaS_Net_BarChart4, screen.DaS_Net_BarChart6}
            For Each chart As DAS_Net_BarChart In grouped
                ' Every grouped chart loads the same three items and the same three groups. Only
                ' the group captions checked below tell charts 1 and 9 apart.
                Assert.Equal("A:A:50/0 B:B:70/0 C:C:30/0", Bars(chart))
                Assert.Equal({"Grp1", "Grp2", "Grp3"}, chart.Groups.Select(Function(g) g.Key))
                Assert.All(chart.Groups, Sub(g) Assert.Equal("A:50/0 B:70/0 C:30/0", GroupValues(g)))
            Next
            Assert.Equal({"Group I", "Group II", "Group III"}, grouped(0).Groups.Select(Function(g) g.Text))
            Assert.Equal({"2004", "2005", "2006"}, grouped(5).Groups.Select(Function(g) g.Text))
            ' Items(1) is bar B, the second item added.
            Assert.Equal(Color.Blue, grouped(0).Items(1).BackColor)
            Assert.Equal("Bar1:Bar 1:50/0 Bar2:Bar 2:70/0 Bar3:Bar 3:30/0", Bars(singles(0)))
            Assert.Equal("Bar1:Bar-X:50/0 Bar2:Bar-Y:70/0 Bar3:Bar-Z:30/0", Bars(singles(1)))
            Assert.Equal("Bar1:Bar 1:30/0 Bar2:Bar 2:40/0 Bar3:Bar 3:60/0", Bars(singles(2)))
            ' The single charts keep their values on the items alone and have no groups.
            Assert.All(singles, Sub(c) Assert.Empty(c.Groups))

            ' The Invalidated events of all nine charts are counted during one tick. A chart that
            ' the tick skips, or repaints twice, fails the next check.
            Dim counts As Integer() = Repaints(grouped.Concat(singles).ToArray(), Sub() Tick(screen))
            Assert.All(counts, Sub(n) Assert.Equal(1, n))
            For Each chart As DAS_Net_BarChart In grouped
                For Each group As BarGroup In chart.Groups
                    ' Each group key has its own range after a tick: A must stay in 30..70, B in
                    ' 30..90 and C in 20..60.
                    Assert.InRange(group.Hi("A"), 30, 70)
                    Assert.InRange(group.Hi("B"), 30, 90)
                    Assert.InRange(group.Hi("C"), 20, 60)
                    ' Requires the tick to change at least one value in every group of every
                    ' grouped chart, so each group no longer matches its load string.
                    Assert.NotEqual("A:50/0 B:70/0 C:30/0", GroupValues(group))
                Next
            Next
            ' Each row belongs to one single chart and holds a low and high bound for each of its
            ' three bars, in pairs. For example, chart 4 (c = 1), bar Bar2 (b = 1) reads entries 2
            ' and 3 and must lie in 10..90.
            Dim ranges As Double()() = {New Double() {30, 70, 60, 80, 20, 40}, New Double() {30, 70, 10, 90, 10, 50}, New Double() {30, 70, 40, 80, 30, 50}}
            For c As Integer = 0 To 2
                For b As Integer = 0 To 2
                    Assert.InRange(singles(c).Items(b).Hi, ranges(c)(2 * b), ranges(c)(2 * b + 1))
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Opens the flat bar screen and checks its items, hatching, groups and curves from Load. It
    ''' then checks that a tick repaints charts 2 and 3 but not chart 1.
    ''' </summary>
    <Fact>
    Public Sub FlatBarScreenLoadsItemsGroupsAndCurvesAndATickReValuesCharts2And3()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmFlatBarChart = OpenScreen(Of frmFlatBarChart)(main, "lblFlatBarChart")
            Dim charts As DAS_Net_FlatBarChart() = {screen.DaS_Net_FlatBarChart1, screen.DaS_Net_FlatBarChart2, screen.DaS_Net_FlatBarChart3}
            ' A negative bar keeps its value in Low with Hi at 0, as item C shows with 0/-45.
            Assert.Equal("A:A:50/0 B:B:90/0 C:C:0/-45", Bars(charts(0)))
            Assert.All(charts(0).Items, Sub(i) Assert.Equal(Color.Black, i.TextColor))
            Assert.Equal("A:A:50/0 B:B:90/0 C:C:0/-45 D:D:50/0 E:E:0/-80", Bars(charts(1)))
            ' Hatching is on only item B of chart 2 and only item C of chart 3.
            Assert.Equal({False, True, False, False, False}, charts(1).Items.Select(Function(i) i.Hatch))
            Assert.Equal({False, False, True, False, False}, charts(2).Items.Select(Function(i) i.Hatch))
            Assert.True(charts(1).Items(1).HatchStyle = HatchStyle.Cross AndAlso charts(1).Items(1).HatchColor = Color.White AndAlso charts(1).Items(1).TextColor = Color.Blue)
            Assert.True(charts(2).Items(2).HatchStyle = HatchStyle.DiagonalBrick AndAlso charts(2).Items(2).HatchColor = Color.Wheat)
            Assert.Equal({"Group I", "Group II", "Group III"}, charts(0).Groups.Select(Function(g) g.Text))
            ' The three groups of chart 1 mix positive and negative values; group III is negative
            ' for A and B and positive for C.
            Assert.Equal({"A:50/0 B:90/0 C:0/-45", "A:80/0 B:50/0 C:0/-75", "A:0/-50 B:0/-80 C:75/0"}, charts(0).Groups.Select(AddressOf GroupValues))
            Assert.Empty(charts(1).Groups)

            Assert.Equal({"CurA", "CurB", "CurC"}, charts(0).Curves.Select(Function(c) c.Key))
            ' GetCurveProperty looks a curve up by its key and hands back its settings. Chart 1's
            ' keys are CurA, CurB and CurC.
            Dim curB As DAS_Net_FlatBarChart.DAS_FlatBarCurve = charts(0).GetCurveProperty("CurB")
            Assert.True(curB.strBarKey = "B" AndAlso curB.cColor = Color.Blue AndAlso curB.strCurveName = "Curve B" AndAlso curB.dblPercentage = 100 AndAlso
                        curB.ePointStyle = DAS_FlatBarPointStyle.PointStyle_Star AndAlso curB.eCurveType = DAS_FlatBarCurveType.Curve_BarToBar_Value AndAlso curB.iLineWidth = 3 AndAlso curB.bVisible)
            Assert.Equal(New DashStyle() {DashStyle.Dot, DashStyle.Solid, DashStyle.DashDotDot}, charts(0).Curves.Select(Function(c) c.Settings.eLineStyle).ToArray())
            ' Charts 2 and 3 each hold one curve under the same key "Cur".
            Dim cur2 As DAS_Net_FlatBarChart.DAS_FlatBarCurve = charts(1).GetCurveProperty("Cur"), cur3 As DAS_Net_FlatBarChart.DAS_FlatBarCurve = charts(2).GetCurveProperty("Cur")
            Assert.True(cur2.strCurveName = "CurA" AndAlso cur2.cColor = Color.White AndAlso cur2.eCurveType = DAS_FlatBarCurveType.Curve_AxesToBar_Value AndAlso cur2.ePointStyle = DAS_FlatBarPointStyle.PointStyle_Triangle)
            Assert.True(cur3.cColor = Color.SkyBlue AndAlso cur3.ePointStyle = DAS_FlatBarPointStyle.PointStyle_VerticalLines AndAlso cur3.strBarKey = "A")

            Dim counts As Integer() = Repaints(charts, Sub() Tick(screen))
            ' Chart 1 sees no repaint, and charts 2 and 3 see one each.
            Assert.Equal({0, 1, 1}, counts)
            Assert.Equal("A:A:50/0 B:B:90/0 C:C:0/-45", Bars(charts(0)))
            ' The entries come in pairs per item: item i's Hi must lie in highs(2i)..highs(2i+1)
            ' and its Low in lows(2i)..lows(2i+1). Item C (i = 2) gets Hi 0..0 and Low -50..-30,
            ' so it stays a purely negative bar; item E (i = 4) gets Low -90..-30.
            Dim highs As Double() = {30, 70, 50, 90, 0, 0, 40, 60, 0, 0}, lows As Double() = {0, 0, 0, 0, -50, -30, 0, 0, -90, -30}
            For i As Integer = 0 To 4
                Assert.InRange(charts(1).Items(i).Hi, highs(2 * i), highs(2 * i + 1))
                Assert.InRange(charts(1).Items(i).Low, lows(2 * i), lows(2 * i + 1))
            Next
            Assert.InRange(charts(2).Items(4).Low, -80, -50)
            ' Chart 3's items must no longer match the five-item pattern that chart 2 loaded with.
            Assert.NotEqual("A:A:50/0 B:B:90/0 C:C:0/-45 D:D:50/0 E:E:0/-80", Bars(charts(2)))
        End Using
    End Sub

    ''' <summary>
    ''' Checks that the option panel drives chart 1: its check boxes, the direction box with the
    ''' gaps it sets, the curve visibility box and the three lists.
    ''' </summary>
    <Fact>
    Public Sub FlatBarPanelChangesChart1()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmFlatBarChart = OpenScreen(Of frmFlatBarChart)(main, "lblFlatBarChart")
            Dim chart As DAS_Net_FlatBarChart = screen.DaS_Net_FlatBarChart1
            ' Each box is set to the opposite of its current state and then back. The named
            ' property is read through CallByName after each change, so every box ends as it
            ' started.
            AssertFollows(chart, New Dictionary(Of CheckBox, String) From {
                {screen.ChkGroupMode, "GroupMode"}, {screen.ChkGrpSingleBar, "SingleGroupBar"}, {screen.ChkGridVisible, "GridVisible"},
                {screen.ChkGradientMode, "BarGradient"}, {screen.ChkHeaderVisible, "HeaderVisible"}, {screen.ChkFooterVisible, "FooterVisible"},
                {screen.ChkPercentage, "ScalePercentage"}, {screen.ChkLegendVisible, "LegendVisible"}, {screen.ChkShowValue, "ActualValueVisible"},
                {screen.chkShadow, "ControlShadow"}})

            ' The designer checks Vertical before Load; the gaps it set stay.
            Assert.Equal({10, 10}, {chart.GroupGap, chart.BarGap})
            ' Clearing the direction box turns Vertical off and sets both gaps to 3.
            screen.ChkDirection.Checked = False
            Assert.Equal({3, 3}, {chart.GroupGap, chart.BarGap})
            Assert.False(chart.Vertical)
            screen.ChkDirection.Checked = True
            Assert.Equal({10, 10}, {chart.GroupGap, chart.BarGap})
            Assert.True(chart.Vertical)

            ' Keeps each curve's settings from before the toggle, in curve order, to compare
            ' against below.
            Dim loaded As DAS_Net_FlatBarChart.DAS_FlatBarCurve() = chart.Curves.Select(Function(c) c.Settings).ToArray()
            screen.ChkCurveVisible.Checked = False
            For i As Integer = 0 To 2
                Dim hidden As DAS_Net_FlatBarChart.DAS_FlatBarCurve = loaded(i)
                ' Only bVisible may change; every other setting of each curve must still equal the
                ' kept copy.
                hidden.bVisible = False
                Assert.Equal(hidden, chart.Curves(i).Settings)
            Next
            screen.ChkCurveVisible.Checked = True
            ' Checking the box again must restore all three curves exactly to the kept settings.
            Assert.Equal(loaded, chart.Curves.Select(Function(c) c.Settings))

            ' AssertMaps selects from the last item down to index 0 and then index -1. ComboBox1
            ' therefore has six items, and its seventh value is the one for no selection. None
            ' appears both for item 0 and for no selection.
            AssertMaps(screen.ComboBox1, Function() chart.BorderGradientType,
                       DAS_BorderGradientStyle.BorderType_None, DAS_BorderGradientStyle.BorderType_Flat, DAS_BorderGradientStyle.BorderType_Ring, DAS_BorderGradientStyle.BorderType_Linear,
                       DAS_BorderGradientStyle.BorderType_Linear2, DAS_BorderGradientStyle.BorderType_Path, DAS_BorderGradientStyle.BorderType_None)
            ' With three items, no selection is read right after item 0 has set Bar_Gradient_V.
            ' Expecting Rad there shows that clearing the selection sets Rad again rather than
            ' leaving V in place.
            AssertMaps(screen.ComboBox2, Function() chart.BarGradientDirection,
                       DAS_BarGradientDirection.Bar_Gradient_V, DAS_BarGradientDirection.Bar_Gradient_H, DAS_BarGradientDirection.Bar_Gradient_Rad, DAS_BarGradientDirection.Bar_Gradient_Rad)
            ' Five items are listed here; no selection gives Legend_Inside, the same value as the
            ' last item.
            AssertMaps(screen.ComboBox3, Function() chart.LegendPosition,
                       DAS_LegendPosition.Legend_Left, DAS_LegendPosition.Legend_Right, DAS_LegendPosition.Legend_Top, DAS_LegendPosition.Legend_Bottom,
                       DAS_LegendPosition.Legend_Inside, DAS_LegendPosition.Legend_Inside)
        End Using
    End Sub
End Class
