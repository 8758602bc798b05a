' Computes MD5 digests of files and strings as lowercase hex, and parses checksum-list text into a
' hash-and-path table. Both hashing functions format their digest through Bytes2String, and the
' parser takes its offsets from the frmNew window it is given.
Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports System.Data

Module modMain

    Public hasherActive As Boolean
    Public saved As Boolean

    ''' <summary>
    ''' The file is opened read-only and streamed into ComputeHash; on any failure the exception
    ''' text is returned in place of the hash.
    ''' </summary>
    Function hashFile(ByVal filePath As String) As String
        Dim originalbytes() As Byte
        Dim result As String
        Dim objMD5 As New MD5CryptoServiceProvider

        Try
            Using fs As New FileStream(filePath, FileMode.Open, FileAccess.Read)
                originalbytes = objMD5.ComputeHash(fs)
            End Using
            result = Bytes2String(originalbytes)
        Catch ex As Exception
            result = ex.ToString
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Each byte becomes two lowercase hex digits, so 16 MD5 bytes give 32 characters, for example
    ''' byte 10 gives "0a".
    ''' </summary>
    Private Function Bytes2String(ByVal source() As Byte) As String
        Dim sb As New StringBuilder
        For i As Integer = 0 To source.Length - 1
            sb.Append(source(i).ToString("x2"))
        Next
        Return sb.ToString
    End Function

    Function HashString(ByVal Text As String) As String
        Dim originalbytes() As Byte    'the message as a byte array
        Dim result As String
        Dim objMD5 As New MD5CryptoServiceProvider

        originalbytes = System.Text.Encoding.UTF8.GetBytes(Text)

        result = Bytes2String(objMD5.ComputeHash(originalbytes))

        Return result

    End Function

    ' frmNew is the window whose List page is read, which need not be the default instance.
    Public Function rowsFromTextBox(ByVal Text As String, ByVal frmNew As frmNew) As DataTable
        Dim dtAll As New DataTable
        dtAll.Columns.Add("hash")
        dtAll.Columns.Add("path")

        Dim onerow As DataRow
        ' Trim removes only spaces, and splitting is on Environment.NewLine alone.
        Dim lines() As String = Text.Trim(" "c).Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        For Each line As String In lines
            ' AndAlso keeps Substring from running on an empty line; comment lines starting with #
            ' are skipped.
            If Not line = "" AndAlso Not line.Substring(0, 1) = "#" Then
                ' Needs prefix, 32 hash characters, the List page's Spaces and one path character:
                ' prefix 2, spaces 1 means at least 36.
                If line.Length < Convert.ToInt16(frmNew.txtPre.Text) + 32 + Convert.ToInt16(frmNew.NumericUpDown1.Text) + 1 Then
                    ' Short lines still add a placeholder row instead of being dropped.
                    dtAll.Rows.Add("[Row Error]", "[Row Error]")
                Else
                    ' With prefix 2 and spaces 1, the hash is characters 2 to 33 and the path
                    ' starts at 35.
                    onerow = dtAll.Rows.Add(line.Substring(Convert.ToInt16(frmNew.txtPre.Text), 32), line.Substring(Convert.ToInt16(frmNew.txtPre.Text) + 32 + Convert.ToInt16(frmNew.NumericUpDown1.Text)))
                    If frmNew.chkRel.Checked Then
                        ' The relative path is joined onto the folder in txtPath.
                        onerow(1) = System.IO.Path.Combine(frmNew.txtPath.Text, CType(onerow(1), String))
                    End If
                End If
            End If
        Next

        Return dtAll

    End Function

End Module
