' Unpacks text from a Base64-encoded zip archive using the Ionic.Zip library. UnZipData decodes
' the string, reads it as a zip, and returns the text of the entry named exactly tmp.txt, or an
' empty string if there is none.
Imports Ionic.Zip

Public Class ZipUtils
    Public Shared Function UnZipData(ByVal content As String) As String
        Dim data As String = String.Empty
        Try
            Dim objMemorySource As New System.IO.MemoryStream(Convert.FromBase64String(content))
            Dim zip As ZipFile = ZipFile.Read(objMemorySource)
            If Not zip Is Nothing Then
                For Each e As ZipEntry In zip
                    ' The name match is case-sensitive, and if several entries match, the last one
                    ' read wins.
                    If e.FileName.Equals("tmp.txt") Then
                        Dim objMemoryOther As New System.IO.MemoryStream
                        e.Extract(objMemoryOther)
                        If Not objMemoryOther Is Nothing Then
                            objMemoryOther.Seek(0, IO.SeekOrigin.Begin)
                            Dim sreader As New IO.StreamReader(objMemoryOther)
                            If Not sreader Is Nothing Then
                                data = sreader.ReadToEnd()
                            End If
                            objMemoryOther.Flush()
                            objMemoryOther.Close()
                        End If

                    End If
                Next
                zip.Dispose()
                Return data
            End If
            Return ""
        Catch ex As Exception
            ' Any failure, such as invalid Base64 or a bad archive, is rethrown to the caller.
            Throw ex
        End Try
    End Function
End Class
