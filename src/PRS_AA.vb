''' <summary>
''' Holds ten string fields for one entry: security number, volume, price, firm, trader, side,
''' board, time, an add/cancel flag and a contact field. Values go through the properties unchanged.
''' Dispose returns every field to String.Empty, so the object matches a new one.
''' </summary>
Public Class PRS_AA

    ''' <summary>
    ''' The empty constructor relies on the field initializers below.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Dispose clears the fields in declaration order. A field added to the list below needs a
        ' matching line here.
        v_strSECURITY_NUMBER = String.Empty
        v_strVOLUME = String.Empty
        v_strPRICE = String.Empty
        v_strFIRM = String.Empty
        v_strTRADER = String.Empty
        v_strSIDE_ALPH = String.Empty
        v_strBOARD_ALPH = String.Empty
        v_strTIME = String.Empty
        v_strADD_CANCEL_FLAG_ALPH = String.Empty
        v_strCONTACT_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strSECURITY_NUMBER As String = String.Empty
    ''' <summary>
    ''' VOLUME and PRICE are stored as text, so a value like "1,000" is kept as given. Any numeric
    ''' rule must be applied by the caller.
    ''' </summary>
    Private v_strVOLUME As String = String.Empty
    Private v_strPRICE As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strTRADER As String = String.Empty
    ''' <summary>
    ''' SIDE_ALPH and BOARD_ALPH are free text, and no allowed values are enforced.
    ''' </summary>
    Private v_strSIDE_ALPH As String = String.Empty
    Private v_strBOARD_ALPH As String = String.Empty
    ''' <summary>
    ''' TIME is a string, not a DateTime, so no format is imposed or parsed here.
    ''' </summary>
    Private v_strTIME As String = String.Empty
    ''' <summary>
    ''' ADD_CANCEL_FLAG_ALPH accepts any text; nothing here restricts it to a set of flag values or
    ''' acts on it.
    ''' </summary>
    Private v_strADD_CANCEL_FLAG_ALPH As String = String.Empty
    Private v_strCONTACT_ALPH As String = String.Empty
#End Region
#Region "Properties"
    Public Property SECURITY_NUMBER() As String
        Get
            Return (v_strSECURITY_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strSECURITY_NUMBER = value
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
    Public Property PRICE() As String
        Get
            Return (v_strPRICE)
        End Get
        Set(ByVal value As String)
            v_strPRICE = value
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
    Public Property TRADER() As String
        Get
            Return (v_strTRADER)
        End Get
        Set(ByVal value As String)
            v_strTRADER = value
        End Set
    End Property
    Public Property SIDE_ALPH() As String
        Get
            Return (v_strSIDE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strSIDE_ALPH = value
        End Set
    End Property
    Public Property BOARD_ALPH() As String
        Get
            Return (v_strBOARD_ALPH)
        End Get
        Set(ByVal value As String)
            v_strBOARD_ALPH = value
        End Set
    End Property
    Public Property TIME() As String
        Get
            Return (v_strTIME)
        End Get
        Set(ByVal value As String)
            v_strTIME = value
        End Set
    End Property
    Public Property ADD_CANCEL_FLAG_ALPH() As String
        Get
            Return (v_strADD_CANCEL_FLAG_ALPH)
        End Get
        Set(ByVal value As String)
            v_strADD_CANCEL_FLAG_ALPH = value
        End Set
    End Property
    Public Property CONTACT_ALPH() As String
        Get
            Return (v_strCONTACT_ALPH)
        End Get
        Set(ByVal value As String)
            v_strCONTACT_ALPH = value
        End Set
    End Property
#End Region

End Class
