''' <summary>
''' Holds a firm, a market ID, and a start and end retransmission sequence as strings. Pass-through
''' properties store them, and Dispose clears all four.
''' </summary>
Public Class CTCI_RQ

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Each field returns to String.Empty, the same state as after construction.
        v_strFIRM = String.Empty
        v_strMARKET_ID_ALPH = String.Empty
        v_strRETRANSMISSION_END_SEQUENCE = String.Empty
        v_strRETRANSMISSION_START_SEQUENCE = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strFIRM As String = String.Empty
    Private v_strMARKET_ID_ALPH As String = String.Empty
    ''' <summary>
    ''' The start and end sequences are not checked against each other. An end lower than the start,
    ''' or a non-numeric value, is stored unchanged; e.g. start "50" with end "40" is accepted as
    ''' is.
    ''' </summary>
    Private v_strRETRANSMISSION_END_SEQUENCE As String = String.Empty
    Private v_strRETRANSMISSION_START_SEQUENCE As String = String.Empty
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
    Public Property RETRANSMISSION_END_SEQUENCE() As String
        Get
            Return (v_strRETRANSMISSION_END_SEQUENCE)
        End Get
        Set(ByVal value As String)
            v_strRETRANSMISSION_END_SEQUENCE = value
        End Set
    End Property
    Public Property RETRANSMISSION_START_SEQUENCE() As String
        Get
            Return (v_strRETRANSMISSION_START_SEQUENCE)
        End Get
        Set(ByVal value As String)
            v_strRETRANSMISSION_START_SEQUENCE = value
        End Set
    End Property
#End Region
End Class
