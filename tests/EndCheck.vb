''' <summary>
''' End ends the whole process, so the End tests start this program as a process of its own: it runs
''' the program's own start, goes to the window named by its argument, and clicks End there. It
''' exits with 1 if the program is still running after that.
''' </summary>
Module EndCheck

    Function Main(args As String()) As Integer
        Dim driver As New System.Windows.Forms.Timer With {.Interval = 500}
        AddHandler driver.Tick, Sub()
                                    driver.Stop()
                                    Dim window As Form = OpenWindow(Of 投げ下ろし)()
                                    If args(0) = "投げ上げ" Then
                                        Click(window, "投げ上げへ")
                                        window = OpenWindow(Of 投げ上げ)()
                                    End If
                                    Click(window, "end1")
                                    Environment.Exit(1)
                                End Sub
        driver.Start()
        GetType(投げ下ろし).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Return 1
    End Function
End Module
