''' <summary>
''' Starts the program the way a user does. One test calls the assembly's entry point, and a timer
''' inspects the windows once they are shown. Because End ends the whole process, the theory
''' launches this test assembly under mono as a separate process, which runs EndCheck with the
''' window name.
''' </summary>
Public Class 起動と終了Tests

    <Fact>
    Sub 起動すると投げ下ろしが開き絵が読める()
        OnOwnThread(Sub()
                        Dim opened As 投げ下ろし = Nothing
                        Dim driver As New System.Windows.Forms.Timer With {.Interval = 500}
                        ' The tick stops itself so that it runs once, and it closes the window it
                        ' found so the started program can finish. The final NotNull confirms that
                        ' the tick ran.
                        AddHandler driver.Tick, Sub()
                                                    driver.Stop()
                                                    opened = OpenWindow(Of 投げ下ろし)()
                                                    Assert.True(opened.Visible)
                                                    Assert.NotNull(CType(Find(opened, "PictureBox1"), PictureBox).Image)
                                                    Assert.NotNull(CType(Find(opened, "PictureBox2"), PictureBox).Image)
                                                    Click(opened, "投げ上げへ")
                                                    Assert.NotNull(CType(Find(OpenWindow(Of 投げ上げ)(), "PictureBox1"), PictureBox).Image)
                                                    opened.Close()
                                                End Sub
                        driver.Start()
                        GetType(投げ下ろし).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                        Assert.NotNull(opened)
                    End Sub)
    End Sub

    <Theory>
    <InlineData("投げ下ろし")>
    <InlineData("投げ上げ")>
    Sub Endはプログラムを終える(window As String)
        Dim run = Process.Start(New ProcessStartInfo("mono", $"""{New Uri(GetType(EndCheck).Assembly.CodeBase).LocalPath}"" {window}") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim errors = run.StandardError.ReadToEnd()
        Assert.True(run.WaitForExit(60000))
        ' EndCheck returns 1 if the program survives the End click, so exit code 0 means End ended
        ' it. The process's standard error becomes the failure message.
        Assert.True(run.ExitCode = 0, errors)
    End Sub
End Class
