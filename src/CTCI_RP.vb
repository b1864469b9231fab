''' <summary>
''' Holds six string fields, including a market ID, a message count, an original broadcast message,
''' and a current and previous sequence number. Properties pass values through, and Dispose resets
''' them.
''' </summary>
Public Class CTCI_RP

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Restores all six fields to String.Empty, so later reads match a new instance.
        v_strFIRM = String.Empty
        v_strMARKET_ID_ALPH = String.Empty
        v_strMESSAGE_COUNT = String.Empty
        v_strORIGINAL_BROADCAST_MESSAGE = String.Empty
        v_strPREVIOUS_SEQUENCE_NUMBER = String.Empty
        v_strSEQUENCE_NUMBER = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strFIRM As String = String.Empty
    Private v_strMARKET_ID_ALPH As String = String.Empty
    ''' <summary>
    ''' MESSAGE_COUNT is text; nothing here counts messages or checks this value against anything.
    ''' </summary>
    Private v_strMESSAGE_COUNT As String = String.Empty
    Private v_strORIGINAL_BROADCAST_MESSAGE As String = String.Empty
    ''' <summary>
    ''' The two sequence numbers are independent strings, and nothing checks their order or gap.
    ''' String comparison ranks "10" before "9", so compare them only after parsing.
    ''' </summary>
    Private v_strPREVIOUS_SEQUENCE_NUMBER As String = String.Empty
    Private v_strSEQUENCE_NUMBER As String = String.Empty
#End Region
#Region "Properties"
    Public Property FIRM() As String
        Get
            Return (v_strFIRM)
        End Get
        Set(ByVal value As String)
            v_strFIRM = value
        End Set
    End Property
    Public Property MARKET_ID_ALPH() As String
        Get
            Return (v_strMARKET_ID_ALPH)
        End Get
        Set(ByVal value As String)
            v_strMARKET_ID_ALPH = value
        End Set
    End Property
    Public Property MESSAGE_COUNT() As String
        Get
            Return (v_strMESSAGE_COUNT)
        End Get
        Set(ByVal value As String)
            v_strMESSAGE_COUNT = value
        End Set
    End Property
    ''' <summary>
    ''' ORIGINAL_BROADCAST_MESSAGE is stored as one opaque string and is never split or inspected
    ''' here.
    ''' </summary>
    Public Property ORIGINAL_BROADCAST_MESSAGE() As String
        Get
            Return (v_strORIGINAL_BROADCAST_MESSAGE)
        End Get
        Set(ByVal value As String)
            v_strORIGINAL_BROADCAST_MESSAGE = value
        End Set
    End Property
    Public Property PREVIOUS_SEQUENCE_NUMBER() As String
        Get
            Return (v_strPREVIOUS_SEQUENCE_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strPREVIOUS_SEQUENCE_NUMBER = value
        End Set
    End Property
    Public Property SEQUENCE_NUMBER() As String
        Get
            Return (v_strSEQUENCE_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strSEQUENCE_NUMBER = value
        End Set
    End Property
#End Region
End Class
