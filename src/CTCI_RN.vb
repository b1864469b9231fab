''' <summary>
''' Holds an error code, firm and original message text as strings. Setters store values as given,
''' and Dispose empties all three.
''' </summary>
Public Class CTCI_RN

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' No other resource is held, so blanking the three strings is all Dispose does.
        v_strERROR_CODE_ALPH = String.Empty
        v_strFIRM = String.Empty
        v_strORIGINAL_MESSAGE_TEXT = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strERROR_CODE_ALPH As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strORIGINAL_MESSAGE_TEXT As String = String.Empty
#End Region
#Region "Properties"
    Public Property ERROR_CODE_ALPH() As String
        Get
            Return (v_strERROR_CODE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strERROR_CODE_ALPH = value
        End Set
    End Property
    Public Property FIRM() As String
        Get
            Return (v_strFIRM)
        End Get
        Set(ByVal value As String)
            v_strFIRM = value
        End Set
    End Property
    ''' <summary>
    ''' ORIGINAL_MESSAGE_TEXT accepts text of any length and content and keeps it unchanged.
    ''' </summary>
    Public Property ORIGINAL_MESSAGE_TEXT() As String
        Get
            Return (v_strORIGINAL_MESSAGE_TEXT)
        End Get
        Set(ByVal value As String)
            v_strORIGINAL_MESSAGE_TEXT = value
        End Set
    End Property
#End Region
End Class
