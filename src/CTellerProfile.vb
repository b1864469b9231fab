''' <summary>
''' Class lưu các Session
''' </summary>
<Serializable()> _
Public Class CTellerProfile
    ''' <summary>
    ''' TellerLevel is the only numeric field and starts at zero; every other field is a String that
    ''' stays Nothing until the caller assigns it.
    ''' </summary>
    Public NextDate As String
    Public TellerId, TellerName, TellerFullName, Password As String
    Public TellerLevel As Integer
    Public CompanyCode, CompanyName, BranchId, BranchName, BusDate, Interval As String
    Public TellerTitle, TellerPrinterName As String
    Public TellerGroup As String
    Public TellerRight As String
    Public Description As String
    Public LoginTime As String
    Public TellerGroupCareBy As String
    Public TimeSearch As String
    ''' <summary>
    ''' The constructor sets nothing, so every value comes from the caller.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
