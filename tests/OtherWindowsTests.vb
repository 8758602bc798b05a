''' <summary>
''' Checks the other windows: the about box's labels and links, the file results and compare windows
''' hashing on their own once shown, and the progress window closing after its worker's flag is
''' cleared.
''' </summary>
Public Class OtherWindowsTests

    <Fact>
    Public Sub AboutBoxShowsVersionsAndLinkTargets()
        Dim f As New frmAbout
        f.Show()
        Assert.Equal(Application.ProductVersion, f.lblver.Text)
        Assert.Equal("Running on .NET FrameWork " & Environment.Version.ToString, f.lblframe.Text)
        Assert.Contains("http:\\www.softwarehome.example\software#md5checker", f.LinkLabel1.Links.Cast(Of LinkLabel.Link).Select(Function(l) CStr(l.LinkData)))
        Assert.Contains("mailto:md5checker@softwarehome.example", f.LinkLabel2.Links.Cast(Of LinkLabel.Link).Select(Function(l) CStr(l.LinkData)))
        ' Exactly one link of the credit label carries data, and its span must cover the credited
        ' name.
        Dim credit As LinkLabel.Link = f.llblCred.Links.Cast(Of LinkLabel.Link).Single(Function(l) l.LinkData IsNot Nothing)
        Assert.Equal("QuanoTo", f.llblCred.Text.Substring(credit.Start, credit.Length))
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub FileResultsWindowHashesItsFilesAndCopies()
        Dim dir As String = NewFolder()
        Dim f As New frmFileRes
        ' The files are set before Show, and nothing else starts the work; the enabled copy button
        ' is taken as the sign that it has ended.
        f.FilesToHash = {IO.Path.Combine(dir, "a.txt"), IO.Path.Combine(dir, "b.txt")}
        ' The worker thread must leave the controls to the form's thread.
        Control.CheckForIllegalCrossThreadCalls = True
        f.Show()
        WaitFor(Function() f.btnCopy.Enabled)
        Assert.Equal({IO.Path.Combine(dir, "a.txt"), HashAbc}, Rows(f.lvMain)(0))
        Assert.Equal({IO.Path.Combine(dir, "b.txt"), HashHello}, Rows(f.lvMain)(1))
        f.btnCopy.PerformClick()
        Assert.Equal(HashAbc & " " & IO.Path.Combine(dir, "a.txt") & Environment.NewLine &
                     HashHello & " " & IO.Path.Combine(dir, "b.txt") & Environment.NewLine, Clipboard.GetText())
        f.Close()
    End Sub

    <Fact>
    Public Sub CompareWindowVerifiesEachFile()
        Dim dir As String = NewFolder()
        ' Row 0 of the array holds the paths and row 1 the expected hashes, one column per file.
        Dim files(,) As String = {{IO.Path.Combine(dir, "a.txt"), IO.Path.Combine(dir, "b.txt"), IO.Path.Combine(dir, "c.txt")},
                                  {HashAbc, HashAbc, HashAbc}}
        Dim f As New frmComp(files)
        Control.CheckForIllegalCrossThreadCalls = True
        f.Show()
        WaitFor(Function() f.lblWait.Text.StartsWith("Hashing complete"))
        Dim result As String()() = Rows(f.lvMain)
        Assert.Equal({files(0, 0), "OK", HashAbc, HashAbc}, result(0))
        Assert.Equal({files(0, 1), "File does not match given hash", HashAbc, HashHello}, result(1))
        ' This window's rows read path, status, expected, computed, and a missing file leaves the
        ' computed column empty rather than "[]".
        Assert.Equal({files(0, 2), "File not found", HashAbc, ""}, result(2))
        f.Close()
    End Sub

    <Fact>
    Public Sub ProgressWindowClosesOnceTheWorkerStops()
        Dim worker As New MD5Core With {.WorkerActive = True}
        Dim f As New frmProgress(worker)
        f.Show()
        ' The window must still be open a second after showing while the flag stays True.
        Dim shown As DateTime = DateTime.Now.AddSeconds(1)
        WaitFor(Function() DateTime.Now > shown)
        Assert.False(f.IsDisposed)
        worker.WorkerActive = False
        ' Clearing the flag must close and dispose the window within WaitFor's ten seconds.
        WaitFor(Function() f.IsDisposed)
    End Sub

End Class
