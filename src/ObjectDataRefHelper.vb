Imports System.Xml

Public Class ObjectDataRefHelper

    ''' <summary>
    ''' Builds one ObjDataRef group per run of consecutive rows that share a refname. Groups and
    ''' their entries keep document order.
    ''' </summary>
    Public Shared Function GetListObjDataRef(ByVal pv_xmlDocument As Xml.XmlDocument) As List(Of ObjDataRef)
        Dim result As New List(Of ObjDataRef)
        Dim xNodeList As Xml.XmlNodeList = pv_xmlDocument.SelectNodes("/ObjectMessage/ObjDataRef")
        Dim i As Integer
        Dim iCount As Integer = xNodeList.Count
        Dim objEntry As ObjEntry = Nothing
        Dim objDataRef As ObjDataRef = Nothing
        Dim refNameOld As String = String.Empty
        For i = 0 To iCount - 1
            Dim refName As String = Nothing 'value  for attri refname
            Dim fldName As String 'value  for attri fldname
            Dim xValue As String 'inner text
            Dim value As String = Nothing
            Dim xDisplay As String = Nothing
            Dim enDisplay As String = Nothing
            ' Each /ObjectMessage/ObjDataRef node is one entry row. Its children carry the
            ' VALUE, DISPLAY and EN_DISPLAY fields.
            Dim xObjDataRef As XmlNodeList = xNodeList.Item(i).ChildNodes
            For Each xNodeRoot As XmlNode In xObjDataRef
                With xNodeRoot
                    ' A child without a refname or fldname attribute throws
                    ' NullReferenceException here.
                    refName = .Attributes.GetNamedItem("refname").Value
                    fldName = .Attributes.GetNamedItem("fldname").Value

                    xValue = .InnerText
                    Select Case Trim(fldName)
                        Case "VALUE"
                            value = Trim(xValue)
                        Case "DISPLAY"
                            xDisplay = Trim(xValue)
                        Case "EN_DISPLAY"
                            enDisplay = Trim(xValue)
                    End Select
                End With
            Next

            ' The first row, and after it only a change from the previous row's refname, starts a
            ' group. Rows A, A, B, A give three groups: A with 2 entries, B with 1, A with 1.
            If objDataRef Is Nothing OrElse refNameOld <> refName Then
                objDataRef = New ObjDataRef
                objDataRef.refName = refName
                result.Add(objDataRef)
                refNameOld = refName
            End If

            ' refName, value, xDisplay and enDisplay start each row as Nothing, so a field absent
            ' from a row stays Nothing and a row without children has no refname.
            objEntry = New ObjEntry
            objEntry.value = value
            objEntry.display = xDisplay
            objEntry.en_display = enDisplay
            objDataRef.Add(objEntry)
        Next
        Return result
    End Function
End Class
