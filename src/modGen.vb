Public Module modGen

    ''' <summary>
    ''' Hashes files for frmComp and frmFileRes. WorkerActive is True while they hash, and
    ''' frmProgress closes itself once it turns False.
    ''' </summary>
    Public Class MD5Core
        Public WorkerActive As Boolean

        ''' <summary>
        ''' The file's MD5 as 32 lowercase hex characters, or "[Row Error]" where the file
        ''' cannot be hashed.
        ''' </summary>
        Public Function HashFiles(ByVal path As String) As String
            Dim result As String = hashFile(path)
            ' hashFile returns the exception text in place of a hash on any failure.
            If result.Length <> 32 Then Return "[Row Error]"
            Return result
        End Function
    End Class

End Module
