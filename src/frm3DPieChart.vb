' Fills four pie charts with named slices when the form loads, then on each timer tick gives the
' first and third charts new random percentages while the second and fourth stay fixed. The tick
' updates find slices by the "Item1" to "Item3" keys that the load handler registered.
Imports DASNetPieChart
Public Class frm3DPieChart
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim RND As New Random
        Dim num As Double
        num = RND.NextDouble
        ' With num in [0,1), Item1 is 25+15num, Item2 is 35-7.5num and Item3 is 40-7.5num, so the
        ' three add to 100. For example, num=0.4 gives 31, 32 and 37.
        DaS_Net_3DPieChart1.UpdatPiecePercentage("Item1", 25 + 15 * num, False)
        DaS_Net_3DPieChart1.UpdatPiecePercentage("Item2", 20 + 15 * (1 - 0.5 * num), False)
        ' Only the last update for each chart passes True.
        DaS_Net_3DPieChart1.UpdatPiecePercentage("Item3", 55 - 15 * (1 + 0.5 * num), True)

        num = RND.NextDouble
        ' Item1 is 20+25num, Item2 is 50-12.5num and Item3 is 30-12.5num, which add to 100. For
        ' example, num=0.8 gives 40, 40 and 20.
        DaS_Net_3DPieChart3.UpdatPiecePercentage("Item1", 20 + 25 * num, False)
        DaS_Net_3DPieChart3.UpdatPiecePercentage("Item2", 25 + 25 * (1 - 0.5 * num), False)
        DaS_Net_3DPieChart3.UpdatPiecePercentage("Item3", 55 - 25 * (1 + 0.5 * num), True)
    End Sub

    Private Sub frm3DPieChart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each chart's starting percentages add to 100.
        DaS_Net_3DPieChart1.AddPieChartPiece("Item1", Color.Yellow, Color.White, "Jan", 30, 10, 10)
        DaS_Net_3DPieChart1.AddPieChartPiece("Item2", Color.Red, Color.Blue, "Feb", 25, 0, 10)
        DaS_Net_3DPieChart1.AddPieChartPiece("Item3", Color.Green, Color.Black, "Mar", 45, 0, 20)

        DaS_Net_3DPieChart2.AddPieChartPiece("Item1", Color.Green, Color.White, "A", 15, 0, 5)
        DaS_Net_3DPieChart2.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 15, 0, 5)
        DaS_Net_3DPieChart2.AddPieChartPiece("Item3", Color.Pink, Color.Black, "C", 25, 10, 5)
        DaS_Net_3DPieChart2.AddPieChartPiece("Item4", Color.BlueViolet, Color.White, "D", 10, 10, 15)
        DaS_Net_3DPieChart2.AddPieChartPiece("Item5", Color.Gold, Color.Red, "E", 15, 0, 20)
        DaS_Net_3DPieChart2.AddPieChartPiece("Item6", Color.HotPink, Color.Black, "F", 20, 0, 10)

        DaS_Net_3DPieChart3.AddPieChartPiece("Item1", Color.Gold, Color.White, "Dev", 30, 0, 5)
        DaS_Net_3DPieChart3.AddPieChartPiece("Item2", Color.Blue, Color.Red, "Pro", 25, 0, 5)
        DaS_Net_3DPieChart3.AddPieChartPiece("Item3", Color.Green, Color.Black, "Sal", 45, 0, 5)

        DaS_Net_3DPieChart4.AddPieChartPiece("Item1", Color.Blue, Color.White, "Dev", 30, 10, 20)
        DaS_Net_3DPieChart4.AddPieChartPiece("Item2", Color.Yellow, Color.Blue, "Pro", 25, 0, 20)
        DaS_Net_3DPieChart4.AddPieChartPiece("Item3", Color.Red, Color.Black, "Sal", 45, 0, 30)
    End Sub
End Class
