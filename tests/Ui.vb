<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a user does: the tab that holds a control is brought to front before the
''' control is clicked, and every window the click opens is closed again afterwards.
''' </summary>
Friend Module Ui

    Function MainWindow() As Form1
        Dim main As New Form1()
        main.Show()
        Return main
    End Function

    Sub Press(ByVal main As Form1, ByVal control As Control)
        Dim page As Control = control.Parent
        While page IsNot Nothing AndAlso Not TypeOf page Is TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then main.TabControl1.SelectedTab = page
        CObj(control).PerformClick()
    End Sub

    ''' <summary>Every open window other than Form1, by its title.</summary>
    Function OtherWindows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(w) Not TypeOf w Is Form1).ToList()
    End Function

    Sub CloseAll()
        For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
            w.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs a step that may wait on a modal message box, closing each window but Form1 that
    ''' comes up meanwhile, and returns their titles.
    ''' </summary>
    Function Answering(ByVal stepTaken As Action) As List(Of String)
        Dim titles As New List(Of String)
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    For Each w As Form In OtherWindows()
                                        titles.Add(w.Text)
                                        w.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            stepTaken()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return titles
    End Function
End Module
