<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module FormDriver
    ''' <summary>
    ''' The tests read this file back after each click to see what the form wrote.
    ''' </summary>
    Friend ReadOnly MapIni As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "map.ini")

    ' Selects the button's tab and clicks it, closing each message box that the click opens.
    Friend Sub ClickClosingMessages(form As Form1, tab As Integer, button As Button)
        form.TabControl1.SelectedIndex = tab
        ' Ticks while PerformClick is still running and closes every open form except the tested
        ' one, so a dialog can't hold the test.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the collection first, because closing a form
                                    ' removes it from OpenForms during the loop.
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If open IsNot form Then open.Close()
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
    End Sub
End Module
