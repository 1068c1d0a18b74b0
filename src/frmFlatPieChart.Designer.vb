<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlatPieChart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DaS_Net_FlatPieChart3 = New DASNetPieChart.DAS_Net_FlatPieChart()
        Me.DaS_Net_FlatPieChart2 = New DASNetPieChart.DAS_Net_FlatPieChart()
        Me.DaS_Net_FlatPieChart1 = New DASNetPieChart.DAS_Net_FlatPieChart()
        Me.DaS_Net_FlatPieChart4 = New DASNetPieChart.DAS_Net_FlatPieChart()
        Me.DaS_Net_FlatPieChart5 = New DASNetPieChart.DAS_Net_FlatPieChart()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'DaS_Net_FlatPieChart3
        '
        Me.DaS_Net_FlatPieChart3.BackColor = System.Drawing.Color.Sienna
        Me.DaS_Net_FlatPieChart3.BkGradient = True
        Me.DaS_Net_FlatPieChart3.BkGradientAngle = 135
        Me.DaS_Net_FlatPieChart3.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.BkGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart3.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_Vertica
        Me.DaS_Net_FlatPieChart3.BkShinePosition = 1.0!
        Me.DaS_Net_FlatPieChart3.BkTransparency = 0.0!
        Me.DaS_Net_FlatPieChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatPieChart3.BorderExteriorLength = 0
        Me.DaS_Net_FlatPieChart3.BorderGradientAngle = 225
        Me.DaS_Net_FlatPieChart3.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_FlatPieChart3.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_FlatPieChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart3.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_AntiDiagonal
        Me.DaS_Net_FlatPieChart3.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_FlatPieChart3.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_RoundRect
        Me.DaS_Net_FlatPieChart3.ControlShadow = False
        Me.DaS_Net_FlatPieChart3.DefualtBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart3.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatPieChart3.FooterVisible = False
        Me.DaS_Net_FlatPieChart3.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart3.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatPieChart3.HeaderVisible = False
        Me.DaS_Net_FlatPieChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart3.InnerBorderLength = 0
        Me.DaS_Net_FlatPieChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.LegendColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.LegendPosition = DASNetPieChart.DAS_LegendPosition.DAS_NoLegend
        Me.DaS_Net_FlatPieChart3.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart3.Location = New System.Drawing.Point(12, 347)
        Me.DaS_Net_FlatPieChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart3.MiddleBorderLength = 0
        Me.DaS_Net_FlatPieChart3.Name = "DaS_Net_FlatPieChart3"
        Me.DaS_Net_FlatPieChart3.NoLine = False
        Me.DaS_Net_FlatPieChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart3.OuterBorderLength = 5
        Me.DaS_Net_FlatPieChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.PieGradient = True
        Me.DaS_Net_FlatPieChart3.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart3.PieGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart3.Precision = 0
        Me.DaS_Net_FlatPieChart3.RingPie = True
        Me.DaS_Net_FlatPieChart3.RingWidth = 50
        Me.DaS_Net_FlatPieChart3.RoundRadius = 30
        Me.DaS_Net_FlatPieChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart3.ShadowDepth = 8
        Me.DaS_Net_FlatPieChart3.ShadowRate = 0.5!
        Me.DaS_Net_FlatPieChart3.Size = New System.Drawing.Size(235, 239)
        Me.DaS_Net_FlatPieChart3.TabIndex = 4
        Me.DaS_Net_FlatPieChart3.Text = "DaS_Net_FlatPieChart3"
        Me.DaS_Net_FlatPieChart3.TextVisible = True
        '
        'DaS_Net_FlatPieChart2
        '
        Me.DaS_Net_FlatPieChart2.BackColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.BkGradient = False
        Me.DaS_Net_FlatPieChart2.BkGradientAngle = 90
        Me.DaS_Net_FlatPieChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.BkGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart2.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_Vertica
        Me.DaS_Net_FlatPieChart2.BkShinePosition = 1.0!
        Me.DaS_Net_FlatPieChart2.BkTransparency = 0.0!
        Me.DaS_Net_FlatPieChart2.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatPieChart2.BorderExteriorLength = 1
        Me.DaS_Net_FlatPieChart2.BorderGradientAngle = 225
        Me.DaS_Net_FlatPieChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_FlatPieChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_FlatPieChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart2.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Orizona
        Me.DaS_Net_FlatPieChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_FlatPieChart2.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Ellipse
        Me.DaS_Net_FlatPieChart2.BottomGap = 10
        Me.DaS_Net_FlatPieChart2.ControlShadow = False
        Me.DaS_Net_FlatPieChart2.DefualtBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart2.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatPieChart2.FooterVisible = False
        Me.DaS_Net_FlatPieChart2.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart2.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatPieChart2.HeaderVisible = False
        Me.DaS_Net_FlatPieChart2.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart2.InnerBorderLength = 0
        Me.DaS_Net_FlatPieChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.LeftGap = 40
        Me.DaS_Net_FlatPieChart2.LegendColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.LegendPosition = DASNetPieChart.DAS_LegendPosition.DAS_Behind
        Me.DaS_Net_FlatPieChart2.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart2.Location = New System.Drawing.Point(442, 12)
        Me.DaS_Net_FlatPieChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart2.MiddleBorderLength = 0
        Me.DaS_Net_FlatPieChart2.Name = "DaS_Net_FlatPieChart2"
        Me.DaS_Net_FlatPieChart2.NoLine = False
        Me.DaS_Net_FlatPieChart2.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart2.OuterBorderLength = 0
        Me.DaS_Net_FlatPieChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart2.PieGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart2.Precision = 2
        Me.DaS_Net_FlatPieChart2.RightGap = 40
        Me.DaS_Net_FlatPieChart2.RingPie = False
        Me.DaS_Net_FlatPieChart2.RingWidth = 30
        Me.DaS_Net_FlatPieChart2.RoundRadius = 10
        Me.DaS_Net_FlatPieChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart2.ShadowDepth = 8
        Me.DaS_Net_FlatPieChart2.ShadowRate = 0.5!
        Me.DaS_Net_FlatPieChart2.Size = New System.Drawing.Size(330, 281)
        Me.DaS_Net_FlatPieChart2.TabIndex = 3
        Me.DaS_Net_FlatPieChart2.Text = "DaS_Net_FlatPieChart2"
        Me.DaS_Net_FlatPieChart2.TextVisible = True
        Me.DaS_Net_FlatPieChart2.TopGap = 20
        '
        'DaS_Net_FlatPieChart1
        '
        Me.DaS_Net_FlatPieChart1.BkGradient = False
        Me.DaS_Net_FlatPieChart1.BkGradientAngle = 90
        Me.DaS_Net_FlatPieChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.BkGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart1.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_Vertica
        Me.DaS_Net_FlatPieChart1.BkShinePosition = 1.0!
        Me.DaS_Net_FlatPieChart1.BkTransparency = 0.0!
        Me.DaS_Net_FlatPieChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatPieChart1.BorderExteriorLength = 0
        Me.DaS_Net_FlatPieChart1.BorderGradientAngle = 225
        Me.DaS_Net_FlatPieChart1.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_FlatPieChart1.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_FlatPieChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart1.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Horizon
        Me.DaS_Net_FlatPieChart1.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_FlatPieChart1.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Ellipse
        Me.DaS_Net_FlatPieChart1.ControlShadow = False
        Me.DaS_Net_FlatPieChart1.DefualtBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.FooterColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatPieChart1.FooterFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_FlatPieChart1.FooterTitle = "Note: the  pie chart demonstrates the percentages of each phase of whole cycle."
        Me.DaS_Net_FlatPieChart1.FooterVisible = True
        Me.DaS_Net_FlatPieChart1.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart1.HeaderFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_FlatPieChart1.HeaderTitle = "Cycle Time"
        Me.DaS_Net_FlatPieChart1.HeaderVisible = True
        Me.DaS_Net_FlatPieChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart1.InnerBorderLength = 5
        Me.DaS_Net_FlatPieChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.LeftGap = 20
        Me.DaS_Net_FlatPieChart1.LegendColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.LegendPosition = DASNetPieChart.DAS_LegendPosition.DAS_TopRight
        Me.DaS_Net_FlatPieChart1.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart1.Location = New System.Drawing.Point(12, 3)
        Me.DaS_Net_FlatPieChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart1.MiddleBorderLength = 0
        Me.DaS_Net_FlatPieChart1.Name = "DaS_Net_FlatPieChart1"
        Me.DaS_Net_FlatPieChart1.NoLine = False
        Me.DaS_Net_FlatPieChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart1.OuterBorderLength = 5
        Me.DaS_Net_FlatPieChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.PieGradient = True
        Me.DaS_Net_FlatPieChart1.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart1.PieGradientRate = 0.95!
        Me.DaS_Net_FlatPieChart1.Precision = 2
        Me.DaS_Net_FlatPieChart1.RightGap = 20
        Me.DaS_Net_FlatPieChart1.RingPie = False
        Me.DaS_Net_FlatPieChart1.RingWidth = 30
        Me.DaS_Net_FlatPieChart1.RoundRadius = 10
        Me.DaS_Net_FlatPieChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart1.ShadowDepth = 8
        Me.DaS_Net_FlatPieChart1.ShadowRate = 0.5!
        Me.DaS_Net_FlatPieChart1.Size = New System.Drawing.Size(283, 290)
        Me.DaS_Net_FlatPieChart1.TabIndex = 2
        Me.DaS_Net_FlatPieChart1.Text = "DaS_Net_FlatPieChart1"
        Me.DaS_Net_FlatPieChart1.TextVisible = True
        '
        'DaS_Net_FlatPieChart4
        '
        Me.DaS_Net_FlatPieChart4.BackColor = System.Drawing.Color.Khaki
        Me.DaS_Net_FlatPieChart4.BackgroundImage = My.Resources.Resources.bird
        Me.DaS_Net_FlatPieChart4.BkGradient = True
        Me.DaS_Net_FlatPieChart4.BkGradientAngle = 135
        Me.DaS_Net_FlatPieChart4.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.BkGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart4.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_Anti_Diagon
        Me.DaS_Net_FlatPieChart4.BkShinePosition = 1.0!
        Me.DaS_Net_FlatPieChart4.BkTransparency = 0.25!
        Me.DaS_Net_FlatPieChart4.BorderExteriorColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart4.BorderExteriorLength = 0
        Me.DaS_Net_FlatPieChart4.BorderGradientAngle = 225
        Me.DaS_Net_FlatPieChart4.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_FlatPieChart4.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_FlatPieChart4.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart4.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Anti_Radiance
        Me.DaS_Net_FlatPieChart4.BorderLightIntermediateBrightness = 0.5!
        Me.DaS_Net_FlatPieChart4.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Ellipse
        Me.DaS_Net_FlatPieChart4.ControlShadow = True
        Me.DaS_Net_FlatPieChart4.DefualtBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart4.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatPieChart4.FooterVisible = False
        Me.DaS_Net_FlatPieChart4.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart4.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatPieChart4.HeaderVisible = False
        Me.DaS_Net_FlatPieChart4.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart4.InnerBorderLength = 5
        Me.DaS_Net_FlatPieChart4.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.LeftGap = 20
        Me.DaS_Net_FlatPieChart4.LegendColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.LegendPosition = DASNetPieChart.DAS_LegendPosition.DAS_Right
        Me.DaS_Net_FlatPieChart4.LineColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart4.Location = New System.Drawing.Point(263, 347)
        Me.DaS_Net_FlatPieChart4.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart4.MiddleBorderLength = 0
        Me.DaS_Net_FlatPieChart4.Name = "DaS_Net_FlatPieChart4"
        Me.DaS_Net_FlatPieChart4.NoLine = False
        Me.DaS_Net_FlatPieChart4.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart4.OuterBorderLength = 2
        Me.DaS_Net_FlatPieChart4.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.PieGradient = True
        Me.DaS_Net_FlatPieChart4.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart4.PieGradientRate = 0.1!
        Me.DaS_Net_FlatPieChart4.Precision = 2
        Me.DaS_Net_FlatPieChart4.RingPie = True
        Me.DaS_Net_FlatPieChart4.RingWidth = 50
        Me.DaS_Net_FlatPieChart4.RoundRadius = 30
        Me.DaS_Net_FlatPieChart4.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart4.ShadowDepth = 8
        Me.DaS_Net_FlatPieChart4.ShadowRate = 0.5!
        Me.DaS_Net_FlatPieChart4.Size = New System.Drawing.Size(254, 239)
        Me.DaS_Net_FlatPieChart4.TabIndex = 5
        Me.DaS_Net_FlatPieChart4.Text = "DaS_Net_FlatPieChart4"
        Me.DaS_Net_FlatPieChart4.TextVisible = True
        '
        'DaS_Net_FlatPieChart5
        '
        Me.DaS_Net_FlatPieChart5.BackColor = System.Drawing.Color.Khaki
        Me.DaS_Net_FlatPieChart5.BkGradient = True
        Me.DaS_Net_FlatPieChart5.BkGradientAngle = 135
        Me.DaS_Net_FlatPieChart5.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart5.BkGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart5.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_Anti_Diagon
        Me.DaS_Net_FlatPieChart5.BkShinePosition = 1.0!
        Me.DaS_Net_FlatPieChart5.BkTransparency = 0.25!
        Me.DaS_Net_FlatPieChart5.BorderExteriorColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart5.BorderExteriorLength = 0
        Me.DaS_Net_FlatPieChart5.BorderGradientAngle = 225
        Me.DaS_Net_FlatPieChart5.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_FlatPieChart5.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_FlatPieChart5.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatPieChart5.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Horizon
        Me.DaS_Net_FlatPieChart5.BorderLightIntermediateBrightness = 0.5!
        Me.DaS_Net_FlatPieChart5.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Ellipse
        Me.DaS_Net_FlatPieChart5.ControlShadow = True
        Me.DaS_Net_FlatPieChart5.DefualtBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart5.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart5.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatPieChart5.FooterVisible = False
        Me.DaS_Net_FlatPieChart5.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatPieChart5.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatPieChart5.HeaderVisible = False
        Me.DaS_Net_FlatPieChart5.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart5.InnerBorderLength = 5
        Me.DaS_Net_FlatPieChart5.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart5.LeftGap = 20
        Me.DaS_Net_FlatPieChart5.LegendColor = System.Drawing.Color.ForestGreen
        Me.DaS_Net_FlatPieChart5.LegendPosition = DASNetPieChart.DAS_LegendPosition.DAS_Left
        Me.DaS_Net_FlatPieChart5.LineColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart5.Location = New System.Drawing.Point(523, 347)
        Me.DaS_Net_FlatPieChart5.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatPieChart5.MiddleBorderLength = 0
        Me.DaS_Net_FlatPieChart5.Name = "DaS_Net_FlatPieChart5"
        Me.DaS_Net_FlatPieChart5.NoLine = False
        Me.DaS_Net_FlatPieChart5.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart5.OuterBorderLength = 2
        Me.DaS_Net_FlatPieChart5.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart5.PieGradient = True
        Me.DaS_Net_FlatPieChart5.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatPieChart5.PieGradientRate = 0.9!
        Me.DaS_Net_FlatPieChart5.Precision = 1
        Me.DaS_Net_FlatPieChart5.RingPie = False
        Me.DaS_Net_FlatPieChart5.RingWidth = 50
        Me.DaS_Net_FlatPieChart5.RoundRadius = 30
        Me.DaS_Net_FlatPieChart5.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatPieChart5.ShadowDepth = 8
        Me.DaS_Net_FlatPieChart5.ShadowRate = 0.5!
        Me.DaS_Net_FlatPieChart5.Size = New System.Drawing.Size(249, 239)
        Me.DaS_Net_FlatPieChart5.TabIndex = 6
        Me.DaS_Net_FlatPieChart5.Text = "DaS_Net_FlatPieChart5"
        Me.DaS_Net_FlatPieChart5.TextVisible = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmFlatPieChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(804, 678)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_FlatPieChart5)
        Me.Controls.Add(Me.DaS_Net_FlatPieChart4)
        Me.Controls.Add(Me.DaS_Net_FlatPieChart3)
        Me.Controls.Add(Me.DaS_Net_FlatPieChart2)
        Me.Controls.Add(Me.DaS_Net_FlatPieChart1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFlatPieChart"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_FlatPieChart1 As DASNetPieChart.DAS_Net_FlatPieChart
    Friend WithEvents DaS_Net_FlatPieChart2 As DASNetPieChart.DAS_Net_FlatPieChart
    Friend WithEvents DaS_Net_FlatPieChart3 As DASNetPieChart.DAS_Net_FlatPieChart
    Friend WithEvents DaS_Net_FlatPieChart4 As DASNetPieChart.DAS_Net_FlatPieChart
    Friend WithEvents DaS_Net_FlatPieChart5 As DASNetPieChart.DAS_Net_FlatPieChart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
