#If _MyType = "WindowsForms" Then
Public Class frmProgress
    Private mWorkerRef As MD5Core

    Public Sub New(ByRef WorkerRef As MD5Core)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.mWorkerRef = WorkerRef

    End Sub

    ''' <summary>
    ''' Polled every 500 ms; closes the window once the worker stops.
    ''' </summary>
    Private Sub tmrMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrMain.Tick
        Console.WriteLine(mWorkerRef.WorkerActive)
        If mWorkerRef.WorkerActive = False Then Me.Close()
    End Sub
End Class
#End If
