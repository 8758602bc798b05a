' Computes and checks hashes in one window: for a typed string, for one file, for a list of files,
' and against lists of expected hashes read from a text, .md5 or XML file or pasted from the
' clipboard. Click handlers check their inputs, then either call hashFile or HashString directly
' or start background threads (batchHashing, cfrFiles, cfrText) that reach the ListViews through
' Invoke. The saved and hasherActive flags are written along these paths. In list files,
' txtHeader, txtPre and txtSuf fix each row's layout: skipped header lines, prefix characters, a
' 32-character hash, separator characters, then the file name. A hashed list can be copied or
' saved as text or XML; the text form fits ReadText with a prefix of 0 and a separator of 1, and
' the XML form is the one ReadXML reads.
Imports System.Text

Public Class frmNew

    Private ReturnText As String

    Private Sub frmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Declaring defaults
        lblHaStr.Text = "Type the string you want to hash in the textbox below and press 'Hash' button"
        ' The page's bounds are relative to the tab control, so clipping mainTab to this rectangle
        ' cuts off the header strip above the pages. Pages are then switched from the toolbar
        ' through selectTab.
        Dim w As New RectangleF(Me.tabString.Left, Me.tabString.Top, Me.tabString.Width, _
            Me.tabString.Height)
        mainTab.Region = New Region(w)

    End Sub

