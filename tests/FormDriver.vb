''' <summary>
''' Drives the program as a user would: opens the main window, clicks its links, ticks a screen's
''' timer, and counts the repaints that charts ask for.
''' </summary>
Friend Module FormDriver

    Friend Function OpenMain() As DemoMDIFrm
        Dim main As New DemoMDIFrm()
        main.Show()
        Return main
    End Function

    ''' <summary>Clicks the link named linkName and hands back the screen it opens, its timer stopped.</summary>
    Friend Function OpenScreen(Of T As Form)(ByVal main As DemoMDIFrm, ByVal linkName As String) As T
        Raise(main.Controls(linkName), "OnClick")
        Dim screen As Form = main.MdiChildren.Single()
        Part(Of Timer)(screen, "Timer1").Enabled = False
        Return CType(screen, T)
    End Function

    ''' <summary>Raises the screen's timer tick, as the running timer does.</summary>
    Friend Sub Tick(ByVal screen As Object)
        Raise(Part(Of Timer)(screen, "Timer1"), "OnTick")
    End Sub

    ''' <summary>The part of a form that its designer declares under name, such as a chart or its timer.</summary>
    Friend Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(owner), T)
    End Function

    ''' <summary>Raises an event through its protected On method, so that the program's Handles clauses run.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal onMethod As String)
        target.GetType().GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>How many times each chart asks to be repainted while action runs.</summary>
    Friend Function Repaints(ByVal charts As Control(), ByVal action As Action) As Integer()
        Dim counts(charts.Length - 1) As Integer
        Dim handlers As New List(Of InvalidateEventHandler)
        For i As Integer = 0 To charts.Length - 1
            Dim k As Integer = i
            handlers.Add(Sub(s, e) counts(k) += 1)
            AddHandler charts(i).Invalidated, handlers(i)
        Next
        action()
        For i As Integer = 0 To charts.Length - 1
            RemoveHandler charts(i).Invalidated, handlers(i)
        Next
        Return counts
    End Function

    ''' <summary>Toggles each check box twice; the chart property named beside it follows it each time.</summary>
    Friend Sub AssertFollows(ByVal chart As Object, ByVal boxes As Dictionary(Of CheckBox, String))
        For Each box As KeyValuePair(Of CheckBox, String) In boxes
            For Each value As Boolean In {Not box.Key.Checked, box.Key.Checked}
                box.Key.Checked = value
                Assert.True(value = CBool(CallByName(chart, box.Value, CallType.Get)), box.Key.Name & " -> " & box.Value)
            Next
        Next
    End Sub

    ''' <summary>Selects each item of the list and then none; read gives expected(i), and the last entry for none.</summary>
    Friend Sub AssertMaps(ByVal list As ComboBox, ByVal read As Func(Of Object), ByVal ParamArray expected As Object())
        Assert.Equal(list.Items.Count + 1, expected.Length)
        For i As Integer = list.Items.Count - 1 To -1 Step -1
            list.SelectedIndex = i
            Assert.Equal(expected(If(i < 0, expected.Length - 1, i)), read())
        Next
    End Sub
End Module
