''' <summary>
''' Drives the compare and list pages of frmNew through their buttons as a user would, then reads
''' each row as path, given hash, computed hash and status. The text-list tests mix a matching line,
''' a file with other content, a missing file and a line too short to parse, and check the row each
''' one yields.
''' </summary>
Public Class ComparePagesTests

    ''' <summary>
    ''' Column 3 holds the status, and the last row is filled last, so a status there means every
    ''' row is done. The form is closed before the rows are read.
    ''' </summary>
    Private Shared Function Compared(ByVal f As frmNew, ByVal lv As ListView) As String()()
        WaitFor(Function() LastCell(lv, 3) <> "")
        f.Close()
        Return Rows(lv)
    End Function

    <Fact>
    Public Sub ComparePageChecksATextListUnderItsFolder()
        Dim dir As String = NewFolder()
        Dim list As String = IO.Path.Combine(dir, "list.md5")
        ' With one header line, a two-character prefix and a two-character suffix, "  " + hash +
        ' "__a.txt" yields the hash and a.txt, which is joined to txtAddDir. The comment and blank
        ' lines make no rows, so these seven lines give four rows.
        IO.File.WriteAllLines(list, {"Title", "# comment", "", "  " & HashAbc & "__a.txt", "  " & HashAbc & "__b.txt", "  " & HashAbc & "__c.txt", "short"})
        Dim f As New frmNew
        f.Show()
        Control.CheckForIllegalCrossThreadCalls = True
        f.tsbComp.PerformClick()
        f.txtSource.Text = list
        f.txtAddDir.Text = dir
        f.txtHeader.Value = 1
        f.txtPre.Value = 2
        f.txtSuf.Value = 2
        f.btnCompare.PerformClick()
        Dim rows As String()() = Compared(f, f.lvCfrFiles)
        Assert.Equal(4, rows.Length)
        Assert.Equal({IO.Path.Combine(dir, "a.txt"), HashAbc, HashAbc, "OK"}, rows(0))
        Assert.Equal({IO.Path.Combine(dir, "b.txt"), HashAbc, HashHello, "File does not match given hash"}, rows(1))
        Assert.Equal({IO.Path.Combine(dir, "c.txt"), HashAbc, "[]", "File not found"}, rows(2))
        ' The too-short line gives a row of error markers rather than stopping the run.
        Assert.Equal({"[Row Error]", "[Row Error]", "[]", "File not found"}, rows(3))
    End Sub

    <Fact>
    Public Sub ComparePageChecksAnXmlListUnderItsFolder()
        Dim dir As String = NewFolder()
        Dim list As String = IO.Path.Combine(dir, "list.xml")
        IO.File.WriteAllText(list, "<?xml version=""1.0""?><!-- list --><Hashes>" &
            "<hash><MD5>" & HashAbc & "</MD5><FileName>a.txt</FileName></hash>" &
            "<hash><MD5>" & HashHello & "</MD5><FileName>" & IO.Path.Combine(dir, "b.txt") & "</FileName></hash></Hashes>")
        Dim f As New frmNew
        f.Show()
        f.tsbComp.PerformClick()
        f.txtSource.Text = list
        f.txtAddDir.Text = dir
        f.btnCompare.PerformClick()
        Dim rows As String()() = Compared(f, f.lvCfrFiles)
        ' a.txt is relative and is joined to txtAddDir, while b.txt is stored with its full path
        ' and kept as it is.
        Assert.Equal({IO.Path.Combine(dir, "a.txt"), HashAbc, HashAbc, "OK"}, rows(0))
        Assert.Equal({IO.Path.Combine(dir, "b.txt"), HashHello, HashHello, "OK"}, rows(1))
    End Sub

    <Fact>
    Public Sub ListPagePastesAndChecksRelativePathsWithItsSpaces()
        Dim dir As String = NewFolder()
        Dim n As String = Environment.NewLine
        Clipboard.SetText("# list" & n & n & HashAbc & "  a.txt" & n & HashAbc & "  b.txt" & n & "short")
        Dim f As New frmNew
        f.Show()
        Control.CheckForIllegalCrossThreadCalls = True
        f.tsbList.PerformClick()
        f.btnPaste.PerformClick()
        f.NumericUpDown1.Value = 2
        f.chkRel.Checked = True
        f.txtPath.Text = dir
        f.btnComp.PerformClick()
        ' NumericUpDown1 is set to the two spaces between hash and name, and chkRel joins each
        ' name to txtPath; the comment and blank lines are skipped, so five lines give three rows.
        Dim rows As String()() = Compared(f, f.lvCfrText)
        Assert.Equal(3, rows.Length)
        Assert.Equal({IO.Path.Combine(dir, "a.txt"), HashAbc, HashAbc, "OK"}, rows(0))
        Assert.Equal({IO.Path.Combine(dir, "b.txt"), HashAbc, HashHello, "File does not match given hash"}, rows(1))
        Assert.Equal("[Row Error]", rows(2)(0))
    End Sub

End Class
