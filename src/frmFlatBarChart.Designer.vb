<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlatBarChart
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
        Me.DaS_Net_FlatBarChart1 = New DasNetBarChart.DAS_Net_FlatBarChart()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ChkGridVisible = New System.Windows.Forms.CheckBox()
        Me.ChkPercentage = New System.Windows.Forms.CheckBox()
        Me.ChkCurveVisible = New System.Windows.Forms.CheckBox()
        Me.ChkShowValue = New System.Windows.Forms.CheckBox()
        Me.ChkLegendVisible = New System.Windows.Forms.CheckBox()
        Me.ChkFooterVisible = New System.Windows.Forms.CheckBox()
        Me.ChkHeaderVisible = New System.Windows.Forms.CheckBox()
        Me.ChkGradientMode = New System.Windows.Forms.CheckBox()
        Me.ChkDirection = New System.Windows.Forms.CheckBox()
        Me.ChkGrpSingleBar = New System.Windows.Forms.CheckBox()
        Me.ChkGroupMode = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkShadow = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DaS_Net_FlatBarChart2 = New DasNetBarChart.DAS_Net_FlatBarChart()
        Me.DaS_Net_FlatBarChart3 = New DasNetBarChart.DAS_Net_FlatBarChart()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DaS_Net_FlatBarChart1
        '
        Me.DaS_Net_FlatBarChart1.ActualValueVisible = True
        Me.DaS_Net_FlatBarChart1.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart1.BarBorderDepth = 0
        Me.DaS_Net_FlatBarChart1.BarGap = 10
        Me.DaS_Net_FlatBarChart1.BarGradient = True
        Me.DaS_Net_FlatBarChart1.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart1.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_H
        Me.DaS_Net_FlatBarChart1.BarGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart1.BkGradient = False
        Me.DaS_Net_FlatBarChart1.BkGradientAngle = 90
        Me.DaS_Net_FlatBarChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart1.BkGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart1.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.Bk_HCenter
        Me.DaS_Net_FlatBarChart1.BkRestrictedToChartPanel = False
        Me.DaS_Net_FlatBarChart1.BkShinePosition = 1.0!
        Me.DaS_Net_FlatBarChart1.BkTransparency = 0.0!
        Me.DaS_Net_FlatBarChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatBarChart1.BorderExteriorLength = 0
        Me.DaS_Net_FlatBarChart1.BorderGradientAngle = 221
        Me.DaS_Net_FlatBarChart1.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_FlatBarChart1.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_FlatBarChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart1.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_None
        Me.DaS_Net_FlatBarChart1.BorderLightIntermediateBrightness = 0.3!
        Me.DaS_Net_FlatBarChart1.BorderShape = DasNetBarChart.DAS_BorderStyle.Border_Rectangular
        Me.DaS_Net_FlatBarChart1.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_FlatBarChart1.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_FlatBarChart1.ControlShadow = True
        Me.DaS_Net_FlatBarChart1.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart1.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatBarChart1.FooterTitle = "Note: This is a sample of FlatBarChart Component, Just Check multiple lines of th" & _
            "e barchart."
        Me.DaS_Net_FlatBarChart1.FooterVisible = False
        Me.DaS_Net_FlatBarChart1.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart1.GridScaleDiff = 20.0R
        Me.DaS_Net_FlatBarChart1.GridStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_FlatBarChart1.GridSubTicker = 0
        Me.DaS_Net_FlatBarChart1.GridVisible = True
        Me.DaS_Net_FlatBarChart1.GroupGap = 10
        Me.DaS_Net_FlatBarChart1.GroupMode = True
        Me.DaS_Net_FlatBarChart1.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart1.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatBarChart1.HeaderTitle = "FlatBarChart Demo"
        Me.DaS_Net_FlatBarChart1.HeaderVisible = True
        Me.DaS_Net_FlatBarChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart1.InnerBorderLength = 5
        Me.DaS_Net_FlatBarChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart1.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart1.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Bottom
        Me.DaS_Net_FlatBarChart1.LegendVisible = True
        Me.DaS_Net_FlatBarChart1.Location = New System.Drawing.Point(3, 9)
        Me.DaS_Net_FlatBarChart1.Max = 100.0R
        Me.DaS_Net_FlatBarChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart1.MiddleBorderLength = 0
        Me.DaS_Net_FlatBarChart1.Min = -100.0R
        Me.DaS_Net_FlatBarChart1.Name = "DaS_Net_FlatBarChart1"
        Me.DaS_Net_FlatBarChart1.Origin = 0.0R
        Me.DaS_Net_FlatBarChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart1.OuterBorderLength = 5
        Me.DaS_Net_FlatBarChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart1.Precision = 0
        Me.DaS_Net_FlatBarChart1.RoundRadius = 10
        Me.DaS_Net_FlatBarChart1.ScalePercentage = False
        Me.DaS_Net_FlatBarChart1.ScalePrecision = 0
        Me.DaS_Net_FlatBarChart1.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart1.ShadowDepth = 8
        Me.DaS_Net_FlatBarChart1.ShadowRate = 0.5!
        Me.DaS_Net_FlatBarChart1.SingleGroupBar = False
        Me.DaS_Net_FlatBarChart1.SingleGroupBarShift = 20
        Me.DaS_Net_FlatBarChart1.Size = New System.Drawing.Size(456, 396)
        Me.DaS_Net_FlatBarChart1.TabIndex = 0
        Me.DaS_Net_FlatBarChart1.Text = "DaS_Net_FlatBarChart1"
        Me.DaS_Net_FlatBarChart1.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart1.ValueShowPos = DasNetBarChart.DAS_ValueDisplayPos.Value_Right
        Me.DaS_Net_FlatBarChart1.ValueShowType = DasNetBarChart.DAS_ValueShowType.Value_Percentage
        Me.DaS_Net_FlatBarChart1.Vertical = True
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"Legend_Left", "Legend_Right", "Legend_Top", "Legend_Bottom", "Legend_Inside"})
        Me.ComboBox3.Location = New System.Drawing.Point(315, 459)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox3.TabIndex = 28
        Me.ComboBox3.Text = "Legend_Bottom"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Bar_Gradient_V", "Bar_Gradient_H", "Bar_Gradient_Rad"})
        Me.ComboBox2.Location = New System.Drawing.Point(315, 435)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox2.TabIndex = 27
        Me.ComboBox2.Text = "Bar_Gradient_V"
        '
        'ChkGridVisible
        '
        Me.ChkGridVisible.Checked = True
        Me.ChkGridVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGridVisible.Location = New System.Drawing.Point(9, 467)
        Me.ChkGridVisible.Name = "ChkGridVisible"
        Me.ChkGridVisible.Size = New System.Drawing.Size(88, 20)
        Me.ChkGridVisible.TabIndex = 25
        Me.ChkGridVisible.Text = "Grid Visible"
        '
        'ChkPercentage
        '
        Me.ChkPercentage.Location = New System.Drawing.Point(103, 471)
        Me.ChkPercentage.Name = "ChkPercentage"
        Me.ChkPercentage.Size = New System.Drawing.Size(104, 20)
        Me.ChkPercentage.TabIndex = 24
        Me.ChkPercentage.Text = "Percentage"
        '
        'ChkCurveVisible
        '
        Me.ChkCurveVisible.Checked = True
        Me.ChkCurveVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCurveVisible.Location = New System.Drawing.Point(213, 451)
        Me.ChkCurveVisible.Name = "ChkCurveVisible"
        Me.ChkCurveVisible.Size = New System.Drawing.Size(96, 16)
        Me.ChkCurveVisible.TabIndex = 23
        Me.ChkCurveVisible.Text = "Curve Visible"
        '
        'ChkShowValue
        '
        Me.ChkShowValue.Checked = True
        Me.ChkShowValue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShowValue.Location = New System.Drawing.Point(213, 429)
        Me.ChkShowValue.Name = "ChkShowValue"
        Me.ChkShowValue.Size = New System.Drawing.Size(104, 16)
        Me.ChkShowValue.TabIndex = 22
        Me.ChkShowValue.Text = "Show Value"
        '
        'ChkLegendVisible
        '
        Me.ChkLegendVisible.Checked = True
        Me.ChkLegendVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLegendVisible.Location = New System.Drawing.Point(213, 407)
        Me.ChkLegendVisible.Name = "ChkLegendVisible"
        Me.ChkLegendVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkLegendVisible.TabIndex = 21
        Me.ChkLegendVisible.Text = "Legend Visible"
        '
        'ChkFooterVisible
        '
        Me.ChkFooterVisible.Location = New System.Drawing.Point(103, 451)
        Me.ChkFooterVisible.Name = "ChkFooterVisible"
        Me.ChkFooterVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkFooterVisible.TabIndex = 20
        Me.ChkFooterVisible.Text = "Footer Visible"
        '
        'ChkHeaderVisible
        '
        Me.ChkHeaderVisible.Checked = True
        Me.ChkHeaderVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkHeaderVisible.Location = New System.Drawing.Point(103, 429)
        Me.ChkHeaderVisible.Name = "ChkHeaderVisible"
        Me.ChkHeaderVisible.Size = New System.Drawing.Size(104, 16)
        Me.ChkHeaderVisible.TabIndex = 19
        Me.ChkHeaderVisible.Text = "Header Visible"
        '
        'ChkGradientMode
        '
        Me.ChkGradientMode.Checked = True
        Me.ChkGradientMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGradientMode.Location = New System.Drawing.Point(103, 407)
        Me.ChkGradientMode.Name = "ChkGradientMode"
        Me.ChkGradientMode.Size = New System.Drawing.Size(104, 16)
        Me.ChkGradientMode.TabIndex = 18
        Me.ChkGradientMode.Text = "Gradient Mode"
        '
        'ChkDirection
        '
        Me.ChkDirection.Checked = True
        Me.ChkDirection.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkDirection.Location = New System.Drawing.Point(9, 451)
        Me.ChkDirection.Name = "ChkDirection"
        Me.ChkDirection.Size = New System.Drawing.Size(104, 16)
        Me.ChkDirection.TabIndex = 17
        Me.ChkDirection.Text = "Vertical"
        '
        'ChkGrpSingleBar
        '
        Me.ChkGrpSingleBar.Location = New System.Drawing.Point(9, 429)
        Me.ChkGrpSingleBar.Name = "ChkGrpSingleBar"
        Me.ChkGrpSingleBar.Size = New System.Drawing.Size(104, 16)
        Me.ChkGrpSingleBar.TabIndex = 16
        Me.ChkGrpSingleBar.Text = "SingleBar"
        '
        'ChkGroupMode
        '
        Me.ChkGroupMode.Checked = True
        Me.ChkGroupMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGroupMode.Location = New System.Drawing.Point(9, 407)
        Me.ChkGroupMode.Name = "ChkGroupMode"
        Me.ChkGroupMode.Size = New System.Drawing.Size(104, 16)
        Me.ChkGroupMode.TabIndex = 15
        Me.ChkGroupMode.Text = "Group Mode"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkShadow)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ChkGridVisible)
        Me.Panel1.Controls.Add(Me.ChkPercentage)
        Me.Panel1.Controls.Add(Me.ChkCurveVisible)
        Me.Panel1.Controls.Add(Me.ChkShowValue)
        Me.Panel1.Controls.Add(Me.ChkLegendVisible)
        Me.Panel1.Controls.Add(Me.ChkFooterVisible)
        Me.Panel1.Controls.Add(Me.ChkHeaderVisible)
        Me.Panel1.Controls.Add(Me.ChkGradientMode)
        Me.Panel1.Controls.Add(Me.ChkDirection)
        Me.Panel1.Controls.Add(Me.ChkGrpSingleBar)
        Me.Panel1.Controls.Add(Me.ChkGroupMode)
        Me.Panel1.Controls.Add(Me.DaS_Net_FlatBarChart1)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(469, 496)
        Me.Panel1.TabIndex = 29
        '
        'chkShadow
        '
        Me.chkShadow.Checked = True
        Me.chkShadow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShadow.Location = New System.Drawing.Point(213, 471)
        Me.chkShadow.Name = "chkShadow"
        Me.chkShadow.Size = New System.Drawing.Size(104, 20)
        Me.chkShadow.TabIndex = 29
        Me.chkShadow.Text = "Shadow"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"BorderType_None", "BorderType_Flat", "BorderType_Ring", "BorderType_Linear", "BorderType_Linear2", "BorderType_Path"})
        Me.ComboBox1.Location = New System.Drawing.Point(315, 411)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox1.TabIndex = 26
        Me.ComboBox1.Text = "BorderType_None"
        '
        'DaS_Net_FlatBarChart2
        '
        Me.DaS_Net_FlatBarChart2.ActualValueVisible = True
        Me.DaS_Net_FlatBarChart2.BackColor = System.Drawing.Color.Wheat
        Me.DaS_Net_FlatBarChart2.BackgroundImage = My.Resources.Resources.font2
        Me.DaS_Net_FlatBarChart2.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart2.BarBorderDepth = 2
        Me.DaS_Net_FlatBarChart2.BarGap = 10
        Me.DaS_Net_FlatBarChart2.BarGradient = False
        Me.DaS_Net_FlatBarChart2.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart2.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_V
        Me.DaS_Net_FlatBarChart2.BarGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart2.BkGradient = False
        Me.DaS_Net_FlatBarChart2.BkGradientAngle = 90
        Me.DaS_Net_FlatBarChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart2.BkGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart2.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.Bk_HCenter
        Me.DaS_Net_FlatBarChart2.BkRestrictedToChartPanel = False
        Me.DaS_Net_FlatBarChart2.BkShinePosition = 1.0!
        Me.DaS_Net_FlatBarChart2.BkTransparency = 0.1!
        Me.DaS_Net_FlatBarChart2.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatBarChart2.BorderExteriorLength = 0
        Me.DaS_Net_FlatBarChart2.BorderGradientAngle = 225
        Me.DaS_Net_FlatBarChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_FlatBarChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_FlatBarChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart2.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_Ring
        Me.DaS_Net_FlatBarChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_FlatBarChart2.BorderShape = DasNetBarChart.DAS_BorderStyle.Border_Rectangular
        Me.DaS_Net_FlatBarChart2.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_FlatBarChart2.ChartPanelBkTransparency = 0.5!
        Me.DaS_Net_FlatBarChart2.ControlShadow = False
        Me.DaS_Net_FlatBarChart2.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart2.FooterFont = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.DaS_Net_FlatBarChart2.FooterVisible = False
        Me.DaS_Net_FlatBarChart2.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart2.GridScaleDiff = 25.0R
        Me.DaS_Net_FlatBarChart2.GridStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.DaS_Net_FlatBarChart2.GridSubTicker = 0
        Me.DaS_Net_FlatBarChart2.GridVisible = True
        Me.DaS_Net_FlatBarChart2.GroupGap = 10
        Me.DaS_Net_FlatBarChart2.GroupMode = False
        Me.DaS_Net_FlatBarChart2.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart2.HeaderFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_FlatBarChart2.HeaderVisible = False
        Me.DaS_Net_FlatBarChart2.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart2.InnerBorderLength = 5
        Me.DaS_Net_FlatBarChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart2.LegendBkColor = System.Drawing.Color.Silver
        Me.DaS_Net_FlatBarChart2.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Inside
        Me.DaS_Net_FlatBarChart2.LegendVisible = True
        Me.DaS_Net_FlatBarChart2.Location = New System.Drawing.Point(477, 3)
        Me.DaS_Net_FlatBarChart2.Max = 100.0R
        Me.DaS_Net_FlatBarChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart2.MiddleBorderLength = 0
        Me.DaS_Net_FlatBarChart2.Min = -100.0R
        Me.DaS_Net_FlatBarChart2.Name = "DaS_Net_FlatBarChart2"
        Me.DaS_Net_FlatBarChart2.Origin = 0.0R
        Me.DaS_Net_FlatBarChart2.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart2.OuterBorderLength = 5
        Me.DaS_Net_FlatBarChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart2.Precision = 2
        Me.DaS_Net_FlatBarChart2.RoundRadius = 10
        Me.DaS_Net_FlatBarChart2.ScalePercentage = False
        Me.DaS_Net_FlatBarChart2.ScalePrecision = 1
        Me.DaS_Net_FlatBarChart2.ScaleTextColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart2.ShadowDepth = 8
        Me.DaS_Net_FlatBarChart2.ShadowRate = 0.5!
        Me.DaS_Net_FlatBarChart2.SingleGroupBar = False
        Me.DaS_Net_FlatBarChart2.SingleGroupBarShift = 2
        Me.DaS_Net_FlatBarChart2.Size = New System.Drawing.Size(314, 266)
        Me.DaS_Net_FlatBarChart2.TabIndex = 30
        Me.DaS_Net_FlatBarChart2.Text = "DaS_Net_FlatBarChart2"
        Me.DaS_Net_FlatBarChart2.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart2.ValueShowPos = DasNetBarChart.DAS_ValueDisplayPos.Value_Left
        Me.DaS_Net_FlatBarChart2.ValueShowType = DasNetBarChart.DAS_ValueShowType.Value_Both
        Me.DaS_Net_FlatBarChart2.Vertical = True
        '
        'DaS_Net_FlatBarChart3
        '
        Me.DaS_Net_FlatBarChart3.ActualValueVisible = True
        Me.DaS_Net_FlatBarChart3.BarBorderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart3.BarBorderDepth = 1
        Me.DaS_Net_FlatBarChart3.BarGap = 10
        Me.DaS_Net_FlatBarChart3.BarGradient = False
        Me.DaS_Net_FlatBarChart3.BarGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart3.BarGradientDirection = DasNetBarChart.DAS_BarGradientDirection.Bar_Gradient_V
        Me.DaS_Net_FlatBarChart3.BarGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart3.BkGradient = False
        Me.DaS_Net_FlatBarChart3.BkGradientAngle = 90
        Me.DaS_Net_FlatBarChart3.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart3.BkGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart3.BkGradientType = DasNetBarChart.DAS_BkGradientStyle.Bk_HCenter
        Me.DaS_Net_FlatBarChart3.BkRestrictedToChartPanel = False
        Me.DaS_Net_FlatBarChart3.BkShinePosition = 1.0!
        Me.DaS_Net_FlatBarChart3.BkTransparency = 0.0!
        Me.DaS_Net_FlatBarChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_FlatBarChart3.BorderExteriorLength = 0
        Me.DaS_Net_FlatBarChart3.BorderGradientAngle = 225
        Me.DaS_Net_FlatBarChart3.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_FlatBarChart3.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_FlatBarChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_FlatBarChart3.BorderGradientType = DasNetBarChart.DAS_BorderGradientStyle.BorderType_None
        Me.DaS_Net_FlatBarChart3.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_FlatBarChart3.BorderShape = DasNetBarChart.DAS_BorderStyle.Border_Rectangular
        Me.DaS_Net_FlatBarChart3.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_FlatBarChart3.ChartPanelBkTransparency = 0.0!
        Me.DaS_Net_FlatBarChart3.ControlShadow = False
        Me.DaS_Net_FlatBarChart3.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart3.FooterFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_FlatBarChart3.FooterTitle = "Note: This is a footer sample"
        Me.DaS_Net_FlatBarChart3.FooterVisible = True
        Me.DaS_Net_FlatBarChart3.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart3.GridScaleDiff = 50.0R
        Me.DaS_Net_FlatBarChart3.GridStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.DaS_Net_FlatBarChart3.GridSubTicker = 0
        Me.DaS_Net_FlatBarChart3.GridVisible = True
        Me.DaS_Net_FlatBarChart3.GroupGap = 10
        Me.DaS_Net_FlatBarChart3.GroupMode = False
        Me.DaS_Net_FlatBarChart3.HeaderColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart3.HeaderFont = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.DaS_Net_FlatBarChart3.HeaderVisible = False
        Me.DaS_Net_FlatBarChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart3.InnerBorderLength = 5
        Me.DaS_Net_FlatBarChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart3.LegendBkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_FlatBarChart3.LegendPosition = DasNetBarChart.DAS_LegendPosition.Legend_Left
        Me.DaS_Net_FlatBarChart3.LegendVisible = True
        Me.DaS_Net_FlatBarChart3.Location = New System.Drawing.Point(477, 275)
        Me.DaS_Net_FlatBarChart3.Max = 100.0R
        Me.DaS_Net_FlatBarChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_FlatBarChart3.MiddleBorderLength = 0
        Me.DaS_Net_FlatBarChart3.Min = -100.0R
        Me.DaS_Net_FlatBarChart3.Name = "DaS_Net_FlatBarChart3"
        Me.DaS_Net_FlatBarChart3.Origin = 0.0R
        Me.DaS_Net_FlatBarChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart3.OuterBorderLength = 5
        Me.DaS_Net_FlatBarChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_FlatBarChart3.Precision = 1
        Me.DaS_Net_FlatBarChart3.RoundRadius = 10
        Me.DaS_Net_FlatBarChart3.ScalePercentage = False
        Me.DaS_Net_FlatBarChart3.ScalePrecision = 0
        Me.DaS_Net_FlatBarChart3.ScaleTextColor = System.Drawing.Color.Red
        Me.DaS_Net_FlatBarChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_FlatBarChart3.ShadowDepth = 8
        Me.DaS_Net_FlatBarChart3.ShadowRate = 0.5!
        Me.DaS_Net_FlatBarChart3.SingleGroupBar = False
        Me.DaS_Net_FlatBarChart3.SingleGroupBarShift = 2
        Me.DaS_Net_FlatBarChart3.Size = New System.Drawing.Size(314, 220)
        Me.DaS_Net_FlatBarChart3.TabIndex = 31
        Me.DaS_Net_FlatBarChart3.Text = "DaS_Net_FlatBarChart3"
        Me.DaS_Net_FlatBarChart3.TickerLineColor = System.Drawing.Color.Black
        Me.DaS_Net_FlatBarChart3.ValueShowPos = DasNetBarChart.DAS_ValueDisplayPos.Value_Right
        Me.DaS_Net_FlatBarChart3.ValueShowType = DasNetBarChart.DAS_ValueShowType.Value_Both
        Me.DaS_Net_FlatBarChart3.Vertical = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'frmFlatBarChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 502)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_FlatBarChart3)
        Me.Controls.Add(Me.DaS_Net_FlatBarChart2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFlatBarChart"
        Me.ShowInTaskbar = False
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_FlatBarChart1 As DasNetBarChart.DAS_Net_FlatBarChart
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGridVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkPercentage As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCurveVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkShowValue As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLegendVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFooterVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkHeaderVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGradientMode As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDirection As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGrpSingleBar As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGroupMode As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkShadow As System.Windows.Forms.CheckBox
    Friend WithEvents DaS_Net_FlatBarChart2 As DasNetBarChart.DAS_Net_FlatBarChart
    Friend WithEvents DaS_Net_FlatBarChart3 As DasNetBarChart.DAS_Net_FlatBarChart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
