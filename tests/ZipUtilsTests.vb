''' <summary>
''' Builds zip archives in memory, encodes them as base64, and checks that UnZipData returns the
''' UTF-8 text of the tmp.txt entry.
''' </summary>
Public Class ZipUtilsTests
    Private Shared Function Base64Zip(ParamArray entries As String()) As String
        Using zip As New ZipFile(), stream As New MemoryStream()
            ' Arguments come in pairs: an entry name, then its text content.
            For i As Integer = 0 To entries.Length - 1 Step 2
                zip.AddEntry(entries(i), Text.Encoding.UTF8.GetBytes(entries(i + 1)))
            Next
            zip.Save(stream)
            Return Convert.ToBase64String(stream.ToArray())
        End Using
    End Function

    <Fact>
    Public Sub UnZipData_ReturnsTextOfTmpTxt()
        Dim content As String = Base64Zip("other.txt", "not this", "tmp.txt", "Giá trị: 1.000 ₫")
        Assert.Equal("Giá trị: 1.000 ₫", ZipUtils.UnZipData(content))
    End Sub

    <Fact>
    Public Sub UnZipData_WithoutTmpTxt_ReturnsEmpty()
        ' Entry names match case-sensitively, and a missing tmp.txt gives an empty string.
        Assert.Equal("", ZipUtils.UnZipData(Base64Zip("TMP.TXT", "wrong case")))
    End Sub

    <Fact>
    Public Sub UnZipData_NotBase64_ThrowsFormatException()
        Assert.Throws(Of FormatException)(Function() ZipUtils.UnZipData("not base64!"))
    End Sub
End Class
