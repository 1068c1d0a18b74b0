' Fills five flat pie chart controls with labelled, coloured pieces when the form loads, then
' reshuffles the percentages of four of them on every timer tick. Pieces are looked up by key
' ("Item1", "Item2", …), so each key used in the tick handler must already have been added to that
' chart in the load handler. Each chart's random formulas are balanced so its pieces still add up
' to 100.
Imports DASNetPieChart

Public Class frmFlatPieChart
    ''' <summary>
    ''' Every chart starts with percentages that total 100, for example 15+15+25+10+15+20 for the
    ''' first chart and 30+25+45 for the third.
    ''' </summary>
    Private Sub frmFlatPieChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' add pie piece
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item1", Color.Green, Color.White, "A", 15, 0)
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 15, 0)
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item3", Color.Pink, Color.Black, "C", 25, 10)
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item4", Color.BlueViolet, Color.White, "D", 10, 0)
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item5", Color.Gold, Color.Red, "E", 15, 0)
        DaS_Net_FlatPieChart1.AddPieChartPiece("Item6", Color.HotPink, Color.Black, "F", 20, 0)

        ' The seven day pieces sum to 100: 15+10+20+10+15+15+15.
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item1", Color.Green, Color.White, "Mon", 15, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "Tue", 10, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item3", Color.Pink, Color.Black, "Wen", 20, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item4", Color.BlueViolet, Color.White, "Thu", 10, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item5", Color.Gold, Color.Red, "Fri", 15, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item6", Color.HotPink, Color.Black, "Sat", 15, 0)
        DaS_Net_FlatPieChart2.AddPieChartPiece("Item7", Color.HotPink, Color.Black, "Sun", 15, 0)


        ' The third chart gets no updates in Timer1_Tick, so these values stay fixed.
        DaS_Net_FlatPieChart3.AddPieChartPiece("Item1", Color.Blue, Color.White, "Clamp", 30, 0)
        DaS_Net_FlatPieChart3.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "Inj", 25, 0)
        DaS_Net_FlatPieChart3.AddPieChartPiece("Item3", Color.Red, Color.Black, "Rob", 45, 10)

        DaS_Net_FlatPieChart4.AddPieChartPiece("Item1", Color.Gold, Color.White, "Jan", 30, 0)
        DaS_Net_FlatPieChart4.AddPieChartPiece("Item2", Color.Blue, Color.Red, "Apr", 25, 0)
        DaS_Net_FlatPieChart4.AddPieChartPiece("Item3", Color.Green, Color.Black, "Jul", 45, 0)

        DaS_Net_FlatPieChart5.AddPieChartPiece("Item1", Color.Blue, Color.White, "1-4", 30, 0)
        DaS_Net_FlatPieChart5.AddPieChartPiece("Item2", Color.Red, Color.Blue, "5-8", 25, 5)
        DaS_Net_FlatPieChart5.AddPieChartPiece("Item3", Color.Yellow, Color.Black, "9-12", 45, 0)


    End Sub

    ''' <summary>
    ''' A single draw s in [0,1) is shared by all pieces of one chart. The +k·s and −k·s terms
    ''' cancel, so the chart's total stays 100.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' dynamic change pie percentage
        Dim ran As New Random
        ' First chart: 10+10+20+5+5+10 = 50 from the constants plus 10+10+10+20 = 50 from the
        ' paired terms, since k·s + k·(1−s) = k. That gives 100 for any s.
        Dim s As Double = ran.NextDouble
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item1", 10 + 10 * s, False)
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item2", 10 + 10 * (1 - s), False)
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item3", 20 + 10 * s, False)
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item4", 5 + 10 * (1 - s), False)
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item5", 5 + 20 * s, False)
        ' Only the last update for each chart passes True; every earlier call passes False.
        DaS_Net_FlatPieChart1.UpdatPiecePercentage("Item6", 10 + 20 * (1 - s), True)

        s = ran.NextDouble
        ' Second chart: 10+5+15+5+5+5 = 45 from the constants, plus 10+10+20 = 40 from the paired
        ' terms, plus a fixed 15 for "Sun", giving 100.
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item1", 10 + 10 * s, False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item2", 5 + 10 * (1 - s), False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item3", 15 + 10 * s, False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item4", 5 + 10 * (1 - s), False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item5", 5 + 20 * s, False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item6", 5 + 20 * (1 - s), False)
        DaS_Net_FlatPieChart2.UpdatPiecePercentage("Item7", 15, True)


        ' Fourth chart: with s = 0.4 the pieces are 29, 26 and 45, still summing to 100.
        s = ran.NextDouble
        DaS_Net_FlatPieChart4.UpdatPiecePercentage("Item1", 25 + 10 * s, False)
        DaS_Net_FlatPieChart4.UpdatPiecePercentage("Item2", 20 + 15 * (s), False)
        DaS_Net_FlatPieChart4.UpdatPiecePercentage("Item3", 55 - 25 * (s), True)

        s = ran.NextDouble
        ' Fifth chart: with s = 0.4 the pieces are 24, 27 and 49; 10s + 5s − 15s cancels, so the
        ' total stays 100.
        DaS_Net_FlatPieChart5.UpdatPiecePercentage("Item1", 20 + 10 * s, False)
        DaS_Net_FlatPieChart5.UpdatPiecePercentage("Item2", 25 + 5 * (s), False)
        DaS_Net_FlatPieChart5.UpdatPiecePercentage("Item3", 55 - 15 * (s), True)
    End Sub
End Class
