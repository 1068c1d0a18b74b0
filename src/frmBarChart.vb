' Fills nine chart controls on this form with fixed starting data, then replaces their values with
' random ones on each tick of Timer1. The Load handler gives six of the charts the same three bar
' items, A, B and C, plus three groups keyed Grp1 to Grp3 with different captions. It gives the
' other three charts three plain bars keyed Bar1 to Bar3. Timer1_Tick writes new values through
' those same string keys, so any key it updates must first have been added in Load. The charts and
' the timer are form fields that InitializeComponent creates, and the constructor calls it before
' any handler can run.
Partial Public Class frmBarChart

    ''' <summary>
    ''' The designer-generated constructor has to build the chart controls and Timer1 before Load or
    ''' Tick refers to them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Runs once when the form loads. It sets up each chart's items and groups before any timer
    ''' update uses them by key.
    ''' </summary>
    Private Sub frmBarChart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' bar item
        Dim barItem As DasNetBarChart.DAS_Net_BarChart.DAS_BarChartItem
        ' bHatch is set only here, so items B and C keep the False value because the same variable
        ' is reused below.
        barItem.bHatch = False
        barItem.strName = "A"
        barItem.cBackColor = Color.Red
        barItem.cTextColor = Color.Red
        barItem.dblValue = 50

        ' Item A goes to the six charts that also get groups later (1, 2, 5, 7, 8 and 9). Charts
        ' 3, 4 and 6 use the separate bar overload instead. The first argument is the key that
        ' UpdateGroupItemValue looks up later.
        DaS_Net_BarChart1.AddBarItem("A", barItem)
        DaS_Net_BarChart2.AddBarItem("A", barItem)
        DaS_Net_BarChart5.AddBarItem("A", barItem)
        DaS_Net_BarChart7.AddBarItem("A", barItem)
        DaS_Net_BarChart8.AddBarItem("A", barItem)
        DaS_Net_BarChart9.AddBarItem("A", barItem)

        ' The same barItem variable is overwritten for B. Only the name, colours and value change
        ' between items, and each item uses one colour for both its background and its text.
        barItem.strName = "B"
        barItem.cBackColor = Color.Blue
        barItem.cTextColor = Color.Blue
        barItem.dblValue = 70

        DaS_Net_BarChart1.AddBarItem("B", barItem)
        DaS_Net_BarChart2.AddBarItem("B", barItem)
        DaS_Net_BarChart5.AddBarItem("B", barItem)
        DaS_Net_BarChart7.AddBarItem("B", barItem)
        DaS_Net_BarChart8.AddBarItem("B", barItem)
        DaS_Net_BarChart9.AddBarItem("B", barItem)

        barItem.strName = "C"
        barItem.cBackColor = Color.Green
        barItem.cTextColor = Color.Green
        barItem.dblValue = 30

        DaS_Net_BarChart1.AddBarItem("C", barItem)
        DaS_Net_BarChart2.AddBarItem("C", barItem)
        DaS_Net_BarChart5.AddBarItem("C", barItem)
        DaS_Net_BarChart7.AddBarItem("C", barItem)
        DaS_Net_BarChart8.AddBarItem("C", barItem)
        DaS_Net_BarChart9.AddBarItem("C", barItem)

        ' Each of these six charts gets the same group keys, Grp1 to Grp3, and only the captions
        ' differ. Timer1_Tick addresses the groups by these keys, so renaming a key here means
        ' changing every matching update call.
        DaS_Net_BarChart1.AddGroup("Grp1", "Group I")
        DaS_Net_BarChart1.AddGroup("Grp2", "Group II")
        DaS_Net_BarChart1.AddGroup("Grp3", "Group III")
        DaS_Net_BarChart2.AddGroup("Grp1", "Group 1")
        DaS_Net_BarChart2.AddGroup("Grp2", "Group 2")
        DaS_Net_BarChart2.AddGroup("Grp3", "Group 3")
        DaS_Net_BarChart5.AddGroup("Grp1", "Group1")
        DaS_Net_BarChart5.AddGroup("Grp2", "Group2")
        DaS_Net_BarChart5.AddGroup("Grp3", "Group3")
        DaS_Net_BarChart7.AddGroup("Grp1", "Jan")
        DaS_Net_BarChart7.AddGroup("Grp2", "Feb")
        DaS_Net_BarChart7.AddGroup("Grp3", "Mar")
        DaS_Net_BarChart8.AddGroup("Grp1", "Test1")
        DaS_Net_BarChart8.AddGroup("Grp2", "Test2")
        DaS_Net_BarChart8.AddGroup("Grp3", "Test3")
        DaS_Net_BarChart9.AddGroup("Grp1", "2004")
        DaS_Net_BarChart9.AddGroup("Grp2", "2005")
        DaS_Net_BarChart9.AddGroup("Grp3", "2006")

        ' This overload takes the key, caption, background colour, text colour and starting value
        ' directly, without a DAS_BarChartItem. Bar1 to Bar3 are the keys that UpdateBarValue uses
        ' in the tick handler.
        DaS_Net_BarChart3.AddBarItem("Bar1", "Bar 1", Color.Gold, Color.Black, 50)
        DaS_Net_BarChart3.AddBarItem("Bar2", "Bar 2", Color.LightGreen, Color.Black, 70)
        DaS_Net_BarChart3.AddBarItem("Bar3", "Bar 3", Color.LightCoral, Color.Black, 30)

        DaS_Net_BarChart4.AddBarItem("Bar1", "Bar-X", Color.YellowGreen, Color.Black, 50)
        DaS_Net_BarChart4.AddBarItem("Bar2", "Bar-Y", Color.Purple, Color.Black, 70)
        DaS_Net_BarChart4.AddBarItem("Bar3", "Bar-Z", Color.LightCoral, Color.Black, 30)

        ' Chart 6 starts at 30, 40 and 60, but its tick formulas centre on 50, 60 and 40. After
        ' the first tick the bars therefore jump to new ranges instead of moving around their
        ' starting values.
        DaS_Net_BarChart6.AddBarItem("Bar1", "Bar 1", Color.Gold, Color.Black, 30)
        DaS_Net_BarChart6.AddBarItem("Bar2", "Bar 2", Color.LightGreen, Color.Black, 40)
        DaS_Net_BarChart6.AddBarItem("Bar3", "Bar 3", Color.LightCoral, Color.Black, 60)

    End Sub

    ''' <summary>
    ''' Sets new values for every group item and bar on each tick. On each chart, only the last call
    ''' passes True as the final Boolean. Every earlier call passes False.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A new Random is created on every tick instead of being kept between ticks.
        Dim ran As System.Random = New System.Random()

        ' NextDouble returns a value in [0, 1), so NextDouble * 2 - 1 falls in [-1, 1). The result
        ' here is therefore in [30, 70). For example, a draw of 0.75 gives 0.5, and 50 + 0.5 * 20
        ' = 60.
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        ' For B the random term is subtracted and scaled by 30, which gives a range of (30, 90].
        ' For example, a draw of 0.25 gives -0.5, and 60 - (-0.5 * 30) = 75.
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        ' This is the last update for chart 1 in this tick, so it is the only call that passes
        ' True. All nine values are set before it. The same pattern repeats for charts 2, 5, 7, 8
        ' and 9.
        DaS_Net_BarChart1.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart2.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart2.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart5.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart5.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart7.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart7.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart8.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart8.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart9.UpdateGroupItemValue("Grp1", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp2", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp3", "A", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp1", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp2", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp3", "B", 60 - (ran.NextDouble() * 2 - 1) * 30, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp1", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp2", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart9.UpdateGroupItemValue("Grp3", "C", 40 + (ran.NextDouble() * 2 - 1) * 20, True)

        ' The bar charts use the same formula with their own centres and spreads. Chart 3's Bar1
        ' falls in [30, 70), Bar2 in [60, 80) and Bar3 in [20, 40). Only the final bar passes
        ' True.
        DaS_Net_BarChart3.UpdateBarValue("Bar1", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart3.UpdateBarValue("Bar2", 70 + (ran.NextDouble() * 2 - 1) * 10, False)
        DaS_Net_BarChart3.UpdateBarValue("Bar3", 30 + (ran.NextDouble() * 2 - 1) * 10, True)

        DaS_Net_BarChart4.UpdateBarValue("Bar1", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        ' Bar2 on chart 4 has the widest spread in this handler. It falls in [10, 90), so a draw
        ' of 0 gives 50 - 40 = 10.
        DaS_Net_BarChart4.UpdateBarValue("Bar2", 50 + (ran.NextDouble() * 2 - 1) * 40, False)
        DaS_Net_BarChart4.UpdateBarValue("Bar3", 30 + (ran.NextDouble() * 2 - 1) * 20, True)

        DaS_Net_BarChart6.UpdateBarValue("Bar1", 50 + (ran.NextDouble() * 2 - 1) * 20, False)
        ' The random term is subtracted here, so Bar2 on chart 6 falls in (40, 80]. A draw of 0
        ' gives 60 - (-1 * 20) = 80.
        DaS_Net_BarChart6.UpdateBarValue("Bar2", 60 - (ran.NextDouble() * 2 - 1) * 20, False)
        DaS_Net_BarChart6.UpdateBarValue("Bar3", 40 + (ran.NextDouble() * 2 - 1) * 10, True)
    End Sub

End Class
