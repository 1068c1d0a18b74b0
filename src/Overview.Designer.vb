<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Overview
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
        Me.lblOverview = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblOverview
        '
        Me.lblOverview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOverview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview.Location = New System.Drawing.Point(0, 0)
        Me.lblOverview.Name = "lblOverview"
        Me.lblOverview.Padding = New System.Windows.Forms.Padding(16)
        Me.lblOverview.Size = New System.Drawing.Size(766, 602)
        Me.lblOverview.TabIndex = 0
        Me.lblOverview.Text = "Chart Demo" & vbCrLf & vbCrLf & _
            "The links on the left open the samples, each animated by a timer:" & vbCrLf & vbCrLf & _
            "Pie Chart - sixteen pie charts" & vbCrLf & _
            "Flat Pie Chart - five flat pie charts" & vbCrLf & _
            "3D Pie Chart - four 3D pie charts" & vbCrLf & _
            "Bar Chart - nine bar charts, grouped and single" & vbCrLf & _
            "Flat Bar Chart - three flat bar charts with curves, and an option panel" & vbCrLf & _
            "X-Y Chart - three X-Y charts of sine and cosine curves, and an option panel" & vbCrLf & _
            "Angular Chart - an angular chart of three curves, and an option panel"
        '
        'Overview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 602)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblOverview)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Overview"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOverview As System.Windows.Forms.Label
End Class
