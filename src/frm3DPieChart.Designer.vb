<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm3DPieChart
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
        Me.DaS_Net_3DPieChart1 = New DASNetPieChart.DAS_Net_3DPieChart
        Me.DaS_Net_3DPieChart2 = New DASNetPieChart.DAS_Net_3DPieChart
        Me.DaS_Net_3DPieChart3 = New DASNetPieChart.DAS_Net_3DPieChart
        Me.DaS_Net_3DPieChart4 = New DASNetPieChart.DAS_Net_3DPieChart
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'DaS_Net_3DPieChart1
        '
        Me.DaS_Net_3DPieChart1.BkGradient = False
        Me.DaS_Net_3DPieChart1.BkGradientAngle = 90
        Me.DaS_Net_3DPieChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.BkGradientRate = 0.5!
        Me.DaS_Net_3DPieChart1.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_BkGradientSingle
        Me.DaS_Net_3DPieChart1.BkShinePosition = 1.0!
        Me.DaS_Net_3DPieChart1.BkTransparency = 0.0!
        Me.DaS_Net_3DPieChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_3DPieChart1.BorderExteriorLength = 0
        Me.DaS_Net_3DPieChart1.BorderGradientAngle = 225
        Me.DaS_Net_3DPieChart1.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_3DPieChart1.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_3DPieChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_3DPieChart1.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_BorderGradientSingle
        Me.DaS_Net_3DPieChart1.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_3DPieChart1.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Rectangle
        Me.DaS_Net_3DPieChart1.ControlShadow = False
        Me.DaS_Net_3DPieChart1.DefualtPieBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart1.InnerBorderLength = 5
        Me.DaS_Net_3DPieChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.LegendVisible = True
        Me.DaS_Net_3DPieChart1.LineColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart1.Location = New System.Drawing.Point(12, 12)
        Me.DaS_Net_3DPieChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_3DPieChart1.MiddleBorderLength = 0
        Me.DaS_Net_3DPieChart1.Name = "DaS_Net_3DPieChart1"
        Me.DaS_Net_3DPieChart1.NoPieLine = True
        Me.DaS_Net_3DPieChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart1.OuterBorderLength = 5
        Me.DaS_Net_3DPieChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_3DPieChart1.PieCenterGradient = True
        Me.DaS_Net_3DPieChart1.PieGradient = True
        Me.DaS_Net_3DPieChart1.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart1.PieGradientRate = 0.9!
        Me.DaS_Net_3DPieChart1.PieTextVisible = True
        Me.DaS_Net_3DPieChart1.PieTransparency = 0.2!
        Me.DaS_Net_3DPieChart1.Precision = 1
        Me.DaS_Net_3DPieChart1.RoundRadius = 10
        Me.DaS_Net_3DPieChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart1.ShadowDepth = 8
        Me.DaS_Net_3DPieChart1.ShadowRate = 0.5!
        Me.DaS_Net_3DPieChart1.Size = New System.Drawing.Size(327, 253)
        Me.DaS_Net_3DPieChart1.TabIndex = 3
        Me.DaS_Net_3DPieChart1.Text = "DaS_Net_3DPieChart1"
        '
        'DaS_Net_3DPieChart2
        '
        Me.DaS_Net_3DPieChart2.BkGradient = False
        Me.DaS_Net_3DPieChart2.BkGradientAngle = 90
        Me.DaS_Net_3DPieChart2.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart2.BkGradientRate = 0.5!
        Me.DaS_Net_3DPieChart2.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_BkGradientSingle
        Me.DaS_Net_3DPieChart2.BkShinePosition = 1.0!
        Me.DaS_Net_3DPieChart2.BkTransparency = 0.0!
        Me.DaS_Net_3DPieChart2.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_3DPieChart2.BorderExteriorLength = 0
        Me.DaS_Net_3DPieChart2.BorderGradientAngle = 225
        Me.DaS_Net_3DPieChart2.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_3DPieChart2.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_3DPieChart2.BorderGradientRate = 0.5!
        Me.DaS_Net_3DPieChart2.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_BorderGradientSingle
        Me.DaS_Net_3DPieChart2.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_3DPieChart2.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Rectangle
        Me.DaS_Net_3DPieChart2.ControlShadow = False
        Me.DaS_Net_3DPieChart2.DefualtPieBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart2.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart2.InnerBorderLength = 5
        Me.DaS_Net_3DPieChart2.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart2.LegendBkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DaS_Net_3DPieChart2.LegendVisible = True
        Me.DaS_Net_3DPieChart2.LineColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart2.Location = New System.Drawing.Point(413, 12)
        Me.DaS_Net_3DPieChart2.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_3DPieChart2.MiddleBorderLength = 0
        Me.DaS_Net_3DPieChart2.Name = "DaS_Net_3DPieChart2"
        Me.DaS_Net_3DPieChart2.NoPieLine = False
        Me.DaS_Net_3DPieChart2.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart2.OuterBorderLength = 5
        Me.DaS_Net_3DPieChart2.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart2.PieBlackWhiteRate = 0.5!
        Me.DaS_Net_3DPieChart2.PieCenterGradient = True
        Me.DaS_Net_3DPieChart2.PieGradientColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DaS_Net_3DPieChart2.PieGradientRate = 0.9!
        Me.DaS_Net_3DPieChart2.PieTextVisible = True
        Me.DaS_Net_3DPieChart2.PieTransparency = 0.0!
        Me.DaS_Net_3DPieChart2.Precision = 1
        Me.DaS_Net_3DPieChart2.RoundRadius = 10
        Me.DaS_Net_3DPieChart2.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart2.ShadowDepth = 8
        Me.DaS_Net_3DPieChart2.ShadowRate = 0.5!
        Me.DaS_Net_3DPieChart2.Size = New System.Drawing.Size(313, 253)
        Me.DaS_Net_3DPieChart2.TabIndex = 4
        Me.DaS_Net_3DPieChart2.Text = "DaS_Net_3DPieChart2"
        '
        'DaS_Net_3DPieChart3
        '
        Me.DaS_Net_3DPieChart3.BackColor = System.Drawing.Color.SandyBrown
        Me.DaS_Net_3DPieChart3.BackgroundImage = My.Resources.Resources.bird
        Me.DaS_Net_3DPieChart3.BkGradient = True
        Me.DaS_Net_3DPieChart3.BkGradientAngle = 225
        Me.DaS_Net_3DPieChart3.BkGradientColor = System.Drawing.Color.Khaki
        Me.DaS_Net_3DPieChart3.BkGradientRate = 0.5!
        Me.DaS_Net_3DPieChart3.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_BkGradientSingle
        Me.DaS_Net_3DPieChart3.BkShinePosition = 1.0!
        Me.DaS_Net_3DPieChart3.BkTransparency = 0.2!
        Me.DaS_Net_3DPieChart3.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_3DPieChart3.BorderExteriorLength = 0
        Me.DaS_Net_3DPieChart3.BorderGradientAngle = 225
        Me.DaS_Net_3DPieChart3.BorderGradientLightPos1 = 0.8!
        Me.DaS_Net_3DPieChart3.BorderGradientLightPos2 = 1.0!
        Me.DaS_Net_3DPieChart3.BorderGradientRate = 0.5!
        Me.DaS_Net_3DPieChart3.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_BorderGradientTriple
        Me.DaS_Net_3DPieChart3.BorderLightIntermediateBrightness = 0.5!
        Me.DaS_Net_3DPieChart3.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Rectangle
        Me.DaS_Net_3DPieChart3.ControlShadow = False
        Me.DaS_Net_3DPieChart3.DefualtPieBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart3.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart3.InnerBorderLength = 5
        Me.DaS_Net_3DPieChart3.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart3.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart3.LegendVisible = False
        Me.DaS_Net_3DPieChart3.LineColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart3.Location = New System.Drawing.Point(23, 300)
        Me.DaS_Net_3DPieChart3.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_3DPieChart3.MiddleBorderLength = 0
        Me.DaS_Net_3DPieChart3.Name = "DaS_Net_3DPieChart3"
        Me.DaS_Net_3DPieChart3.NoPieLine = True
        Me.DaS_Net_3DPieChart3.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart3.OuterBorderLength = 5
        Me.DaS_Net_3DPieChart3.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart3.PieBlackWhiteRate = 0.75!
        Me.DaS_Net_3DPieChart3.PieCenterGradient = True
        Me.DaS_Net_3DPieChart3.PieGradient = True
        Me.DaS_Net_3DPieChart3.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart3.PieGradientRate = 0.9!
        Me.DaS_Net_3DPieChart3.PieTextVisible = True
        Me.DaS_Net_3DPieChart3.PieTransparency = 0.0!
        Me.DaS_Net_3DPieChart3.Precision = 1
        Me.DaS_Net_3DPieChart3.RoundRadius = 10
        Me.DaS_Net_3DPieChart3.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart3.ShadowDepth = 8
        Me.DaS_Net_3DPieChart3.ShadowRate = 0.5!
        Me.DaS_Net_3DPieChart3.Size = New System.Drawing.Size(306, 290)
        Me.DaS_Net_3DPieChart3.TabIndex = 5
        Me.DaS_Net_3DPieChart3.Text = "DaS_Net_3DPieChart3"
        '
        'DaS_Net_3DPieChart4
        '
        Me.DaS_Net_3DPieChart4.BkGradient = False
        Me.DaS_Net_3DPieChart4.BkGradientAngle = 90
        Me.DaS_Net_3DPieChart4.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.BkGradientRate = 0.5!
        Me.DaS_Net_3DPieChart4.BkGradientType = DASNetPieChart.DAS_BkGradientStyle.DAS_BkGradientSingle
        Me.DaS_Net_3DPieChart4.BkShinePosition = 1.0!
        Me.DaS_Net_3DPieChart4.BkTransparency = 0.0!
        Me.DaS_Net_3DPieChart4.BorderExteriorColor = System.Drawing.Color.MediumAquamarine
        Me.DaS_Net_3DPieChart4.BorderExteriorLength = 1
        Me.DaS_Net_3DPieChart4.BorderGradientAngle = 225
        Me.DaS_Net_3DPieChart4.BorderGradientLightPos1 = 1.0!
        Me.DaS_Net_3DPieChart4.BorderGradientLightPos2 = -1.0!
        Me.DaS_Net_3DPieChart4.BorderGradientRate = 0.5!
        Me.DaS_Net_3DPieChart4.BorderGradientType = DASNetPieChart.DAS_BorderGradientStyle.DAS_BorderGradientSingle
        Me.DaS_Net_3DPieChart4.BorderLightIntermediateBrightness = 0.0!
        Me.DaS_Net_3DPieChart4.BorderShape = DASNetPieChart.DAS_BorderStyle.DAS_Rectangle
        Me.DaS_Net_3DPieChart4.ControlShadow = False
        Me.DaS_Net_3DPieChart4.DefualtPieBkColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart4.InnerBorderLength = 5
        Me.DaS_Net_3DPieChart4.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.LegendBkColor = System.Drawing.Color.Transparent
        Me.DaS_Net_3DPieChart4.LegendVisible = True
        Me.DaS_Net_3DPieChart4.LineColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.Location = New System.Drawing.Point(423, 300)
        Me.DaS_Net_3DPieChart4.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_3DPieChart4.MiddleBorderLength = 0
        Me.DaS_Net_3DPieChart4.Name = "DaS_Net_3DPieChart4"
        Me.DaS_Net_3DPieChart4.NoPieLine = True
        Me.DaS_Net_3DPieChart4.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart4.OuterBorderLength = 5
        Me.DaS_Net_3DPieChart4.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.PieBlackWhiteRate = 0.6!
        Me.DaS_Net_3DPieChart4.PieCenterGradient = True
        Me.DaS_Net_3DPieChart4.PieGradient = True
        Me.DaS_Net_3DPieChart4.PieGradientColor = System.Drawing.Color.White
        Me.DaS_Net_3DPieChart4.PieGradientRate = 0.9!
        Me.DaS_Net_3DPieChart4.PieTextVisible = True
        Me.DaS_Net_3DPieChart4.PieTransparency = 0.0!
        Me.DaS_Net_3DPieChart4.Precision = 1
        Me.DaS_Net_3DPieChart4.RoundRadius = 10
        Me.DaS_Net_3DPieChart4.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_3DPieChart4.ShadowDepth = 8
        Me.DaS_Net_3DPieChart4.ShadowRate = 0.5!
        Me.DaS_Net_3DPieChart4.Size = New System.Drawing.Size(313, 287)
        Me.DaS_Net_3DPieChart4.TabIndex = 6
        Me.DaS_Net_3DPieChart4.Text = "DaS_Net_3DPieChart4"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frm3DPieChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 602)
        Me.ControlBox = False
        Me.Controls.Add(Me.DaS_Net_3DPieChart4)
        Me.Controls.Add(Me.DaS_Net_3DPieChart3)
        Me.Controls.Add(Me.DaS_Net_3DPieChart2)
        Me.Controls.Add(Me.DaS_Net_3DPieChart1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm3DPieChart"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_3DPieChart1 As DASNetPieChart.DAS_Net_3DPieChart
    Friend WithEvents DaS_Net_3DPieChart2 As DASNetPieChart.DAS_Net_3DPieChart
    Friend WithEvents DaS_Net_3DPieChart3 As DASNetPieChart.DAS_Net_3DPieChart
    Friend WithEvents DaS_Net_3DPieChart4 As DASNetPieChart.DAS_Net_3DPieChart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
