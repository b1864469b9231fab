''' <summary>
''' Holds five text fields: admin message text, firm, contra firm, and sender and receiver trader
''' IDs. Plain get/set properties pass them through, and Dispose clears them all.
''' </summary>
Public Class CTCI_3A

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Dispose only blanks the fields and releases no other resource, so the object stays
        ' usable afterwards.
        v_strADMIN_MESSAGE_TEXT = String.Empty
        v_strCONTRA_FIRM = String.Empty
        v_strFIRM = String.Empty
        v_strTRADER_ID_RECEIVER_ALPH = String.Empty
        v_strTRADER_ID_SENDER_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    ''' <summary>
    ''' ADMIN_MESSAGE_TEXT has no length limit here, so any length check must happen in the caller.
    ''' </summary>
    Private v_strADMIN_MESSAGE_TEXT As String = String.Empty
    Private v_strCONTRA_FIRM As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strTRADER_ID_RECEIVER_ALPH As String = String.Empty
    Private v_strTRADER_ID_SENDER_ALPH As String = String.Empty
#End Region
#Region "Properties"
    Public Property ADMIN_MESSAGE_TEXT() As String
        Get
            Return (v_strADMIN_MESSAGE_TEXT)
        End Get
        Set(ByVal value As String)
            v_strADMIN_MESSAGE_TEXT = value
        End Set
    End Property
    Public Property CONTRA_FIRM() As String
        Get
            Return (v_strCONTRA_FIRM)
        End Get
        Set(ByVal value As String)
            v_strCONTRA_FIRM = value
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
    ''' The sender and receiver IDs are independent fields, and nothing checks that they differ or
    ''' that either is set.
    ''' </summary>
    Public Property TRADER_ID_RECEIVER_ALPH() As String
        Get
            Return (v_strTRADER_ID_RECEIVER_ALPH)
        End Get
        Set(ByVal value As String)
            v_strTRADER_ID_RECEIVER_ALPH = value
        End Set
    End Property
    Public Property TRADER_ID_SENDER_ALPH() As String
        Get
            Return (v_strTRADER_ID_SENDER_ALPH)
        End Get
        Set(ByVal value As String)
            v_strTRADER_ID_SENDER_ALPH = value
        End Set
    End Property
#End Region
End Class
