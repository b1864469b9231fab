''' <summary>
''' Holds admin message text together with a separate length field, both as strings, and Dispose
''' clears both.
''' </summary>
Public Class PRS_GA

    Public Sub New()
    End Sub

    Public Sub Dispose()
        v_strADMIN_MESSAGE_LENGTH = String.Empty
        v_strADMIN_MESSAGE_TEXT = String.Empty
    End Sub
#Region "Member Variables"
    ''' <summary>
    ''' The length is stored independently of the text and never computed from it. Nothing keeps the
    ''' two in agreement; e.g. length "5" with text "abc" is stored as given.
    ''' </summary>
    Private v_strADMIN_MESSAGE_LENGTH As String = String.Empty
    Private v_strADMIN_MESSAGE_TEXT As String = String.Empty
#End Region
#Region "Properties"
    Public Property ADMIN_MESSAGE_LENGTH() As String
        Get
            Return (v_strADMIN_MESSAGE_LENGTH)
        End Get
        Set(ByVal value As String)
            v_strADMIN_MESSAGE_LENGTH = value
        End Set
    End Property
    Public Property ADMIN_MESSAGE_TEXT() As String
        Get
            Return (v_strADMIN_MESSAGE_TEXT)
        End Get
        Set(ByVal value As String)
            v_strADMIN_MESSAGE_TEXT = value
        End Set
    End Property
#End Region
End Class
