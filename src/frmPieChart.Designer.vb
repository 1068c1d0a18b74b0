<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPieChart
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
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DaS_Net_PieChart16 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart15 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart14 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart13 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart12 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart11 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart10 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart9 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart8 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart7 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart6 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart5 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart4 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart3 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart2 = New DASNetPieChart.DAS_Net_PieChart
        Me.DaS_Net_PieChart1 = New DASNetPieChart.DAS_Net_PieChart
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'DaS_Net_PieChart16
        '
        Me.DaS_Net_PieChart16.BkGradient = False
        Me.DaS_Net_PieChart16.BkGradientAngle = 90
        Me.DaS_Net_PieChart16.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart16.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart16.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart16.BkTransparency = 0.0!
        Me.DaS_Net_PieChart16.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart16.BorderExteriorLength = 0
        Me.DaS_Net_PieChart16.BorderGradientAngle = 225
        Me.DaS_Net_PieChart16.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart16.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart16.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart16.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart16.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart16.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart16.ControlShadow = False
        Me.DaS_Net_PieChart16.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart16.InnerBorderLength = 5
        Me.DaS_Net_PieChart16.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.LegendVisible = False
        Me.DaS_Net_PieChart16.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart16.Location = New System.Drawing.Point(475, 180)
        Me.DaS_Net_PieChart16.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart16.MiddleBorderLength = 0
        Me.DaS_Net_PieChart16.MultiColorPieBorder = False
        Me.DaS_Net_PieChart16.Name = "DaS_Net_PieChart16"
        Me.DaS_Net_PieChart16.NoLine = True
        Me.DaS_Net_PieChart16.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart16.OuterBorderLength = 5
        Me.DaS_Net_PieChart16.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart16.PieBorderDarkColor = System.Drawing.Color.SaddleBrown
        Me.DaS_Net_PieChart16.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart16.PieBorderGradientRate = 0.7!
        Me.DaS_Net_PieChart16.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart16.PieBorderLength = 0
        Me.DaS_Net_PieChart16.PieBorderLightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_PieChart16.PieGradient = True
        Me.DaS_Net_PieChart16.PieGradientAngle = 225
        Me.DaS_Net_PieChart16.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart16.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart16.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk
        Me.DaS_Net_PieChart16.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart16.PieShinePosition = 0.75!
        Me.DaS_Net_PieChart16.PieTextVisible = True
        Me.DaS_Net_PieChart16.PieTransparency = 0.0!
        Me.DaS_Net_PieChart16.Precision = 0
        Me.DaS_Net_PieChart16.RingInnerText = False
        Me.DaS_Net_PieChart16.RingPie = False
        Me.DaS_Net_PieChart16.RoundRadius = 10
        Me.DaS_Net_PieChart16.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart16.ShadowDepth = 8
        Me.DaS_Net_PieChart16.ShadowRate = 0.5!
        Me.DaS_Net_PieChart16.Size = New System.Drawing.Size(112, 109)
        Me.DaS_Net_PieChart16.TabIndex = 15
        Me.DaS_Net_PieChart16.Text = "DaS_Net_PieChart16"
        '
        'DaS_Net_PieChart15
        '
        Me.DaS_Net_PieChart15.BkGradient = False
        Me.DaS_Net_PieChart15.BkGradientAngle = 90
        Me.DaS_Net_PieChart15.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart15.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart15.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart15.BkTransparency = 0.0!
        Me.DaS_Net_PieChart15.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart15.BorderExteriorLength = 0
        Me.DaS_Net_PieChart15.BorderGradientAngle = 225
        Me.DaS_Net_PieChart15.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart15.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart15.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart15.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart15.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart15.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart15.ControlShadow = False
        Me.DaS_Net_PieChart15.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart15.InnerBorderLength = 5
        Me.DaS_Net_PieChart15.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.LegendVisible = False
        Me.DaS_Net_PieChart15.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart15.Location = New System.Drawing.Point(664, 354)
        Me.DaS_Net_PieChart15.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart15.MiddleBorderLength = 0
        Me.DaS_Net_PieChart15.MultiColorPieBorder = False
        Me.DaS_Net_PieChart15.Name = "DaS_Net_PieChart15"
        Me.DaS_Net_PieChart15.NoLine = True
        Me.DaS_Net_PieChart15.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart15.OuterBorderLength = 5
        Me.DaS_Net_PieChart15.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart15.PieBorderDarkColor = System.Drawing.Color.SaddleBrown
        Me.DaS_Net_PieChart15.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart15.PieBorderGradientRate = 0.7!
        Me.DaS_Net_PieChart15.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VT
        Me.DaS_Net_PieChart15.PieBorderLength = 10
        Me.DaS_Net_PieChart15.PieBorderLightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_PieChart15.PieGradient = True
        Me.DaS_Net_PieChart15.PieGradientAngle = 225
        Me.DaS_Net_PieChart15.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart15.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart15.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk
        Me.DaS_Net_PieChart15.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart15.PieShinePosition = 0.75!
        Me.DaS_Net_PieChart15.PieTextVisible = True
        Me.DaS_Net_PieChart15.PieTransparency = 0.0!
        Me.DaS_Net_PieChart15.Precision = 0
        Me.DaS_Net_PieChart15.RingInnerText = False
        Me.DaS_Net_PieChart15.RingPie = False
        Me.DaS_Net_PieChart15.RoundRadius = 10
        Me.DaS_Net_PieChart15.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart15.ShadowDepth = 8
        Me.DaS_Net_PieChart15.ShadowRate = 0.5!
        Me.DaS_Net_PieChart15.Size = New System.Drawing.Size(108, 109)
        Me.DaS_Net_PieChart15.TabIndex = 14
        Me.DaS_Net_PieChart15.Text = "DaS_Net_PieChart15"
        '
        'DaS_Net_PieChart14
        '
        Me.DaS_Net_PieChart14.BackColor = System.Drawing.Color.Wheat
        Me.DaS_Net_PieChart14.BkGradient = True
        Me.DaS_Net_PieChart14.BkGradientAngle = 225
        Me.DaS_Net_PieChart14.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart14.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart14.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart14.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart14.BkTransparency = 0.0!
        Me.DaS_Net_PieChart14.BorderExteriorColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart14.BorderExteriorLength = 1
        Me.DaS_Net_PieChart14.BorderGradientAngle = 225
        Me.DaS_Net_PieChart14.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart14.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart14.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart14.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VT
        Me.DaS_Net_PieChart14.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart14.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1_Bd2
        Me.DaS_Net_PieChart14.ControlShadow = False
        Me.DaS_Net_PieChart14.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart14.InnerBorderDarkColor = System.Drawing.Color.DarkGoldenrod
        Me.DaS_Net_PieChart14.InnerBorderLength = 0
        Me.DaS_Net_PieChart14.InnerBorderLightColor = System.Drawing.Color.Bisque
        Me.DaS_Net_PieChart14.LegendBkColor = System.Drawing.Color.YellowGreen
        Me.DaS_Net_PieChart14.LegendVisible = True
        Me.DaS_Net_PieChart14.LineColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart14.Location = New System.Drawing.Point(447, 291)
        Me.DaS_Net_PieChart14.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart14.MiddleBorderLength = 0
        Me.DaS_Net_PieChart14.MultiColorPieBorder = False
        Me.DaS_Net_PieChart14.Name = "DaS_Net_PieChart14"
        Me.DaS_Net_PieChart14.NoLine = False
        Me.DaS_Net_PieChart14.OuterBorderDarkColor = System.Drawing.Color.DarkGoldenrod
        Me.DaS_Net_PieChart14.OuterBorderLength = 0
        Me.DaS_Net_PieChart14.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart14.PieBlackWhiteRate = 0.6!
        Me.DaS_Net_PieChart14.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart14.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart14.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart14.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_HT
        Me.DaS_Net_PieChart14.PieBorderLength = 10
        Me.DaS_Net_PieChart14.PieBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart14.PieGradient = True
        Me.DaS_Net_PieChart14.PieGradientAngle = 180
        Me.DaS_Net_PieChart14.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart14.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart14.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart14.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart14.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart14.PieTextVisible = True
        Me.DaS_Net_PieChart14.PieTransparency = 0.2!
        Me.DaS_Net_PieChart14.Precision = 0
        Me.DaS_Net_PieChart14.RingInnerText = False
        Me.DaS_Net_PieChart14.RingPie = False
        Me.DaS_Net_PieChart14.RoundRadius = 30
        Me.DaS_Net_PieChart14.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart14.ShadowDepth = 8
        Me.DaS_Net_PieChart14.ShadowRate = 0.5!
        Me.DaS_Net_PieChart14.Size = New System.Drawing.Size(166, 182)
        Me.DaS_Net_PieChart14.TabIndex = 13
        Me.DaS_Net_PieChart14.Text = "DaS_Net_PieChart14"
        '
        'DaS_Net_PieChart13
        '
        Me.DaS_Net_PieChart13.BackColor = System.Drawing.Color.Teal
        Me.DaS_Net_PieChart13.BkGradient = True
        Me.DaS_Net_PieChart13.BkGradientAngle = 225
        Me.DaS_Net_PieChart13.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart13.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart13.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart13.BkTransparency = 0.0!
        Me.DaS_Net_PieChart13.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart13.BorderExteriorLength = 0
        Me.DaS_Net_PieChart13.BorderGradientAngle = 225
        Me.DaS_Net_PieChart13.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart13.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart13.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart13.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VT
        Me.DaS_Net_PieChart13.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart13.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1_Bd2
        Me.DaS_Net_PieChart13.ControlShadow = False
        Me.DaS_Net_PieChart13.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.InnerBorderDarkColor = System.Drawing.Color.DarkGoldenrod
        Me.DaS_Net_PieChart13.InnerBorderLength = 5
        Me.DaS_Net_PieChart13.InnerBorderLightColor = System.Drawing.Color.Bisque
        Me.DaS_Net_PieChart13.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.LegendVisible = True
        Me.DaS_Net_PieChart13.LineColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.Location = New System.Drawing.Point(203, 236)
        Me.DaS_Net_PieChart13.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart13.MiddleBorderLength = 0
        Me.DaS_Net_PieChart13.MultiColorPieBorder = False
        Me.DaS_Net_PieChart13.Name = "DaS_Net_PieChart13"
        Me.DaS_Net_PieChart13.NoLine = False
        Me.DaS_Net_PieChart13.OuterBorderDarkColor = System.Drawing.Color.DarkGoldenrod
        Me.DaS_Net_PieChart13.OuterBorderLength = 5
        Me.DaS_Net_PieChart13.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart13.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart13.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart13.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart13.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart13.PieBorderLength = 0
        Me.DaS_Net_PieChart13.PieBorderLightColor = System.Drawing.Color.LightGray
        Me.DaS_Net_PieChart13.PieGradient = True
        Me.DaS_Net_PieChart13.PieGradientAngle = 180
        Me.DaS_Net_PieChart13.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart13.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart13.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk1a
        Me.DaS_Net_PieChart13.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart13.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart13.PieTextVisible = True
        Me.DaS_Net_PieChart13.PieTransparency = 0.0!
        Me.DaS_Net_PieChart13.Precision = 0
        Me.DaS_Net_PieChart13.RingInnerText = False
        Me.DaS_Net_PieChart13.RingPie = False
        Me.DaS_Net_PieChart13.RoundRadius = 30
        Me.DaS_Net_PieChart13.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart13.ShadowDepth = 8
        Me.DaS_Net_PieChart13.ShadowRate = 0.5!
        Me.DaS_Net_PieChart13.Size = New System.Drawing.Size(218, 237)
        Me.DaS_Net_PieChart13.TabIndex = 12
        Me.DaS_Net_PieChart13.Text = "DaS_Net_PieChart13"
        '
        'DaS_Net_PieChart12
        '
        Me.DaS_Net_PieChart12.BkGradient = False
        Me.DaS_Net_PieChart12.BkGradientAngle = 90
        Me.DaS_Net_PieChart12.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart12.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart12.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart12.BkTransparency = 0.0!
        Me.DaS_Net_PieChart12.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart12.BorderExteriorLength = 0
        Me.DaS_Net_PieChart12.BorderGradientAngle = 225
        Me.DaS_Net_PieChart12.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart12.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart12.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart12.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart12.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart12.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart12.ControlShadow = False
        Me.DaS_Net_PieChart12.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart12.InnerBorderLength = 5
        Me.DaS_Net_PieChart12.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.LegendVisible = False
        Me.DaS_Net_PieChart12.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart12.Location = New System.Drawing.Point(12, 173)
        Me.DaS_Net_PieChart12.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart12.MiddleBorderLength = 0
        Me.DaS_Net_PieChart12.MultiColorPieBorder = True
        Me.DaS_Net_PieChart12.Name = "DaS_Net_PieChart12"
        Me.DaS_Net_PieChart12.NoLine = False
        Me.DaS_Net_PieChart12.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart12.OuterBorderLength = 5
        Me.DaS_Net_PieChart12.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart12.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart12.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart12.PieBorderGradientRate = 1.0!
        Me.DaS_Net_PieChart12.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart12.PieBorderLength = 70
        Me.DaS_Net_PieChart12.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart12.PieGradientAngle = 90
        Me.DaS_Net_PieChart12.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart12.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart12.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart12.PieInnerBorderSize = 0.8!
        Me.DaS_Net_PieChart12.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart12.PieTextVisible = True
        Me.DaS_Net_PieChart12.PieTransparency = 0.0!
        Me.DaS_Net_PieChart12.Precision = 0
        Me.DaS_Net_PieChart12.RingInnerText = False
        Me.DaS_Net_PieChart12.RingPie = True
        Me.DaS_Net_PieChart12.RoundRadius = 10
        Me.DaS_Net_PieChart12.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart12.ShadowDepth = 8
        Me.DaS_Net_PieChart12.ShadowRate = 0.5!
        Me.DaS_Net_PieChart12.Size = New System.Drawing.Size(141, 143)
        Me.DaS_Net_PieChart12.TabIndex = 11
        Me.DaS_Net_PieChart12.Text = "DaS_Net_PieChart12"
        '
        'DaS_Net_PieChart11
        '
        Me.DaS_Net_PieChart11.BkGradient = False
        Me.DaS_Net_PieChart11.BkGradientAngle = 90
        Me.DaS_Net_PieChart11.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart11.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart11.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart11.BkTransparency = 0.0!
        Me.DaS_Net_PieChart11.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart11.BorderExteriorLength = 0
        Me.DaS_Net_PieChart11.BorderGradientAngle = 225
        Me.DaS_Net_PieChart11.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart11.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart11.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart11.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart11.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart11.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart11.ControlShadow = False
        Me.DaS_Net_PieChart11.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart11.InnerBorderLength = 5
        Me.DaS_Net_PieChart11.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.LegendVisible = False
        Me.DaS_Net_PieChart11.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart11.Location = New System.Drawing.Point(12, 322)
        Me.DaS_Net_PieChart11.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart11.MiddleBorderLength = 0
        Me.DaS_Net_PieChart11.MultiColorPieBorder = True
        Me.DaS_Net_PieChart11.Name = "DaS_Net_PieChart11"
        Me.DaS_Net_PieChart11.NoLine = True
        Me.DaS_Net_PieChart11.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart11.OuterBorderLength = 5
        Me.DaS_Net_PieChart11.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.PieBlackWhiteRate = 0.65!
        Me.DaS_Net_PieChart11.PieBorderDarkColor = System.Drawing.Color.Silver
        Me.DaS_Net_PieChart11.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart11.PieBorderGradientRate = 1.0!
        Me.DaS_Net_PieChart11.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart11.PieBorderLength = 20
        Me.DaS_Net_PieChart11.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart11.PieGradient = True
        Me.DaS_Net_PieChart11.PieGradientAngle = 90
        Me.DaS_Net_PieChart11.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart11.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart11.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk1a
        Me.DaS_Net_PieChart11.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart11.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart11.PieTextVisible = True
        Me.DaS_Net_PieChart11.PieTransparency = 0.0!
        Me.DaS_Net_PieChart11.Precision = 0
        Me.DaS_Net_PieChart11.RingInnerText = False
        Me.DaS_Net_PieChart11.RingPie = False
        Me.DaS_Net_PieChart11.RoundRadius = 10
        Me.DaS_Net_PieChart11.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart11.ShadowDepth = 8
        Me.DaS_Net_PieChart11.ShadowRate = 0.5!
        Me.DaS_Net_PieChart11.Size = New System.Drawing.Size(141, 141)
        Me.DaS_Net_PieChart11.TabIndex = 10
        Me.DaS_Net_PieChart11.Text = "DaS_Net_PieChart11"
        '
        'DaS_Net_PieChart10
        '
        Me.DaS_Net_PieChart10.BkGradient = False
        Me.DaS_Net_PieChart10.BkGradientAngle = 90
        Me.DaS_Net_PieChart10.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart10.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart10.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart10.BkTransparency = 0.0!
        Me.DaS_Net_PieChart10.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart10.BorderExteriorLength = 0
        Me.DaS_Net_PieChart10.BorderGradientAngle = 225
        Me.DaS_Net_PieChart10.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart10.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart10.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart10.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart10.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart10.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart10.ControlShadow = False
        Me.DaS_Net_PieChart10.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart10.InnerBorderLength = 5
        Me.DaS_Net_PieChart10.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.LegendVisible = False
        Me.DaS_Net_PieChart10.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart10.Location = New System.Drawing.Point(12, 469)
        Me.DaS_Net_PieChart10.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart10.MiddleBorderLength = 0
        Me.DaS_Net_PieChart10.MultiColorPieBorder = False
        Me.DaS_Net_PieChart10.Name = "DaS_Net_PieChart10"
        Me.DaS_Net_PieChart10.NoLine = True
        Me.DaS_Net_PieChart10.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart10.OuterBorderLength = 5
        Me.DaS_Net_PieChart10.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart10.PieBorderDarkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DaS_Net_PieChart10.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart10.PieBorderGradientRate = 0.75!
        Me.DaS_Net_PieChart10.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VT
        Me.DaS_Net_PieChart10.PieBorderLength = 10
        Me.DaS_Net_PieChart10.PieBorderLightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_PieChart10.PieGradient = True
        Me.DaS_Net_PieChart10.PieGradientAngle = 90
        Me.DaS_Net_PieChart10.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart10.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart10.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk2a
        Me.DaS_Net_PieChart10.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart10.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart10.PieTextVisible = True
        Me.DaS_Net_PieChart10.PieTransparency = 0.0!
        Me.DaS_Net_PieChart10.Precision = 0
        Me.DaS_Net_PieChart10.RingInnerText = False
        Me.DaS_Net_PieChart10.RingPie = False
        Me.DaS_Net_PieChart10.RoundRadius = 10
        Me.DaS_Net_PieChart10.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart10.ShadowDepth = 8
        Me.DaS_Net_PieChart10.ShadowRate = 0.5!
        Me.DaS_Net_PieChart10.Size = New System.Drawing.Size(152, 151)
        Me.DaS_Net_PieChart10.TabIndex = 9
        Me.DaS_Net_PieChart10.Text = "DaS_Net_PieChart10"
        '
        'DaS_Net_PieChart9
        '
        Me.DaS_Net_PieChart9.BkGradient = False
        Me.DaS_Net_PieChart9.BkGradientAngle = 90
        Me.DaS_Net_PieChart9.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart9.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart9.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart9.BkTransparency = 0.0!
        Me.DaS_Net_PieChart9.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart9.BorderExteriorLength = 0
        Me.DaS_Net_PieChart9.BorderGradientAngle = 225
        Me.DaS_Net_PieChart9.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart9.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart9.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart9.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart9.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart9.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart9.ControlShadow = False
        Me.DaS_Net_PieChart9.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart9.InnerBorderLength = 5
        Me.DaS_Net_PieChart9.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.LegendVisible = False
        Me.DaS_Net_PieChart9.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart9.Location = New System.Drawing.Point(238, 479)
        Me.DaS_Net_PieChart9.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart9.MiddleBorderLength = 0
        Me.DaS_Net_PieChart9.MultiColorPieBorder = True
        Me.DaS_Net_PieChart9.Name = "DaS_Net_PieChart9"
        Me.DaS_Net_PieChart9.NoLine = True
        Me.DaS_Net_PieChart9.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart9.OuterBorderLength = 5
        Me.DaS_Net_PieChart9.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart9.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart9.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart9.PieBorderGradientRate = 0.75!
        Me.DaS_Net_PieChart9.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_HT
        Me.DaS_Net_PieChart9.PieBorderLength = 20
        Me.DaS_Net_PieChart9.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart9.PieGradient = True
        Me.DaS_Net_PieChart9.PieGradientAngle = 90
        Me.DaS_Net_PieChart9.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart9.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart9.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk1a
        Me.DaS_Net_PieChart9.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart9.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart9.PieTextVisible = True
        Me.DaS_Net_PieChart9.PieTransparency = 0.0!
        Me.DaS_Net_PieChart9.Precision = 0
        Me.DaS_Net_PieChart9.RingInnerText = False
        Me.DaS_Net_PieChart9.RingPie = False
        Me.DaS_Net_PieChart9.RoundRadius = 10
        Me.DaS_Net_PieChart9.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart9.ShadowDepth = 8
        Me.DaS_Net_PieChart9.ShadowRate = 0.5!
        Me.DaS_Net_PieChart9.Size = New System.Drawing.Size(139, 141)
        Me.DaS_Net_PieChart9.TabIndex = 8
        Me.DaS_Net_PieChart9.Text = "DaS_Net_PieChart9"
        '
        'DaS_Net_PieChart8
        '
        Me.DaS_Net_PieChart8.BkGradient = False
        Me.DaS_Net_PieChart8.BkGradientAngle = 90
        Me.DaS_Net_PieChart8.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart8.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart8.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart8.BkTransparency = 0.0!
        Me.DaS_Net_PieChart8.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart8.BorderExteriorLength = 0
        Me.DaS_Net_PieChart8.BorderGradientAngle = 225
        Me.DaS_Net_PieChart8.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart8.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart8.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart8.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart8.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart8.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart8.ControlShadow = False
        Me.DaS_Net_PieChart8.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart8.InnerBorderLength = 5
        Me.DaS_Net_PieChart8.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.LegendVisible = False
        Me.DaS_Net_PieChart8.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart8.Location = New System.Drawing.Point(459, 479)
        Me.DaS_Net_PieChart8.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart8.MiddleBorderLength = 0
        Me.DaS_Net_PieChart8.MultiColorPieBorder = True
        Me.DaS_Net_PieChart8.Name = "DaS_Net_PieChart8"
        Me.DaS_Net_PieChart8.NoLine = True
        Me.DaS_Net_PieChart8.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart8.OuterBorderLength = 5
        Me.DaS_Net_PieChart8.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart8.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart8.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart8.PieBorderGradientRate = 1.0!
        Me.DaS_Net_PieChart8.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart8.PieBorderLength = 20
        Me.DaS_Net_PieChart8.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart8.PieGradient = True
        Me.DaS_Net_PieChart8.PieGradientAngle = 90
        Me.DaS_Net_PieChart8.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart8.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart8.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart8.PieInnerBorderSize = 0.2!
        Me.DaS_Net_PieChart8.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart8.PieTextVisible = True
        Me.DaS_Net_PieChart8.PieTransparency = 0.0!
        Me.DaS_Net_PieChart8.Precision = 0
        Me.DaS_Net_PieChart8.RingInnerText = False
        Me.DaS_Net_PieChart8.RingPie = False
        Me.DaS_Net_PieChart8.RoundRadius = 10
        Me.DaS_Net_PieChart8.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart8.ShadowDepth = 8
        Me.DaS_Net_PieChart8.ShadowRate = 0.5!
        Me.DaS_Net_PieChart8.Size = New System.Drawing.Size(145, 141)
        Me.DaS_Net_PieChart8.TabIndex = 7
        Me.DaS_Net_PieChart8.Text = "DaS_Net_PieChart8"
        '
        'DaS_Net_PieChart7
        '
        Me.DaS_Net_PieChart7.BkGradient = False
        Me.DaS_Net_PieChart7.BkGradientAngle = 90
        Me.DaS_Net_PieChart7.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart7.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart7.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart7.BkTransparency = 0.0!
        Me.DaS_Net_PieChart7.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart7.BorderExteriorLength = 0
        Me.DaS_Net_PieChart7.BorderGradientAngle = 225
        Me.DaS_Net_PieChart7.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart7.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart7.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart7.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart7.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart7.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart7.ControlShadow = False
        Me.DaS_Net_PieChart7.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart7.InnerBorderLength = 5
        Me.DaS_Net_PieChart7.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.LegendVisible = False
        Me.DaS_Net_PieChart7.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart7.Location = New System.Drawing.Point(656, 479)
        Me.DaS_Net_PieChart7.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart7.MiddleBorderLength = 0
        Me.DaS_Net_PieChart7.MultiColorPieBorder = True
        Me.DaS_Net_PieChart7.Name = "DaS_Net_PieChart7"
        Me.DaS_Net_PieChart7.NoLine = False
        Me.DaS_Net_PieChart7.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart7.OuterBorderLength = 5
        Me.DaS_Net_PieChart7.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart7.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart7.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart7.PieBorderGradientRate = 1.0!
        Me.DaS_Net_PieChart7.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart7.PieBorderLength = 50
        Me.DaS_Net_PieChart7.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart7.PieGradientAngle = 90
        Me.DaS_Net_PieChart7.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart7.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart7.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart7.PieInnerBorderSize = 0.2!
        Me.DaS_Net_PieChart7.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart7.PieTextVisible = True
        Me.DaS_Net_PieChart7.PieTransparency = 0.0!
        Me.DaS_Net_PieChart7.Precision = 0
        Me.DaS_Net_PieChart7.RingInnerText = False
        Me.DaS_Net_PieChart7.RingPie = True
        Me.DaS_Net_PieChart7.RoundRadius = 10
        Me.DaS_Net_PieChart7.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart7.ShadowDepth = 8
        Me.DaS_Net_PieChart7.ShadowRate = 0.5!
        Me.DaS_Net_PieChart7.Size = New System.Drawing.Size(144, 141)
        Me.DaS_Net_PieChart7.TabIndex = 6
        Me.DaS_Net_PieChart7.Text = "DaS_Net_PieChart7"
        '
        'DaS_Net_PieChart6
        '
        Me.DaS_Net_PieChart6.BkGradient = False
        Me.DaS_Net_PieChart6.BkGradientAngle = 90
        Me.DaS_Net_PieChart6.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart6.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart6.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart6.BkTransparency = 0.0!
        Me.DaS_Net_PieChart6.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart6.BorderExteriorLength = 0
        Me.DaS_Net_PieChart6.BorderGradientAngle = 225
        Me.DaS_Net_PieChart6.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart6.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart6.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart6.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart6.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart6.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart6.ControlShadow = False
        Me.DaS_Net_PieChart6.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart6.InnerBorderLength = 5
        Me.DaS_Net_PieChart6.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.LegendVisible = False
        Me.DaS_Net_PieChart6.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart6.Location = New System.Drawing.Point(664, 236)
        Me.DaS_Net_PieChart6.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart6.MiddleBorderLength = 0
        Me.DaS_Net_PieChart6.MultiColorPieBorder = True
        Me.DaS_Net_PieChart6.Name = "DaS_Net_PieChart6"
        Me.DaS_Net_PieChart6.NoLine = False
        Me.DaS_Net_PieChart6.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart6.OuterBorderLength = 5
        Me.DaS_Net_PieChart6.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart6.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart6.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart6.PieBorderGradientRate = 0.8!
        Me.DaS_Net_PieChart6.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart6.PieBorderLength = 50
        Me.DaS_Net_PieChart6.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart6.PieGradientAngle = 90
        Me.DaS_Net_PieChart6.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart6.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart6.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart6.PieInnerBorderSize = 0.8!
        Me.DaS_Net_PieChart6.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart6.PieTextVisible = True
        Me.DaS_Net_PieChart6.PieTransparency = 0.0!
        Me.DaS_Net_PieChart6.Precision = 0
        Me.DaS_Net_PieChart6.RingInnerText = False
        Me.DaS_Net_PieChart6.RingPie = True
        Me.DaS_Net_PieChart6.RoundRadius = 10
        Me.DaS_Net_PieChart6.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart6.ShadowDepth = 8
        Me.DaS_Net_PieChart6.ShadowRate = 0.5!
        Me.DaS_Net_PieChart6.Size = New System.Drawing.Size(108, 112)
        Me.DaS_Net_PieChart6.TabIndex = 5
        Me.DaS_Net_PieChart6.Text = "DaS_Net_PieChart6"
        '
        'DaS_Net_PieChart5
        '
        Me.DaS_Net_PieChart5.BkGradient = False
        Me.DaS_Net_PieChart5.BkGradientAngle = 90
        Me.DaS_Net_PieChart5.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart5.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart5.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart5.BkTransparency = 0.0!
        Me.DaS_Net_PieChart5.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart5.BorderExteriorLength = 0
        Me.DaS_Net_PieChart5.BorderGradientAngle = 225
        Me.DaS_Net_PieChart5.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart5.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart5.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart5.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart5.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart5.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart5.ControlShadow = False
        Me.DaS_Net_PieChart5.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart5.InnerBorderLength = 5
        Me.DaS_Net_PieChart5.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.LegendVisible = False
        Me.DaS_Net_PieChart5.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart5.Location = New System.Drawing.Point(664, 122)
        Me.DaS_Net_PieChart5.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart5.MiddleBorderLength = 0
        Me.DaS_Net_PieChart5.MultiColorPieBorder = True
        Me.DaS_Net_PieChart5.Name = "DaS_Net_PieChart5"
        Me.DaS_Net_PieChart5.NoLine = False
        Me.DaS_Net_PieChart5.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart5.OuterBorderLength = 5
        Me.DaS_Net_PieChart5.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart5.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart5.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart5.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart5.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart5.PieBorderLength = 40
        Me.DaS_Net_PieChart5.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart5.PieGradientAngle = 90
        Me.DaS_Net_PieChart5.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart5.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart5.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart5.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart5.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart5.PieTextVisible = True
        Me.DaS_Net_PieChart5.PieTransparency = 0.0!
        Me.DaS_Net_PieChart5.Precision = 0
        Me.DaS_Net_PieChart5.RingInnerText = False
        Me.DaS_Net_PieChart5.RingPie = True
        Me.DaS_Net_PieChart5.RoundRadius = 10
        Me.DaS_Net_PieChart5.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart5.ShadowDepth = 8
        Me.DaS_Net_PieChart5.ShadowRate = 0.5!
        Me.DaS_Net_PieChart5.Size = New System.Drawing.Size(108, 108)
        Me.DaS_Net_PieChart5.TabIndex = 4
        Me.DaS_Net_PieChart5.Text = "DaS_Net_PieChart5"
        '
        'DaS_Net_PieChart4
        '
        Me.DaS_Net_PieChart4.BkGradient = False
        Me.DaS_Net_PieChart4.BkGradientAngle = 90
        Me.DaS_Net_PieChart4.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart4.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart4.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart4.BkTransparency = 0.0!
        Me.DaS_Net_PieChart4.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart4.BorderExteriorLength = 0
        Me.DaS_Net_PieChart4.BorderGradientAngle = 225
        Me.DaS_Net_PieChart4.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart4.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart4.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart4.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart4.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart4.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart4.ControlShadow = False
        Me.DaS_Net_PieChart4.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart4.InnerBorderLength = 5
        Me.DaS_Net_PieChart4.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.LegendVisible = False
        Me.DaS_Net_PieChart4.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart4.Location = New System.Drawing.Point(664, 3)
        Me.DaS_Net_PieChart4.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart4.MiddleBorderLength = 0
        Me.DaS_Net_PieChart4.MultiColorPieBorder = True
        Me.DaS_Net_PieChart4.Name = "DaS_Net_PieChart4"
        Me.DaS_Net_PieChart4.NoLine = False
        Me.DaS_Net_PieChart4.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart4.OuterBorderLength = 5
        Me.DaS_Net_PieChart4.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart4.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart4.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart4.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart4.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart4.PieBorderLength = 80
        Me.DaS_Net_PieChart4.PieBorderLightColor = System.Drawing.Color.Transparent
        Me.DaS_Net_PieChart4.PieGradientAngle = 90
        Me.DaS_Net_PieChart4.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart4.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart4.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart4.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart4.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart4.PieTextVisible = True
        Me.DaS_Net_PieChart4.PieTransparency = 0.0!
        Me.DaS_Net_PieChart4.Precision = 0
        Me.DaS_Net_PieChart4.RingInnerText = False
        Me.DaS_Net_PieChart4.RingPie = True
        Me.DaS_Net_PieChart4.RoundRadius = 10
        Me.DaS_Net_PieChart4.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart4.ShadowDepth = 8
        Me.DaS_Net_PieChart4.ShadowRate = 0.5!
        Me.DaS_Net_PieChart4.Size = New System.Drawing.Size(108, 113)
        Me.DaS_Net_PieChart4.TabIndex = 3
        Me.DaS_Net_PieChart4.Text = "DaS_Net_PieChart4"
        '
        'DaS_Net_PieChart3
        '
        Me.DaS_Net_PieChart3.BkGradient = False
        Me.DaS_Net_PieChart3.BkGradientAngle = 90
        Me.DaS_Net_PieChart3.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart3.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart3.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart3.BkTransparency = 0.0!
        Me.DaS_Net_PieChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart3.BorderExteriorLength = 0
        Me.DaS_Net_PieChart3.BorderGradientAngle = 225
        Me.DaS_Net_PieChart3.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart3.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart3.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart3.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart3.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart3.ControlShadow = False
        Me.DaS_Net_PieChart3.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart3.InnerBorderLength = 5
        Me.DaS_Net_PieChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.LegendVisible = True
        Me.DaS_Net_PieChart3.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart3.Location = New System.Drawing.Point(203, 3)
        Me.DaS_Net_PieChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart3.MiddleBorderLength = 0
        Me.DaS_Net_PieChart3.MultiColorPieBorder = False
        Me.DaS_Net_PieChart3.Name = "DaS_Net_PieChart3"
        Me.DaS_Net_PieChart3.NoLine = False
        Me.DaS_Net_PieChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart3.OuterBorderLength = 5
        Me.DaS_Net_PieChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.PieBlackWhiteRate = 0.8!
        Me.DaS_Net_PieChart3.PieBorderDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DaS_Net_PieChart3.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart3.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart3.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart3.PieBorderLength = 10
        Me.DaS_Net_PieChart3.PieBorderLightColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DaS_Net_PieChart3.PieGradient = True
        Me.DaS_Net_PieChart3.PieGradientAngle = 90
        Me.DaS_Net_PieChart3.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart3.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart3.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart3.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart3.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart3.PieTextVisible = True
        Me.DaS_Net_PieChart3.PieTransparency = 0.0!
        Me.DaS_Net_PieChart3.Precision = 0
        Me.DaS_Net_PieChart3.RingInnerText = False
        Me.DaS_Net_PieChart3.RingPie = False
        Me.DaS_Net_PieChart3.RoundRadius = 10
        Me.DaS_Net_PieChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart3.ShadowDepth = 8
        Me.DaS_Net_PieChart3.ShadowRate = 0.5!
        Me.DaS_Net_PieChart3.Size = New System.Drawing.Size(202, 227)
        Me.DaS_Net_PieChart3.TabIndex = 2
        Me.DaS_Net_PieChart3.Text = "DaS_Net_PieChart3"
        '
        'DaS_Net_PieChart2
        '
        Me.DaS_Net_PieChart2.BkGradient = False
        Me.DaS_Net_PieChart2.BkGradientAngle = 90
        Me.DaS_Net_PieChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart2.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_HBk
        Me.DaS_Net_PieChart2.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart2.BkTransparency = 0.0!
        Me.DaS_Net_PieChart2.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart2.BorderExteriorLength = 0
        Me.DaS_Net_PieChart2.BorderGradientAngle = 225
        Me.DaS_Net_PieChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart2.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VBd
        Me.DaS_Net_PieChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart2.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart2.ControlShadow = False
        Me.DaS_Net_PieChart2.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart2.InnerBorderLength = 5
        Me.DaS_Net_PieChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.LegendVisible = False
        Me.DaS_Net_PieChart2.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart2.Location = New System.Drawing.Point(12, 3)
        Me.DaS_Net_PieChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart2.MiddleBorderLength = 0
        Me.DaS_Net_PieChart2.MultiColorPieBorder = False
        Me.DaS_Net_PieChart2.Name = "DaS_Net_PieChart2"
        Me.DaS_Net_PieChart2.NoLine = False
        Me.DaS_Net_PieChart2.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart2.OuterBorderLength = 5
        Me.DaS_Net_PieChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_PieChart2.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart2.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart2.PieBorderGradientRate = 0.5!
        Me.DaS_Net_PieChart2.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart2.PieBorderLength = 0
        Me.DaS_Net_PieChart2.PieBorderLightColor = System.Drawing.Color.LightGray
        Me.DaS_Net_PieChart2.PieGradientAngle = 90
        Me.DaS_Net_PieChart2.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart2.PieGradientRate = 0.5!
        Me.DaS_Net_PieChart2.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart2.PieInnerBorderSize = 0.5!
        Me.DaS_Net_PieChart2.PieShinePosition = 1.0!
        Me.DaS_Net_PieChart2.PieTextVisible = True
        Me.DaS_Net_PieChart2.PieTransparency = 0.0!
        Me.DaS_Net_PieChart2.Precision = 0
        Me.DaS_Net_PieChart2.RingInnerText = False
        Me.DaS_Net_PieChart2.RingPie = False
        Me.DaS_Net_PieChart2.RoundRadius = 10
        Me.DaS_Net_PieChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart2.ShadowDepth = 8
        Me.DaS_Net_PieChart2.ShadowRate = 0.5!
        Me.DaS_Net_PieChart2.Size = New System.Drawing.Size(163, 164)
        Me.DaS_Net_PieChart2.TabIndex = 1
        Me.DaS_Net_PieChart2.Text = "DaS_Net_PieChart2"
        '
        'DaS_Net_PieChart1
        '
        Me.DaS_Net_PieChart1.BackgroundImage = My.Resources.Resources.bird
        Me.DaS_Net_PieChart1.BkGradient = True
        Me.DaS_Net_PieChart1.BkGradientAngle = 90
        Me.DaS_Net_PieChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.BkGradientRate = 0.5!
        Me.DaS_Net_PieChart1.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk2a
        Me.DaS_Net_PieChart1.BkShinePosition = 1.0!
        Me.DaS_Net_PieChart1.BkTransparency = 0.2!
        Me.DaS_Net_PieChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_PieChart1.BorderExteriorLength = 0
        Me.DaS_Net_PieChart1.BorderGradientAngle = 225
        Me.DaS_Net_PieChart1.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_PieChart1.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_PieChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_PieChart1.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_Hrz
        Me.DaS_Net_PieChart1.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_PieChart1.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Bd1
        Me.DaS_Net_PieChart1.ControlShadow = True
        Me.DaS_Net_PieChart1.DefualtPieColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart1.InnerBorderLength = 5
        Me.DaS_Net_PieChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.LegendVisible = False
        Me.DaS_Net_PieChart1.LineColor = System.Drawing.Color.Black
        Me.DaS_Net_PieChart1.Location = New System.Drawing.Point(436, 3)
        Me.DaS_Net_PieChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_PieChart1.MiddleBorderLength = 0
        Me.DaS_Net_PieChart1.MultiColorPieBorder = True
        Me.DaS_Net_PieChart1.Name = "DaS_Net_PieChart1"
        Me.DaS_Net_PieChart1.NoLine = True
        Me.DaS_Net_PieChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart1.OuterBorderLength = 5
        Me.DaS_Net_PieChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.PieBlackWhiteRate = 0.75!
        Me.DaS_Net_PieChart1.PieBorderDarkColor = System.Drawing.Color.DarkGray
        Me.DaS_Net_PieChart1.PieBorderGradientAngle = 225
        Me.DaS_Net_PieChart1.PieBorderGradientRate = 0.75!
        Me.DaS_Net_PieChart1.PieBorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_VT
        Me.DaS_Net_PieChart1.PieBorderLength = 20
        Me.DaS_Net_PieChart1.PieBorderLightColor = System.Drawing.Color.LightGray
        Me.DaS_Net_PieChart1.PieGradient = True
        Me.DaS_Net_PieChart1.PieGradientAngle = 45
        Me.DaS_Net_PieChart1.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_PieChart1.PieGradientRate = 0.6!
        Me.DaS_Net_PieChart1.PieGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_VBk
        Me.DaS_Net_PieChart1.PieInnerBorderSize = 0.3!
        Me.DaS_Net_PieChart1.PieShinePosition = 0.0!
        Me.DaS_Net_PieChart1.PieTextVisible = True
        Me.DaS_Net_PieChart1.PieTransparency = 0.0!
        Me.DaS_Net_PieChart1.Precision = 0
        Me.DaS_Net_PieChart1.RingInnerText = True
        Me.DaS_Net_PieChart1.RingPie = False
        Me.DaS_Net_PieChart1.RoundRadius = 10
        Me.DaS_Net_PieChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_PieChart1.ShadowDepth = 8
        Me.DaS_Net_PieChart1.ShadowRate = 0.5!
        Me.DaS_Net_PieChart1.Size = New System.Drawing.Size(177, 177)
        Me.DaS_Net_PieChart1.TabIndex = 0
        Me.DaS_Net_PieChart1.Text = "DaS_Net_PieChart1"
        '
        'frmPieChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 648)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_PieChart16)
        Me.Controls.Add(Me.DaS_Net_PieChart15)
        Me.Controls.Add(Me.DaS_Net_PieChart14)
        Me.Controls.Add(Me.DaS_Net_PieChart13)
        Me.Controls.Add(Me.DaS_Net_PieChart12)
        Me.Controls.Add(Me.DaS_Net_PieChart11)
        Me.Controls.Add(Me.DaS_Net_PieChart10)
        Me.Controls.Add(Me.DaS_Net_PieChart9)
        Me.Controls.Add(Me.DaS_Net_PieChart8)
        Me.Controls.Add(Me.DaS_Net_PieChart7)
        Me.Controls.Add(Me.DaS_Net_PieChart6)
        Me.Controls.Add(Me.DaS_Net_PieChart5)
        Me.Controls.Add(Me.DaS_Net_PieChart4)
        Me.Controls.Add(Me.DaS_Net_PieChart3)
        Me.Controls.Add(Me.DaS_Net_PieChart2)
        Me.Controls.Add(Me.DaS_Net_PieChart1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPieChart"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_PieChart1 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart2 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart3 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart4 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart5 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart6 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart7 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart8 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart9 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart10 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart11 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart12 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart13 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart14 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart15 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents DaS_Net_PieChart16 As DASNetPieChart.DAS_Net_PieChart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
