''' <summary>
''' Carries eight string fields for one record, among them separate buy and sell order numbers and
''' entry dates, plus price and volume. Values go in and out through the properties unchanged, and
''' Dispose returns every field to String.Empty.
''' </summary>
Public Class CTCI_2I

    ''' <summary>
    ''' The constructor does nothing because every field is already set to String.Empty where it is
    ''' declared.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Resets all eight fields, matching the declarations below. A field added to that list
        ' needs a matching line here, or it keeps its old value after Dispose.
        v_strCONFIRM_NUMBER = String.Empty
        v_strFIRM = String.Empty
        v_strORDER_ENTRY_DATE_BUY = String.Empty
        v_strORDER_ENTRY_DATE_SELL = String.Empty
        v_strORDER_NUMBER_BUY = String.Empty
        v_strORDER_NUMBER_SELL = String.Empty
        v_strPRICE = String.Empty
        v_strVOLUME = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strORDER_ENTRY_DATE_BUY As String = String.Empty
    Private v_strORDER_ENTRY_DATE_SELL As String = String.Empty
    Private v_strORDER_NUMBER_BUY As String = String.Empty
    Private v_strORDER_NUMBER_SELL As String = String.Empty
    ''' <summary>
    ''' PRICE and VOLUME are kept as text, and nothing here converts or validates them, so a caller
    ''' that needs numbers must parse them. A setter given Nothing stores Nothing, not String.Empty.
    ''' </summary>
    Private v_strPRICE As String = String.Empty
    Private v_strVOLUME As String = String.Empty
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
    Public Property FIRM() As String
        Get
            Return (v_strFIRM)
        End Get
        Set(ByVal value As String)
            v_strFIRM = value
        End Set
    End Property
    Public Property ORDER_ENTRY_DATE_BUY() As String
        Get
            Return (v_strORDER_ENTRY_DATE_BUY)
        End Get
        Set(ByVal value As String)
            v_strORDER_ENTRY_DATE_BUY = value
        End Set
    End Property
    Public Property ORDER_ENTRY_DATE_SELL() As String
        Get
            Return (v_strORDER_ENTRY_DATE_SELL)
        End Get
        Set(ByVal value As String)
            v_strORDER_ENTRY_DATE_SELL = value
        End Set
    End Property
    Public Property ORDER_NUMBER_BUY() As String
        Get
            Return (v_strORDER_NUMBER_BUY)
        End Get
        Set(ByVal value As String)
            v_strORDER_NUMBER_BUY = value
        End Set
    End Property
    Public Property ORDER_NUMBER_SELL() As String
        Get
            Return (v_strORDER_NUMBER_SELL)
        End Get
        Set(ByVal value As String)
            v_strORDER_NUMBER_SELL = value
        End Set
    End Property
    Public Property PRICE() As String
        Get
            Return (v_strPRICE)
        End Get
        Set(ByVal value As String)
            v_strPRICE = value
        End Set
    End Property
    Public Property VOLUME() As String
        Get
            Return (v_strVOLUME)
        End Get
        Set(ByVal value As String)
            v_strVOLUME = value
        End Set
    End Property
#End Region
End Class
