''' <summary>
''' One group of reference entries sharing a refname, in document order.
''' </summary>
Public Class ObjDataRef
    Inherits List(Of ObjEntry)
    Public refName As String
End Class
