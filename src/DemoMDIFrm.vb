' Shows one sample chart form at a time as an MDI child that fills this window, and lets the user
' switch between samples through the labels. The NewMDIChild field holds the only open sample. On
' load, an Overview form is opened and its label is marked red. Each label click closes the held
' child, builds the form for that label, then sets that label red after ResetLinkColors turns
' every label blue. ResetLinkColors must run before the red mark, or the new mark would be
' overwritten.
Partial Public Class DemoMDIFrm
    ''' <summary>
    ''' This is the single open sample child, and every handler closes it through this reference. It
    ''' is Nothing only before Load runs and for a moment inside a handler, between closing the old
    ''' child and assigning the new one.
    ''' </summary>
    Private NewMDIChild As Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Every link handler repeats the same steps: close the current sample, open the chosen one
    ''' as a child of this window, make it fill the main area, and mark its link red, the others blue.
    ''' </summary>
    Private Sub lblOverView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOverView.Click
        ' Closing first keeps only one sample open. Without it, the old form would stay open
        ' behind the new one and could no longer be reached through the field.
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New Overview()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        ' The child is sized to the parent's client area before Show, so it opens at that size.
        ' For example, an 800 by 600 client area gives an 800 by 600 child.
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        ' Docking to Fill after Show keeps the child matching the parent's client area when the
        ' parent is resized later.
        NewMDIChild.Dock = DockStyle.Fill
        ' The recolor has to come before the red mark. In the other order, this label would be
        ' turned blue again.
        ResetLinkColors()
        Me.lblOverView.ForeColor = Color.Red
    End Sub

#Region "Load"
    Private Sub DemoMDIFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No child exists yet, so nothing is closed here. ResetLinkColors is not called, so the
        ' other labels keep their designer colors until the first click.
        Me.NewMDIChild = New Overview()
        Me.NewMDIChild.MdiParent = Me
        Me.NewMDIChild.Show()
        Me.NewMDIChild.Dock = DockStyle.Fill
        Me.lblOverView.ForeColor = Color.Red
    End Sub
#End Region

    ''' <summary>
    ''' Sets every link back to blue, so that the link marked red next is the only red one.
    ''' </summary>
    Private Sub ResetLinkColors()
        ' Only controls placed directly on this form are checked. Any Label among them turns blue,
        ' whether or not it has a click handler, and labels inside containers are skipped.
        For Each link As Control In Me.Controls
            If TypeOf link Is Label Then link.ForeColor = Color.Blue
        Next
    End Sub

    ''' <summary>
    ''' This handler follows the same close, create, size, show, dock and recolor order as the
    ''' overview handler, with frmPieChart as the child type.
    ''' </summary>
    Private Sub lblNetPieChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNetPieChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If

        NewMDIChild = New frmPieChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill
        ResetLinkColors()
        Me.lblNetPieChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the same sequence again, here creating frmFlatPieChart.
    ''' </summary>
    Private Sub lblNetFlatPieChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNetFlatPieChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frmFlatPieChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblNetFlatPieChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the same sequence again, here creating frm3DPieChart.
    ''' </summary>
    Private Sub lblNet3DPieChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNet3DPieChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frm3DPieChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblNet3DPieChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the same sequence again, here creating frmBarChart.
    ''' </summary>
    Private Sub lblBarChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBarChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frmBarChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblBarChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the same sequence again, here creating frmFlatBarChart.
    ''' </summary>
    Private Sub lblFlatBarChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFlatBarChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frmFlatBarChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblFlatBarChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the same sequence again, here creating frmXYChart.
    ''' </summary>
    Private Sub lblXYChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblXYChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frmXYChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblXYChart.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' The label is named lblAngleChart, but the child created here is frmAngularChart, following
    ''' the same sequence.
    ''' </summary>
    Private Sub lblAngleChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAngleChart.Click
        If NewMDIChild IsNot Nothing Then
            NewMDIChild.Close()
            NewMDIChild = Nothing
        End If
        NewMDIChild = New frmAngularChart()
        NewMDIChild.MdiParent = Me
        NewMDIChild.StartPosition = FormStartPosition.CenterScreen
        NewMDIChild.Height = Me.ClientSize.Height
        NewMDIChild.Width = Me.ClientSize.Width
        NewMDIChild.Show()
        NewMDIChild.Dock = DockStyle.Fill

        ResetLinkColors()
        Me.lblAngleChart.ForeColor = Color.Red
    End Sub
End Class
