''' <summary>
''' Serializable record of one menu function: string ids, names and authorisation fields, plus
''' integer ImageIndex, MenuLevel and ChildCount; each field is public and starts as Nothing or
''' zero.
''' </summary>
<Serializable()> _
Public Class CTreeMenuFunction
    Public SequenceId As String
    Public CmdCode As String
    Public CmdName As String
    Public EN_CmdName As String
    Public CmdAllow As String
    Public CmdID As String
    Public PrID As String
    Public LastItem As String
    Public ImageIndex As Integer
    Public MenuLevel As Integer
    Public ModCode As String
    Public ObjName As String
    Public MenuType As String
    Public AuthCode As String
    Public StrAuth As String
    Public RightScope As String
    Public ChildCount As Integer = 0
End Class
