''' <summary>
''' Drives three DasNetDataChart XY charts with synthetic waveforms, and maps check boxes and combo
''' boxes to display settings of the first chart. Load defines the curves by filling one
''' curve-settings variable, reusing it and changing only some fields between AddCurve calls, then
''' seeds charts 1 and 2 with 20 points each. Each timer tick rebuilds every curve's points from
''' sine and cosine terms offset by the fields iPhaseShift and iLastPoint, so the waves move and
''' chart 3 grows point by point. Curves are addressed by string keys "Cur1" to "Cur3", which must
''' match across AddCurve, the point calls and GetCurveProperty/UpdateCurveProperty. The option
''' handlers touch only DaS_Net_XYChart1.
''' </summary>
Public Class frmXYChart

    Private Sub frmXYChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Declared without New and filled field by field. The same variable then serves every
        ' AddCurve call below, so any field not reassigned between calls carries over. For
        ' example, Cur2 on chart 2 stays Red because only its point style changes before that
        ' call.
        Dim Variable As DasNetDataChart.DAS_Net_XYChart.DAS_XYCurveVariable
        Variable.cColor = System.Drawing.Color.LightGreen
        Variable.strCurveName = "Curve1"
        Variable.eLineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Variable.bLineVisible = True
        Variable.iPointNumber = 20
        Variable.iPointSize = 6
        Variable.iLineWidth = 3
        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Variable.bVisible = True
        Variable.iCurPriority = 0

        ' With dblMax 100 and dblMin -100, every value generated later stays inside that span. The
        ' largest is 90, reached by chart 1's amplitude, by chart 2's 80 amplitude plus up to 10
        ' of noise, and by chart 3's ramped sine.
        Variable.dblMax = 100
        Variable.dblMin = -100
        Variable.bYScaleVisible = True
        Variable.bYAtStart = True
        Variable.bAreaMode = False
        Variable.dblAreaBaseValue = 0

        ' The key "Cur1" is what later calls use to find this curve; charts 2 and 3 reuse the same
        ' keys for their own curves.
        DaS_Net_XYChart1.AddCurve("Cur1", Variable)

        ' Only point style and color change here, so chart 2's Cur1 keeps the name, line settings,
        ' limits and priority 0 set above.
        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        Variable.cColor = System.Drawing.Color.Blue
        DaS_Net_XYChart2.AddCurve("Cur1", Variable)

        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Variable.cColor = System.Drawing.Color.Yellow
        DaS_Net_XYChart3.AddCurve("Cur1", Variable)

        ' Switches to the second curve with a new name, priority 1 and bYAtStart False. These stay
        ' set for both following AddCurve calls on charts 2 and 3.
        Variable.cColor = System.Drawing.Color.Red
        Variable.strCurveName = "Curve2"
        Variable.iCurPriority = 1
        Variable.bYAtStart = False

        DaS_Net_XYChart1.AddCurve("Cur2", Variable)

        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        DaS_Net_XYChart2.AddCurve("Cur2", Variable)

        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        DaS_Net_XYChart3.AddCurve("Cur2", Variable)

        ' Cur3 exists only on chart 1. It gets priority 2 and bYAtStart True again, while the
        ' line, limits and area settings still come from the first block.
        Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Variable.cColor = System.Drawing.Color.Blue
        Variable.strCurveName = "Curve3"
        Variable.iCurPriority = 2
        Variable.bYAtStart = True

        DaS_Net_XYChart1.AddCurve("Cur3", Variable)

        ' With X = i * 5, the angle dblPhaseStep * i * 5 equals i * π/10, so the 20 points at X 0
        ' to 95 span 0 to 1.9π, just short of one full period. Example: i = 5 gives X 25 and angle
        ' π/2, so Cur1 is 90 and Cur2 is 0.
        Dim dblPhaseStep As Double = 2 * Math.PI / 100
        Dim i As Integer
        For i = 0 To 19
            DaS_Net_XYChart1.AddCurvePoint("Cur1", i * 5, 90 * Math.Sin(dblPhaseStep * i * 5))
            DaS_Net_XYChart1.AddCurvePoint("Cur2", i * 5, 90 * Math.Cos(dblPhaseStep * i * 5))
            ' 45 * (sin + cos) equals about 63.6 * sin(angle + π/4), so Cur3 peaks at about 63.6
            ' at angle π/4, halfway between i = 2 and i = 3.
            DaS_Net_XYChart1.AddCurvePoint("Cur3", i * 5, 45 * (Math.Sin(dblPhaseStep * i * 5) + Math.Cos(dblPhaseStep * i * 5)))
        Next

        ' Chart 2 spreads the same 20 angles over X = 10i - 90, from -90 to 100 in steps of 10,
        ' with amplitude 80 instead of 90. Chart 3 gets no points here; the timer fills it.
        For i = 0 To 19
            DaS_Net_XYChart2.AddCurvePoint("Cur1", 2 * i * 5 - 90, 80 * Math.Sin(dblPhaseStep * i * 5))
            DaS_Net_XYChart2.AddCurvePoint("Cur2", 2 * i * 5 - 90, 80 * Math.Cos(dblPhaseStep * i * 5))
        Next

        ' iPhaseShift is the phase offset in points. iLastPoint is the index of the last point drawn
        ' on chart 3.
        iPhaseShift = 0
        iLastPoint = 0

    End Sub

    ''' <summary>
    ''' Class-level fields, so their values persist from one tick to the next; Integer fields start
    ''' at 0 even before Load assigns them.
    ''' </summary>
    Dim iPhaseShift As Integer
    Dim iLastPoint As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Declared as empty arrays of ArrayList and sized by ReDim. Slot k holds the X list and
        ' the Y list of one curve, filled in the same loop so that entry n of each forms one
        ' point.
        Dim ArrayX(-1), ArrayY(-1) As System.Collections.ArrayList
        ' Must equal the step used in Load. With iPhaseShift 0 on the first tick, chart 1 is
        ' recomputed to exactly the points drawn at load, so the motion starts without a jump.
        Dim dblPhaseStep As Double = 2 * Math.PI / 100

        ReDim ArrayX(3)
        ReDim ArrayY(3)

        ArrayX(0) = New System.Collections.ArrayList
        ArrayY(0) = New System.Collections.ArrayList
        ArrayX(1) = New System.Collections.ArrayList
        ArrayY(1) = New System.Collections.ArrayList
        ArrayX(2) = New System.Collections.ArrayList
        ArrayY(2) = New System.Collections.ArrayList

        Dim i As Integer
        For i = 0 To 19
            ' X stays fixed at 0 to 95 on every tick; only Y changes, so the wave moves while the
            ' points keep their horizontal positions. The ArrayList stores X as a boxed Integer
            ' and Y as a boxed Double.
            ArrayX(0).Add(i * 5)
            ' Adding iPhaseShift shifts the wave by one point (π/10) per tick. After 20 ticks, 10
            ' seconds at the designer interval, the picture repeats.
            ArrayY(0).Add(90 * Math.Sin(dblPhaseStep * (i + iPhaseShift) * 5))
            ArrayX(1).Add(i * 5)
            ArrayY(1).Add(90 * Math.Cos(dblPhaseStep * (i + iPhaseShift) * 5))
            ArrayX(2).Add(i * 5)
            ArrayY(2).Add(45 * (Math.Sin(dblPhaseStep * (i + iPhaseShift) * 5) + Math.Cos(dblPhaseStep * (i + iPhaseShift) * 5)))
        Next

        ' Each call hands one curve its full set of 20 X/Y pairs for this tick, matched by the
        ' keys given in Load.
        DaS_Net_XYChart1.RefreshCurvePoint("Cur1", ArrayX(0), ArrayY(0))
        DaS_Net_XYChart1.RefreshCurvePoint("Cur2", ArrayX(1), ArrayY(1))
        DaS_Net_XYChart1.RefreshCurvePoint("Cur3", ArrayX(2), ArrayY(2))

        Dim ArrayX1(-1), ArrayY1(-1) As System.Collections.ArrayList

        ReDim ArrayX1(2)
        ReDim ArrayY1(2)

        ArrayX1(0) = New System.Collections.ArrayList
        ArrayY1(0) = New System.Collections.ArrayList
        ArrayX1(1) = New System.Collections.ArrayList
        ArrayY1(1) = New System.Collections.ArrayList

        ' A new Random is created on every tick; its values only feed the noise terms of charts 2
        ' and 3.
        Dim rnd As New Random
        Dim dblRandom As Double
        For i = 0 To 19
            ' One draw per i is added to both curves, so Cur1 and Cur2 at the same X get the same
            ' offset, 10 * (2r - 1), between -10 and 10. Example: r = 0.75 adds 5 to both.
            dblRandom = rnd.NextDouble
            ArrayX1(0).Add(2 * i * 5 - 90)
            ArrayY1(0).Add(80 * Math.Sin(dblPhaseStep * (i + iPhaseShift) * 5) + 10 * (2 * dblRandom - 1))
            ArrayX1(1).Add(2 * i * 5 - 90)
            ArrayY1(1).Add(80 * Math.Cos(dblPhaseStep * (i + iPhaseShift) * 5) + 10 * (2 * dblRandom - 1))
        Next
        DaS_Net_XYChart2.RefreshCurvePoint("Cur1", ArrayX1(0), ArrayY1(0))
        DaS_Net_XYChart2.RefreshCurvePoint("Cur2", ArrayX1(1), ArrayY1(1))

        ' Incremented between chart 2 and chart 3, so chart 3 is computed with a phase one point
        ' ahead of charts 1 and 2 in the same tick. Moving this line changes that relation.
        iPhaseShift += 1

        Dim ArrayX2(-1), ArrayY2(-1) As System.Collections.ArrayList
        ReDim ArrayX2(2)
        ReDim ArrayY2(2)

        ArrayX2(0) = New System.Collections.ArrayList
        ArrayY2(0) = New System.Collections.ArrayList
        ArrayX2(1) = New System.Collections.ArrayList
        ArrayY2(1) = New System.Collections.ArrayList

        Dim j As Integer
        ' Draws iLastPoint + 1 points, so chart 3 grows from 1 point to 21 (X 0 to 100) and then
        ' starts over.
        For j = 0 To iLastPoint
            ArrayX2(0).Add(j * 5)
            ' The term 60 * j / 20 uses floating division and rises 3 per point, from 0 at j = 0
            ' to 60 at j = 20. The sine of amplitude 30 therefore climbs across the chart and can
            ' reach 90 at j = 20.
            ArrayY2(0).Add(30 * Math.Sin(dblPhaseStep * (j + iPhaseShift) * 5) + 60 * j / 20)
            ' Drawn only for the second curve, whose noise 40 * (2r - 1) lies between -40 and 40
            ' on top of a cosine of amplitude 50.
            dblRandom = rnd.NextDouble()
            ArrayX2(1).Add(j * 5)
            ArrayY2(1).Add(50 * Math.Cos(dblPhaseStep * (j + iPhaseShift) * 5) + 40 * (2 * dblRandom - 1))
        Next

        DaS_Net_XYChart3.RefreshCurvePoint("Cur1", ArrayX2(0), ArrayY2(0))
        DaS_Net_XYChart3.RefreshCurvePoint("Cur2", ArrayX2(1), ArrayY2(1))
        ' After the tick that draws 21 points, iLastPoint becomes 21 and is reset. That gives a
        ' cycle of 21 ticks against the 20-tick period of the phase, so each new sweep starts at a
        ' different phase.
        iLastPoint += 1
        If iLastPoint > 20 Then iLastPoint = 0
    End Sub

    Private Sub ChkBKGradientMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBKGradientMode.CheckedChanged

        ' This and the option handlers below change only chart 1; charts 2 and 3 keep their
        ' current settings.
        DaS_Net_XYChart1.BkGradient = ChkBKGradientMode.Checked

    End Sub

    Private Sub ChkOnlyChartArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkOnlyChartArea.CheckedChanged

        DaS_Net_XYChart1.BkRestrictedToChartPanel = ChkOnlyChartArea.Checked

    End Sub

    Private Sub ChkHeaderVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkHeaderVisible.CheckedChanged

        DaS_Net_XYChart1.HeaderVisible = ChkHeaderVisible.Checked

    End Sub

    Private Sub ChkFooterVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFooterVisible.CheckedChanged

        DaS_Net_XYChart1.FooterVisible = ChkFooterVisible.Checked

    End Sub

    Private Sub ChkLegendVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLegendVisible.CheckedChanged

        DaS_Net_XYChart1.LegendVisible = ChkLegendVisible.Checked

    End Sub

    Private Sub chkCoordinate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCoordinate.CheckedChanged

        DaS_Net_XYChart1.CoordinateAxesVisible = chkCoordinate.Checked

    End Sub

    Private Sub ChkAreaMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAreaMode.CheckedChanged

        Dim Variable As DasNetDataChart.DAS_Net_XYChart.DAS_XYCurveVariable
        ' Read-modify-write: fetching the curve's current settings first keeps its color, name,
        ' priority and point style unchanged. Only UpdateCurveProperty applies the changed area
        ' flag to the chart.
        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur1")
        Variable.bAreaMode = ChkAreaMode.Checked
        DaS_Net_XYChart1.UpdateCurveProperty("Cur1", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur2")
        Variable.bAreaMode = ChkAreaMode.Checked
        DaS_Net_XYChart1.UpdateCurveProperty("Cur2", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur3")
        Variable.bAreaMode = ChkAreaMode.Checked
        DaS_Net_XYChart1.UpdateCurveProperty("Cur3", Variable)

    End Sub

    Private Sub chkDisplayPnt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisplayPnt.CheckedChanged

        Dim Variable As DasNetDataChart.DAS_Net_XYChart.DAS_XYCurveVariable
        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur1")
        ' Checked restores the BPTS_BALL style used at load, and unchecked hides points with
        ' BPTS_NONE. Either way, a style chosen in CmbPntSyle is overwritten for all three curves.
        If chkDisplayPnt.Checked = True Then
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If

        DaS_Net_XYChart1.UpdateCurveProperty("Cur1", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur2")
        If chkDisplayPnt.Checked = True Then
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If
        DaS_Net_XYChart1.UpdateCurveProperty("Cur2", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur3")
        If chkDisplayPnt.Checked = True Then
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            Variable.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If
        DaS_Net_XYChart1.UpdateCurveProperty("Cur3", Variable)

    End Sub

    Private Sub ChkXScaleVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkXScaleVisible.CheckedChanged

        DaS_Net_XYChart1.XScaleVisible = ChkXScaleVisible.Checked

    End Sub

    Private Sub chkShadow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShadow.CheckedChanged

        DaS_Net_XYChart1.ControlShadow = chkShadow.Checked

    End Sub

    Private Sub cmbDrawDir_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDrawDir.SelectedIndexChanged

        ' Indexes 0 to 2 map directly. Index 3 and any other value, including -1 when nothing is
        ' selected, fall through to bottom-to-top, so the combo's item order must match this list.
        If cmbDrawDir.SelectedIndex = 0 Then
            DaS_Net_XYChart1.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_LeftToRight
        ElseIf cmbDrawDir.SelectedIndex = 1 Then
            DaS_Net_XYChart1.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_RightToLeft
        ElseIf cmbDrawDir.SelectedIndex = 2 Then
            DaS_Net_XYChart1.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_TopToBottom
        Else
            DaS_Net_XYChart1.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_BottomToTop
        End If

    End Sub

    Private Sub CmbLegend_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbLegend.SelectedIndexChanged

        ' Same pattern: indexes 0 to 3 pick an edge, and everything else, including -1, gives the
        ' inner legend position.
        If CmbLegend.SelectedIndex = 0 Then
            DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Left
        ElseIf CmbLegend.SelectedIndex = 1 Then
            DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Right
        ElseIf CmbLegend.SelectedIndex = 2 Then
            DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Top
        ElseIf CmbLegend.SelectedIndex = 3 Then
            DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Bottom
        Else
            DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Inner
        End If

    End Sub

    Private Sub CmbPntSyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPntSyle.SelectedIndexChanged

        Dim Variable As DasNetDataChart.DAS_Net_XYChart.DAS_XYCurveVariable
        Dim PointStyle As DasNetDataChart.DAS_CurvePointStyle

        ' The combo's item order must match these 21 branches. Index 20 and any unlisted index,
        ' including -1, end in BPTS_VERTICAL.
        If CmbPntSyle.SelectedIndex = 0 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        ElseIf CmbPntSyle.SelectedIndex = 1 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_CIRCLE
        ElseIf CmbPntSyle.SelectedIndex = 2 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDCIRCLE
        ElseIf CmbPntSyle.SelectedIndex = 3 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        ElseIf CmbPntSyle.SelectedIndex = 4 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SQURE
        ElseIf CmbPntSyle.SelectedIndex = 5 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDSQURE
        ElseIf CmbPntSyle.SelectedIndex = 6 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTSQURE
        ElseIf CmbPntSyle.SelectedIndex = 7 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_DIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 8 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDDIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 9 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTDIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 10 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_TRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 11 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_TRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 12 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 13 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 14 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 15 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 16 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_STAR
        ElseIf CmbPntSyle.SelectedIndex = 17 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_X
        ElseIf CmbPntSyle.SelectedIndex = 18 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_PLUS
        ElseIf CmbPntSyle.SelectedIndex = 19 Then
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_MINUS
        Else
            PointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_VERTICAL
        End If

        ' The chosen style goes to all three chart-1 curves through the same get, modify and
        ' update sequence as the area mode handler.
        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur1")
        Variable.ePointStyle = PointStyle
        DaS_Net_XYChart1.UpdateCurveProperty("Cur1", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur2")
        Variable.ePointStyle = PointStyle
        DaS_Net_XYChart1.UpdateCurveProperty("Cur2", Variable)

        Variable = DaS_Net_XYChart1.GetCurveProperty("Cur3")
        Variable.ePointStyle = PointStyle
        DaS_Net_XYChart1.UpdateCurveProperty("Cur3", Variable)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Index 0 and any index above 5 (or -1) both give BGST_Flat; indexes 1 to 5 select the
        ' other border gradient styles.
        If ComboBox1.SelectedIndex = 0 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Flat
        ElseIf ComboBox1.SelectedIndex = 1 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Ring
        ElseIf ComboBox1.SelectedIndex = 2 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Linear
        ElseIf ComboBox1.SelectedIndex = 3 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Path
        ElseIf ComboBox1.SelectedIndex = 4 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Linear2
        ElseIf ComboBox1.SelectedIndex = 5 Then
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Linear3
        Else
            DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Flat
        End If

    End Sub
End Class
