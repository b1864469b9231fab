' Holds one field of an object message for XML serialization: fldname, fldtype and oldval map to
' attributes, and Value maps to the element's text. Each property only reads or writes its private
' backing field, so no value is checked or converted.
Imports System.Xml.Serialization

Public Class ObjectMessageObjDataEntry
    Private fldnameField As String

    Private fldtypeField As String

    Private oldvalField As String

    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property fldname() As String
        Get
            Return Me.fldnameField
        End Get
        Set(ByVal value As String)
            Me.fldnameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property fldtype() As String
        Get
            Return Me.fldtypeField
        End Get
        Set(ByVal value As String)
            Me.fldtypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property oldval() As String
        Get
            Return Me.oldvalField
        End Get
        Set(ByVal value As String)
            Me.oldvalField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText puts Value in the element's inner text rather than in a child element, so no
    ''' separate Value tag is written.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class
