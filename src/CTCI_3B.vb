''' <summary>
''' Holds eleven string fields of one record: a confirm number, deal ID, firm, reply code, a buyer
''' client ID, four broker volume fields and two filler fields. Every value passes through its
''' property untouched. Dispose puts all eleven back to String.Empty.
''' </summary>
Public Class CTCI_3B

    ''' <summary>
    ''' There is nothing to set up, since each field is initialized at its declaration.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' The reset list mirrors the field list one to one. Keeping both in step is what makes a
        ' disposed instance read the same as a new one.
        v_strBROKER_CLIENT_VOLUME = String.Empty
        v_strBROKER_FOREIGN_VOLUME = String.Empty
        v_strBROKER_MUTUAL_FUND_VOLUME = String.Empty
        v_strBROKER_PORTFOLIO_VOLUME = String.Empty
        v_strCLIENT_ID_BUYER_ALPH = String.Empty
        v_strCONFIRM_NUMBER = String.Empty
        v_strDEAL_ID = String.Empty
        v_strFILLER_1 = String.Empty
        v_strFILLER_2 = String.Empty
        v_strFIRM = String.Empty
        v_strREPLY_CODE_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    ''' <summary>
    ''' The four broker volumes are separate text values and no total is computed. A caller that
    ''' needs their sum must parse each, e.g. "100", "0", "50" and "25" add to 175 only after
    ''' conversion.
    ''' </summary>
    Private v_strBROKER_CLIENT_VOLUME As String = String.Empty
    Private v_strBROKER_FOREIGN_VOLUME As String = String.Empty
    Private v_strBROKER_MUTUAL_FUND_VOLUME As String = String.Empty
    Private v_strBROKER_PORTFOLIO_VOLUME As String = String.Empty
    Private v_strCLIENT_ID_BUYER_ALPH As String = String.Empty
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strDEAL_ID As String = String.Empty
    ''' <summary>
    ''' FILLER_1 and FILLER_2 are stored and cleared like the other fields, and no code here uses
    ''' them beyond their properties.
    ''' </summary>
    Private v_strFILLER_1 As String = String.Empty
    Private v_strFILLER_2 As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strREPLY_CODE_ALPH As String = String.Empty
#End Region
#Region "Properties"
    Public Property BROKER_CLIENT_VOLUME() As String
        Get
            Return (v_strBROKER_CLIENT_VOLUME)
        End Get
        Set(ByVal value As String)
            v_strBROKER_CLIENT_VOLUME = value
        End Set
    End Property
    Public Property BROKER_FOREIGN_VOLUME() As String
        Get
            Return (v_strBROKER_FOREIGN_VOLUME)
        End Get
        Set(ByVal value As String)
            v_strBROKER_FOREIGN_VOLUME = value
        End Set
    End Property
    Public Property BROKER_MUTUAL_FUND_VOLUME() As String
        Get
            Return (v_strBROKER_MUTUAL_FUND_VOLUME)
        End Get
        Set(ByVal value As String)
            v_strBROKER_MUTUAL_FUND_VOLUME = value
        End Set
    End Property
    Public Property BROKER_PORTFOLIO_VOLUME() As String
        Get
            Return (v_strBROKER_PORTFOLIO_VOLUME)
        End Get
        Set(ByVal value As String)
            v_strBROKER_PORTFOLIO_VOLUME = value
        End Set
    End Property
    ''' <summary>
    ''' CLIENT_ID_BUYER_ALPH is stored verbatim, with case, spaces and length left as given.
    ''' </summary>
    Public Property CLIENT_ID_BUYER_ALPH() As String
        Get
            Return (v_strCLIENT_ID_BUYER_ALPH)
        End Get
        Set(ByVal value As String)
            v_strCLIENT_ID_BUYER_ALPH = value
        End Set
    End Property
    Public Property CONFIRM_NUMBER() As String
        Get
            Return (v_strCONFIRM_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strCONFIRM_NUMBER = value
        End Set
    End Property
    Public Property DEAL_ID() As String
        Get
            Return (v_strDEAL_ID)
        End Get
        Set(ByVal value As String)
            v_strDEAL_ID = value
        End Set
    End Property
    Public Property FILLER_1() As String
        Get
            Return (v_strFILLER_1)
        End Get
        Set(ByVal value As String)
            v_strFILLER_1 = value
        End Set
    End Property
    Public Property FILLER_2() As String
        Get
            Return (v_strFILLER_2)
        End Get
        Set(ByVal value As String)
            v_strFILLER_2 = value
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
    ''' REPLY_CODE_ALPH is free text here; nothing maps it to a meaning or restricts its values.
    ''' </summary>
    Public Property REPLY_CODE_ALPH() As String
        Get
            Return (v_strREPLY_CODE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strREPLY_CODE_ALPH = value
        End Set
    End Property
#End Region
End Class
