''' <summary>
''' Holds a system control code and a timestamp as two strings, with pass-through properties and a
''' Dispose that clears both.
''' </summary>
Public Class PRS_SC

    Public Sub New()
    End Sub

    Public Sub Dispose()
        v_strSYSTEM_CONTROL_CODE_ALPH = String.Empty
        v_strTIMESTAMP = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strSYSTEM_CONTROL_CODE_ALPH As String = String.Empty
    ''' <summary>
    ''' TIMESTAMP is text, not a DateTime, so no format or time zone is applied here.
    ''' </summary>
    Private v_strTIMESTAMP As String = String.Empty
#End Region
#Region "Properties"
    Public Property SYSTEM_CONTROL_CODE_ALPH() As String
        Get
            Return (v_strSYSTEM_CONTROL_CODE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strSYSTEM_CONTROL_CODE_ALPH = value
        End Set
    End Property
    Public Property TIMESTAMP() As String
        Get
            Return (v_strTIMESTAMP)
        End Get
        Set(ByVal value As String)
            v_strTIMESTAMP = value
        End Set
    End Property
#End Region
End Class
