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

    Function Part(ByVal main As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main)
    End Function

    ''' <summary>Every open window other than Form1.</summary>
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

    ''' <summary>
    ''' Runs a step with a recording explorer first on PATH and returns what it was handed.
    ''' </summary>
    Function Explored(ByVal stepTaken As Action) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim record As String = IO.Path.Combine(folder, "handed")
        Dim script As String = IO.Path.Combine(folder, "explorer")
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$*"" > " & record & ".part && mv " & record & ".part " & record & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            stepTaken()
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not IO.File.Exists(record) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Return If(IO.File.Exists(record), IO.File.ReadAllText(record).Trim(), Nothing)
    End Function
End Module
