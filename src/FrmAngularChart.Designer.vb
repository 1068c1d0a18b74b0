<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAngularChart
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
        Me.DaS_Net_AngularChart1 = New DasNetDataChart.DAS_Net_AngularChart
        Me.ChkScaleVisible = New System.Windows.Forms.CheckBox
        Me.chkDisplayPnt = New System.Windows.Forms.CheckBox
        Me.ChkGridVisible = New System.Windows.Forms.CheckBox
        Me.ChkLegendVisible = New System.Windows.Forms.CheckBox
        Me.ChkFooterVisible = New System.Windows.Forms.CheckBox
        Me.ChkHeaderVisible = New System.Windows.Forms.CheckBox
        Me.chkShadow = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CmbPntSyle = New System.Windows.Forms.ComboBox
        Me.CmbLegend = New System.Windows.Forms.ComboBox
        Me.ChkOnlyChartArea = New System.Windows.Forms.CheckBox
        Me.ChkBKGradientMode = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ChkAuxVisible = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'DaS_Net_AngularChart1
        '
        Me.DaS_Net_AngularChart1.AngleMax = 360
        Me.DaS_Net_AngularChart1.AngleMin = 0
        Me.DaS_Net_AngularChart1.AngleScaleMaxVisible = True
        Me.DaS_Net_AngularChart1.AngleScaleMinVisible = False
        Me.DaS_Net_AngularChart1.AuxColor = System.Drawing.Color.Black
        Me.DaS_Net_AngularChart1.AuxFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_AngularChart1.BkGradient = True
        Me.DaS_Net_AngularChart1.BkGradientAngle = 90
        Me.DaS_Net_AngularChart1.BkGradientColor = System.Drawing.Color.White
        Me.DaS_Net_AngularChart1.BkGradientRate = 0.5!
        Me.DaS_Net_AngularChart1.BkGradientType = DasNetDataChart.DAS_BkGradientStyle.BkType_LeftUp
        Me.DaS_Net_AngularChart1.BkRestrictedToChartPanel = True
        Me.DaS_Net_AngularChart1.BkShinePosition = 1
        Me.DaS_Net_AngularChart1.BkTransparency = 0
        Me.DaS_Net_AngularChart1.BorderExteriorColor = System.Drawing.Color.Blue
        Me.DaS_Net_AngularChart1.BorderExteriorLength = 0
        Me.DaS_Net_AngularChart1.BorderGradientAngle = 225
        Me.DaS_Net_AngularChart1.BorderGradientLightPos1 = 1
        Me.DaS_Net_AngularChart1.BorderGradientLightPos2 = -1
        Me.DaS_Net_AngularChart1.BorderGradientRate = 0.5!
        Me.DaS_Net_AngularChart1.BorderGradientType = DasNetDataChart.DAS_BorderGradientStyle.BorderType_Linear2
        Me.DaS_Net_AngularChart1.BorderLightIntermediateBrightness = 0
        Me.DaS_Net_AngularChart1.BorderShape = DasNetDataChart.DAS_BorderStyle.Border_Rect
        Me.DaS_Net_AngularChart1.ChartPanelBackColor = System.Drawing.Color.Silver
        Me.DaS_Net_AngularChart1.ChartPanelBkTransparency = 0
        Me.DaS_Net_AngularChart1.Clockwise = True
        Me.DaS_Net_AngularChart1.ControlShadow = True
        Me.DaS_Net_AngularChart1.FooterColor = System.Drawing.Color.Black
        Me.DaS_Net_AngularChart1.FooterFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_AngularChart1.FooterTitle = "Notes: this is an Angular Chart Sample"
        Me.DaS_Net_AngularChart1.FooterVisible = False
        Me.DaS_Net_AngularChart1.GridColor = System.Drawing.Color.Gray
        Me.DaS_Net_AngularChart1.GridStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.DaS_Net_AngularChart1.GridVisible = True
        Me.DaS_Net_AngularChart1.HeaderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DaS_Net_AngularChart1.HeaderFont = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaS_Net_AngularChart1.HeaderTitle = "Angular Chart Sample"
        Me.DaS_Net_AngularChart1.HeaderVisible = True
        Me.DaS_Net_AngularChart1.LegendBkColor = System.Drawing.Color.White
        Me.DaS_Net_AngularChart1.InnerBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_AngularChart1.InnerBorderLength = 5
        Me.DaS_Net_AngularChart1.InnerBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_AngularChart1.LegendPosition = DasNetDataChart.DAS_LegendPosition.Legend_Bottom
        Me.DaS_Net_AngularChart1.LegendVisible = True
        Me.DaS_Net_AngularChart1.Location = New System.Drawing.Point(12, 12)
        Me.DaS_Net_AngularChart1.MiddleBorderColor = System.Drawing.Color.Gray
        Me.DaS_Net_AngularChart1.MiddleBorderLength = 0
        Me.DaS_Net_AngularChart1.Name = "DaS_Net_AngularChart1"
        Me.DaS_Net_AngularChart1.OuterBorderDarkColor = System.Drawing.Color.DimGray
        Me.DaS_Net_AngularChart1.OuterBorderLength = 5
        Me.DaS_Net_AngularChart1.OuterBorderLightColor = System.Drawing.Color.White
        Me.DaS_Net_AngularChart1.Precision = 0
        Me.DaS_Net_AngularChart1.QuadrantTickerNum = 2
        Me.DaS_Net_AngularChart1.QuantityMax = 100
        Me.DaS_Net_AngularChart1.QuantityMin = 0
        Me.DaS_Net_AngularChart1.QuantityTickerNum = 5
        Me.DaS_Net_AngularChart1.RoundRadius = 10
        Me.DaS_Net_AngularChart1.ScaleColor = System.Drawing.Color.Black
        Me.DaS_Net_AngularChart1.ScaleVisible = True
        Me.DaS_Net_AngularChart1.ShadowColor = System.Drawing.Color.DimGray
        Me.DaS_Net_AngularChart1.ShadowDepth = 8
        Me.DaS_Net_AngularChart1.ShadowRate = 0.5!
        Me.DaS_Net_AngularChart1.ShowAuxTexts = True
        Me.DaS_Net_AngularChart1.Size = New System.Drawing.Size(521, 505)
        Me.DaS_Net_AngularChart1.TabIndex = 0
        Me.DaS_Net_AngularChart1.Text = "DaS_Net_AngularChart1"
        Me.DaS_Net_AngularChart1.ZeroAngle = 90
        '
        'ChkScaleVisible
        '
        Me.ChkScaleVisible.Checked = True
        Me.ChkScaleVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkScaleVisible.Location = New System.Drawing.Point(539, 164)
        Me.ChkScaleVisible.Name = "ChkScaleVisible"
        Me.ChkScaleVisible.Size = New System.Drawing.Size(133, 16)
        Me.ChkScaleVisible.TabIndex = 41
        Me.ChkScaleVisible.Text = "Scale Visible"
        '
        'chkDisplayPnt
        '
        Me.chkDisplayPnt.Checked = True
        Me.chkDisplayPnt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayPnt.Location = New System.Drawing.Point(539, 142)
        Me.chkDisplayPnt.Name = "chkDisplayPnt"
        Me.chkDisplayPnt.Size = New System.Drawing.Size(133, 16)
        Me.chkDisplayPnt.TabIndex = 39
        Me.chkDisplayPnt.Text = "Show Points"
        '
        'ChkGridVisible
        '
        Me.ChkGridVisible.Checked = True
        Me.ChkGridVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGridVisible.Location = New System.Drawing.Point(539, 120)
        Me.ChkGridVisible.Name = "ChkGridVisible"
        Me.ChkGridVisible.Size = New System.Drawing.Size(133, 16)
        Me.ChkGridVisible.TabIndex = 38
        Me.ChkGridVisible.Text = "Grid Visible"
        '
        'ChkLegendVisible
        '
        Me.ChkLegendVisible.Checked = True
        Me.ChkLegendVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLegendVisible.Location = New System.Drawing.Point(539, 98)
        Me.ChkLegendVisible.Name = "ChkLegendVisible"
        Me.ChkLegendVisible.Size = New System.Drawing.Size(133, 16)
        Me.ChkLegendVisible.TabIndex = 37
        Me.ChkLegendVisible.Text = "Legend Visible"
        '
        'ChkFooterVisible
        '
        Me.ChkFooterVisible.Location = New System.Drawing.Point(539, 76)
        Me.ChkFooterVisible.Name = "ChkFooterVisible"
        Me.ChkFooterVisible.Size = New System.Drawing.Size(133, 16)
        Me.ChkFooterVisible.TabIndex = 36
        Me.ChkFooterVisible.Text = "Footer Visible"
        '
        'ChkHeaderVisible
        '
        Me.ChkHeaderVisible.Checked = True
        Me.ChkHeaderVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkHeaderVisible.Location = New System.Drawing.Point(539, 54)
        Me.ChkHeaderVisible.Name = "ChkHeaderVisible"
        Me.ChkHeaderVisible.Size = New System.Drawing.Size(133, 16)
        Me.ChkHeaderVisible.TabIndex = 35
        Me.ChkHeaderVisible.Text = "Header Visible"
        '
        'chkShadow
        '
        Me.chkShadow.Checked = True
        Me.chkShadow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShadow.Location = New System.Drawing.Point(539, 186)
        Me.chkShadow.Name = "chkShadow"
        Me.chkShadow.Size = New System.Drawing.Size(133, 20)
        Me.chkShadow.TabIndex = 44
        Me.chkShadow.Text = "Shadow"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"BorderType_None", "BorderType_Flat", "BorderType_Ring", "BorderType_Linear", "BorderType_Linear2", "BorderType_Path"})
        Me.ComboBox1.Location = New System.Drawing.Point(539, 234)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(133, 21)
        Me.ComboBox1.TabIndex = 43
        Me.ComboBox1.Text = "BorderType_None"
        '
        'CmbPntSyle
        '
        Me.CmbPntSyle.Items.AddRange(New Object() {"BPTS_NONE", "BPTS_CIRCLE", "BPTS_SOLIDCIRCLE", "BPTS_BALL", "BPTS_SQURE", "BPTS_SOLIDSQURE", "BPTS_GRADIENTSQURE", "BPTS_DIAMOND", "BPTS_SOLIDDIAMOND", "BPTS_GRADIENTDIAMOND", "BPTS_TRIANGLEUP", "BPTS_TRIANGLEDOWN", "BPTS_SOLIDTRIANGLEUP", "BPTS_SOLIDTRIANGLEDOWN", "BPTS_GRADIENTTRIANGLEUP", "BPTS_GRADIENTTRIANGLEDOWN", "BPTS_STAR", "BPTS_X", "BPTS_PLUS", "BPTS_MINUS", "BPTS_VERTICAL"})
        Me.CmbPntSyle.Location = New System.Drawing.Point(539, 293)
        Me.CmbPntSyle.Name = "CmbPntSyle"
        Me.CmbPntSyle.Size = New System.Drawing.Size(133, 21)
        Me.CmbPntSyle.TabIndex = 46
        Me.CmbPntSyle.Text = "BPTS_BALL"
        '
        'CmbLegend
        '
        Me.CmbLegend.Items.AddRange(New Object() {"Legend_Left", "Legend_Right", "Legend_Top", "Legend_Bottom", "Legend_Inner"})
        Me.CmbLegend.Location = New System.Drawing.Point(539, 261)
        Me.CmbLegend.Name = "CmbLegend"
        Me.CmbLegend.Size = New System.Drawing.Size(133, 21)
        Me.CmbLegend.TabIndex = 45
        Me.CmbLegend.Text = "Legend_Bottom"
        '
        'ChkOnlyChartArea
        '
        Me.ChkOnlyChartArea.Checked = True
        Me.ChkOnlyChartArea.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkOnlyChartArea.Location = New System.Drawing.Point(539, 32)
        Me.ChkOnlyChartArea.Name = "ChkOnlyChartArea"
        Me.ChkOnlyChartArea.Size = New System.Drawing.Size(141, 16)
        Me.ChkOnlyChartArea.TabIndex = 48
        Me.ChkOnlyChartArea.Text = "Only Chart Area"
        '
        'ChkBKGradientMode
        '
        Me.ChkBKGradientMode.Checked = True
        Me.ChkBKGradientMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBKGradientMode.Location = New System.Drawing.Point(539, 12)
        Me.ChkBKGradientMode.Name = "ChkBKGradientMode"
        Me.ChkBKGradientMode.Size = New System.Drawing.Size(141, 16)
        Me.ChkBKGradientMode.TabIndex = 47
        Me.ChkBKGradientMode.Text = "Background Gradient"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'ChkAuxVisible
        '
        Me.ChkAuxVisible.Checked = True
        Me.ChkAuxVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAuxVisible.Location = New System.Drawing.Point(539, 208)
        Me.ChkAuxVisible.Name = "ChkAuxVisible"
        Me.ChkAuxVisible.Size = New System.Drawing.Size(133, 20)
        Me.ChkAuxVisible.TabIndex = 49
        Me.ChkAuxVisible.Text = "Aux Text Visible"
        '
        'frmAngularChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 538)
        Me.ControlBox = False
        Me.Controls.Add(Me.ChkAuxVisible)
        Me.Controls.Add(Me.ChkOnlyChartArea)
        Me.Controls.Add(Me.ChkBKGradientMode)
        Me.Controls.Add(Me.CmbPntSyle)
        Me.Controls.Add(Me.CmbLegend)
        Me.Controls.Add(Me.chkShadow)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ChkScaleVisible)
        Me.Controls.Add(Me.chkDisplayPnt)
        Me.Controls.Add(Me.ChkGridVisible)
        Me.Controls.Add(Me.ChkLegendVisible)
        Me.Controls.Add(Me.ChkFooterVisible)
        Me.Controls.Add(Me.ChkHeaderVisible)
        Me.Controls.Add(Me.DaS_Net_AngularChart1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAngularChart"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DaS_Net_AngularChart1 As DasNetDataChart.DAS_Net_AngularChart
    Friend WithEvents ChkScaleVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayPnt As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGridVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLegendVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFooterVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkHeaderVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkShadow As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbPntSyle As System.Windows.Forms.ComboBox
    Friend WithEvents CmbLegend As System.Windows.Forms.ComboBox
    Friend WithEvents ChkOnlyChartArea As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBKGradientMode As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ChkAuxVisible As System.Windows.Forms.CheckBox

End Class
