<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestUtil

    Public Const HashAbc As String = "900150983cd24fb0d6963f7d28e17f72"
    Public Const HashHello As String = "5d41402abc4b2a76b9719d911017c592"

    ''' <summary>A new folder holding a.txt ("abc") and b.txt ("hello").</summary>
    Function NewFolder() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        IO.File.WriteAllText(IO.Path.Combine(dir, "a.txt"), "abc")
        IO.File.WriteAllText(IO.Path.Combine(dir, "b.txt"), "hello")
        Return dir
    End Function

    ''' <summary>Runs the message loop until done() holds, or fails after ten seconds.</summary>
    Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim limit As DateTime = DateTime.Now.AddSeconds(10)
        While Not done()
            Assert.True(DateTime.Now < limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Column col of the last row, which the workers fill last; "" until then.</summary>
    Function LastCell(ByVal lv As ListView, ByVal col As Integer) As String
        If lv.Items.Count = 0 OrElse lv.Items(lv.Items.Count - 1).SubItems.Count <= col Then Return ""
        Return lv.Items(lv.Items.Count - 1).SubItems(col).Text
    End Function

    ''' <summary>The text of each column of each row.</summary>
    Function Rows(ByVal lv As ListView) As String()()
        Return lv.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()).ToArray()
    End Function

End Module
