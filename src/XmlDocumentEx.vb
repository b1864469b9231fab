' Serializable subclass of XmlDocument; the constructor and the CloneNode, WriteContentTo and
' WriteTo overrides only call the base versions, so it acts as a plain XmlDocument.
Imports System.Xml
Imports System.Xml.Schema

<Serializable()> _
Public Class XmlDocumentEx
    Inherits XmlDocument
    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Function CloneNode(ByVal deep As Boolean) As System.Xml.XmlNode
        Return MyBase.CloneNode(deep)
    End Function

    Public Overrides Sub WriteContentTo(ByVal w As System.Xml.XmlWriter)
        MyBase.WriteContentTo(w)
    End Sub

    Public Overrides Sub WriteTo(ByVal w As System.Xml.XmlWriter)
        MyBase.WriteTo(w)
    End Sub
End Class
