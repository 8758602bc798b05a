''' <summary>
''' Checks the three hashing pages of frmNew: hashing a string, one file, or a list of files, then
''' switching to uppercase, copying, pasting and clearing.
''' </summary>
Public Class HashPagesTests

    <Fact>
    Public Sub StringPageHashesTogglesCaseCopiesPastesAndClears()
        Dim f As New frmNew
        f.Show()
        f.tsbString.PerformClick()
        f.txtUserText.Text = "abc"
        f.btnHaStr.PerformClick()
        Assert.Equal(HashAbc, f.txtString.Text)
        ' Once a hash is shown, the hash button reads Compare.
        Assert.Equal("Compare", f.btnHaStr.Text)
        f.chkUpper.Checked = True
        ' Ticking uppercase changes the shown hash at once, without hashing again.
        Assert.Equal(HashAbc.ToUpper, f.txtString.Text)
        f.btnCpyStr.PerformClick()
        Assert.Equal(HashAbc.ToUpper, Clipboard.GetText())
        f.btnClrHash.PerformClick()
        Assert.Equal("", f.txtString.Text)
        ' With the hash box empty the copy button turns into Paste, so the next click fills the
        ' box from the clipboard.
        Assert.Equal("Paste", f.btnCpyStr.Text)
        f.btnCpyStr.PerformClick()
        Assert.Equal(HashAbc.ToUpper, f.txtString.Text)
        f.btnClrText.PerformClick()
        Assert.Equal("", f.txtUserText.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SingleFilePageHashesTogglesCaseCopiesPastesAndClears()
        Dim file As String = IO.Path.Combine(NewFolder(), "a.txt")
        Dim f As New frmNew
        f.Show()
        f.tsbSingle.PerformClick()
        f.txtFileSingle.Text = file
        f.btnHashSingle.PerformClick()
        Assert.Equal(HashAbc, f.txtMD5Single.Text)
        Assert.Equal("Compare", f.btnHashSingle.Text)
        f.chkUpperFile.Checked = True
        Assert.Equal(HashAbc.ToUpper, f.txtMD5Single.Text)
        f.btnClipSingle.PerformClick()
        Assert.Equal(HashAbc.ToUpper, Clipboard.GetText())
        f.btnClearFile.PerformClick()
        ' Clearing the file page empties both the path and the hash, while the clipboard keeps the
        ' uppercase hash that is pasted back below.
        Assert.Equal("", f.txtFileSingle.Text)
        Assert.Equal("", f.txtMD5Single.Text)
        f.btnClipSingle.PerformClick()
        Assert.Equal(HashAbc.ToUpper, f.txtMD5Single.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MultipleFilesPageRemovesHashesAndCopies()
        Dim dir As String = NewFolder()
        Dim f As New frmNew
        f.Show()
        Control.CheckForIllegalCrossThreadCalls = True
        f.tsbFile.PerformClick()
        For Each name As String In {"a.txt", "b.txt", "a.txt"}
            f.lvFiles.Items.Add(IO.Path.Combine(dir, name))
        Next
        ' The third item repeats a.txt; removing the selected one leaves a.txt and b.txt.
        f.lvFiles.Items(2).Selected = True
        f.cmdRem.PerformClick()
        f.btnHafiles.PerformClick()
        ' A 32-character second column on the last row means the whole list is hashed.
        WaitFor(Function() LastCell(f.lvFiles, 1).Length = 32)
        Assert.Equal(2, f.lvFiles.Items.Count)
        f.chkPath.Checked = False
        f.btnCopy.PerformClick()
        ' Without paths each line is the hash, one space and the bare file name, and the last line
        ' also ends in a newline.
        Assert.Equal(HashAbc & " a.txt" & Environment.NewLine & HashHello & " b.txt" & Environment.NewLine, Clipboard.GetText())
        f.chkPath.Checked = True
        f.btnCopy.PerformClick()
        Assert.StartsWith(HashAbc & " " & IO.Path.Combine(dir, "a.txt") & Environment.NewLine, Clipboard.GetText())
        f.Close()
    End Sub

End Class
