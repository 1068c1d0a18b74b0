<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarChart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DaS_Net_BarChart6 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart5 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart4 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart3 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart7 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart8 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart2 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart1 = New DasNetBarChart.DAS_Net_BarChart
        Me.DaS_Net_BarChart9 = New DasNetBarChart.DAS_Net_BarChart
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'DaS_Net_BarChart6
        '
        Me.DaS_Net_BarChart6.ActualValueVisible = True
        Me.DaS_Net_BarChart6.Bar3D = False
        Me.DaS_Net_BarChart6.Bar3DShiftH = 4
        Me.DaS_Net_BarChart6.Bar3DShiftW = 4
        Me.DaS_Net_BarChart6.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_UP
        Me.DaS_Net_BarChart6.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart6.BarBorderWidth = 0
        Me.DaS_Net_BarChart6.BarGap = 10
        Me.DaS_Net_BarChart6.BarGradient = False
        Me.DaS_Net_BarChart6.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart6.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_BOTTOM_TO_TOP
        Me.DaS_Net_BarChart6.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart6.BarShadow = False
        Me.DaS_Net_BarChart6.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart6.BarShadowDepth = 3
        Me.DaS_Net_BarChart6.BarTransparency = 0.2!
        Me.DaS_Net_BarChart6.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_ABOVE
        Me.DaS_Net_BarChart6.BkGradient = False
        Me.DaS_Net_BarChart6.BkGradientAngle = 90
        Me.DaS_Net_BarChart6.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart6.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart6.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart6.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart6.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart6.BkTransparency = 0.0!
        Me.DaS_Net_BarChart6.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart6.BorderExteriorLength = 0
        Me.DaS_Net_BarChart6.BorderGradientAngle = 225
        Me.DaS_Net_BarChart6.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart6.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart6.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart6.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_DESCENDING_EDGE_VERT
        Me.DaS_Net_BarChart6.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart6.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart6.ChartPanelBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DaS_Net_BarChart6.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_BarChart6.ControlShadow = False
        Me.DaS_Net_BarChart6.Grid3D = False
        Me.DaS_Net_BarChart6.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart6.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart6.GridSubTicker = 0
        Me.DaS_Net_BarChart6.GridTicker = 5
        Me.DaS_Net_BarChart6.GridVisible = True
        Me.DaS_Net_BarChart6.GroupBarInSingleRow = True
        Me.DaS_Net_BarChart6.GroupGap = 10
        Me.DaS_Net_BarChart6.GroupMode = False
        Me.DaS_Net_BarChart6.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart6.InnerBorderLength = 0
        Me.DaS_Net_BarChart6.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart6.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart6.LegendVisible = False
        Me.DaS_Net_BarChart6.Location = New System.Drawing.Point(283, 187)
        Me.DaS_Net_BarChart6.Max = 100
        Me.DaS_Net_BarChart6.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart6.MiddleBorderLength = 0
        Me.DaS_Net_BarChart6.Min = 0
        Me.DaS_Net_BarChart6.Name = "DaS_Net_BarChart6"
        Me.DaS_Net_BarChart6.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart6.OuterBorderLength = 0
        Me.DaS_Net_BarChart6.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart6.Precision = 0
        Me.DaS_Net_BarChart6.RoundRadius = 10
        Me.DaS_Net_BarChart6.ScalePercentage = False
        Me.DaS_Net_BarChart6.ScalePrecision = 0
        Me.DaS_Net_BarChart6.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart6.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart6.ShadowDepth = 8
        Me.DaS_Net_BarChart6.ShadowRate = 0.5!
        Me.DaS_Net_BarChart6.SingleGroupBar = False
        Me.DaS_Net_BarChart6.Size = New System.Drawing.Size(272, 181)
        Me.DaS_Net_BarChart6.TabIndex = 5
        Me.DaS_Net_BarChart6.Text = "DaS_Net_BarChart6"
        Me.DaS_Net_BarChart6.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart6.Vertical = False
        '
        'DaS_Net_BarChart5
        '
        Me.DaS_Net_BarChart5.ActualValueVisible = True
        Me.DaS_Net_BarChart5.Bar3D = True
        Me.DaS_Net_BarChart5.Bar3DShiftH = 20
        Me.DaS_Net_BarChart5.Bar3DShiftW = 10
        Me.DaS_Net_BarChart5.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_RIGHT
        Me.DaS_Net_BarChart5.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart5.BarBorderWidth = 0
        Me.DaS_Net_BarChart5.BarGap = 20
        Me.DaS_Net_BarChart5.BarGradient = True
        Me.DaS_Net_BarChart5.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart5.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_TOP_TO_BOTTOM
        Me.DaS_Net_BarChart5.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart5.BarShadow = False
        Me.DaS_Net_BarChart5.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart5.BarShadowDepth = 3
        Me.DaS_Net_BarChart5.BarTransparency = 0.3!
        Me.DaS_Net_BarChart5.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_ABOVE
        Me.DaS_Net_BarChart5.BkGradient = False
        Me.DaS_Net_BarChart5.BkGradientAngle = 90
        Me.DaS_Net_BarChart5.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart5.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart5.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart5.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart5.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart5.BkTransparency = 0.0!
        Me.DaS_Net_BarChart5.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart5.BorderExteriorLength = 0
        Me.DaS_Net_BarChart5.BorderGradientAngle = 225
        Me.DaS_Net_BarChart5.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart5.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart5.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart5.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_DESCENDING_EDGE_VERT
        Me.DaS_Net_BarChart5.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart5.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart5.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_BarChart5.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_BarChart5.ControlShadow = False
        Me.DaS_Net_BarChart5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_BarChart5.Grid3D = True
        Me.DaS_Net_BarChart5.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart5.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart5.GridSubTicker = 0
        Me.DaS_Net_BarChart5.GridTicker = 5
        Me.DaS_Net_BarChart5.GridVisible = True
        Me.DaS_Net_BarChart5.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart5.GroupGap = 20
        Me.DaS_Net_BarChart5.GroupMode = True
        Me.DaS_Net_BarChart5.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart5.InnerBorderLength = 0
        Me.DaS_Net_BarChart5.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart5.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart5.LegendVisible = True
        Me.DaS_Net_BarChart5.Location = New System.Drawing.Point(561, 392)
        Me.DaS_Net_BarChart5.Max = 300
        Me.DaS_Net_BarChart5.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart5.MiddleBorderLength = 0
        Me.DaS_Net_BarChart5.Min = 0
        Me.DaS_Net_BarChart5.Name = "DaS_Net_BarChart5"
        Me.DaS_Net_BarChart5.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart5.OuterBorderLength = 0
        Me.DaS_Net_BarChart5.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart5.Precision = 0
        Me.DaS_Net_BarChart5.RoundRadius = 10
        Me.DaS_Net_BarChart5.ScalePercentage = False
        Me.DaS_Net_BarChart5.ScalePrecision = 0
        Me.DaS_Net_BarChart5.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart5.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart5.ShadowDepth = 8
        Me.DaS_Net_BarChart5.ShadowRate = 0.5!
        Me.DaS_Net_BarChart5.SingleGroupBar = True
        Me.DaS_Net_BarChart5.Size = New System.Drawing.Size(233, 219)
        Me.DaS_Net_BarChart5.TabIndex = 4
        Me.DaS_Net_BarChart5.Text = "DaS_Net_BarChart5"
        Me.DaS_Net_BarChart5.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart5.Vertical = True
        '
        'DaS_Net_BarChart4
        '
        Me.DaS_Net_BarChart4.ActualValueVisible = True
        Me.DaS_Net_BarChart4.BackColor = System.Drawing.Color.SeaGreen
        Me.DaS_Net_BarChart4.Bar3D = True
        Me.DaS_Net_BarChart4.Bar3DShiftH = 4
        Me.DaS_Net_BarChart4.Bar3DShiftW = 4
        Me.DaS_Net_BarChart4.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_UP
        Me.DaS_Net_BarChart4.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart4.BarBorderWidth = 0
        Me.DaS_Net_BarChart4.BarGap = 10
        Me.DaS_Net_BarChart4.BarGradient = False
        Me.DaS_Net_BarChart4.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart4.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_BOTTOM_TO_TOP
        Me.DaS_Net_BarChart4.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart4.BarShadow = False
        Me.DaS_Net_BarChart4.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart4.BarShadowDepth = 3
        Me.DaS_Net_BarChart4.BarTransparency = 0.0!
        Me.DaS_Net_BarChart4.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_BELOW
        Me.DaS_Net_BarChart4.BkGradient = True
        Me.DaS_Net_BarChart4.BkGradientAngle = 90
        Me.DaS_Net_BarChart4.BkGradientColor = System.Drawing.Color.YellowGreen
        Me.DaS_Net_BarChart4.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart4.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart4.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart4.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart4.BkTransparency = 0.0!
        Me.DaS_Net_BarChart4.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart4.BorderExteriorLength = 0
        Me.DaS_Net_BarChart4.BorderGradientAngle = 225
        Me.DaS_Net_BarChart4.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart4.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart4.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart4.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_LIGHT_SHINE
        Me.DaS_Net_BarChart4.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart4.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart4.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_BarChart4.ChartPanelBkTransparency = 0.5!
        Me.DaS_Net_BarChart4.ControlShadow = False
        Me.DaS_Net_BarChart4.Grid3D = True
        Me.DaS_Net_BarChart4.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart4.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart4.GridSubTicker = 0
        Me.DaS_Net_BarChart4.GridTicker = 5
        Me.DaS_Net_BarChart4.GridVisible = True
        Me.DaS_Net_BarChart4.GroupBarInSingleRow = True
        Me.DaS_Net_BarChart4.GroupGap = 10
        Me.DaS_Net_BarChart4.GroupMode = False
        Me.DaS_Net_BarChart4.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart4.InnerBorderLength = 5
        Me.DaS_Net_BarChart4.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart4.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart4.LegendVisible = False
        Me.DaS_Net_BarChart4.Location = New System.Drawing.Point(9, 188)
        Me.DaS_Net_BarChart4.Max = 100
        Me.DaS_Net_BarChart4.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart4.MiddleBorderLength = 0
        Me.DaS_Net_BarChart4.Min = 0
        Me.DaS_Net_BarChart4.Name = "DaS_Net_BarChart4"
        Me.DaS_Net_BarChart4.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart4.OuterBorderLength = 5
        Me.DaS_Net_BarChart4.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart4.Precision = 0
        Me.DaS_Net_BarChart4.RoundRadius = 10
        Me.DaS_Net_BarChart4.ScalePercentage = False
        Me.DaS_Net_BarChart4.ScalePrecision = 0
        Me.DaS_Net_BarChart4.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart4.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart4.ShadowDepth = 8
        Me.DaS_Net_BarChart4.ShadowRate = 0.5!
        Me.DaS_Net_BarChart4.SingleGroupBar = False
        Me.DaS_Net_BarChart4.Size = New System.Drawing.Size(268, 181)
        Me.DaS_Net_BarChart4.TabIndex = 3
        Me.DaS_Net_BarChart4.Text = "DaS_Net_BarChart4"
        Me.DaS_Net_BarChart4.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart4.Vertical = True
        '
        'DaS_Net_BarChart3
        '
        Me.DaS_Net_BarChart3.ActualValueVisible = True
        Me.DaS_Net_BarChart3.Bar3D = False
        Me.DaS_Net_BarChart3.Bar3DShiftH = 4
        Me.DaS_Net_BarChart3.Bar3DShiftW = 4
        Me.DaS_Net_BarChart3.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_UP
        Me.DaS_Net_BarChart3.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart3.BarBorderWidth = 2
        Me.DaS_Net_BarChart3.BarGap = 10
        Me.DaS_Net_BarChart3.BarGradient = True
        Me.DaS_Net_BarChart3.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_BOTTOM_TO_TOP
        Me.DaS_Net_BarChart3.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart3.BarShadow = False
        Me.DaS_Net_BarChart3.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart3.BarShadowDepth = 3
        Me.DaS_Net_BarChart3.BarTransparency = 0.0!
        Me.DaS_Net_BarChart3.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_BELOW
        Me.DaS_Net_BarChart3.BkGradient = False
        Me.DaS_Net_BarChart3.BkGradientAngle = 90
        Me.DaS_Net_BarChart3.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart3.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart3.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart3.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart3.BkTransparency = 0.0!
        Me.DaS_Net_BarChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart3.BorderExteriorLength = 0
        Me.DaS_Net_BarChart3.BorderGradientAngle = 225
        Me.DaS_Net_BarChart3.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart3.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart3.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_DESCENDING_EDGE_VERT
        Me.DaS_Net_BarChart3.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart3.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart3.ChartPanelBackColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart3.ChartPanelBkTransparency = 1.0!
        Me.DaS_Net_BarChart3.ControlShadow = False
        Me.DaS_Net_BarChart3.Grid3D = False
        Me.DaS_Net_BarChart3.GridColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart3.GridSubTicker = 3
        Me.DaS_Net_BarChart3.GridTicker = 5
        Me.DaS_Net_BarChart3.GridVisible = True
        Me.DaS_Net_BarChart3.GroupBarInSingleRow = True
        Me.DaS_Net_BarChart3.GroupGap = 10
        Me.DaS_Net_BarChart3.GroupMode = False
        Me.DaS_Net_BarChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart3.InnerBorderLength = 0
        Me.DaS_Net_BarChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.LegendVisible = False
        Me.DaS_Net_BarChart3.Location = New System.Drawing.Point(561, 3)
        Me.DaS_Net_BarChart3.Max = 100
        Me.DaS_Net_BarChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart3.MiddleBorderLength = 0
        Me.DaS_Net_BarChart3.Min = 0
        Me.DaS_Net_BarChart3.Name = "DaS_Net_BarChart3"
        Me.DaS_Net_BarChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart3.OuterBorderLength = 0
        Me.DaS_Net_BarChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart3.Precision = 0
        Me.DaS_Net_BarChart3.RoundRadius = 10
        Me.DaS_Net_BarChart3.ScalePercentage = False
        Me.DaS_Net_BarChart3.ScalePrecision = 0
        Me.DaS_Net_BarChart3.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart3.ShadowDepth = 8
        Me.DaS_Net_BarChart3.ShadowRate = 0.5!
        Me.DaS_Net_BarChart3.SingleGroupBar = False
        Me.DaS_Net_BarChart3.Size = New System.Drawing.Size(233, 178)
        Me.DaS_Net_BarChart3.TabIndex = 2
        Me.DaS_Net_BarChart3.Text = "DaS_Net_BarChart3"
        Me.DaS_Net_BarChart3.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart3.Vertical = True
        '
        'DaS_Net_BarChart7
        '
        Me.DaS_Net_BarChart7.ActualValueVisible = True
        Me.DaS_Net_BarChart7.Bar3D = True
        Me.DaS_Net_BarChart7.Bar3DShiftH = 8
        Me.DaS_Net_BarChart7.Bar3DShiftW = 3
        Me.DaS_Net_BarChart7.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_RIGHT
        Me.DaS_Net_BarChart7.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart7.BarBorderWidth = 0
        Me.DaS_Net_BarChart7.BarGap = 20
        Me.DaS_Net_BarChart7.BarGradient = True
        Me.DaS_Net_BarChart7.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart7.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_TOP_TO_BOTTOM
        Me.DaS_Net_BarChart7.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart7.BarShadow = False
        Me.DaS_Net_BarChart7.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart7.BarShadowDepth = 3
        Me.DaS_Net_BarChart7.BarTransparency = 0.3!
        Me.DaS_Net_BarChart7.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_ABOVE
        Me.DaS_Net_BarChart7.BkGradient = False
        Me.DaS_Net_BarChart7.BkGradientAngle = 90
        Me.DaS_Net_BarChart7.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart7.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart7.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart7.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart7.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart7.BkTransparency = 0.0!
        Me.DaS_Net_BarChart7.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart7.BorderExteriorLength = 0
        Me.DaS_Net_BarChart7.BorderGradientAngle = 225
        Me.DaS_Net_BarChart7.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart7.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart7.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart7.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_DESCENDING_EDGE_VERT
        Me.DaS_Net_BarChart7.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart7.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart7.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_BarChart7.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_BarChart7.ControlShadow = False
        Me.DaS_Net_BarChart7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_BarChart7.Grid3D = True
        Me.DaS_Net_BarChart7.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart7.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart7.GridSubTicker = 0
        Me.DaS_Net_BarChart7.GridTicker = 5
        Me.DaS_Net_BarChart7.GridVisible = True
        Me.DaS_Net_BarChart7.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart7.GroupGap = 20
        Me.DaS_Net_BarChart7.GroupMode = True
        Me.DaS_Net_BarChart7.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart7.InnerBorderLength = 0
        Me.DaS_Net_BarChart7.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart7.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart7.LegendVisible = False
        Me.DaS_Net_BarChart7.Location = New System.Drawing.Point(561, 188)
        Me.DaS_Net_BarChart7.Max = 100
        Me.DaS_Net_BarChart7.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart7.MiddleBorderLength = 0
        Me.DaS_Net_BarChart7.Min = 0
        Me.DaS_Net_BarChart7.Name = "DaS_Net_BarChart7"
        Me.DaS_Net_BarChart7.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart7.OuterBorderLength = 0
        Me.DaS_Net_BarChart7.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart7.Precision = 0
        Me.DaS_Net_BarChart7.RoundRadius = 10
        Me.DaS_Net_BarChart7.ScalePercentage = False
        Me.DaS_Net_BarChart7.ScalePrecision = 0
        Me.DaS_Net_BarChart7.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart7.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart7.ShadowDepth = 8
        Me.DaS_Net_BarChart7.ShadowRate = 0.5!
        Me.DaS_Net_BarChart7.SingleGroupBar = False
        Me.DaS_Net_BarChart7.Size = New System.Drawing.Size(233, 198)
        Me.DaS_Net_BarChart7.TabIndex = 6
        Me.DaS_Net_BarChart7.Text = "DaS_Net_BarChart7"
        Me.DaS_Net_BarChart7.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart7.Vertical = True
        '
        'DaS_Net_BarChart8
        '
        Me.DaS_Net_BarChart8.ActualValueVisible = True
        Me.DaS_Net_BarChart8.BackColor = System.Drawing.Color.OliveDrab
        Me.DaS_Net_BarChart8.BackgroundImage = My.Resources.Resources.font2
        Me.DaS_Net_BarChart8.Bar3D = True
        Me.DaS_Net_BarChart8.Bar3DShiftH = 8
        Me.DaS_Net_BarChart8.Bar3DShiftW = 3
        Me.DaS_Net_BarChart8.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_UP
        Me.DaS_Net_BarChart8.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart8.BarBorderWidth = 0
        Me.DaS_Net_BarChart8.BarGap = 20
        Me.DaS_Net_BarChart8.BarGradient = True
        Me.DaS_Net_BarChart8.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart8.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_RIGHT_TO_LEFT
        Me.DaS_Net_BarChart8.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart8.BarShadow = False
        Me.DaS_Net_BarChart8.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart8.BarShadowDepth = 3
        Me.DaS_Net_BarChart8.BarTransparency = 0.0!
        Me.DaS_Net_BarChart8.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_BELOW
        Me.DaS_Net_BarChart8.BkGradient = True
        Me.DaS_Net_BarChart8.BkGradientAngle = 135
        Me.DaS_Net_BarChart8.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart8.BkGradientRate = 0.5!
        Me.DaS_Net_BarChart8.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart8.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart8.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart8.BkTransparency = 0.1!
        Me.DaS_Net_BarChart8.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart8.BorderExteriorLength = 0
        Me.DaS_Net_BarChart8.BorderGradientAngle = 225
        Me.DaS_Net_BarChart8.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_BarChart8.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_BarChart8.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart8.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_LIGHT_SHINE2
        Me.DaS_Net_BarChart8.BorderLightIntermediateBrightness = 0.5!
        Me.DaS_Net_BarChart8.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_RIGHT_T
        Me.DaS_Net_BarChart8.ChartPanelBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DaS_Net_BarChart8.ChartPanelBkTransparency = 0.5!
        Me.DaS_Net_BarChart8.ControlShadow = True
        Me.DaS_Net_BarChart8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_BarChart8.Grid3D = True
        Me.DaS_Net_BarChart8.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart8.GridDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_BarChart8.GridSubTicker = 0
        Me.DaS_Net_BarChart8.GridTicker = 5
        Me.DaS_Net_BarChart8.GridVisible = True
        Me.DaS_Net_BarChart8.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart8.GroupGap = 20
        Me.DaS_Net_BarChart8.GroupMode = True
        Me.DaS_Net_BarChart8.InnerBorderDarkColor = System.Drawing.Color.DarkSlateGray
        Me.DaS_Net_BarChart8.InnerBorderLength = 5
        Me.DaS_Net_BarChart8.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart8.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart8.LegendVisible = True
        Me.DaS_Net_BarChart8.Location = New System.Drawing.Point(283, 375)
        Me.DaS_Net_BarChart8.Max = 100
        Me.DaS_Net_BarChart8.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart8.MiddleBorderLength = 0
        Me.DaS_Net_BarChart8.Min = 0
        Me.DaS_Net_BarChart8.Name = "DaS_Net_BarChart8"
        Me.DaS_Net_BarChart8.OuterBorderDarkColor = System.Drawing.Color.DarkSlateGray
        Me.DaS_Net_BarChart8.OuterBorderLength = 5
        Me.DaS_Net_BarChart8.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart8.Precision = 0
        Me.DaS_Net_BarChart8.RoundRadius = 20
        Me.DaS_Net_BarChart8.ScalePercentage = False
        Me.DaS_Net_BarChart8.ScalePrecision = 0
        Me.DaS_Net_BarChart8.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart8.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart8.ShadowDepth = 8
        Me.DaS_Net_BarChart8.ShadowRate = 0.5!
        Me.DaS_Net_BarChart8.SingleGroupBar = False
        Me.DaS_Net_BarChart8.Size = New System.Drawing.Size(272, 246)
        Me.DaS_Net_BarChart8.TabIndex = 7
        Me.DaS_Net_BarChart8.Text = "DaS_Net_BarChart8"
        Me.DaS_Net_BarChart8.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart8.Vertical = True
        '
        'DaS_Net_BarChart2
        '
        Me.DaS_Net_BarChart2.ActualValueVisible = True
        Me.DaS_Net_BarChart2.BackgroundImage = My.Resources.Resources.loop9
        Me.DaS_Net_BarChart2.Bar3D = True
        Me.DaS_Net_BarChart2.Bar3DShiftH = 5
        Me.DaS_Net_BarChart2.Bar3DShiftW = 5
        Me.DaS_Net_BarChart2.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_RIGHT
        Me.DaS_Net_BarChart2.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart2.BarBorderWidth = 1
        Me.DaS_Net_BarChart2.BarGap = 5
        Me.DaS_Net_BarChart2.BarGradient = True
        Me.DaS_Net_BarChart2.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart2.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_TOP_TO_BOTTOM
        Me.DaS_Net_BarChart2.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart2.BarShadow = True
        Me.DaS_Net_BarChart2.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart2.BarShadowDepth = 3
        Me.DaS_Net_BarChart2.BarTransparency = 0.0!
        Me.DaS_Net_BarChart2.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_ABOVE
        Me.DaS_Net_BarChart2.BkGradient = True
        Me.DaS_Net_BarChart2.BkGradientAngle = 225
        Me.DaS_Net_BarChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart2.BkGradientRate = 0.3!
        Me.DaS_Net_BarChart2.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkLINEAR_GRADIENT_TYPE2
        Me.DaS_Net_BarChart2.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart2.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart2.BkTransparency = 0.1!
        Me.DaS_Net_BarChart2.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart2.BorderExteriorLength = 0
        Me.DaS_Net_BarChart2.BorderGradientAngle = 210
        Me.DaS_Net_BarChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart2.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_LIGHT_HALFPIPE_VERT
        Me.DaS_Net_BarChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart2.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart2.ChartPanelBackColor = System.Drawing.Color.LightBlue
        Me.DaS_Net_BarChart2.ChartPanelBkTransparency = 0.1!
        Me.DaS_Net_BarChart2.ControlShadow = True
        Me.DaS_Net_BarChart2.Grid3D = False
        Me.DaS_Net_BarChart2.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart2.GridDashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.DaS_Net_BarChart2.GridSubTicker = 0
        Me.DaS_Net_BarChart2.GridTicker = 5
        Me.DaS_Net_BarChart2.GridVisible = True
        Me.DaS_Net_BarChart2.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart2.GroupGap = 20
        Me.DaS_Net_BarChart2.GroupMode = True
        Me.DaS_Net_BarChart2.InnerBorderDarkColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart2.InnerBorderLength = 5
        Me.DaS_Net_BarChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart2.LegendBkColor = System.Drawing.Color.Transparent
        Me.DaS_Net_BarChart2.LegendVisible = True
        Me.DaS_Net_BarChart2.Location = New System.Drawing.Point(283, 2)
        Me.DaS_Net_BarChart2.Max = 100
        Me.DaS_Net_BarChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart2.MiddleBorderLength = 0
        Me.DaS_Net_BarChart2.Min = 0
        Me.DaS_Net_BarChart2.Name = "DaS_Net_BarChart2"
        Me.DaS_Net_BarChart2.OuterBorderDarkColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart2.OuterBorderLength = 5
        Me.DaS_Net_BarChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart2.Precision = 1
        Me.DaS_Net_BarChart2.RoundRadius = 10
        Me.DaS_Net_BarChart2.ScalePercentage = False
        Me.DaS_Net_BarChart2.ScalePrecision = 0
        Me.DaS_Net_BarChart2.ScaleTextColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart2.ShadowDepth = 8
        Me.DaS_Net_BarChart2.ShadowRate = 0.5!
        Me.DaS_Net_BarChart2.SingleGroupBar = False
        Me.DaS_Net_BarChart2.Size = New System.Drawing.Size(283, 179)
        Me.DaS_Net_BarChart2.TabIndex = 1
        Me.DaS_Net_BarChart2.Text = "DaS_Net_BarChart2"
        Me.DaS_Net_BarChart2.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart2.Vertical = True
        '
        'DaS_Net_BarChart1
        '
        Me.DaS_Net_BarChart1.ActualValueVisible = True
        Me.DaS_Net_BarChart1.BackgroundImage = My.Resources.Resources.loop9
        Me.DaS_Net_BarChart1.Bar3D = False
        Me.DaS_Net_BarChart1.Bar3DShiftH = 10
        Me.DaS_Net_BarChart1.Bar3DShiftW = 10
        Me.DaS_Net_BarChart1.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_RIGHT
        Me.DaS_Net_BarChart1.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart1.BarBorderWidth = 0
        Me.DaS_Net_BarChart1.BarGap = 5
        Me.DaS_Net_BarChart1.BarGradient = False
        Me.DaS_Net_BarChart1.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart1.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_TOP_TO_BOTTOM
        Me.DaS_Net_BarChart1.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart1.BarShadow = True
        Me.DaS_Net_BarChart1.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart1.BarShadowDepth = 3
        Me.DaS_Net_BarChart1.BarTransparency = 0.0!
        Me.DaS_Net_BarChart1.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_ABOVE
        Me.DaS_Net_BarChart1.BkGradient = True
        Me.DaS_Net_BarChart1.BkGradientAngle = 225
        Me.DaS_Net_BarChart1.BkGradientColor = System.Drawing.Color.LightGreen
        Me.DaS_Net_BarChart1.BkGradientRate = 0.3!
        Me.DaS_Net_BarChart1.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkSOLID_COLOR
        Me.DaS_Net_BarChart1.BkRestrictedToChartPanel = True
        Me.DaS_Net_BarChart1.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart1.BkTransparency = 0.1!
        Me.DaS_Net_BarChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart1.BorderExteriorLength = 0
        Me.DaS_Net_BarChart1.BorderGradientAngle = 210
        Me.DaS_Net_BarChart1.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart1.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_NOGRADIENT
        Me.DaS_Net_BarChart1.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart1.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_RIGHT_T
        Me.DaS_Net_BarChart1.ChartPanelBackColor = System.Drawing.Color.MediumAquamarine
        Me.DaS_Net_BarChart1.ChartPanelBkTransparency = 0.1!
        Me.DaS_Net_BarChart1.ControlShadow = True
        Me.DaS_Net_BarChart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_BarChart1.Grid3D = False
        Me.DaS_Net_BarChart1.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart1.GridDashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.DaS_Net_BarChart1.GridSubTicker = 0
        Me.DaS_Net_BarChart1.GridTicker = 5
        Me.DaS_Net_BarChart1.GridVisible = True
        Me.DaS_Net_BarChart1.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart1.GroupGap = 10
        Me.DaS_Net_BarChart1.GroupMode = True
        Me.DaS_Net_BarChart1.InnerBorderDarkColor = System.Drawing.Color.Olive
        Me.DaS_Net_BarChart1.InnerBorderLength = 5
        Me.DaS_Net_BarChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart1.LegendBkColor = System.Drawing.Color.PaleGreen
        Me.DaS_Net_BarChart1.LegendVisible = True
        Me.DaS_Net_BarChart1.Location = New System.Drawing.Point(12, 2)
        Me.DaS_Net_BarChart1.Max = 100
        Me.DaS_Net_BarChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart1.MiddleBorderLength = 0
        Me.DaS_Net_BarChart1.Min = 0
        Me.DaS_Net_BarChart1.Name = "DaS_Net_BarChart1"
        Me.DaS_Net_BarChart1.OuterBorderDarkColor = System.Drawing.Color.Olive
        Me.DaS_Net_BarChart1.OuterBorderLength = 5
        Me.DaS_Net_BarChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart1.Precision = 1
        Me.DaS_Net_BarChart1.RoundRadius = 10
        Me.DaS_Net_BarChart1.ScalePercentage = True
        Me.DaS_Net_BarChart1.ScalePrecision = 1
        Me.DaS_Net_BarChart1.ScaleTextColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart1.ShadowDepth = 8
        Me.DaS_Net_BarChart1.ShadowRate = 0.5!
        Me.DaS_Net_BarChart1.SingleGroupBar = False
        Me.DaS_Net_BarChart1.Size = New System.Drawing.Size(265, 180)
        Me.DaS_Net_BarChart1.TabIndex = 0
        Me.DaS_Net_BarChart1.Text = "DaS_Net_BarChart1"
        Me.DaS_Net_BarChart1.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart1.Vertical = True
        '
        'DaS_Net_BarChart9
        '
        Me.DaS_Net_BarChart9.ActualValueVisible = True
        Me.DaS_Net_BarChart9.BackgroundImage = My.Resources.Resources.loop9
        Me.DaS_Net_BarChart9.Bar3D = True
        Me.DaS_Net_BarChart9.Bar3DShiftH = 5
        Me.DaS_Net_BarChart9.Bar3DShiftW = 5
        Me.DaS_Net_BarChart9.Bar3DType = DasNetBarChart.DAS_Bar3DType.BAR3D_UP
        Me.DaS_Net_BarChart9.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart9.BarBorderWidth = 0
        Me.DaS_Net_BarChart9.BarGap = 5
        Me.DaS_Net_BarChart9.BarGradient = True
        Me.DaS_Net_BarChart9.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart9.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.BAR_GRADIENT_RIGHT_TO_LEFT
        Me.DaS_Net_BarChart9.BarGradientRate = 0.5!
        Me.DaS_Net_BarChart9.BarShadow = False
        Me.DaS_Net_BarChart9.BarShadowColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart9.BarShadowDepth = 3
        Me.DaS_Net_BarChart9.BarTransparency = 0.2!
        Me.DaS_Net_BarChart9.BarValuePos = DasNetBarChart.DAS_ValueDisplayPos.VALUE_BELOW
        Me.DaS_Net_BarChart9.BkGradient = True
        Me.DaS_Net_BarChart9.BkGradientAngle = 225
        Me.DaS_Net_BarChart9.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart9.BkGradientRate = 0.3!
        Me.DaS_Net_BarChart9.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.BkLINEAR_GRADIENT_TYPE2
        Me.DaS_Net_BarChart9.BkRestrictedToChartPanel = False
        Me.DaS_Net_BarChart9.BkShinePosition = 1.0!
        Me.DaS_Net_BarChart9.BkTransparency = 0.1!
        Me.DaS_Net_BarChart9.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart9.BorderExteriorLength = 0
        Me.DaS_Net_BarChart9.BorderGradientAngle = 210
        Me.DaS_Net_BarChart9.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_BarChart9.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_BarChart9.BorderGradientRate = 0.5!
        Me.DaS_Net_BarChart9.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BORDER_LIGHT_HALFPIPE_VERT
        Me.DaS_Net_BarChart9.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_BarChart9.BorderShape = DasNetBarChart.DAS_BorderStyle.BOARD_ROUND_RECT
        Me.DaS_Net_BarChart9.ChartPanelBackColor = System.Drawing.Color.LightBlue
        Me.DaS_Net_BarChart9.ChartPanelBkTransparency = 0.5!
        Me.DaS_Net_BarChart9.ControlShadow = True
        Me.DaS_Net_BarChart9.Grid3D = False
        Me.DaS_Net_BarChart9.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart9.GridDashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.DaS_Net_BarChart9.GridSubTicker = 0
        Me.DaS_Net_BarChart9.GridTicker = 5
        Me.DaS_Net_BarChart9.GridVisible = True
        Me.DaS_Net_BarChart9.GroupBarInSingleRow = False
        Me.DaS_Net_BarChart9.GroupGap = 10
        Me.DaS_Net_BarChart9.GroupMode = True
        Me.DaS_Net_BarChart9.InnerBorderDarkColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart9.InnerBorderLength = 5
        Me.DaS_Net_BarChart9.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart9.LegendBkColor = System.Drawing.Color.Transparent
        Me.DaS_Net_BarChart9.LegendVisible = True
        Me.DaS_Net_BarChart9.Location = New System.Drawing.Point(9, 375)
        Me.DaS_Net_BarChart9.Max = 100
        Me.DaS_Net_BarChart9.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart9.MiddleBorderLength = 0
        Me.DaS_Net_BarChart9.Min = 0
        Me.DaS_Net_BarChart9.Name = "DaS_Net_BarChart9"
        Me.DaS_Net_BarChart9.OuterBorderDarkColor = System.Drawing.Color.Gray
        Me.DaS_Net_BarChart9.OuterBorderLength = 5
        Me.DaS_Net_BarChart9.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_BarChart9.Precision = 1
        Me.DaS_Net_BarChart9.RoundRadius = 10
        Me.DaS_Net_BarChart9.ScalePercentage = False
        Me.DaS_Net_BarChart9.ScalePrecision = 0
        Me.DaS_Net_BarChart9.ScaleTextColor = System.Drawing.Color.Blue
        Me.DaS_Net_BarChart9.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_BarChart9.ShadowDepth = 8
        Me.DaS_Net_BarChart9.ShadowRate = 0.5!
        Me.DaS_Net_BarChart9.SingleGroupBar = False
        Me.DaS_Net_BarChart9.Size = New System.Drawing.Size(277, 246)
        Me.DaS_Net_BarChart9.TabIndex = 8
        Me.DaS_Net_BarChart9.Text = "DaS_Net_BarChart9"
        Me.DaS_Net_BarChart9.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_BarChart9.Vertical = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'frmBarChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 623)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_BarChart9)
        Me.Controls.Add(Me.DaS_Net_BarChart8)
        Me.Controls.Add(Me.DaS_Net_BarChart7)
        Me.Controls.Add(Me.DaS_Net_BarChart6)
        Me.Controls.Add(Me.DaS_Net_BarChart5)
        Me.Controls.Add(Me.DaS_Net_BarChart4)
        Me.Controls.Add(Me.DaS_Net_BarChart3)
        Me.Controls.Add(Me.DaS_Net_BarChart2)
        Me.Controls.Add(Me.DaS_Net_BarChart1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBarChart"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_BarChart1 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart2 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart3 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart4 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart5 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart6 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart7 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart8 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents DaS_Net_BarChart9 As DasNetBarChart.DAS_Net_BarChart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
