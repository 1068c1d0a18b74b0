<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXYChart
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmbPntSyle = New System.Windows.Forms.ComboBox()
        Me.CmbLegend = New System.Windows.Forms.ComboBox()
        Me.cmbDrawDir = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkShadow = New System.Windows.Forms.CheckBox()
        Me.ChkOnlyChartArea = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ChkXScaleVisible = New System.Windows.Forms.CheckBox()
        Me.chkDisplayPnt = New System.Windows.Forms.CheckBox()
        Me.ChkAreaMode = New System.Windows.Forms.CheckBox()
        Me.chkCoordinate = New System.Windows.Forms.CheckBox()
        Me.ChkLegendVisible = New System.Windows.Forms.CheckBox()
        Me.ChkFooterVisible = New System.Windows.Forms.CheckBox()
        Me.ChkHeaderVisible = New System.Windows.Forms.CheckBox()
        Me.ChkBKGradientMode = New System.Windows.Forms.CheckBox()
        Me.DaS_Net_XYChart1 = New DasNetDataChart.DAS_Net_XYChart()
        Me.DaS_Net_XYChart2 = New DasNetDataChart.DAS_Net_XYChart()
        Me.DaS_Net_XYChart3 = New DasNetDataChart.DAS_Net_XYChart()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(692, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Angle Chart"
        '
        'CmbPntSyle
        '
        Me.CmbPntSyle.Items.AddRange(New Object() {"BPTS_NONE", "BPTS_CIRCLE", "BPTS_SOLIDCIRCLE", "BPTS_BALL", "BPTS_SQURE", "BPTS_SOLIDSQURE", "BPTS_GRADIENTSQURE", "BPTS_DIAMOND", "BPTS_SOLIDDIAMOND", "BPTS_GRADIENTDIAMOND", "BPTS_TRIANGLEUP", "BPTS_TRIANGLEDOWN", "BPTS_SOLIDTRIANGLEUP", "BPTS_SOLIDTRIANGLEDOWN", "BPTS_GRADIENTTRIANGLEUP", "BPTS_GRADIENTTRIANGLEDOWN", "BPTS_STAR", "BPTS_X", "BPTS_PLUS", "BPTS_MINUS", "BPTS_VERTICAL"})
        Me.CmbPntSyle.Location = New System.Drawing.Point(279, 389)
        Me.CmbPntSyle.Name = "CmbPntSyle"
        Me.CmbPntSyle.Size = New System.Drawing.Size(156, 21)
        Me.CmbPntSyle.TabIndex = 37
        Me.CmbPntSyle.Text = "BPTS_BALL"
        '
        'CmbLegend
        '
        Me.CmbLegend.Items.AddRange(New Object() {"Legend_Left", "Legend_Right", "Legend_Top", "Legend_Bottom", "Legend_Inner"})
        Me.CmbLegend.Location = New System.Drawing.Point(279, 357)
        Me.CmbLegend.Name = "CmbLegend"
        Me.CmbLegend.Size = New System.Drawing.Size(156, 21)
        Me.CmbLegend.TabIndex = 34
        Me.CmbLegend.Text = "Legend_Bottom"
        '
        'cmbDrawDir
        '
        Me.cmbDrawDir.Items.AddRange(New Object() {"LeftToRight", "RightToLeft", "TopToBottom", "BottomToTop"})
        Me.cmbDrawDir.Location = New System.Drawing.Point(279, 325)
        Me.cmbDrawDir.Name = "cmbDrawDir"
        Me.cmbDrawDir.Size = New System.Drawing.Size(156, 21)
        Me.cmbDrawDir.TabIndex = 30
        Me.cmbDrawDir.Text = "LeftToRight"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkShadow)
        Me.Panel1.Controls.Add(Me.ChkOnlyChartArea)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ChkXScaleVisible)
        Me.Panel1.Controls.Add(Me.CmbPntSyle)
        Me.Panel1.Controls.Add(Me.chkDisplayPnt)
        Me.Panel1.Controls.Add(Me.CmbLegend)
        Me.Panel1.Controls.Add(Me.cmbDrawDir)
        Me.Panel1.Controls.Add(Me.ChkAreaMode)
        Me.Panel1.Controls.Add(Me.chkCoordinate)
        Me.Panel1.Controls.Add(Me.ChkLegendVisible)
        Me.Panel1.Controls.Add(Me.ChkFooterVisible)
        Me.Panel1.Controls.Add(Me.ChkHeaderVisible)
        Me.Panel1.Controls.Add(Me.ChkBKGradientMode)
        Me.Panel1.Controls.Add(Me.DaS_Net_XYChart1)
        Me.Panel1.Location = New System.Drawing.Point(3, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(444, 480)
        Me.Panel1.TabIndex = 39
        '
        'chkShadow
        '
        Me.chkShadow.Checked = True
        Me.chkShadow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShadow.Location = New System.Drawing.Point(155, 379)
        Me.chkShadow.Name = "chkShadow"
        Me.chkShadow.Size = New System.Drawing.Size(118, 20)
        Me.chkShadow.TabIndex = 42
        Me.chkShadow.Text = "Shadow"
        '
        'ChkOnlyChartArea
        '
        Me.ChkOnlyChartArea.Checked = True
        Me.ChkOnlyChartArea.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkOnlyChartArea.Location = New System.Drawing.Point(8, 352)
        Me.ChkOnlyChartArea.Name = "ChkOnlyChartArea"
        Me.ChkOnlyChartArea.Size = New System.Drawing.Size(141, 16)
        Me.ChkOnlyChartArea.TabIndex = 41
        Me.ChkOnlyChartArea.Text = "Only Chart Area"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"BorderType_None", "BorderType_Flat", "BorderType_Ring", "BorderType_Linear", "BorderType_Linear2", "BorderType_Path"})
        Me.ComboBox1.Location = New System.Drawing.Point(279, 422)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox1.TabIndex = 40
        Me.ComboBox1.Text = "BorderType_None"
        '
        'ChkXScaleVisible
        '
        Me.ChkXScaleVisible.Checked = True
        Me.ChkXScaleVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkXScaleVisible.Location = New System.Drawing.Point(155, 357)
        Me.ChkXScaleVisible.Name = "ChkXScaleVisible"
        Me.ChkXScaleVisible.Size = New System.Drawing.Size(118, 16)
        Me.ChkXScaleVisible.TabIndex = 39
        Me.ChkXScaleVisible.Text = "X Scale Visible"
        '
        'chkDisplayPnt
        '
        Me.chkDisplayPnt.Checked = True
        Me.chkDisplayPnt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayPnt.Location = New System.Drawing.Point(155, 330)
        Me.chkDisplayPnt.Name = "chkDisplayPnt"
        Me.chkDisplayPnt.Size = New System.Drawing.Size(118, 16)
        Me.chkDisplayPnt.TabIndex = 37
        Me.chkDisplayPnt.Text = "Show Points"
        '
        'ChkAreaMode
        '
        Me.ChkAreaMode.Location = New System.Drawing.Point(8, 459)
        Me.ChkAreaMode.Name = "ChkAreaMode"
        Me.ChkAreaMode.Size = New System.Drawing.Size(104, 16)
        Me.ChkAreaMode.TabIndex = 35
        Me.ChkAreaMode.Text = "AreaMode"
        '
        'chkCoordinate
        '
        Me.chkCoordinate.Location = New System.Drawing.Point(8, 437)
        Me.chkCoordinate.Name = "chkCoordinate"
        Me.chkCoordinate.Size = New System.Drawing.Size(112, 16)
        Me.chkCoordinate.TabIndex = 34
        Me.chkCoordinate.Text = "Coordinate Show"
        '
        'ChkLegendVisible
        '
        Me.ChkLegendVisible.Checked = True
        Me.ChkLegendVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLegendVisible.Location = New System.Drawing.Point(8, 415)
        Me.ChkLegendVisible.Name = "ChkLegendVisible"
        Me.ChkLegendVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkLegendVisible.TabIndex = 33
        Me.ChkLegendVisible.Text = "Legend Visible"
        '
        'ChkFooterVisible
        '
        Me.ChkFooterVisible.Checked = True
        Me.ChkFooterVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFooterVisible.Location = New System.Drawing.Point(8, 393)
        Me.ChkFooterVisible.Name = "ChkFooterVisible"
        Me.ChkFooterVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkFooterVisible.TabIndex = 32
        Me.ChkFooterVisible.Text = "Footer Visible"
        '
        'ChkHeaderVisible
        '
        Me.ChkHeaderVisible.Checked = True
        Me.ChkHeaderVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkHeaderVisible.Location = New System.Drawing.Point(8, 374)
        Me.ChkHeaderVisible.Name = "ChkHeaderVisible"
        Me.ChkHeaderVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkHeaderVisible.TabIndex = 31
        Me.ChkHeaderVisible.Text = "Header Visible"
        '
        'ChkBKGradientMode
        '
        Me.ChkBKGradientMode.Checked = True
        Me.ChkBKGradientMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBKGradientMode.Location = New System.Drawing.Point(8, 330)
        Me.ChkBKGradientMode.Name = "ChkBKGradientMode"
        Me.ChkBKGradientMode.Size = New System.Drawing.Size(141, 16)
        Me.ChkBKGradientMode.TabIndex = 30
        Me.ChkBKGradientMode.Text = "Background Gradient"
        '
        'DaS_Net_XYChart1
        '
        Me.DaS_Net_XYChart1.BackgroundImage = My.Resources.Resources._15341
        Me.DaS_Net_XYChart1.BkGradient = True
        Me.DaS_Net_XYChart1.BkGradientAngle = 90
        Me.DaS_Net_XYChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart1.BkGradientRate = 0.5!
        Me.DaS_Net_XYChart1.BkGradientType = DasNetDataChart.DAS_BkGradientStyle.BGS_LeftRight
        Me.DaS_Net_XYChart1.BkRestrictedToChartPanel = True
        Me.DaS_Net_XYChart1.BkShinePosition = 1.0!
        Me.DaS_Net_XYChart1.BkTransparency = 0.2!
        Me.DaS_Net_XYChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_XYChart1.BorderExteriorLength = 0
        Me.DaS_Net_XYChart1.BorderGradientAngle = 225
        Me.DaS_Net_XYChart1.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_XYChart1.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_XYChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_XYChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Path
        Me.DaS_Net_XYChart1.BorderLightIntermediateBrightness = 0.75!
        Me.DaS_Net_XYChart1.BorderShape = DasNetDataChart.DAS_BorderStyle.BS_None
        Me.DaS_Net_XYChart1.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_XYChart1.ChartPanelBkTransparency = 0.2!
        Me.DaS_Net_XYChart1.ControlShadow = True
        Me.DaS_Net_XYChart1.CoordinateAxesVisible = False
        Me.DaS_Net_XYChart1.CoordinateAxisColor = System.Drawing.Color.Green
        Me.DaS_Net_XYChart1.CoordinateXOrigin = 50
        Me.DaS_Net_XYChart1.CoordinateYMax = 100
        Me.DaS_Net_XYChart1.CoordinateYMin = -100
        Me.DaS_Net_XYChart1.CoordinateYOrigin = 0
        Me.DaS_Net_XYChart1.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_LeftToRight
        Me.DaS_Net_XYChart1.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart1.FooterFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_XYChart1.FooterTitle = "Note: This is a sample of Dragonfly Data Chart"
        Me.DaS_Net_XYChart1.FooterVisible = True
        Me.DaS_Net_XYChart1.GridColor = System.Drawing.Color.Silver
        Me.DaS_Net_XYChart1.GridStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_XYChart1.GridVisible = True
        Me.DaS_Net_XYChart1.GridXSubTicker = 4
        Me.DaS_Net_XYChart1.GridXTicker = 6
        Me.DaS_Net_XYChart1.GridYSubTicker = 4
        Me.DaS_Net_XYChart1.GridYTicker = 6
        Me.DaS_Net_XYChart1.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart1.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_XYChart1.HeaderTitle = "XY-Chart Sample"
        Me.DaS_Net_XYChart1.HeaderVisible = True
        Me.DaS_Net_XYChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart1.InnerBorderLength = 5
        Me.DaS_Net_XYChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart1.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Bottom
        Me.DaS_Net_XYChart1.LegendVisible = True
        Me.DaS_Net_XYChart1.Location = New System.Drawing.Point(3, 5)
        Me.DaS_Net_XYChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_XYChart1.MiddleBorderLength = 0
        Me.DaS_Net_XYChart1.Name = "DaS_Net_XYChart1"
        Me.DaS_Net_XYChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart1.OuterBorderLength = 5
        Me.DaS_Net_XYChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart1.Precision = 0
        Me.DaS_Net_XYChart1.RoundRadius = 10
        Me.DaS_Net_XYChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart1.ShadowDepth = 8
        Me.DaS_Net_XYChart1.ShadowRate = 0.5!
        Me.DaS_Net_XYChart1.Size = New System.Drawing.Size(432, 310)
        Me.DaS_Net_XYChart1.TabIndex = 1
        Me.DaS_Net_XYChart1.Text = "DaS_Net_XYChart1"
        Me.DaS_Net_XYChart1.XMax = 100
        Me.DaS_Net_XYChart1.XMin = 0
        Me.DaS_Net_XYChart1.XScaleColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart1.XScaleVisible = True
        '
        'DaS_Net_XYChart2
        '
        Me.DaS_Net_XYChart2.BkGradient = False
        Me.DaS_Net_XYChart2.BkGradientAngle = 90
        Me.DaS_Net_XYChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart2.BkGradientRate = 0.5!
        Me.DaS_Net_XYChart2.BkGradientType = DasNetDataChart.DAS_BkGradientStyle.BGS_LeftRight
        Me.DaS_Net_XYChart2.BkRestrictedToChartPanel = False
        Me.DaS_Net_XYChart2.BkShinePosition = 1.0!
        Me.DaS_Net_XYChart2.BkTransparency = 0.0!
        Me.DaS_Net_XYChart2.BorderExteriorColor = System.Drawing.Color.SlateGray
        Me.DaS_Net_XYChart2.BorderExteriorLength = 1
        Me.DaS_Net_XYChart2.BorderGradientAngle = 225
        Me.DaS_Net_XYChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_XYChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_XYChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_XYChart2.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Flat
        Me.DaS_Net_XYChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_XYChart2.BorderShape = DasNetDataChart.DAS_BorderStyle.BS_None
        Me.DaS_Net_XYChart2.ChartPanelBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_XYChart2.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_XYChart2.ControlShadow = False
        Me.DaS_Net_XYChart2.CoordinateAxesVisible = True
        Me.DaS_Net_XYChart2.CoordinateAxisColor = System.Drawing.Color.Green
        Me.DaS_Net_XYChart2.CoordinateXOrigin = 0
        Me.DaS_Net_XYChart2.CoordinateYMax = 100
        Me.DaS_Net_XYChart2.CoordinateYMin = -100
        Me.DaS_Net_XYChart2.CoordinateYOrigin = 0
        Me.DaS_Net_XYChart2.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_LeftToRight
        Me.DaS_Net_XYChart2.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart2.FooterFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_XYChart2.FooterVisible = False
        Me.DaS_Net_XYChart2.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DaS_Net_XYChart2.GridStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_XYChart2.GridVisible = True
        Me.DaS_Net_XYChart2.GridXSubTicker = 0
        Me.DaS_Net_XYChart2.GridXTicker = 11
        Me.DaS_Net_XYChart2.GridYSubTicker = 0
        Me.DaS_Net_XYChart2.GridYTicker = 11
        Me.DaS_Net_XYChart2.HeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_XYChart2.HeaderFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_XYChart2.HeaderTitle = "Coordinate Axis"
        Me.DaS_Net_XYChart2.HeaderVisible = True
        Me.DaS_Net_XYChart2.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart2.InnerBorderLength = 0
        Me.DaS_Net_XYChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart2.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart2.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Bottom
        Me.DaS_Net_XYChart2.LegendVisible = True
        Me.DaS_Net_XYChart2.Location = New System.Drawing.Point(460, 16)
        Me.DaS_Net_XYChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_XYChart2.MiddleBorderLength = 0
        Me.DaS_Net_XYChart2.Name = "DaS_Net_XYChart2"
        Me.DaS_Net_XYChart2.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart2.OuterBorderLength = 0
        Me.DaS_Net_XYChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart2.Precision = 0
        Me.DaS_Net_XYChart2.RoundRadius = 10
        Me.DaS_Net_XYChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart2.ShadowDepth = 8
        Me.DaS_Net_XYChart2.ShadowRate = 0.5!
        Me.DaS_Net_XYChart2.Size = New System.Drawing.Size(333, 228)
        Me.DaS_Net_XYChart2.TabIndex = 40
        Me.DaS_Net_XYChart2.Text = "DaS_Net_XYChart2"
        Me.DaS_Net_XYChart2.XMax = 100
        Me.DaS_Net_XYChart2.XMin = -100
        Me.DaS_Net_XYChart2.XScaleColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart2.XScaleVisible = True
        '
        'DaS_Net_XYChart3
        '
        Me.DaS_Net_XYChart3.BkGradient = False
        Me.DaS_Net_XYChart3.BkGradientAngle = 90
        Me.DaS_Net_XYChart3.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart3.BkGradientRate = 0.5!
        Me.DaS_Net_XYChart3.BkGradientType = DasNetDataChart.DAS_BkGradientStyle.BGS_LeftRight
        Me.DaS_Net_XYChart3.BkRestrictedToChartPanel = False
        Me.DaS_Net_XYChart3.BkShinePosition = 1.0!
        Me.DaS_Net_XYChart3.BkTransparency = 0.0!
        Me.DaS_Net_XYChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_XYChart3.BorderExteriorLength = 0
        Me.DaS_Net_XYChart3.BorderGradientAngle = 225
        Me.DaS_Net_XYChart3.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_XYChart3.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_XYChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_XYChart3.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BGST_Flat
        Me.DaS_Net_XYChart3.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_XYChart3.BorderShape = DasNetDataChart.DAS_BorderStyle.BS_None
        Me.DaS_Net_XYChart3.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_XYChart3.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_XYChart3.ControlShadow = False
        Me.DaS_Net_XYChart3.CoordinateAxesVisible = False
        Me.DaS_Net_XYChart3.CoordinateAxisColor = System.Drawing.Color.Green
        Me.DaS_Net_XYChart3.CoordinateXOrigin = 50
        Me.DaS_Net_XYChart3.CoordinateYMax = 100
        Me.DaS_Net_XYChart3.CoordinateYMin = -100
        Me.DaS_Net_XYChart3.CoordinateYOrigin = 0
        Me.DaS_Net_XYChart3.DrawDirection = DasNetDataChart.DAS_DrawDirection.DD_LeftToRight
        Me.DaS_Net_XYChart3.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart3.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_XYChart3.FooterVisible = False
        Me.DaS_Net_XYChart3.GridColor = System.Drawing.Color.WhiteSmoke
        Me.DaS_Net_XYChart3.GridStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.DaS_Net_XYChart3.GridVisible = True
        Me.DaS_Net_XYChart3.GridXSubTicker = 0
        Me.DaS_Net_XYChart3.GridXTicker = 11
        Me.DaS_Net_XYChart3.GridYSubTicker = 0
        Me.DaS_Net_XYChart3.GridYTicker = 11
        Me.DaS_Net_XYChart3.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart3.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_XYChart3.HeaderVisible = False
        Me.DaS_Net_XYChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart3.InnerBorderLength = 0
        Me.DaS_Net_XYChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart3.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart3.LegendPosition = DasNetDataChart.DAS_LegendPosition.LP_Bottom
        Me.DaS_Net_XYChart3.LegendVisible = True
        Me.DaS_Net_XYChart3.Location = New System.Drawing.Point(453, 262)
        Me.DaS_Net_XYChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_XYChart3.MiddleBorderLength = 0
        Me.DaS_Net_XYChart3.Name = "DaS_Net_XYChart3"
        Me.DaS_Net_XYChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart3.OuterBorderLength = 5
        Me.DaS_Net_XYChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_XYChart3.Precision = 0
        Me.DaS_Net_XYChart3.RoundRadius = 10
        Me.DaS_Net_XYChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_XYChart3.ShadowDepth = 8
        Me.DaS_Net_XYChart3.ShadowRate = 0.5!
        Me.DaS_Net_XYChart3.Size = New System.Drawing.Size(340, 242)
        Me.DaS_Net_XYChart3.TabIndex = 41
        Me.DaS_Net_XYChart3.Text = "DaS_Net_XYChart3"
        Me.DaS_Net_XYChart3.XMax = 100
        Me.DaS_Net_XYChart3.XMin = 0
        Me.DaS_Net_XYChart3.XScaleColor = System.Drawing.Color.Black
        Me.DaS_Net_XYChart3.XScaleVisible = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'frmXYChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_XYChart3)
        Me.Controls.Add(Me.DaS_Net_XYChart2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXYChart"
        Me.ShowInTaskbar = False
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CmbPntSyle As System.Windows.Forms.ComboBox
    Friend WithEvents CmbLegend As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDrawDir As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ChkAreaMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkCoordinate As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLegendVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFooterVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkHeaderVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBKGradientMode As System.Windows.Forms.CheckBox
    Friend WithEvents DaS_Net_XYChart1 As DasNetDataChart.DAS_Net_XYChart
    Friend WithEvents ChkXScaleVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayPnt As System.Windows.Forms.CheckBox
    Friend WithEvents DaS_Net_XYChart2 As DasNetDataChart.DAS_Net_XYChart
    Friend WithEvents DaS_Net_XYChart3 As DasNetDataChart.DAS_Net_XYChart
    Friend WithEvents ChkOnlyChartArea As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkShadow As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
