''' <summary>
''' Starts the built program in a child process, and checks that each toolbar button of frmNew shows
''' just its own page and that Quit disposes the form.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MD5Checker.exe")
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' A missing main form or resource ends the program at once.
            Assert.False(p.WaitForExit(5000))
            ' The process is ended so that it does not outlive the test.
            p.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub ToolbarShowsEachPageAndQuitCloses()
        Dim f As New frmNew
        f.Show()
        Dim pages As New Dictionary(Of ToolStripButton, TabPage) From {
            {f.tsbString, f.tabString}, {f.tsbSingle, f.tabSingle}, {f.tsbFile, f.tabFile},
            {f.tsbComp, f.tabComp}, {f.tsbList, f.tabList}}
        For Each button As ToolStripButton In pages.Keys
            button.PerformClick()
            For Each page As TabPage In f.mainTab.TabPages
                ' Only the page paired with the clicked button may be visible.
                Assert.Equal(page Is pages(button), page.Visible)
            Next
        Next
        f.tsbQuit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
