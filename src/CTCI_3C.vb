''' <summary>
''' Holds six string fields: confirm number, firm, contra firm, a security symbol, a side and a
''' trader ID. Pass-through properties store and return them, and Dispose clears them.
''' </summary>
Public Class CTCI_3C

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Dispose resets the six fields in a different order from their declarations. The order
        ' does not matter, since each assignment is independent.
        v_strCONFIRM_NUMBER = String.Empty
        v_strCONTRA_FIRM = String.Empty
        v_strFIRM = String.Empty
        v_strSECURITY_SYMBOL_ALPH = String.Empty
        v_strSIDE_ALPH = String.Empty
        v_strTRADER_ID_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strCONTRA_FIRM As String = String.Empty
    Private v_strFIRM As String = String.Empty
    ''' <summary>
    ''' SECURITY_SYMBOL_ALPH is kept as entered, with no lookup or case change.
    ''' </summary>
    Private v_strSECURITY_SYMBOL_ALPH As String = String.Empty
    Private v_strSIDE_ALPH As String = String.Empty
    Private v_strTRADER_ID_ALPH As String = String.Empty
#End Region
#Region "Properties"
    Public Property CONFIRM_NUMBER() As String
        Get
            Return (v_strCONFIRM_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strCONFIRM_NUMBER = value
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
    Public Property SECURITY_SYMBOL_ALPH() As String
        Get
            Return (v_strSECURITY_SYMBOL_ALPH)
        End Get
        Set(ByVal value As String)
            v_strSECURITY_SYMBOL_ALPH = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores the reference it receives. Assigning Nothing makes the getter return
    ''' Nothing until the field is set again or Dispose runs.
    ''' </summary>
    Public Property SIDE_ALPH() As String
        Get
            Return (v_strSIDE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strSIDE_ALPH = value
        End Set
    End Property
    Public Property TRADER_ID_ALPH() As String
        Get
            Return (v_strTRADER_ID_ALPH)
        End Get
        Set(ByVal value As String)
            v_strTRADER_ID_ALPH = value
        End Set
    End Property
#End Region
End Class
