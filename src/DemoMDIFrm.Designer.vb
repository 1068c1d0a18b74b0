Partial Public Class DemoMDIFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents lblOverView As System.Windows.Forms.Label
    Friend WithEvents PicMenu As System.Windows.Forms.PictureBox
    Friend WithEvents lblNetPieChart As System.Windows.Forms.Label
    Friend WithEvents lblNetFlatPieChart As System.Windows.Forms.Label
    Friend WithEvents lblNet3DPieChart As System.Windows.Forms.Label
    Friend WithEvents lblBarChart As System.Windows.Forms.Label
    Friend WithEvents lblFlatBarChart As System.Windows.Forms.Label
    Friend WithEvents lblXYChart As System.Windows.Forms.Label
    Friend WithEvents lblAngleChart As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DemoMDIFrm))
        Me.PicMenu = New System.Windows.Forms.PictureBox()
        Me.lblOverView = New System.Windows.Forms.Label()
        Me.lblNetPieChart = New System.Windows.Forms.Label()
        Me.lblNetFlatPieChart = New System.Windows.Forms.Label()
        Me.lblNet3DPieChart = New System.Windows.Forms.Label()
        Me.lblBarChart = New System.Windows.Forms.Label()
        Me.lblFlatBarChart = New System.Windows.Forms.Label()
        Me.lblXYChart = New System.Windows.Forms.Label()
        Me.lblAngleChart = New System.Windows.Forms.Label()
        CType(Me.PicMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicMenu
        '
        Me.PicMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicMenu.Location = New System.Drawing.Point(0, 0)
        Me.PicMenu.Name = "PicMenu"
        Me.PicMenu.Size = New System.Drawing.Size(112, 641)
        Me.PicMenu.TabIndex = 1
        Me.PicMenu.TabStop = False
        '
        'lblOverView
        '
        Me.lblOverView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverView.ForeColor = System.Drawing.Color.Blue
        Me.lblOverView.Location = New System.Drawing.Point(8, 24)
        Me.lblOverView.Name = "lblOverView"
        Me.lblOverView.Size = New System.Drawing.Size(80, 16)
        Me.lblOverView.TabIndex = 2
        Me.lblOverView.Text = "Overview"
        '
        'lblNetPieChart
        '
        Me.lblNetPieChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetPieChart.ForeColor = System.Drawing.Color.Blue
        Me.lblNetPieChart.Location = New System.Drawing.Point(8, 64)
        Me.lblNetPieChart.Name = "lblNetPieChart"
        Me.lblNetPieChart.Size = New System.Drawing.Size(80, 24)
        Me.lblNetPieChart.TabIndex = 4
        Me.lblNetPieChart.Text = "Pie Chart"
        '
        'lblNetFlatPieChart
        '
        Me.lblNetFlatPieChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetFlatPieChart.ForeColor = System.Drawing.Color.Blue
        Me.lblNetFlatPieChart.Location = New System.Drawing.Point(8, 104)
        Me.lblNetFlatPieChart.Name = "lblNetFlatPieChart"
        Me.lblNetFlatPieChart.Size = New System.Drawing.Size(88, 23)
        Me.lblNetFlatPieChart.TabIndex = 5
        Me.lblNetFlatPieChart.Text = "Flat Pie Chart"
        '
        'lblNet3DPieChart
        '
        Me.lblNet3DPieChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNet3DPieChart.ForeColor = System.Drawing.Color.Blue
        Me.lblNet3DPieChart.Location = New System.Drawing.Point(8, 144)
        Me.lblNet3DPieChart.Name = "lblNet3DPieChart"
        Me.lblNet3DPieChart.Size = New System.Drawing.Size(100, 23)
        Me.lblNet3DPieChart.TabIndex = 6
        Me.lblNet3DPieChart.Text = "3D Pie Chart"
        '
        'lblBarChart
        '
        Me.lblBarChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBarChart.ForeColor = System.Drawing.Color.Blue
        Me.lblBarChart.Location = New System.Drawing.Point(8, 184)
        Me.lblBarChart.Name = "lblBarChart"
        Me.lblBarChart.Size = New System.Drawing.Size(100, 23)
        Me.lblBarChart.TabIndex = 7
        Me.lblBarChart.Text = "Bar Chart"
        '
        'lblFlatBarChart
        '
        Me.lblFlatBarChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlatBarChart.ForeColor = System.Drawing.Color.Blue
        Me.lblFlatBarChart.Location = New System.Drawing.Point(8, 224)
        Me.lblFlatBarChart.Name = "lblFlatBarChart"
        Me.lblFlatBarChart.Size = New System.Drawing.Size(100, 23)
        Me.lblFlatBarChart.TabIndex = 8
        Me.lblFlatBarChart.Text = "Flat Bar Chart"
        '
        'lblXYChart
        '
        Me.lblXYChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXYChart.ForeColor = System.Drawing.Color.Blue
        Me.lblXYChart.Location = New System.Drawing.Point(8, 264)
        Me.lblXYChart.Name = "lblXYChart"
        Me.lblXYChart.Size = New System.Drawing.Size(96, 24)
        Me.lblXYChart.TabIndex = 9
        Me.lblXYChart.Text = "X-Y Chart"
        '
        'lblAngleChart
        '
        Me.lblAngleChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngleChart.ForeColor = System.Drawing.Color.Blue
        Me.lblAngleChart.Location = New System.Drawing.Point(8, 304)
        Me.lblAngleChart.Name = "lblAngleChart"
        Me.lblAngleChart.Size = New System.Drawing.Size(88, 16)
        Me.lblAngleChart.TabIndex = 10
        Me.lblAngleChart.Text = "Angular Chart"
        '
        'DemoMDIFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(923, 641)
        Me.Controls.Add(Me.lblAngleChart)
        Me.Controls.Add(Me.lblXYChart)
        Me.Controls.Add(Me.lblFlatBarChart)
        Me.Controls.Add(Me.lblBarChart)
        Me.Controls.Add(Me.lblNet3DPieChart)
        Me.Controls.Add(Me.lblNetFlatPieChart)
        Me.Controls.Add(Me.lblNetPieChart)
        Me.Controls.Add(Me.lblOverView)
        Me.Controls.Add(Me.PicMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "DemoMDIFrm"
        Me.Text = "Dragonfly Chart .Net Demo"
        CType(Me.PicMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
