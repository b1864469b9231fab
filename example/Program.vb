' Reads an ObjectMessage XML file's reference lists and a base64 zip's tmp.txt, then prints a password.
' Usage: dotnet run --project example -- example/sample.xml example/sample.zip.b64
Module Program
    Sub Main(args As String())
        Dim document As New XmlDocumentEx()
        document.Load(args(0))
        For Each group As ObjDataRef In ObjectDataRefHelper.GetListObjDataRef(document)
            For Each entry As ObjEntry In group
                Console.WriteLine("{0}: {1} | {2} | {3}", group.refName, entry.value, entry.display, entry.en_display)
            Next
        Next
        Console.WriteLine("tmp.txt: " & ZipUtils.UnZipData(IO.File.ReadAllText(args(1))))
        Console.WriteLine("Password: " & New PasswordGenerator().Generate())
    End Sub
End Module
