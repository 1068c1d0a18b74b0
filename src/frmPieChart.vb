''' <summary>
''' Animates sixteen pie chart controls from one timer. Load gives each chart its named pieces and
''' starting percentages, and seeds three shared integers with the three-slice starting values. Each
''' Timer1 tick shifts those integers so the middle piece moves by 2 while the other two move by 1
''' the opposite way. It then sends values derived from them to every chart, reusing the piece names
''' registered in Load, so Load has to run first. Every set of values sent, at load and on each
''' tick, adds up to 100.
''' </summary>
Public Class frmPieChart
    ''' <summary>
    ''' Current value of the first piece. Once the timer runs it stays between 15 and 40, moving one
    ''' step against each two-step move of mItem2.
    ''' </summary>
    Private mItem1 As Integer
    ''' <summary>
    ''' Current value of the middle piece. The bounce in Timer1_Tick keeps it between 5 and 55 in
    ''' steps of 2.
    ''' </summary>
    Private mItem2 As Integer
    ''' <summary>
    ''' Current value of the third piece. It moves in step with mItem1 and stays between 30 and 55.
    ''' </summary>
    Private mItem3 As Integer
    ''' <summary>
    ''' True while mItem2 is climbing. Timer1_Tick flips it only when mItem2 reaches 55 or falls to
    ''' 5.
    ''' </summary>
    Private bInc As Boolean

    ''' <summary>
    ''' Each chart's starting pieces sum to 100: 30+25+45, or 30+25+25+20 and 30+25+20+25 for the
    ''' four-piece charts. Only DaS_Net_PieChart2 passes the extra arguments ending in a hatch
    ''' style.
    ''' </summary>
    Private Sub frmPieChart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Add Pie chart Data
        DaS_Net_PieChart2.AddPieChartPiece("Item1", Color.Green, Color.White, "X", 30, True, Color.Red, _
                                           Drawing2D.HatchStyle.BackwardDiagonal)
        DaS_Net_PieChart2.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "Y", 25, True, Color.Aqua, _
                                           Drawing2D.HatchStyle.DarkUpwardDiagonal)
        DaS_Net_PieChart2.AddPieChartPiece("Item3", Color.Pink, Color.Black, "Z", 20, True, Color.Yellow, _
                                           Drawing2D.HatchStyle.DashedDownwardDiagonal)
        DaS_Net_PieChart2.AddPieChartPiece("Item4", Color.HotPink, Color.Black, "W", 25, True, Color.Yellow, _
                                           Drawing2D.HatchStyle.DashedDownwardDiagonal)
        DaS_Net_PieChart1.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart1.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart1.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart3.AddPieChartPiece("Item1", Color.Blue, Color.White, "Item1", 30)
        DaS_Net_PieChart3.AddPieChartPiece("Item2", Color.LightGreen, Color.Red, "Item2", 25)
        DaS_Net_PieChart3.AddPieChartPiece("Item3", Color.Red, Color.Black, "Item3", 45)

        DaS_Net_PieChart4.AddPieChartPiece("Item1", Color.LightSkyBlue, Color.White, "", 30)
        DaS_Net_PieChart4.AddPieChartPiece("Item2", Color.Lime, Color.Red, "", 25)
        DaS_Net_PieChart4.AddPieChartPiece("Item3", Color.Gainsboro, Color.Black, "", 45)

        DaS_Net_PieChart5.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart5.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart5.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart6.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart6.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart6.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart7.AddPieChartPiece("Item1", Color.Blue, Color.White, "I", 30)
        DaS_Net_PieChart7.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "J", 25)
        DaS_Net_PieChart7.AddPieChartPiece("Item3", Color.Red, Color.Black, "K", 45)

        DaS_Net_PieChart8.AddPieChartPiece("Item1", Color.Blue, Color.White, "", 30)
        DaS_Net_PieChart8.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "", 25)
        DaS_Net_PieChart8.AddPieChartPiece("Item3", Color.Red, Color.Black, "", 25)
        DaS_Net_PieChart8.AddPieChartPiece("Item4", Color.Green, Color.Blue, "", 20)

        DaS_Net_PieChart9.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart9.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart9.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart10.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart10.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart10.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart11.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart11.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart11.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart12.AddPieChartPiece("Item1", Color.Blue, Color.White, "I", 30)
        DaS_Net_PieChart12.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "J", 25)
        DaS_Net_PieChart12.AddPieChartPiece("Item3", Color.Red, Color.Black, "K", 45)

        DaS_Net_PieChart13.AddPieChartPiece("Item1", Color.Blue, Color.White, "Jan", 30)
        DaS_Net_PieChart13.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "Feb", 25)
        DaS_Net_PieChart13.AddPieChartPiece("Item3", Color.Red, Color.Black, "Mar", 25)
        DaS_Net_PieChart13.AddPieChartPiece("Item4", Color.Green, Color.Blue, "Apr", 20)

        DaS_Net_PieChart14.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart14.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart14.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart15.AddPieChartPiece("Item1", Color.Blue, Color.White, "A", 30)
        DaS_Net_PieChart15.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "B", 25)
        DaS_Net_PieChart15.AddPieChartPiece("Item3", Color.Red, Color.Black, "C", 45)

        DaS_Net_PieChart16.AddPieChartPiece("Item1", Color.Blue, Color.White, "", 30)
        DaS_Net_PieChart16.AddPieChartPiece("Item2", Color.Yellow, Color.Red, "", 25)
        DaS_Net_PieChart16.AddPieChartPiece("Item3", Color.Red, Color.Black, "", 45)

        ' Seeds the shared values with the same 30/25/45 passed to the three-piece charts, so the
        ' first tick steps from what was drawn at load.
        mItem1 = 30
        mItem2 = 25
        mItem3 = 45
        bInc = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Checks the bounds before stepping. Rising from 25, mItem2 reaches 55 on the fifteenth
        ' tick, and the next tick sees 55 and turns it down. Falling, it reaches 5, and the
        ' following tick turns it up again. So 55 and 5 are reached but never passed.
        If mItem2 >= 55 Then
            bInc = False
        End If
        If mItem2 <= 5 Then
            bInc = True
        End If

        ' The middle piece moves by 2 and the other two by 1 each the opposite way, which keeps
        ' the three values summing to 100. First tick: 25→27, 30→29, 45→44.
        If bInc = True Then
            mItem2 = mItem2 + 2
            mItem1 = mItem1 - 1
            mItem3 = mItem3 - 1
        Else
            mItem2 = mItem2 - 2
            mItem1 = mItem1 + 1
            mItem3 = mItem3 + 1
        End If


        '//////////////////////////////////////////////////////////////////////////////////////
        ' Update Data, Change Chart Item Percentage
        ' Item1 = pie piece name
        ' mItem1 = pie piece percentage value
        ' False = No recalc for the pie chart. (This method is used when update percentage more than one at a time)
        '//////////////////////////////////////////////////////////////////////////////////////


        DaS_Net_PieChart2.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart2.UpdatPiecePercentage("Item2", mItem2, False)
        ' Splits mItem3 across two pieces; the next line takes the remainder so the pair still
        ' sums to mItem3. CInt rounds halves to the even number: 45/2 = 22.5 gives 22 and 23, and
        ' 47/2 = 23.5 gives 24 and 23.
        DaS_Net_PieChart2.UpdatPiecePercentage("Item3", CInt(mItem3 / 2), False)
        ' Passing True only on this last call means the chart recalculates once, after all four
        ' pieces hold their new values.
        DaS_Net_PieChart2.UpdatPiecePercentage("Item4", mItem3 - CInt(mItem3 / 2), True)

        ' The three-piece charts take the shared values unchanged, so their total stays 100 on
        ' every tick.
        DaS_Net_PieChart1.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart1.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart1.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart3.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart3.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart3.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart4.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart4.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart4.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart5.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart5.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart5.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart6.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart6.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart6.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart7.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart7.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart7.UpdatPiecePercentage("Item3", mItem3, True)

        'Special case when we have 4th Chart Value
        DaS_Net_PieChart8.UpdatPiecePercentage("Item1", mItem1 - 10, False)
        DaS_Net_PieChart8.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart8.UpdatPiecePercentage("Item3", mItem3 - 15, False)
        DaS_Net_PieChart8.UpdatPiecePercentage("Item4", 25, True)

        DaS_Net_PieChart9.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart9.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart9.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart10.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart10.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart10.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart11.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart11.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart11.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart12.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart12.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart12.UpdatPiecePercentage("Item3", mItem3, True)

        'Special case when we have 4th Chart Value
        DaS_Net_PieChart13.UpdatPiecePercentage("Item1", mItem1 - 10, False)
        DaS_Net_PieChart13.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart13.UpdatPiecePercentage("Item3", mItem3 - 15, False)
        DaS_Net_PieChart13.UpdatPiecePercentage("Item4", 25, True)

        DaS_Net_PieChart14.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart14.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart14.UpdatPiecePercentage("Item3", mItem3, True)

        DaS_Net_PieChart15.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart15.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart15.UpdatPiecePercentage("Item3", mItem3, True)

        ' Like every other chart's last call, this one passes True only after all its pieces have
        ' their new values.
        DaS_Net_PieChart16.UpdatPiecePercentage("Item1", mItem1, False)
        DaS_Net_PieChart16.UpdatPiecePercentage("Item2", mItem2, False)
        DaS_Net_PieChart16.UpdatPiecePercentage("Item3", mItem3, True)


    End Sub

End Class