#Region "Shared button functions"
    'check for blank content
    Private Sub txtString_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtString.TextChanged
        ' The labels act as the mode switch. An empty hash box gives Hash/Paste and a filled one
        ' gives Compare/Copy. btnHaStr_Click and btnsClip_Click dispatch on exactly these texts,
        ' so the strings must stay in step.
        If txtString.Text.Length > 0 Then
            btnHaStr.Text = "Compare"
            btnCpyStr.Text = "Copy"
        Else
            btnHaStr.Text = "Hash"
            btnCpyStr.Text = "Paste"
        End If
    End Sub

    'check for blank content
    Private Sub txtMD5Single_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMD5Single.TextChanged
        ' These labels follow the same scheme; btnsClip_Click reads "Copy"/"Paste" from
        ' btnClipSingle, while btnHashSingle_Click picks its mode from the text length rather than
        ' from the label.
        If txtMD5Single.Text.Length > 0 Then
            btnHashSingle.Text = "Compare"
            btnClipSingle.Text = "Copy"
        Else
            btnHashSingle.Text = "Hash"
            btnClipSingle.Text = "Paste"
        End If
    End Sub

    'Uppercase toggle
    Private Sub chkUpper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpper.CheckedChanged
        ' Select Case True runs only the first case that holds, so an empty box matches the first,
        ' empty case and is left as it is. Changing Text here also fires txtString_TextChanged.
        Select Case True
            Case txtString.Text.Length = 0
            Case chkUpper.Checked = True
                txtString.Text = txtString.Text.ToUpper
            Case chkUpper.Checked = False
                txtString.Text = txtString.Text.ToLower
        End Select
    End Sub

    'handle dir selection
    Private Sub cmdAddDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDir.Click
        Dim fbd As New FolderBrowserDialog
        Dim fbr As DialogResult
        fbr = fbd.ShowDialog
        If fbr = Windows.Forms.DialogResult.OK Then
            ' Only an OK result changes txtAddDir; cancelling keeps the previous directory.
            txtAddDir.Text = fbd.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both buttons and branches on which one raised the event.
    ''' </summary>
    Private Sub btnSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click, btnSource.Click

        If sender Is btnBrowse Then
            'select a directory
            Dim fbd As New FolderBrowserDialog
            If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtPath.Text = fbd.SelectedPath
                ' The chosen folder serves both as the base for relative names in ReadTextFromList
                ' and as the directory that ReadText and ReadXML join file names to.
                txtAddDir.Text = fbd.SelectedPath
            End If
        ElseIf sender Is btnSource Then
            Dim ris As DialogResult = ofdSource.ShowDialog
            If ris = Windows.Forms.DialogResult.OK Then
                txtSource.Text = ofdSource.FileName
            End If
        End If
    End Sub


#End Region

#Region "Multiple files"

    'handle browse for the single files
    Private Sub btnBrowseSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSingle.Click

        With ofdMain
            ' ofdMain is shared with cmdFiles_Click, which turns Multiselect on, so it is reset
            ' here before showing.
            .Multiselect = False
            .Title = "Select a file for single processing"
            .ShowDialog()
            Me.txtFileSingle.Text = .FileName
        End With

    End Sub

    Private Sub btnHashSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHashSingle.Click
        Try
            ' Any exception from hashing below is caught and shown as the raw exception text.
            If IO.File.Exists(txtFileSingle.Text) Then
                Dim result As String
                ' An empty hash box means compute and fill it; a non-empty box means compare
                ' against it.
                If Me.txtMD5Single.Text.Length > 0 Then
                    ' Only 32 characters, the length of a hex MD5, is accepted. A 31-character
                    ' entry gets the warning, and hashFile is not called.
                    If Me.txtMD5Single.Text.Length = 32 Then
                        result = hashFile(txtFileSingle.Text)
                        ' The typed value is lowercased before the test; apart from that the
                        ' comparison is exact, with no trimming of spaces.
                        If txtMD5Single.Text.ToLower = result Then
                            MessageBox.Show("Hash is correct", "OK - valid", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show("Hash is not correct", "KO - invalid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Else
                        MessageBox.Show("Hash lenght must be 32 chars hex", "Invalid hash lenght", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    result = hashFile(txtFileSingle.Text)
                    ' Setting the text fires txtMD5Single_TextChanged, which turns the buttons
                    ' into Compare/Copy.
                    txtMD5Single.Text = result
                End If
            Else
                MessageBox.Show("File does not exist, please check path and filename", "Error opening", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    'handle browse for the multi files
    Private Sub cmdFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiles.Click
        With ofdMain
            ' Browse... on the File - Single page turns Multiselect off on this shared dialog.
            .Multiselect = True
            Dim rmf As DialogResult
            rmf = .ShowDialog()
            If rmf = Windows.Forms.DialogResult.OK Then
                ' Paths are appended without checking for duplicates, one column each;
                ' batchHashing later adds the hash as the second column.
                For Each filename As String In .FileNames
                    lvFiles.Items.Add(filename)
                Next
            End If
            btnHafiles.Focus()
        End With
    End Sub

    'handle dir selection
    Private Sub btnDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDir.Click
        Dim fbd As New FolderBrowserDialog
        Dim ris As DialogResult
        ris = fbd.ShowDialog
        Dim filename As String
        If ris = Windows.Forms.DialogResult.OK Then
            ' GetFiles returns only the files directly in the folder, not those in subfolders.
            For Each filename In IO.Directory.GetFiles(fbd.SelectedPath)
                lvFiles.Items.Add(filename)
            Next
        End If
        btnHafiles.Focus()
    End Sub

    'Handle remove button
    Private Sub cmdRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRem.Click
        Dim filename As ListViewItem
        If lvFiles.SelectedItems.Count > 0 Then
            For Each filename In lvFiles.SelectedItems
                filename.Remove()
            Next
        End If
    End Sub

    'handle data hashing
    Private Sub btnHafiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHafiles.Click
        ' With an empty list nothing starts.
        If lvFiles.Items.Count > 0 Then
            ' New hashes are about to replace the list's contents, so the flag is cleared here;
            ' SaveRoutine sets it again.
            saved = False
            Dim newThread As New Threading.Thread(AddressOf batchHashing)
            With newThread
                .Name = "HashFiles"
                ' A background thread does not keep the process alive once the window closes.
                .IsBackground = True
                .Start()
            End With
        End If
    End Sub
#End Region


#Region "String"

    'hash button
    Private Sub btnHaStr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaStr.Click
        ' The label set by txtString_TextChanged picks the action: an empty hash box means hash, a
        ' filled one means compare.
        Select Case btnHaStr.Text.ToLower
            Case "hash"
                txtString.Text = HashString(txtUserText.Text)
                ' Unchecking fires chkUpper_CheckedChanged, which lowercases the new hash if the
                ' box was checked before; if it was already unchecked, no event fires.
                chkUpper.Checked = False
            Case "compare"
                If txtString.Text.Length = 32 Then
                    ' As on the file page, the entry is lowercased and its length must be 32
                    ' before it is compared.
                    If txtString.Text.ToLower = HashString(txtUserText.Text) Then
                        MessageBox.Show("Hash is correct", "OK - valid", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("Hash is not correct", "KO - invalid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    MessageBox.Show("Hash lenght must be 32 chars hex", "Invalid hash lenght", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Case Else
                MessageBox.Show("Wrong button assignment. Please report this as a bug" & Environment.NewLine & _
                           "Value is " & Me.btnHaStr.Text.ToLower, _
                            "Bug!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
    End Sub

#End Region

#Region "Compare"

    'Handler for source selection
    Private Sub btnCompare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompare.Click
        Dim comparer As Threading.Thread

        'PRE CHECKS
        If Me.txtSource.Text = "" Then
            ' With no source file the handler returns in both branches; ReturnText decides only
            ' whether the message is shown.
            If Me.ReturnText = "" Then
                MessageBox.Show("You must specify a source file or a list from clipboard in STEP 1", "Invalid source", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Exit Sub
        End If

        If Not IO.File.Exists(Me.txtSource.Text) Then
            MessageBox.Show("You must specify a valid source file", "Invalid source", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not Me.txtAddDir.Text = "" And Not IO.Directory.Exists(Me.txtAddDir.Text) Then
            MessageBox.Show("You must specify a valid directory to be added", "Invalid directory", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' get file extension to choose reading routine
        Select Case Me.txtSource.Text.Substring(Me.txtSource.Text.Length - 3).ToLower
            ' The last three characters choose the reader. For example, "list.md5" gives "md5",
            ' while "list.html" gives "tml" and falls to the warning.
            Case "txt", "md5"
                'it's a text file
                ReadText(Me.txtSource.Text)
            Case "xml"
                ReadXML(Me.txtSource.Text)
            Case Else
                MessageBox.Show("File format is not recognized, please check it", "Invalid format", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' ReadText and ReadXML fill lvCfrFiles on this thread before the worker starts, so
        ' cfrFiles sees the rows.
        comparer = New Threading.Thread(AddressOf cfrFiles)
        With comparer
            .Name = "MD5 Comparison"
            .IsBackground = True
            .Start()
        End With


    End Sub

    ''' <summary>
    ''' Adds one lvCfrFiles row per data line: the file path in the first column and the expected
    ''' hash in the second. The first txtHeader lines are skipped, and so are blank lines and lines
    ''' starting with "#". Parse errors in the width boxes raise FormatException, which the Catch
    ''' shows.
    ''' </summary>
    Private Sub ReadText(ByVal filePath As String)
        Dim reader As New IO.StreamReader(filePath, System.Text.Encoding.UTF8)
        Dim lineNumber As Integer
        Dim line As String = ""
        lineNumber = 0
        Try
            Do
                lineNumber += 1
                line = reader.ReadLine
                ' The final ReadLine returns Nothing. VB compares Nothing as equal to "", so that
                ' pass adds no row and the loop then ends.
                If lineNumber > Int32.Parse(Me.txtHeader.Text) Then
                    If line <> "" Then
                        If Not line.Substring(0, 1) = "#" Then
                            'check lenght otherwise substring errors may crash the code
                            If line.Length < Int32.Parse(Me.txtPre.Text) + 32 + Int32.Parse(Me.txtSuf.Text) + 1 Then
                                'errore nella riga
                                Me.lvCfrFiles.Items.Add("[Row Error]").SubItems.Add("[Row Error]")
                            Else
                                ' Path.Combine returns the name alone when it is already rooted,
                                ' so absolute paths in the list ignore txtAddDir.
                                Me.lvCfrFiles.Items.Add( _
                                IO.Path.Combine( _
                                Me.txtAddDir.Text, _
                                line.Substring( _
                                    Int32.Parse(Me.txtPre.Text) + 32 + _
                                    Int32.Parse(Me.txtSuf.Text) _
                                    ) _
                                    ) _
                                ).SubItems.Add( _
                                    line.Substring(Int32.Parse(Me.txtPre.Text), 32))
                            End If
                        End If
                    End If
                End If
            Loop Until line Is Nothing
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' The reader is closed in Finally, so it is released even when a line fails to parse.
            reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns a two-row array with one column per data row: row 0 holds the file name and row 1
    ''' the hash. Lines that are blank or start with "#" are skipped, and short lines are marked
    ''' "[Row Error]" in both rows.
    ''' </summary>
    Private Function ReadTextFromList(ByVal Text As String) As String(,)
        Dim rowIndex As Integer = 0
        Dim counter As Integer = 0
        Dim rowContent() As String = Text.Trim(" ").Split(Environment.NewLine)
        ' The upper bound of -1 starts the array with no columns. ReDim Preserve can only grow the
        ' last dimension, which is why entries are columns and fields are rows.
        Dim returnArray(1, -1) As String

        For rowIndex = 0 To rowContent.GetUpperBound(0)
            If rowIndex <> 0 Then
                ' Every row after the first has its first character dropped before it is tested.
                rowContent(rowIndex) = rowContent(rowIndex).Substring(1)
            End If
            If rowContent(rowIndex) <> "" Then
                If Not rowContent(rowIndex).Substring(0, 1) = "#" Then
                    'add empty row and resize matrix
                    ReDim Preserve returnArray(1, returnArray.GetUpperBound(1) + 1)
                    'check lenght otherwise substring errors may crash the code
                    If rowContent(rowIndex).Length < Convert.ToInt16(Me.txtPre.Text) + 32 + _
                                    Convert.ToInt16(Me.txtSuf.Text) + 1 Then
                        'errore nella riga
                        returnArray(1, counter) = "[Row Error]"
                        returnArray(0, counter) = "[Row Error]"
                    Else
                        'first column will always be hash
                        returnArray(1, counter) = rowContent(rowIndex).Substring(Convert.ToInt16(Me.txtPre.Text), 32)
                        'second column may be a file name or a full path (less likely)
                        returnArray(0, counter) = rowContent(rowIndex).Substring(Convert.ToInt16(Me.txtPre.Text) + 32 + _
                                    Convert.ToInt16(Me.txtSuf.Text))
                        'if file in source is a relative path, add folder from forms textbox
                        If Me.chkRel.Checked Then
                            ' This joins with a literal backslash to txtPath, unlike ReadText,
                            ' which uses Path.Combine with txtAddDir.
                            returnArray(0, counter) = Me.txtPath.Text & "\" & returnArray(0, counter)
                        End If
                    End If
                    ' counter advances only for rows kept, so it always equals the number of
                    ' columns allocated.
                    counter += 1
                End If
            End If
        Next
        Return returnArray
    End Function

    Private Sub ReadXML(ByVal filePath As String)
        Dim xDoc As New Xml.XmlDocument()
        Dim nodeList As Xml.XmlNodeList
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the file.
        xDoc.XmlResolver = Nothing
        xDoc.Load(filePath)
        Dim node As Xml.XmlElement

        ' Each child of the first Hashes element is read by position: child 0 as the hash, child 1
        ' as the file name, joined to txtAddDir as in ReadText. The element names inside are not
        ' checked, and the XPath match is case-sensitive.
        nodeList = xDoc.SelectSingleNode("//Hashes").ChildNodes

        ' Each child of Hashes must be an element with at least two child nodes; anything else
        ' fails the cast or the index.
        For Each node In nodeList
            Me.lvCfrFiles.Items.Add(IO.Path.Combine(Me.txtAddDir.Text, node.ChildNodes(1).InnerText)).SubItems.Add(node.ChildNodes(0).InnerText)
        Next

    End Sub


    'OpenFIleDialog for CFR
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ris As DialogResult = ofdSource.ShowDialog
        If ris = Windows.Forms.DialogResult.OK Then
            ' Index 2 switches mainTab to its third page before the path is filled in.
            Me.mainTab.SelectedIndex = 2
            Me.txtSource.Text = ofdSource.FileName
            btnCompare.Focus()
        End If

    End Sub

    'CALLS ABOUT SCREEN
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim k As New frmAbout
        k.ShowDialog()
    End Sub

    'Enable or disable relative path parameters
    Private Sub chkRel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRel.CheckedChanged
        ' txtPath is read only when chkRel is checked, so its editor and browse button are enabled
        ' only then.
        txtPath.Enabled = chkRel.Checked()
        btnBrowse.Enabled = chkRel.Checked()
    End Sub


    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        'handles pasting to the clipboard
        Dim iData As IDataObject
        iData = Clipboard.GetDataObject

        ' Passing True for autoConvert also accepts clipboard text stored in a convertible format.
        If iData.GetDataPresent(DataFormats.Text, True) Then
            ' The pasted list sits in txtClip until btnComp starts cfrText, which parses it.
            txtClip.Text = iData.GetData(DataFormats.Text, True)
        Else
            MessageBox.Show("There are no valid data in the clipboard" & Environment.NewLine & _
            "Action cancelled", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub

    Private Sub btnComp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComp.Click
        ' The parse and compare run on a background thread; cfrText marshals the list changes back
        ' through Invoke.
        Dim textComparer As New Threading.Thread(AddressOf cfrText)
        With textComparer
            .Name = "MD5 Text Comparison"
            .IsBackground = True
            .Start()
        End With

    End Sub

#End Region

#Region "Single file"


    Private Sub btnsClip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClipSingle.Click, btnCpyStr.Click
        Dim txtCont As TextBox

        ' The sender picks the target box: the single-file hash box or the string hash box.
        Select Case True
            Case sender Is btnClipSingle
                txtCont = txtMD5Single
            Case sender Is btnCpyStr
                txtCont = txtString
            Case Else
                MessageBox.Show("Wrong button assignment. Please report this as a bug" & Environment.NewLine & _
                           "Value is " & Me.btnHaStr.Text.ToLower, _
                            "Bug!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
        End Select
        'handles copy and paste to clipboard
        Select Case sender.text
            Case "Copy"
                ' Copy is offered only when the box is non-empty, which matters because
                ' Clipboard.SetText rejects an empty string.
                Clipboard.SetText(txtCont.Text, TextDataFormat.Text)
            Case "Paste"

                Dim iData As IDataObject
                iData = Clipboard.GetDataObject

                If iData.GetDataPresent(DataFormats.Text, True) Then
                    ' Pasting fires the box's TextChanged handler, so the labels switch to
                    ' Compare/Copy.
                    txtCont.Text = iData.GetData(DataFormats.Text, True)
                Else
                    MessageBox.Show("There are no valid data in the clipboard" & Environment.NewLine & _
                    "Action cancelled", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Case Else
                MessageBox.Show("Wrong button assignment. Please report this as a bug" & Environment.NewLine & _
                                "Value is " & Me.btnHaStr.Text.ToLower, _
                                 "Bug!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

    End Sub


#End Region

#Region "batchHashing"
    Private Sub batchHashing()
        ' The flag stays set for the whole run and is cleared after the last row.
        hasherActive = True
        ' This runs on its own thread: the rows are taken, and each change to them made, on the
        ' window's thread through Invoke, and only hashFile runs here.
        For Each current As ListViewItem In Invoke(New Func(Of Object)(Function() lvFiles.Items.Cast(Of ListViewItem).ToArray()))
            Invoke(New MethodInvoker(
                Sub()
                    ' The placeholder becomes the second column (index 1), which the later Invoke
                    ' overwrites with the hash.
                    current.SubItems.Add("Hashing...")
                    ' Image 4 marks a row in progress and image 0 a finished one; cfrHasher uses
                    ' the same indexes, plus 1 for a mismatch and 2 for a missing file.
                    current.ImageIndex = 4
                End Sub))
            Dim hash As String = hashFile(current.SubItems(0).Text)
            Invoke(New MethodInvoker(
                Sub()
                    current.SubItems.Item(1).Text = hash
                    current.ImageIndex = 0
                    current.EnsureVisible()
                End Sub))
        Next
        hasherActive = False
    End Sub
#End Region

#Region "copy"
    ''' <summary>
    ''' Builds one "hash name" line per row. For example, "C:\dir\a.txt" with chkPath off gives
    ''' "&lt;hash&gt; a.txt", and with it on gives the full path.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim stre As New System.Text.StringBuilder
        For Each lvti As ListViewItem In lvFiles.Items
            Dim fi As New IO.FileInfo(lvti.SubItems.Item(0).Text)
            With stre
                .Append(lvti.SubItems(1).Text)
                .Append(" ")
                If chkPath.Checked = True Then
                    .Append(fi.FullName)
                Else
                    .Append(fi.Name)
                End If
                .Append(Environment.NewLine)
            End With
        Next
        Clipboard.SetText(stre.ToString(), TextDataFormat.UnicodeText)
    End Sub
#End Region

#Region "save"
    Private Sub SaveRoutine()
        Dim fi As IO.FileInfo
        Dim sw As IO.TextWriter = Nothing
        Dim ris As DialogResult = sfdMain.ShowDialog
        If ris = Windows.Forms.DialogResult.OK Then
            ' The flag is set before writing and cleared again by either Catch.
            saved = True
            ' The last three characters choose the format, the same way btnCompare_Click chooses a
            ' reader: "list.xml" gives "xml".
            Select Case sfdMain.FileName.Substring(sfdMain.FileName.Length - 3).ToLower
                Case "txt", "md5"
                    Try
                        'create a file to write to.
                        sw = IO.File.CreateText(sfdMain.FileName)
                        ' The header starts with "#" and is followed by a blank line; ReadText
                        ' skips both, so txtHeader can stay 0 when reading the file back.
                        sw.WriteLine("# MD5 hash list created by Jane Doe's MD5Checker on " & DateTime.Now.ToUniversalTime.ToString("r"))
                        sw.WriteLine()
                        For Each lvti As ListViewItem In lvFiles.Items
                            fi = New IO.FileInfo(lvti.SubItems.Item(0).Text)
                            With sw
                                ' Each line is the hash, one space, then the name, which makes it
                                ' a prefix of 0 and a separator of 1 for ReadText.
                                .Write(lvti.SubItems(1).Text)
                                .Write(" ")
                                If chkPath.Checked = True Then
                                    .Write(fi.FullName)
                                Else
                                    .Write(fi.Name)
                                End If
                                .Write(Environment.NewLine)
                            End With
                        Next
                    Catch ex As Exception
                        MessageBox.Show("Unable to create the file, the error reported by the framework is:" & Environment.NewLine & ex.ToString, "File error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        saved = False
                    Finally
                        If Not sw Is Nothing Then
                            sw.Close()
                        End If
                    End Try
                Case "xml"
                    Dim xw As Xml.XmlTextWriter = Nothing
                    Try
                        xw = New Xml.XmlTextWriter(sfdMain.FileName, System.Text.Encoding.UTF8)
                        With xw
                            .Formatting = Xml.Formatting.Indented
                            .Indentation = 2
                            .IndentChar = " "
                            .QuoteChar = """"
                            .WriteStartDocument()
                            .WriteComment("MD5 hash list created by Jane Doe's MD5Checker on " & DateTime.Now.ToUniversalTime.ToString("r"))
                            ' Layout is a Hashes root holding, per file, a hash element with
                            ' MD5 followed by FileName, the order ReadXML reads.
                            .WriteStartElement("Hashes")
                            For Each lvti As ListViewItem In lvFiles.Items
                                fi = New IO.FileInfo(lvti.SubItems.Item(0).Text)
                                .WriteStartElement("hash")
                                .WriteElementString("MD5", lvti.SubItems(1).Text)

                                If chkPath.Checked = True Then
                                    .WriteElementString("FileName", fi.FullName)
                                Else
                                    .WriteElementString("FileName", fi.Name)
                                End If

                                .WriteEndElement() 'hash
                            Next
                            ' WriteEndDocument closes the still-open Hashes element as well.
                            .WriteEndDocument()
                        End With
                    Catch ex2 As Exception
                        MessageBox.Show("Unable to create the file, the error reported by the framework is:" & Environment.NewLine & ex2.ToString, "File error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        saved = False
                    Finally
                        If Not xw Is Nothing Then
                            xw.Close()
                        End If
                    End Try
            End Select

        End If


    End Sub
#End Region

#Region "launchcheck"
    ''' <summary>
    ''' Runs entirely on the calling thread with no Invoke. It adds the computed-hash and status
    ''' columns to each lvCfrFiles row and fills them. The hash must equal the expected one exactly,
    ''' including letter case.
    ''' </summary>
    Public Sub LaunchCheck()
        hasherActive = True
        For Each current As ListViewItem In lvCfrFiles.Items
            ' Two columns are added so that indexes 2 and 3 exist for the writes below.
            current.SubItems.Add("")
            current.SubItems.Add("")
            current.ImageIndex = 4

            current.SubItems(2).Text = "[Hashing...]"
            If IO.File.Exists(current.SubItems(0).Text) Then
                current.SubItems(2).Text = hashFile(current.SubItems(0).Text)
                If current.SubItems(2).Text = current.SubItems(1).Text Then
                    current.ImageIndex = 0
                    current.SubItems(3).Text = "OK"
                Else
                    current.ImageIndex = 1
                    current.SubItems(3).Text = "File does not match given hash"
                End If
            Else
                current.ImageIndex = 2
                current.SubItems(3).Text = "File not found"
            End If
        Next
    End Sub
#End Region

#Region "savemd5hashlist"
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveRoutine()
    End Sub

#End Region

#Region "comparing"
    Public Sub cfrFiles()
        ' This and cfrText run on their own threads, so the window's controls are read and
        ' changed on its thread through Invoke; cfrHasher does the same.
        Invoke(New MethodInvoker(
            Sub()
                For Each i As ListViewItem In Me.lvCfrFiles.Items
                    ' cfrHasher writes SubItems(2) and SubItems(3), so each row needs these two
                    ' empty columns first.
                    i.SubItems.Add("")
                    i.SubItems.Add("")
                Next
            End Sub))
        ' cfrHasher runs on this background thread, not inside the Invoke above.
        cfrHasher(Me.lvCfrFiles)
    End Sub

    Public Sub cfrText()
        Invoke(New MethodInvoker(
            Sub()
                Dim lvi As New ListViewItem
                ' Each DataRow's column 1 becomes the first list column, which cfrHasher treats as
                ' the file path, and column 0 becomes the second, the expected hash. New rows
                ' follow any already in lvCfrText, and cfrHasher goes over all of them.
                For Each row As DataRow In rowsFromTextBox(txtClip.Text, Me).Rows
                    lvi = lvCfrText.Items.Add(row.Item(1))
                    lvi.SubItems.Add(row.Item(0))
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add("")
                Next
            End Sub))
        cfrHasher(Me.lvCfrText)
    End Sub

    ''' <summary>
    ''' Hashes each row's file from column 0, writes the result to column 2 and the verdict to
    ''' column 3, and sets the row image. Rows must already have four columns; cfrFiles and cfrText
    ''' make sure of that.
    ''' </summary>
    Sub cfrHasher(ByVal destListView As ListView)
        hasherActive = True

        ' The rows are copied to an array once on the window's thread, as in batchHashing.
        For Each lvi As ListViewItem In Invoke(New Func(Of Object)(Function() destListView.Items.Cast(Of ListViewItem).ToArray()))
            Invoke(New MethodInvoker(
                Sub()
                    lvi.ImageIndex = 4
                    lvi.SubItems(2).Text = "[Hashing...]"
                End Sub))
            If IO.File.Exists(lvi.SubItems(0).Text) Then
                Dim hash As String = hashFile(lvi.SubItems(0).Text)
                Invoke(New MethodInvoker(
                    Sub()
                        lvi.SubItems(2).Text = hash
                        ' The match is an exact, case-sensitive string comparison, so an expected
                        ' hash in capitals does not match a lowercase result.
                        If lvi.SubItems(2).Text = lvi.SubItems(1).Text Then
                            lvi.ImageIndex = 0
                            lvi.SubItems(3).Text = "OK"
                        Else
                            lvi.ImageIndex = 1
                            lvi.SubItems(3).Text = "File does not match given hash"
                        End If
                    End Sub))
            Else
                Invoke(New MethodInvoker(
                    Sub()
                        lvi.ImageIndex = 2
                        ' "[]" replaces the placeholder so a missing file does not stay shown as
                        ' hashing.
                        lvi.SubItems(2).Text = "[]"
                        lvi.SubItems(3).Text = "File not found"
                    End Sub))
            End If

        Next

    End Sub


#End Region


    'handle the clear button on tabString
    Private Sub btnClrText_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClrText.Click
        Me.txtUserText.Text = ""
    End Sub
    'handle the clear button on tabFile
    Private Sub btnClearFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearFile.Click
        ' Clearing the hash box fires txtMD5Single_TextChanged, which puts the buttons back to
        ' Hash/Paste.
        Me.txtFileSingle.Text = ""
        Me.txtMD5Single.Text = ""
    End Sub
    'handle the clear button on tabString
    Private Sub btnClrHash_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClrHash.Click
        ' This fires txtString_TextChanged, which puts the string page's buttons back to
        ' Hash/Paste.
        Me.txtString.Text = ""
    End Sub

    'Uppercase toggle
    Private Sub chkUpperFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpperFile.CheckedChanged
        ' As with chkUpper, an empty box matches the first, empty case and is left unchanged.
        Select Case True
            Case Me.txtMD5Single.Text.Length = 0
            Case Me.chkUpperFile.Checked = True
                Me.txtMD5Single.Text = Me.txtMD5Single.Text.ToUpper
            Case Me.chkUpperFile.Checked = False
                Me.txtMD5Single.Text = Me.txtMD5Single.Text.ToLower
        End Select
    End Sub

#Region "GUI"
    Private Sub selectTab(ByVal name As String)
        For Each tip As TabPage In mainTab.TabPages
            ' Substring(3) drops the three-letter prefix of the button name. For example,
            ' "tsbComp" becomes "tabComp", so each button must share its suffix with its page's
            ' name.
            If tip.Name = "tab" & name.Substring(3) Then
                tip.Show()
            Else
                tip.Hide()
            End If
        Next
    End Sub

    Private Sub tabIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbComp.Click, tsbFile.Click, tsbList.Click, tsbSingle.Click, tsbString.Click
        ' All five buttons routed here are ToolStripButtons, so the cast always holds.
        selectTab(CType(sender, ToolStripButton).Name)
    End Sub

    Private Sub tsbQuit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbQuit.Click
        Me.Close()
    End Sub

    Private Sub tsbAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAbout.Click
        ' This uses VB's default instance of frmAbout, whereas MenuItem3_Click creates a new one
        ' each time.
        frmAbout.ShowDialog()
    End Sub

    Private Sub tsbOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbOpen.Click
        ' The comparison page is shown before the dialog opens; txtSource changes only on OK.
        selectTab(tsbComp.Name)
        Dim ris As DialogResult = ofdSource.ShowDialog
        If ris = Windows.Forms.DialogResult.OK Then
            Me.txtSource.Text = ofdSource.FileName
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Selects the placeholder text on Enter, so the first keystroke replaces it.
    ''' </summary>
    Private Sub txtUserText_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtUserText.Enter
        txtUserText.SelectAll()
    End Sub

End Class
