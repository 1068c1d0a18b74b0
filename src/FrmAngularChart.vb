''' <summary>
''' Sets up a polar chart of three curves, keeps it turning, and lets check boxes and combo boxes
''' change how the chart looks. The load handler styles one curve record and registers it three
''' times under the keys Cur1, Cur2 and Cur3, changing only colour and name, then fills each curve
''' with 20 points at 18-degree steps. The tick handler rebuilds the same 20 angles with values
''' taken iPhaseShift steps further round, hands them to the chart and then increments iPhaseShift,
''' the only state the two handlers share. The other handlers write chart settings, and those that
''' change point styles fetch each curve's record by key, alter it and write it back.
''' </summary>
Public Class frmAngularChart

    ''' <summary>
    ''' Timer1_Tick reads this before it is incremented, so the first tick redraws exactly the shape
    ''' Load built.
    ''' </summary>
    Private iPhaseShift As Integer

    Private Sub frmAngularChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AngleCurve is filled field by field with no New, which only works because DAS_AngleCurve
        ' is a value type, so each AddCurve gets its own copy and reusing the variable carries
        ' over every setting not reassigned.
        Dim AngleCurve As DasNetDataChart.DAS_Net_AngularChart.DAS_AngleCurve
        AngleCurve.cColor = Color.LightGreen
        AngleCurve.strCurveName = "Curve1"
        AngleCurve.eLineStyle = Drawing2D.DashStyle.Solid
        AngleCurve.bLineVisible = True
        ' Set to 20, the same count of points the loop below adds to each curve.
        AngleCurve.iPointNumber = 20
        AngleCurve.iPointSize = 6
        AngleCurve.iLineWidth = 3
        AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        AngleCurve.bVisible = True

        ' The first argument is the key used later by AddCurvePoint, RefreshCurvePoint,
        ' GetCurveProperty and UpdateCurveProperty; renaming it means changing every one of those
        ' string literals, while strCurveName is a separate field.
        Me.DaS_Net_AngularChart1.AddCurve("Cur1", AngleCurve)

        ' Only colour and name change, so Cur2 and Cur3 inherit the solid line, width 3, point
        ' size 6 and ball points set above.
        AngleCurve.cColor = Color.Red
        AngleCurve.strCurveName = "Curve2"
        Me.DaS_Net_AngularChart1.AddCurve("Cur2", AngleCurve)

        AngleCurve.cColor = Color.Blue
        AngleCurve.strCurveName = "Curve3"
        Me.DaS_Net_AngularChart1.AddCurve("Cur3", AngleCurve)

        ' Converts degrees to radians, since Math.Sin and Math.Cos take radians.
        Dim dAngle As Double = Math.PI / 180
        Dim ii As Integer
        ' Angles run 0 to 342 in 18-degree steps, so the 20 points span the circle without a point
        ' at 360, which would fall on 0.
        For ii = 0 To 20 - 1
            'Shift vertically to see the difference.
            Me.DaS_Net_AngularChart1.AddCurvePoint("Cur1", ii * 18, 45 * (1 + Math.Sin(dAngle * ii * 18)))
            Me.DaS_Net_AngularChart1.AddCurvePoint("Cur2", ii * 18, 45 * (1 + Math.Cos(dAngle * ii * 18)))
            ' Cur1 and Cur2 stay within 0 to 90, and Cur3 is their mean, about 13.2 to 76.8; at ii
            ' = 5 (90 degrees) Cur1 = 90, Cur2 = 45 and Cur3 = 67.5.
            Me.DaS_Net_AngularChart1.AddCurvePoint("Cur3", ii * 18, 45 * (2 + Math.Sin(dAngle * ii * 18) + Math.Cos(dAngle * ii * 18)) / 2)

        Next

        ' iPhaseShift is the phase offset, counted in 18-degree steps, that the timer advances.
        iPhaseShift = 0
    End Sub

    ''' <summary>
    ''' This runs every 500 ms. It keeps the same 20 angles and recomputes the values with the phase
    ''' moved on by iPhaseShift steps. Each curve therefore turns 18 degrees per tick and comes back
    ''' to the same shape after 20 ticks, which is 10 seconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim dAngle As Double = Math.PI / 180
        Dim i As Integer
        Dim adAngle(3) As ArrayList
        Dim adData(3) As ArrayList


        ' Fresh lists are built on every tick, so nothing from the previous tick's data is carried
        ' over.
        adAngle(0) = New ArrayList
        adData(0) = New ArrayList

        adAngle(1) = New ArrayList
        adData(1) = New ArrayList

        adAngle(2) = New ArrayList
        adData(2) = New ArrayList

        ' Angles stay fixed while the phase index i + iPhaseShift moves the values: with
        ' iPhaseShift = 1, angle 0 gets sin(18 degrees), so Cur1 there is 45 * (1 + 0.309), about
        ' 58.9, the value Load put at 18 degrees.
        For i = 0 To 20 - 1 Step 1

            adAngle(0).Add(i * 18)
            adData(0).Add(45 * (1 + Math.Sin(dAngle * (i + iPhaseShift) * 18)))

            adAngle(1).Add(i * 18)
            adData(1).Add(45 * (1 + Math.Cos(dAngle * (i + iPhaseShift) * 18)))

            adAngle(2).Add(i * 18)
            adData(2).Add(45 * (2 + Math.Sin(dAngle * (i + iPhaseShift) * 18) + Math.Cos(dAngle * (i + iPhaseShift) * 18)) / 2)

        Next
        ' Each call passes the two lists filled in step by the loop above, so entry k of the
        ' angles pairs with entry k of the values.
        Me.DaS_Net_AngularChart1.RefreshCurvePoint("Cur1", adAngle(0), adData(0))
        Me.DaS_Net_AngularChart1.RefreshCurvePoint("Cur2", adAngle(1), adData(1))
        Me.DaS_Net_AngularChart1.RefreshCurvePoint("Cur3", adAngle(2), adData(2))
        ' Incremented after the refresh, so the values just drawn used the old phase; since sin
        ' and cos only see the angle modulo 360 degrees, the picture repeats every 20 increments.
        iPhaseShift = iPhaseShift + 1
    End Sub

    Private Sub ChkBKGradientMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBKGradientMode.CheckedChanged
        ' Like the other check-box handlers, this copies Checked straight into one chart property,
        ' so the chart follows the box on every state change, including changes made in code.
        Me.DaS_Net_AngularChart1.BkGradient = Me.ChkBKGradientMode.Checked
    End Sub

    Private Sub ChkOnlyChartArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkOnlyChartArea.CheckedChanged
        Me.DaS_Net_AngularChart1.BkRestrictedToChartPanel = Me.ChkOnlyChartArea.Checked
    End Sub

    Private Sub ChkHeaderVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkHeaderVisible.CheckedChanged
        Me.DaS_Net_AngularChart1.HeaderVisible = Me.ChkHeaderVisible.Checked
    End Sub

    Private Sub ChkFooterVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFooterVisible.CheckedChanged
        Me.DaS_Net_AngularChart1.FooterVisible = Me.ChkFooterVisible.Checked
    End Sub

    Private Sub ChkLegendVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLegendVisible.CheckedChanged
        Me.DaS_Net_AngularChart1.LegendVisible = Me.ChkLegendVisible.Checked
    End Sub

    Private Sub ChkGridVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGridVisible.CheckedChanged
        Me.DaS_Net_AngularChart1.GridVisible = Me.ChkGridVisible.Checked
    End Sub

    Private Sub chkDisplayPnt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisplayPnt.CheckedChanged
        Dim AngleCurve As DasNetDataChart.DAS_Net_AngularChart.DAS_AngleCurve

        ' GetCurveProperty returns a copy of the value-type record, so setting ePointStyle changes
        ' nothing on the chart until UpdateCurveProperty writes it back under the same key.
        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur1")
        ' Checking restores ball points and unchecking hides them on all three curves, overriding
        ' whatever CmbPntSyle last chose; that choice is not remembered here.
        If Me.chkDisplayPnt.Checked = True Then
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur1", AngleCurve)

        ' Same fetch, change and write-back round trip for the second curve key.
        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur2")
        If Me.chkDisplayPnt.Checked = True Then
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur2", AngleCurve)


        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur3")
        If Me.chkDisplayPnt.Checked = True Then
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        Else
            AngleCurve.ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE
        End If
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur3", AngleCurve)
    End Sub

    Private Sub ChkScaleVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkScaleVisible.CheckedChanged
        ' Shows or hides the chart scale according to the box.
        Me.DaS_Net_AngularChart1.ScaleVisible = Me.ChkScaleVisible.Checked
    End Sub

    Private Sub chkShadow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShadow.CheckedChanged
        ' Turns the control's shadow on or off according to the box.
        Me.DaS_Net_AngularChart1.ControlShadow = Me.chkShadow.Checked
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 and any index outside 0 to 5, including -1 when nothing is selected, both give
        ' BorderType_None; the branch order alone fixes which list position maps to which border
        ' style.
        If ComboBox1.SelectedIndex = 0 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_None
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Flat
        ElseIf ComboBox1.SelectedIndex = 2 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Ring
        ElseIf ComboBox1.SelectedIndex = 3 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Linear
        ElseIf ComboBox1.SelectedIndex = 4 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Linear2
        ElseIf ComboBox1.SelectedIndex = 5 Then
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Path
        Else
            Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_None
        End If

    End Sub

    Private Sub CmbLegend_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbLegend.SelectedIndexChanged
        ' Indices 0 to 3 pick a side, while 4, any higher index and -1 all fall through to
        ' Legend_Inner.
        If CmbLegend.SelectedIndex = 0 Then
            Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Left
        ElseIf CmbLegend.SelectedIndex = 1 Then
            Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Right
        ElseIf CmbLegend.SelectedIndex = 2 Then
            Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Top
        ElseIf CmbLegend.SelectedIndex = 3 Then
            Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Bottom
        Else
            Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Inner
        End If

    End Sub

    Private Sub CmbPntSyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPntSyle.SelectedIndexChanged
        Dim AngleCurve As DasNetDataChart.DAS_Net_AngularChart.DAS_AngleCurve
        Dim ePointStyle As DasNetDataChart.DAS_CurvePointStyle
        ' Indices 0 to 19 map one to one onto styles in this order, and 20, anything above it and
        ' -1 select BPTS_VERTICAL.
        If CmbPntSyle.SelectedIndex = 0 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_NONE

        ElseIf CmbPntSyle.SelectedIndex = 1 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_CIRCLE
        ElseIf CmbPntSyle.SelectedIndex = 2 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDCIRCLE
        ElseIf CmbPntSyle.SelectedIndex = 3 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_BALL
        ElseIf CmbPntSyle.SelectedIndex = 4 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SQURE
        ElseIf CmbPntSyle.SelectedIndex = 5 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDSQURE
        ElseIf CmbPntSyle.SelectedIndex = 6 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTSQURE
        ElseIf CmbPntSyle.SelectedIndex = 7 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_DIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 8 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDDIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 9 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTDIAMOND
        ElseIf CmbPntSyle.SelectedIndex = 10 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_TRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 11 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_TRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 12 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 13 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_SOLIDTRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 14 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEUP
        ElseIf CmbPntSyle.SelectedIndex = 15 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_GRADIENTTRIANGLEDOWN
        ElseIf CmbPntSyle.SelectedIndex = 16 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_STAR
        ElseIf CmbPntSyle.SelectedIndex = 17 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_X
        ElseIf CmbPntSyle.SelectedIndex = 18 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_PLUS
        ElseIf CmbPntSyle.SelectedIndex = 19 Then
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_MINUS
        Else
            ePointStyle = DasNetDataChart.DAS_CurvePointStyle.BPTS_VERTICAL
        End If
        ' The chosen style goes to all three curves through the same round trip as chkDisplayPnt,
        ' so whichever of the two controls changed last decides the points shown.
        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur1")
        AngleCurve.ePointStyle = ePointStyle
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur1", AngleCurve)

        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur2")
        AngleCurve.ePointStyle = ePointStyle
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur2", AngleCurve)

        AngleCurve = Me.DaS_Net_AngularChart1.GetCurveProperty("Cur3")
        AngleCurve.ePointStyle = ePointStyle
        Me.DaS_Net_AngularChart1.UpdateCurveProperty("Cur3", AngleCurve)

    End Sub

    Private Sub ChkAuxVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAuxVisible.CheckedChanged
        ' Copies the box state into ShowAuxTexts, in the same way as the other check-box handlers.
        Me.DaS_Net_AngularChart1.ShowAuxTexts = Me.ChkAuxVisible.Checked
    End Sub

End Class
