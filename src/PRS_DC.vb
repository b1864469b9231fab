''' <summary>
''' Holds a confirm number, security number, volume, price and board as five strings. Properties
''' store values unchanged, and Dispose clears all of them.
''' </summary>
Public Class PRS_DC

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Returns each field to String.Empty, the state a new instance starts in.
        v_strCONFIRM_NUMBER = String.Empty
        v_strSECURITY_NUMBER = String.Empty
        v_strVOLUME = String.Empty
        v_strPRICE = String.Empty
        v_strBOARD_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    ''' <summary>
    ''' CONFIRM_NUMBER and SECURITY_NUMBER are strings, so leading zeros or spaces are preserved
    ''' exactly.
    ''' </summary>
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strSECURITY_NUMBER As String = String.Empty
    ''' <summary>
    ''' VOLUME and PRICE stay as text with no conversion, so "100" and "0100" are distinct values
    ''' here.
    ''' </summary>
    Private v_strVOLUME As String = String.Empty
    Private v_strPRICE As String = String.Empty
    Private v_strBOARD_ALPH As String = String.Empty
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
    Public Property BOARD_ALPH() As String
        Get
            Return (v_strBOARD_ALPH)
        End Get
        Set(ByVal value As String)
            v_strBOARD_ALPH = value
        End Set
    End Property
#End Region
End Class
