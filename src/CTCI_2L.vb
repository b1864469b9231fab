''' <summary>
''' Groups seven string fields, including a deal identifier, firm and contra firm, side, price and
''' volume. It stores and returns them exactly as given, and Dispose blanks them all.
''' </summary>
Public Class CTCI_2L

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Each assignment restores a field to the value its declaration gives, so a set followed
        ' by Dispose reads back empty. For example, DEAL_ID set to "77" returns String.Empty after
        ' Dispose.
        v_strCONFIRM_NUMBER = String.Empty
        v_strCONTRA_FIRM = String.Empty
        v_strDEAL_ID = String.Empty
        v_strFIRM = String.Empty
        v_strPRICE = String.Empty
        v_strSIDE_ALPH = String.Empty
        v_strVOLUME = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strCONTRA_FIRM As String = String.Empty
    Private v_strDEAL_ID As String = String.Empty
    Private v_strFIRM As String = String.Empty
    ''' <summary>
    ''' PRICE and VOLUME are strings, so "10" and "10.0" are stored as different values, and no
    ''' arithmetic or range check happens here.
    ''' </summary>
    Private v_strPRICE As String = String.Empty
    Private v_strSIDE_ALPH As String = String.Empty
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
    Public Property CONTRA_FIRM() As String
        Get
            Return (v_strCONTRA_FIRM)
        End Get
        Set(ByVal value As String)
            v_strCONTRA_FIRM = value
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
    Public Property FIRM() As String
        Get
            Return (v_strFIRM)
        End Get
        Set(ByVal value As String)
            v_strFIRM = value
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
    ''' <summary>
    ''' SIDE_ALPH accepts any text, and no set of allowed values is enforced.
    ''' </summary>
    Public Property SIDE_ALPH() As String
        Get
            Return (v_strSIDE_ALPH)
        End Get
        Set(ByVal value As String)
            v_strSIDE_ALPH = value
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
