''' <summary>
''' Covers three kinds of XML handling: how the serializer maps an ObjData entry, that XmlDocumentEx
''' clones and writes the same XML it holds, and how GetListObjDataRef turns ObjDataRef elements
''' into groups of entries.
''' </summary>
Public Class XmlTests
    <Fact>
    Public Sub ObjectMessageObjDataEntry_SerializesAttributesAndText()
        Dim serializer As New XmlSerializer(GetType(ObjectMessageObjDataEntry))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, New ObjectMessageObjDataEntry With {.fldname = "PRICE", .fldtype = "N", .oldval = "10", .Value = "12"})
        ' The attributes hold the field name, type and old value, while Value becomes the element
        ' text.
        Dim element As XmlElement = LoadXml(writer.ToString()).DocumentElement
        Assert.Equal("PRICE", element.GetAttribute("fldname"))
        Assert.Equal("N", element.GetAttribute("fldtype"))
        Assert.Equal("10", element.GetAttribute("oldval"))
        Assert.Equal("12", element.InnerXml)

        ' Deserializing the same text must restore all four members, so the mapping works in both
        ' directions.
        Dim entry = CType(serializer.Deserialize(New StringReader(writer.ToString())), ObjectMessageObjDataEntry)
        Assert.Equal({"PRICE", "N", "10", "12"}, {entry.fldname, entry.fldtype, entry.oldval, entry.Value})
    End Sub

    <Fact>
    Public Sub XmlDocumentEx_CloneAndWriteToGiveTheSameXml()
        Dim document As New XmlDocumentEx()
        document.LoadXml("<ObjectMessage><ObjData a=""1"">text</ObjData></ObjectMessage>")
        Assert.Equal(document.OuterXml, document.CloneNode(True).OuterXml)
        Dim output As New StringWriter()
        ' The declaration is left out because OuterXml of a document loaded without one has none.
        Using writer As XmlWriter = XmlWriter.Create(output, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            document.WriteTo(writer)
        End Using
        Assert.Equal(document.OuterXml, output.ToString())
    End Sub

    <Fact>
    Public Sub GetListObjDataRef_GroupsConsecutiveRows_WithoutCarryingFields()
        ' Rows A, A, B, A and an empty ObjDataRef give four groups: A with two entries, B with
        ' one, A with one, and one whose refName is Nothing. Only consecutive rows with the same
        ' refname merge, and the empty element still yields one entry.
        Dim groups = ObjectDataRefHelper.GetListObjDataRef(LoadXml("<ObjectMessage>" &
            Row("A", " 1 ", " One ", " One EN ") & Row("A", "2", "Two", "Two EN") &
            "<ObjDataRef><e refname=""B"" fldname=""VALUE""> 3 </e></ObjDataRef>" &
            Row("A", "4", "Four", "Four EN") & "<ObjDataRef/></ObjectMessage>"))
        Assert.Equal({"A", "B", "A", Nothing}, groups.Select(Function(g) g.refName))
        Assert.Equal({2, 1, 1, 1}, groups.Select(Function(g) g.Count))
        Dim first As ObjEntry = groups(0)(0)
        ' Spaces around the text are trimmed.
        Assert.Equal({"1", "One", "One EN"}, {first.value, first.display, first.en_display})
        Assert.Equal("3", groups(1)(0).value)
        ' The B row has only a VALUE field, so its display texts stay Nothing instead of keeping
        ' the previous row's values.
        Assert.Null(groups(1)(0).display)
        Assert.Null(groups(1)(0).en_display)
        Assert.Equal("4", groups(2)(0).value)
    End Sub

    <Fact>
    Public Sub GetListObjDataRef_WithoutRows_GivesEmptyList()
        Assert.Empty(ObjectDataRefHelper.GetListObjDataRef(LoadXml("<ObjectMessage/>")))
    End Sub

    <Fact>
    Public Sub GetListObjDataRef_FirstRowWithoutRefname_StartsAGroup()
        Dim groups = ObjectDataRefHelper.GetListObjDataRef(LoadXml("<ObjectMessage>" & Row("", "1", "One", "One EN") & "</ObjectMessage>"))
        ' An empty refname on the first row still opens a group rather than being treated as no
        ' group.
        Assert.Equal("", Assert.Single(groups).refName)
        Assert.Equal("1", Assert.Single(groups(0)).value)
        Assert.Null(Assert.Single(Assert.Single(ObjectDataRefHelper.GetListObjDataRef(LoadXml("<ObjectMessage><ObjDataRef/></ObjectMessage>")))).value)
    End Sub

    ''' <summary>
    ''' Builds one ObjDataRef with three e elements that share a refname and are keyed by fldname
    ''' VALUE, DISPLAY and EN_DISPLAY.
    ''' </summary>
    Private Shared Function Row(refName As String, value As String, display As String, enDisplay As String) As String
        Return String.Format("<ObjDataRef><e refname=""{0}"" fldname=""VALUE"">{1}</e><e refname=""{0}"" fldname=""DISPLAY"">{2}</e>" &
            "<e refname=""{0}"" fldname=""EN_DISPLAY"">{3}</e></ObjDataRef>", refName, value, display, enDisplay)
    End Function

    Private Shared Function LoadXml(xml As String) As XmlDocument
        Dim document As New XmlDocument()
        document.LoadXml(xml)
        Return document
    End Function
End Class
