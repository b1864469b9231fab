''' <summary>
''' One reference row: its value and its display texts.
''' </summary>
Public Class ObjEntry
    Public value As String
    Public display As String
    Public en_display As String
End Class
