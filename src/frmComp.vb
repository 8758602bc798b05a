' Re-hashes a list of files and checks each one against a given hash, showing progress in a list
' view. The constructor stores a two-row array whose row 0 holds file paths and row 1 expected
' hashes, one column per file. Load queues the start of a worker thread, which for each column
' adds a "Hashing..." row, hashes the file through Worker, records the outcome in Grid and then
' updates that row, making every list change through Invoke. Closing the form aborts the thread if
' it is still running.
Option Strict On

Imports System.Threading
Imports System.IO

Public Class frmComp

    Public Sub New(ByVal FilesArray(,) As String)

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
        mFilesArray = FilesArray
    End Sub

    Private MD5Thread As Thread
    Private mFilesArray(,) As String
    Private Grid() As ItemRow
    ''' <summary>
    ''' One result per file; icon is the list image index: 0 for a match, 1 for a mismatch or row
    ''' error, 2 for a missing file, while 4 is shown during hashing.
    ''' </summary>
    Private Structure ItemRow
        Dim Filename As String
        Dim GivenHash As String
        Dim CalcHash As String
        Dim icon As Short
        Dim Info As String
    End Structure
    Dim Worker As New modGen.MD5Core
    Private Sub frmComp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblWait.Text = "Please wait while MDChecker is re Hashing the files in order to verify them. This could take a while depending on the size of the files you selected and the speed of your computer. Files will appears one by one during the hashing process."
        'Esegui il thread
        MD5Thread = New Thread(AddressOf LaunchCheck)
        With MD5Thread
            .Name = "MD5 Verification"
            ' Started once the form's message loop runs: Load can come before Invoke knows the
            ' form's thread.
            BeginInvoke(New MethodInvoker(AddressOf MD5Thread.Start))
        End With
    End Sub

    Public Sub LaunchCheck()
        ' Grid gets one slot per column: three files give an upper bound of 2 and slots 0 to 2;
        ' with no columns the bound is -1 and the loop never runs.
        ReDim Grid(mFilesArray.GetUpperBound(1))
        ' Set by the first Invoke and read by the second; Invoke waits for the form's thread to
        ' finish, so n refers to the current file's row before hashing starts.
        Dim n As System.Windows.Forms.ListViewItem = Nothing
        Dim k As Integer
        For k = 0 To mFilesArray.GetUpperBound(1)
            Grid(k).Filename = mFilesArray(0, k)
            Grid(k).GivenHash = mFilesArray(1, k)
            ' This runs on MD5Thread: the list is changed on the form's thread through Invoke, and
            ' only the hashing stays here.
            Invoke(New MethodInvoker(
                Sub()
                    n = lvMain.Items.Add(Grid(k).Filename)
                    n.ImageIndex = 4
                    n.SubItems.Add("[Hashing...]")
                    n.SubItems.Add(Grid(k).GivenHash)
                    n.SubItems.Add("Hashing...")
                End Sub))
            If IO.File.Exists(mFilesArray(0, k)) Then
                Grid(k).CalcHash = Worker.HashFiles(mFilesArray(0, k))
                If Grid(k).GivenHash = Grid(k).CalcHash Then
                    Grid(k).Info = "OK"
                    Grid(k).icon = 0
                Else
                    ' A "[Row Error]" result from HashFiles gets its own message but the same icon
                    ' as a plain mismatch.
                    Select Case Grid(k).CalcHash
                        Case "[Row Error]"
                            Grid(k).Info = "Row in source file does not match your settings."
                            Grid(k).icon = 1
                        Case Else
                            Grid(k).Info = "File does not match given hash"
                            Grid(k).icon = 1
                    End Select
                End If
            Else
                Grid(k).CalcHash = ""
                Grid(k).Info = "File not found"
                Grid(k).icon = 2
            End If
            Invoke(New MethodInvoker(
                Sub()
                    n.SubItems(1).Text = Grid(k).Info
                    n.SubItems(2).Text = Grid(k).GivenHash
                    n.SubItems(3).Text = Grid(k).CalcHash
                    n.ImageIndex = Grid(k).icon
                    n.EnsureVisible()
                End Sub))
        Next
        Invoke(New MethodInvoker(Sub() lblWait.Text = "Hashing complete. Please check results and errors on each row."))
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops the worker so it does not keep hashing or calling Invoke once the form has closed.
    ''' </summary>
    Private Sub frmComp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If MD5Thread.IsAlive = True Then MD5Thread.Abort()
    End Sub

End Class
