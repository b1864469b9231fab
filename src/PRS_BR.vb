''' <summary>
''' Holds a firm, a market ID, and sold and bought volume and value figures as six strings.
''' Properties pass them through unchanged, and Dispose clears them.
''' </summary>
Public Class PRS_BR

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Resets all six fields, leaving the instance as it was when constructed.
        v_strFIRM = String.Empty
        v_strMARKET_ID_ALPH = String.Empty
        v_strVOLUME_SOLD = String.Empty
        v_strVALUE_SOLD = String.Empty
        v_strVOLUME_BOUGHT = String.Empty
        v_strVALUE_BOUGHT = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strFIRM As String = String.Empty
    Private v_strMARKET_ID_ALPH As String = String.Empty
    ''' <summary>
    ''' Volume and value for each side are separate text fields, and no net or average is derived
    ''' here. For example, a caller computing an average from VALUE_SOLD "5000" and VOLUME_SOLD
    ''' "100" must parse both to get 50.
    ''' </summary>
    Private v_strVOLUME_SOLD As String = String.Empty
    Private v_strVALUE_SOLD As String = String.Empty
    ''' <summary>
    ''' The bought and sold figures are not checked for consistency with each other.
    ''' </summary>
    Private v_strVOLUME_BOUGHT As String = String.Empty
    Private v_strVALUE_BOUGHT As String = String.Empty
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
    Public Property VOLUME_SOLD() As String
        Get
            Return (v_strVOLUME_SOLD)
        End Get
        Set(ByVal value As String)
            v_strVOLUME_SOLD = value
        End Set
    End Property
    Public Property VALUE_SOLD() As String
        Get
            Return (v_strVALUE_SOLD)
        End Get
        Set(ByVal value As String)
            v_strVALUE_SOLD = value
        End Set
    End Property
    Public Property VOLUME_BOUGHT() As String
        Get
            Return (v_strVOLUME_BOUGHT)
        End Get
        Set(ByVal value As String)
            v_strVOLUME_BOUGHT = value
        End Set
    End Property
    Public Property VALUE_BOUGHT() As String
        Get
            Return (v_strVALUE_BOUGHT)
        End Get
        Set(ByVal value As String)
            v_strVALUE_BOUGHT = value
        End Set
    End Property
#End Region

End Class
