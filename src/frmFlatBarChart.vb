''' <summary>
''' A demo form that fills three flat bar chart controls with sample bars, groups and curves when it
''' loads. The check boxes and combo boxes then change display settings, but only on the first
''' chart, while a timer feeds random values to the other two. Load must run first: it saves the
''' first chart's starting gaps and sets bInit, and the direction handler needs both. Bars and
''' curves are built from one reused structure variable each, so any field not set again keeps its
''' value from the previous call.
''' </summary>
Public Class frmFlatBarChart

    ''' <summary>
    ''' The first chart's gap settings as read at load. The direction handler restores them for
    ''' vertical layout and uses a third of them otherwise.
    ''' </summary>
    Private grpGap As Integer, barGap As Integer
    ''' <summary>
    ''' Stays False until Load has finished. Until then the direction handler does nothing, so it
    ''' never applies gaps that have not been saved yet.
    ''' </summary>
    Private bInit As Boolean = False
    Private Sub frmFlatBarChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read before any handler changes the gaps, so these are the chart's own starting values.
        grpGap = DaS_Net_FlatBarChart1.GroupGap
        barGap = DaS_Net_FlatBarChart1.BarGap

        ' A structure variable: its fields are set without any New. It is reused for every bar, so
        ' hatch settings and colors carry over unless they are reassigned.
        Dim flatBarItem As DasNetBarChart.DAS_Net_FlatBarChart.DAS_FlatBarChartItem
        flatBarItem.bHatch = False
        flatBarItem.strName = "A"
        flatBarItem.cBackColor = Color.Red
        flatBarItem.cTextColor = Color.Black
        flatBarItem.dblHiVal = 50
        flatBarItem.dblLowVal = 0

        ' Chart 1 gets black text. The text color is then switched to the bar color for charts 2
        ' and 3, so each AddBarItem call must come after the field changes meant for it.
        DaS_Net_FlatBarChart1.AddBarItem("A", flatBarItem)
        flatBarItem.cTextColor = Color.Red
        DaS_Net_FlatBarChart2.AddBarItem("A", flatBarItem)
        DaS_Net_FlatBarChart3.AddBarItem("A", flatBarItem)

        flatBarItem.strName = "B"
        flatBarItem.cBackColor = Color.Blue
        flatBarItem.cTextColor = Color.Black
        flatBarItem.dblHiVal = 90
        flatBarItem.dblLowVal = 0

        DaS_Net_FlatBarChart1.AddBarItem("B", flatBarItem)
        flatBarItem.cTextColor = Color.Blue
        ' Hatching is turned on only for chart 2's bar B. It is cleared again before chart 3 gets
        ' the same bar.
        flatBarItem.bHatch = True
        flatBarItem.cHatchColor = Color.White
        flatBarItem.eHatchStyle = Drawing.Drawing2D.HatchStyle.Cross
        DaS_Net_FlatBarChart2.AddBarItem("B", flatBarItem)
        flatBarItem.bHatch = False
        DaS_Net_FlatBarChart3.AddBarItem("B", flatBarItem)

        flatBarItem.strName = "C"
        flatBarItem.cBackColor = Color.Green
        flatBarItem.cTextColor = Color.Black
        ' A bar below zero is given as a low value with a high of 0. C runs from -45 up to 0.
        flatBarItem.dblHiVal = 0
        flatBarItem.dblLowVal = -45

        DaS_Net_FlatBarChart1.AddBarItem("C", flatBarItem)
        flatBarItem.cTextColor = Color.Green
        DaS_Net_FlatBarChart2.AddBarItem("C", flatBarItem)
        ' Only chart 3's C is hatched. Resetting bHatch afterwards keeps D and E from picking up
        ' the hatch.
        flatBarItem.bHatch = True
        flatBarItem.cHatchColor = Color.Wheat
        flatBarItem.eHatchStyle = Drawing.Drawing2D.HatchStyle.DiagonalBrick
        DaS_Net_FlatBarChart3.AddBarItem("C", flatBarItem)
        flatBarItem.bHatch = False

        ' Groups exist only on chart 1, and they are added after its three bars. Grp1 gets no
        ' UpdateGroupItemValue call here, while Grp2 and Grp3 get their own values for A, B and C.
        DaS_Net_FlatBarChart1.AddGroup("Grp1", "Group I")
        DaS_Net_FlatBarChart1.AddGroup("Grp2", "Group II")
        DaS_Net_FlatBarChart1.AddGroup("Grp3", "Group III")

        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp2", "A", 80, 0, False)
        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp2", "B", 50, 0, False)
        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp2", "C", 0, -75, False)
        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp3", "A", 0, -50, False)
        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp3", "B", 0, -80, False)
        ' The last flag is True only on the final call of this batch, the same pattern the timer
        ' uses.
        DaS_Net_FlatBarChart1.UpdateGroupItemValue("Grp3", "C", 75, 0, True)

        ' D and E go only to charts 2 and 3, so chart 1 shows three bars and the other charts show
        ' five. Their text color matches their bar color.
        flatBarItem.strName = "D"
        flatBarItem.cBackColor = Color.Yellow
        flatBarItem.cTextColor = Color.Yellow
        flatBarItem.dblHiVal = 50
        flatBarItem.dblLowVal = 0

        DaS_Net_FlatBarChart2.AddBarItem("D", flatBarItem)
        DaS_Net_FlatBarChart3.AddBarItem("D", flatBarItem)

        flatBarItem.strName = "E"
        flatBarItem.cBackColor = Color.Cyan
        flatBarItem.cTextColor = Color.Cyan
        flatBarItem.dblHiVal = 0
        flatBarItem.dblLowVal = -80

        DaS_Net_FlatBarChart2.AddBarItem("E", flatBarItem)
        DaS_Net_FlatBarChart3.AddBarItem("E", flatBarItem)

        ' Also a reused structure. bLineVisible, bVisible and iLineWidth are set once here and
        ' carry into every later curve.
        Dim flatBarCurve As DasNetBarChart.DAS_Net_FlatBarChart.DAS_FlatBarCurve

        flatBarCurve.strBarKey = "A"
        flatBarCurve.cColor = Color.Gold
        flatBarCurve.strCurveName = "Curve A"
        flatBarCurve.eLineStyle = Drawing.Drawing2D.DashStyle.Dot
        flatBarCurve.bLineVisible = True
        ' Chart 1's three curves all use the bar-to-bar type. Only the curves on charts 2 and 3
        ' switch to the axes-to-bar type below.
        flatBarCurve.eCurveType = DasNetBarChart.DAS_FlatBarCurveType.Curve_BarToBar_Value
        flatBarCurve.dblPercentage = 50
        flatBarCurve.iPointSize = 8
        flatBarCurve.iLineWidth = 3
        flatBarCurve.ePointStyle = DasNetBarChart.DAS_FlatBarPointStyle.PointStyle_Triangle
        flatBarCurve.bVisible = True
        DaS_Net_FlatBarChart1.AddCurve("CurA", flatBarCurve)

        flatBarCurve.strBarKey = "B"
        flatBarCurve.cColor = Color.Blue
        flatBarCurve.strCurveName = "Curve B"
        flatBarCurve.eLineStyle = Drawing.Drawing2D.DashStyle.Solid
        flatBarCurve.dblPercentage = 100
        flatBarCurve.iPointSize = 8
        flatBarCurve.ePointStyle = DasNetBarChart.DAS_FlatBarPointStyle.PointStyle_Star
        DaS_Net_FlatBarChart1.AddCurve("CurB", flatBarCurve)

        flatBarCurve.strBarKey = "C"
        flatBarCurve.cColor = Color.RosyBrown
        flatBarCurve.strCurveName = "Curve C"
        flatBarCurve.eLineStyle = Drawing.Drawing2D.DashStyle.DashDotDot
        flatBarCurve.dblPercentage = 75
        flatBarCurve.iPointSize = 4
        flatBarCurve.ePointStyle = DasNetBarChart.DAS_FlatBarPointStyle.PointStyle_4Star
        DaS_Net_FlatBarChart1.AddCurve("CurC", flatBarCurve)

        ' Charts 2 and 3 each store this curve under the key "Cur", while its display name is
        ' "CurA". It follows bar A at 100 percent.
        flatBarCurve.strBarKey = "A"
        flatBarCurve.strCurveName = "CurA"
        flatBarCurve.cColor = Color.White
        flatBarCurve.eLineStyle = Drawing.Drawing2D.DashStyle.Solid
        flatBarCurve.dblPercentage = 100
        flatBarCurve.iPointSize = 4
        flatBarCurve.ePointStyle = DasNetBarChart.DAS_FlatBarPointStyle.PointStyle_Triangle
        flatBarCurve.eCurveType = DasNetBarChart.DAS_FlatBarCurveType.Curve_AxesToBar_Value
        DaS_Net_FlatBarChart2.AddCurve("Cur", flatBarCurve)

        ' Chart 3's curve is the same as chart 2's except for its color and point style.
        flatBarCurve.cColor = Color.SkyBlue
        flatBarCurve.ePointStyle = DasNetBarChart.DAS_FlatBarPointStyle.PointStyle_VerticalLines
        DaS_Net_FlatBarChart3.AddCurve("Cur", flatBarCurve)

        ' Set last, so the direction handler ignores any change events raised before this point.
        bInit = True
    End Sub

    ''' <summary>
    ''' Each simple handler copies its check box state straight into one property of chart 1. Charts
    ''' 2 and 3 are never affected by these handlers.
    ''' </summary>
    Private Sub ChkGroupMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGroupMode.CheckedChanged
        DaS_Net_FlatBarChart1.GroupMode = ChkGroupMode.Checked
    End Sub

    Private Sub ChkGrpSingleBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGrpSingleBar.CheckedChanged
        DaS_Net_FlatBarChart1.SingleGroupBar = ChkGrpSingleBar.Checked
    End Sub

    Private Sub ChkDirection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDirection.CheckedChanged
        ' Without this guard, grpGap and barGap would still be 0 and the chart's gaps would be
        ' overwritten with zero.
        If Not bInit Then Return
        If ChkDirection.Checked Then
            DaS_Net_FlatBarChart1.GroupGap = grpGap
            DaS_Net_FlatBarChart1.BarGap = barGap
        Else
            ' The / operator gives a Double, which is then converted to the property's type. For
            ' example, a saved gap of 10 becomes 3.33.
            DaS_Net_FlatBarChart1.GroupGap = grpGap / 3
            DaS_Net_FlatBarChart1.BarGap = barGap / 3
        End If

        ' The gaps are set first, then the orientation: vertical when checked, horizontal with a
        ' third of the gaps when not.
        DaS_Net_FlatBarChart1.Vertical = ChkDirection.Checked
    End Sub

    Private Sub ChkGridVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGridVisible.CheckedChanged
        DaS_Net_FlatBarChart1.GridVisible = ChkGridVisible.Checked
    End Sub

    Private Sub ChkGradientMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGradientMode.CheckedChanged
        DaS_Net_FlatBarChart1.BarGradient = ChkGradientMode.Checked
    End Sub

    Private Sub ChkHeaderVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkHeaderVisible.CheckedChanged
        DaS_Net_FlatBarChart1.HeaderVisible = ChkHeaderVisible.Checked
    End Sub

    Private Sub ChkFooterVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFooterVisible.CheckedChanged
        DaS_Net_FlatBarChart1.FooterVisible = ChkFooterVisible.Checked
    End Sub

    Private Sub ChkPercentage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPercentage.CheckedChanged
        DaS_Net_FlatBarChart1.ScalePercentage = ChkPercentage.Checked
    End Sub

    Private Sub ChkLegendVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLegendVisible.CheckedChanged
        DaS_Net_FlatBarChart1.LegendVisible = ChkLegendVisible.Checked
    End Sub

    Private Sub ChkShowValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkShowValue.CheckedChanged
        DaS_Net_FlatBarChart1.ActualValueVisible = ChkShowValue.Checked
    End Sub

    Private Sub ChkCurveVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkCurveVisible.CheckedChanged
        ' Each curve is fetched, only bVisible is changed, and the whole structure is written
        ' back, so its other settings stay as they were. Only chart 1's three curves are toggled;
        ' the "Cur" curves on charts 2 and 3 stay as they are.
        Dim flatCurve As DasNetBarChart.DAS_Net_FlatBarChart.DAS_FlatBarCurve = DaS_Net_FlatBarChart1.GetCurveProperty("CurA")
        flatCurve.bVisible = ChkCurveVisible.Checked
        DaS_Net_FlatBarChart1.UpdateCurveProperty("CurA", flatCurve)

        flatCurve = DaS_Net_FlatBarChart1.GetCurveProperty("CurB")
        flatCurve.bVisible = ChkCurveVisible.Checked
        DaS_Net_FlatBarChart1.UpdateCurveProperty("CurB", flatCurve)

        flatCurve = DaS_Net_FlatBarChart1.GetCurveProperty("CurC")
        flatCurve.bVisible = ChkCurveVisible.Checked
        DaS_Net_FlatBarChart1.UpdateCurveProperty("CurC", flatCurve)
    End Sub

    Private Sub chkShadow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShadow.CheckedChanged
        DaS_Net_FlatBarChart1.ControlShadow = chkShadow.Checked
    End Sub

    ''' <summary>
    ''' Indexes 0 to 5 map to the listed border styles. Any other index, including -1 when nothing
    ''' is selected, falls back to None.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_None
        ElseIf ComboBox1.SelectedIndex = 1 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Flat
        ElseIf ComboBox1.SelectedIndex = 2 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Ring
        ElseIf ComboBox1.SelectedIndex = 3 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Linear
        ElseIf ComboBox1.SelectedIndex = 4 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Linear2
        ElseIf ComboBox1.SelectedIndex = 5 Then
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Path
        Else
            DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_None
        End If
    End Sub

    ''' <summary>
    ''' Any index other than 0 or 1, including -1, selects the radial gradient.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            DaS_Net_FlatBarChart1.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_V
        ElseIf ComboBox2.SelectedIndex = 1 Then
            DaS_Net_FlatBarChart1.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_H
        Else
            DaS_Net_FlatBarChart1.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_Rad
        End If
    End Sub

    ''' <summary>
    ''' Any index above 3, or -1, puts the legend inside the chart.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedIndex = 0 Then
            DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Left
        ElseIf ComboBox3.SelectedIndex = 1 Then
            DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Right
        ElseIf ComboBox3.SelectedIndex = 2 Then
            DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Top
        ElseIf ComboBox3.SelectedIndex = 3 Then
            DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Bottom
        Else
            DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Inside
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A new Random is created on every tick and shared by all ten values in that tick.
        Dim r As New Random()
        ' NextDouble returns a value from 0 up to but not including 1, so A ranges from 30 to just
        ' under 70. For example, 0.5 gives 50. Bars below zero are passed as a low value with a
        ' high of 0: C lands between -50 and -30.
        DaS_Net_FlatBarChart2.UpdateBarValue("A", 30 + 40 * r.NextDouble(), 0, False)
        DaS_Net_FlatBarChart2.UpdateBarValue("B", 50 + 40 * r.NextDouble(), 0, False)
        DaS_Net_FlatBarChart2.UpdateBarValue("C", 0, -30 - 20 * r.NextDouble(), False)
        DaS_Net_FlatBarChart2.UpdateBarValue("D", 40 + 20 * r.NextDouble(), 0, False)
        ' Only the last update per chart passes True, as in Load.
        DaS_Net_FlatBarChart2.UpdateBarValue("E", 0, -30 - 60 * r.NextDouble(), True)

        ' Chart 3 uses its own ranges. For example, A runs from 20 to just under 60, and E from
        ' -80 to -50.
        DaS_Net_FlatBarChart3.UpdateBarValue("A", 20 + 40 * r.NextDouble(), 0, False)
        DaS_Net_FlatBarChart3.UpdateBarValue("B", 40 + 30 * r.NextDouble(), 0, False)
        DaS_Net_FlatBarChart3.UpdateBarValue("C", 0, -50 - 20 * r.NextDouble(), False)
        DaS_Net_FlatBarChart3.UpdateBarValue("D", 50 + 20 * r.NextDouble(), 0, False)
        DaS_Net_FlatBarChart3.UpdateBarValue("E", 0, -50 - 30 * r.NextDouble(), True)
    End Sub
End Class
