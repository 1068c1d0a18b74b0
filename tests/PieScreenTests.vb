Imports DASNetPieChart

''' <summary>The pie, flat pie and 3D pie screens: what Load gives the charts, and what a tick does.</summary>
Public Class PieScreenTests

    ''' <summary>Each piece as key:text:percentage, in the order added.</summary>
    Private Shared Function Shares(ByVal chart As PieChartBase) As String
        ' Rounding to 6 decimals keeps floating noise from the tick's arithmetic out of the
        ' printed shares, so a share of 29.99999999 prints as 30.
        Return String.Join(" ", chart.Pieces.Select(Function(p) p.Key & ":" & p.Text & ":" & Math.Round(p.Percentage, 6)))
    End Function

    Private Shared Function Total(ByVal chart As PieChartBase) As Double
        ' Sums the unrounded percentages. The loads and chart 1, 2 and 8 checks compare this sum
        ' to 100 exactly; the flat and 3D tests allow 9 decimal places.
        Return chart.Pieces.Sum(Function(p) p.Percentage)
    End Function

    <Fact>
    Public Sub PieScreenLoadsSixteenChartsAndATickMovesEveryShare()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmPieChart = OpenScreen(Of frmPieChart)(main, "lblNetPieChart")
            ' Charts 1 to 16 are read by name, so charts(i) is chart i + 1.
            Dim charts As PieChartBase() = Enumerable.Range(1, 16).Select(Function(i) Part(Of PieChartBase)(screen, "DaS_Net_PieChart" & i)).ToArray()
            Assert.Equal("Item1:X:30 Item2:Y:25 Item3:Z:20 Item4:W:25", Shares(charts(1)))
            Dim hatched As PiePiece = charts(1).Pieces(1)
            Assert.True(hatched.Hatch AndAlso hatched.PieColor = Color.Yellow AndAlso hatched.TextColor = Color.Red AndAlso hatched.HatchColor = Color.Aqua AndAlso hatched.HatchStyle = HatchStyle.DarkUpwardDiagonal)
            Assert.Equal("Item1:A:30 Item2:B:25 Item3:C:45", Shares(charts(0)))
            Assert.Equal("Item1:Jan:30 Item2:Feb:25 Item3:Mar:25 Item4:Apr:20", Shares(charts(12)))
            Assert.False(charts(0).Pieces(0).Hatch)
            Assert.Equal(Color.Blue, charts(0).Pieces(0).PieColor)
            Assert.All(charts, Sub(c) Assert.Equal(100, Total(c)))

            ' Every one of the sixteen charts must be invalidated exactly once by a tick.
            Dim counts As Integer() = Repaints(charts, Sub() Tick(screen))
            Assert.All(counts, Sub(n) Assert.Equal(1, n))
            ' One tick turns 30/25/20/25 into 29/27/22/22, which still adds up to 100.
            Assert.Equal("Item1:X:29 Item2:Y:27 Item3:Z:22 Item4:W:22", Shares(charts(1)))
            ' For chart 1, 29 + 27 leaves 44 of the 100 for the last piece.
            Assert.Equal("Item1:A:29 Item2:B:27 Item3:C:44", Shares(charts(0)))
            ' Chart 8's pieces have no text, yet they move to the same 19/27/29/25 shares as chart
            ' 13.
            Assert.Equal("Item1::19 Item2::27 Item3::29 Item4::25", Shares(charts(7)))
            Assert.Equal("Item1:Jan:19 Item2:Feb:27 Item3:Mar:29 Item4:Apr:25", Shares(charts(12)))
            Assert.Equal("Item1::29 Item2::27 Item3::44", Shares(charts(15)))
        End Using
    End Sub

    <Fact>
    Public Sub PieSharesTurnAt55And5AndAlwaysSumTo100()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmPieChart = OpenScreen(Of frmPieChart)(main, "lblNetPieChart")
            ' Collects chart 1's second share after each of 60 ticks.
            Dim item2 As New List(Of Double)
            For i As Integer = 1 To 60
                Tick(screen)
                Dim one As List(Of PiePiece) = screen.DaS_Net_PieChart1.Pieces, two As List(Of PiePiece) = screen.DaS_Net_PieChart2.Pieces
                item2.Add(one(1).Percentage)
                Assert.Equal(100, Total(screen.DaS_Net_PieChart1))
                Assert.Equal(100, Total(screen.DaS_Net_PieChart2))
                ' Chart 1's third share always equals chart 2's third and fourth shares together.
                Assert.Equal(one(2).Percentage, two(2).Percentage + two(3).Percentage)
                Assert.Equal(100, Total(screen.DaS_Net_PieChart8))
                Assert.All(screen.DaS_Net_PieChart8.Pieces, Sub(p) Assert.True(p.Percentage > 0))
            Next
            ' From 25 up by 2 to 55, down to 5, and up again.
            Assert.Equal(55, item2.Max())
            ' Each tick adds 2 to the starting 25, so tick 15 (index 14) reaches 55. It then falls
            ' by 2 for 25 ticks to 5 at index 39 and rises again to 7.
            Assert.Equal(5, item2.Min())
            Assert.Equal(55, item2(14))
            Assert.Equal(53, item2(15))
            Assert.Equal(5, item2(39))
            Assert.Equal(7, item2(40))
        End Using
    End Sub

    <Fact>
    Public Sub FlatPieScreenLoadsFiveChartsAndATickReSharesAllButChart3()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frmFlatPieChart = OpenScreen(Of frmFlatPieChart)(main, "lblNetFlatPieChart")
            Dim charts As PieChartBase() = {screen.DaS_Net_FlatPieChart1, screen.DaS_Net_FlatPieChart2, screen.DaS_Net_FlatPieChart3, screen.DaS_Net_FlatPieChart4, screen.DaS_Net_FlatPieChart5}
            Assert.Equal("Item1:A:15 Item2:B:15 Item3:C:25 Item4:D:10 Item5:E:15 Item6:F:20", Shares(charts(0)))
            Assert.Equal("Item1:Mon:15 Item2:Tue:10 Item3:Wen:20 Item4:Thu:10 Item5:Fri:15 Item6:Sat:15 Item7:Sun:15", Shares(charts(1)))
            Assert.Equal("Item1:Clamp:30 Item2:Inj:25 Item3:Rob:45", Shares(charts(2)))
            Assert.Equal({0, 0, 10, 0, 0, 0}, charts(0).Pieces.Select(Function(p) p.Offset))
            Assert.Equal({0, 5, 0}, charts(4).Pieces.Select(Function(p) p.Offset))

            Dim counts As Integer() = Repaints(charts, Sub() Tick(screen))
            ' Chart 3 is not repainted by the tick, while the other four are.
            Assert.Equal({1, 1, 0, 1, 1}, counts)
            Assert.Equal("Item1:Clamp:30 Item2:Inj:25 Item3:Rob:45", Shares(charts(2)))
            For Each chart As PieChartBase In charts
                Assert.Equal(100, Total(chart), 9)
            Next
            ' Maps chart 1's first share from 10..20 onto 0..1. Its sixth share must then run the
            ' other way from 30 down to 10: a first share of 15 gives s = 0.5 and a sixth share of
            ' 20.
            Dim s As Double = (charts(0).Pieces(0).Percentage - 10) / 10
            Assert.InRange(s, 0, 1)
            Assert.Equal(10 + 20 * (1 - s), charts(0).Pieces(5).Percentage, 9)
            ' Chart 2's seventh share stays at its loaded 15 through the tick.
            Assert.Equal(15, charts(1).Pieces(6).Percentage)
        End Using
    End Sub

    <Fact>
    Public Sub ThreeDPieScreenLoadsFourChartsAndATickReSharesCharts1And3()
        Using main As DemoMDIFrm = OpenMain()
            Dim screen As frm3DPieChart = OpenScreen(Of frm3DPieChart)(main, "lblNet3DPieChart")
            Dim charts As PieChartBase() = {screen.DaS_Net_3DPieChart1, screen.DaS_Net_3DPieChart2, screen.DaS_Net_3DPieChart3, screen.DaS_Net_3DPieChart4}
            Assert.Equal("Item1:Jan:30 Item2:Feb:25 Item3:Mar:45", Shares(charts(0)))
            Assert.Equal("Item1:A:15 Item2:B:15 Item3:C:25 Item4:D:10 Item5:E:15 Item6:F:20", Shares(charts(1)))
            Assert.Equal({10, 0, 0}, charts(0).Pieces.Select(Function(p) p.Offset))
            Assert.Equal({10, 10, 20}, charts(0).Pieces.Select(Function(p) p.Height))
            Assert.Equal({20, 20, 30}, charts(3).Pieces.Select(Function(p) p.Height))

            ' Keeps the share strings of all four charts from before the tick.
            Dim loaded As String() = charts.Select(AddressOf Shares).ToArray()
            Dim counts As Integer() = Repaints(charts, Sub() Tick(screen))
            ' Only charts 1 and 3 are repainted.
            Assert.Equal({1, 0, 1, 0}, counts)
            Assert.Equal(loaded(1), Shares(charts(1)))
            Assert.Equal(loaded(3), Shares(charts(3)))
            Assert.Equal(100, Total(charts(0)), 9)
            Assert.Equal(100, Total(charts(2)), 9)
            ' Maps chart 1's first share from 25..40 onto 0..1. The second share then runs from 35
            ' down to 27.5: a first share of 32.5 gives n = 0.5 and 20 + 15 * 0.75 = 31.25.
            Dim n As Double = (charts(0).Pieces(0).Percentage - 25) / 15
            Assert.InRange(n, 0, 1)
            Assert.Equal(20 + 15 * (1 - 0.5 * n), charts(0).Pieces(1).Percentage, 9)
            ' Chart 3's first share must stay within 20..45 after the tick.
            Assert.InRange(charts(2).Pieces(0).Percentage, 20, 45)
        End Using
    End Sub
End Class
