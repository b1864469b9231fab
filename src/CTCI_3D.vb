''' <summary>
''' Holds a confirm number, firm and reply code as strings, with pass-through properties and a
''' Dispose that blanks all three.
''' </summary>
Public Class CTCI_3D

    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Clearing the three fields leaves the object in its freshly constructed state, ready to
        ' be filled again.
        v_strCONFIRM_NUMBER = String.Empty
        v_strFIRM = String.Empty
        v_strREPLY_CODE_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strCONFIRM_NUMBER As String = String.Empty
    Private v_strFIRM As String = String.Empty
    Private v_strREPLY_CODE_ALPH As String = String.Empty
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
    ''' <summary>
    ''' The reply code is stored as plain text without any validation.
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
