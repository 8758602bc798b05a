' Hashes a list of files on a background thread with an MD5Core worker and adds each file to a
' list view as it is processed. The user can then copy the list to the clipboard or save it as a
' text or XML file. Load creates the thread and starts it through BeginInvoke. LaunchHashing fills
' FilesANDHash and enables the save and copy buttons only after the last file is done. Saved is
' set by a copy or a successful save, and closing checks it before offering to save. FilesToHash
' must be set before the form loads, since hashing starts from Load.
Option Strict On
Option Explicit On 

Imports System.Threading
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

Public Class frmFileRes
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Row 0 holds each hash and row 1 the full path, with one column per file in FilesToHash
    ''' order. LaunchHashing sizes it, so it stays Nothing until hashing begins.
    ''' </summary>
    Private FilesANDHash(,) As String
    Private mFilesToHash() As String
    Private Worker As New MD5Core
    Private MD5Thread As Thread
    Private ProgressWin As Thread
    ''' <summary>
    ''' False until a copy or a successful save. btnClose_Click keeps asking while it is False.
    ''' </summary>
    Private Saved As Boolean


    ''' <summary>
    ''' The files to be hashed!
    ''' </summary>
    ''' <value>The files to hash.</value>
    ''' <remarks>The files to be hashed!</remarks>
    Public Property FilesToHash() As String()
        Get
            FilesToHash = mFilesToHash
        End Get

        Set(ByVal Value As String())
            mFilesToHash = Value
        End Set
    End Property

    Private Sub frmFileRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset so that every newly shown result list is treated as unsaved.
        Saved = False
        MD5Thread = New Thread(AddressOf LaunchHashing)
        lblWait.Text = "Please wait while MDChecker is Hashing the files. This " & _
               "could take a while depending on the size of the files" & _
               " you selected and the speed of your computer. Files will " & _
               "appears one by one during the hashing process."
        ' Both buttons read FilesANDHash, so they stay off until LaunchHashing has filled every
        ' column and enables them.
        cmdSave.Enabled = False
        btnCopy.Enabled = False
        With MD5Thread
            .Name = "HashFiles"
            ' Started once the form's message loop runs: Load can come before Invoke knows the
            ' form's thread.
            BeginInvoke(New MethodInvoker(AddressOf MD5Thread.Start))
        End With
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' A Yes whose save is cancelled or fails leaves Saved False, so the question repeats. No
        ' closes without saving, and Cancel keeps the form open.
        While Saved = False
            Select Case MessageBox.Show("It seems you have neither saved or copied the hashes, do you want to save them now?", _
                                        "save results?", _
                                        MessageBoxButtons.YesNoCancel, _
                                        MessageBoxIcon.Question)
                Case DialogResult.Yes
                    SaveRoutine()
                Case DialogResult.No
                    Exit While
                Case DialogResult.Cancel
                    Exit Sub
                End Select
        End While

        Me.Close()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim mdCopied As New StringBuilder
        Dim i As Integer
        ' Upper bound of dimension 1 is the last file's column, so each file gives one line of the
        ' form "hash path".
        For i = 0 To FilesANDHash.GetUpperBound(1)
            With mdCopied
                .Append(FilesANDHash(0, i))
                .Append(" ")
                .Append(FilesANDHash(1, i))
                .Append(Environment.NewLine)
            End With
        Next
        ' Passing True asks the clipboard to keep the text after the application exits.
        Clipboard.SetDataObject(mdCopied.ToString, True)
        Saved = True
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveRoutine()
    End Sub
    
    ''' <summary>
    ''' Takes everything after the last backslash: "C:\data\a.txt" has its last backslash at index
    ''' 7, so the result starts at 8 and is "a.txt". With no backslash, LastIndexOf gives -1, so the
    ''' whole string is returned.
    ''' </summary>
    Private Function FileFromPath(ByVal Path As String) As String
        'I put this in a separate function just in case I will
        'Want to change the way MDChecker gets the filename
        'from a path.
        Return Path.Substring(Path.LastIndexOf("\") + 1)
    End Function

    Private Sub LaunchHashing()
        Worker.WorkerActive = True
        Dim CurrentItem As ListViewItem = Nothing
        Dim i As Integer

        ' Two rows by one column per file. An array with upper bound 2 gives columns 0 to 2.
        ReDim FilesANDHash(1, mFilesToHash.GetUpperBound(0))
        For i = 0 To mFilesToHash.GetUpperBound(0)
            ' This runs on MD5Thread: the controls are changed on the form's thread through Invoke,
            ' and only the hashing stays here.
            Invoke(New MethodInvoker(
                Sub()
                    ' Invoke waits for the delegate to finish, so CurrentItem is assigned, and i
                    ' still holds this pass's value, before HashFiles runs and before the next
                    ' delegate uses them.
                    CurrentItem = lvMain.Items.Add(mFilesToHash(i))
                    CurrentItem.SubItems.Add("Hashing...")
                    CurrentItem.ImageIndex = 4
                End Sub))
            ' Hashing runs outside Invoke so the form's thread stays free to repaint while large
            ' files are read.
            Dim Hash As String = Worker.HashFiles(mFilesToHash(i))
            Invoke(New MethodInvoker(
                Sub()
                    With CurrentItem
                        .SubItems.Item(1).Text = Hash
                        .ImageIndex = 0
                        ' The item's own text is the path and subitem 1 is the hash, which puts
                        ' the path in row 1 and the hash in row 0.
                        FilesANDHash(1, i) = .Text
                        FilesANDHash(0, i) = .SubItems.Item(1).Text
                        .EnsureVisible()
                    End With
                End Sub))
        Next

        ' Cleared only after the loop, so the flag covers the whole list rather than each file.
        Worker.WorkerActive = False
        Invoke(New MethodInvoker(
            Sub()
                lblWait.Text = "Hashing complete"
                ' Enabled here, on the form's thread, only once every column of FilesANDHash is
                ' set.
                cmdSave.Enabled = True
                btnCopy.Enabled = True
            End Sub))
    End Sub

    Private Sub SaveRoutine()
        'Shows the save dialogbox and saves the hashlist as chosen
        'by the user.
        Dim result As DialogResult = sfdMain.ShowDialog()
        ' Saved is set before writing so that the error handlers and the Case Else below can turn
        ' it back off.
        If result = DialogResult.OK Then
            Saved = True
            ' The extension is the last three characters, lowercased. A name ending in anything
            ' but txt, md5 or xml writes no file and leaves Saved False.
            Select Case sfdMain.FileName.Substring(sfdMain.FileName.Length - 3).ToLower
                Case "txt", "md5"
                    Dim Wr As TextWriter = Nothing
                    Dim i As Integer
                    Try
                        Wr = File.CreateText(sfdMain.FileName)
                        ' {0:u} writes the UTC time in the sortable universal pattern, for example
                        ' "2000-01-31 13:05:00Z", inside a # comment line.
                        Wr.WriteLine(String.Format("# MD5 hash list created by Sam " & _
                        "Porter's MD5Checker on {0:u}", _
                        DateTime.Now.ToUniversalTime))
                        Wr.WriteLine()

                        ' Each line matches the clipboard layout, hash then a space then the name.
                        ' chkPath chooses between the full path and FileFromPath's name only.
                        For i = 0 To FilesANDHash.GetUpperBound(1)
                            With Wr
                                .Write(FilesANDHash(0, i))
                                .Write(" ")
                                If chkPath.Checked = True Then
                                    .WriteLine(FilesANDHash(1, i))
                                Else
                                    .WriteLine(FileFromPath(FilesANDHash(1, i)))
                                End If
                            End With
                        Next
                    Catch ex As Exception
                        MessageBox.Show("Unable to create the file, the error reported by the framework is:" & Environment.NewLine & ex.ToString(), "File error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Saved = False
                    Finally
                        ' Wr stays Nothing if CreateText threw, so only an opened writer is
                        ' closed.
                        If Wr IsNot Nothing Then
                            Wr.Close()
                        End If
                    End Try
                Case "xml"
                    Dim i As Integer
                    Dim Wr As XmlTextWriter = Nothing
                    Try
                        ' The writer creates or overwrites the file and encodes it in UTF-8.
                        Wr = New XmlTextWriter(sfdMain.FileName, _
                                               System.Text.Encoding.UTF8)
                        With Wr
                            ' Indented output puts each element on its own line, two spaces per
                            ' level, with attribute values in double quotes.
                            .Formatting = Xml.Formatting.Indented
                            .Indentation = 2
                            .QuoteChar = Chr(34) '"
                            .WriteStartDocument()
                            .WriteComment(String.Format("MD5 hash list created " & _
                                                        "by Sam Porter's MD5Checker" & _
                                                        " on {0:u}", _
                                                        DateTime.Now.ToUniversalTime))
                            ' Hashes is the root, holding one Hash element per file, each with MD5
                            ' and FileName children.
                            .WriteStartElement("Hashes")
                            For i = 0 To FilesANDHash.GetUpperBound(1)
                                ' MD5 comes before FileName, the order frmNew.ReadXML reads.
                                .WriteStartElement("Hash")
                                .WriteElementString("MD5", FilesANDHash(0, i))
                                If chkPath.Checked = True Then
                                    .WriteElementString("FileName", FilesANDHash(1, i))
                                Else
                                    .WriteElementString("FileName", FileFromPath(FilesANDHash(1, i)))
                                End If
                                .WriteEndElement()
                            Next
                            ' WriteEndDocument also closes the still-open Hashes root element.
                            .WriteEndDocument()
                        End With
                    Catch ex As Exception
                        MessageBox.Show("Unable to create the file, the error reported by the framework is:" & Environment.NewLine & ex.ToString(), "File error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Saved = False
                    Finally
                        If Wr IsNot Nothing Then
                            Wr.Close()
                        End If
                    End Try
                Case Else
                    ' An unrecognised extension writes nothing, so the close prompt will ask
                    ' again.
                    Saved = False
            End Select
        End If
    End Sub
    
    Private Sub ShowProgress()
        ' The progress dialog gets the same MD5Core instance that LaunchHashing uses.
        Dim frmProgr As New frmProgress(Worker)
        frmProgr.ShowDialog()
    End Sub

    Private Sub frmFileRes_Closed(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) _
                Handles MyBase.Closed
        Console.WriteLine("Closed")
        ' Only a thread still hashing is stopped, since a finished thread is no longer alive.
        If MD5Thread.IsAlive() = True Then
            MD5Thread.Abort()
        End If
    End Sub

End Class
