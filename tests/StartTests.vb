<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The main window: what it shows at start, and what its links open.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheOverviewInsideTheMainWindow()
        ' Each test disposes its main window when done, and the assembly attribute keeps tests
        ' from running in parallel.
        Using main As DemoMDIFrm = OpenMain()
            Assert.True(main.IsMdiContainer)
            Assert.IsType(Of Overview)(main.MdiChildren.Single())
            Assert.Equal(Color.Red, main.lblOverView.ForeColor)
            Assert.Equal(Color.Blue, main.lblNetPieChart.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub EachLinkReplacesTheSampleShownWithItsOwn()
        ' The overview link comes last, so each chart opens in turn and the loop ends showing the
        ' overview, as at start.
        Dim links As New Dictionary(Of String, Type) From {
            {"lblNetPieChart", GetType(frmPieChart)}, {"lblNetFlatPieChart", GetType(frmFlatPieChart)},
            {"lblNet3DPieChart", GetType(frm3DPieChart)}, {"lblBarChart", GetType(frmBarChart)},
            {"lblFlatBarChart", GetType(frmFlatBarChart)}, {"lblXYChart", GetType(frmXYChart)},
            {"lblAngleChart", GetType(frmAngularChart)}, {"lblOverView", GetType(Overview)}}
        Using main As DemoMDIFrm = OpenMain()
            For Each link As KeyValuePair(Of String, Type) In links
                ' Single throws unless exactly one child is open, so a click that leaves two
                ' children or none fails here.
                Dim shown As Form = main.MdiChildren.Single()
                Raise(main.Controls(link.Key), "OnClick")
                ' The child saved before the click must now be disposed, not merely hidden behind
                ' the new one.
                Assert.True(shown.IsDisposed, link.Key & " closes the sample shown")
                Dim opened As Form = main.MdiChildren.Single()
                Assert.IsType(link.Value, opened)
                Assert.Equal(DockStyle.Fill, opened.Dock)
                ' Only the clicked link is checked for red; the previous link's colour is not
                ' asserted.
                Assert.Equal(Color.Red, main.Controls(link.Key).ForeColor)
            Next
        End Using
    End Sub
End Class
