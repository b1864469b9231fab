''' <summary>
''' Holds five text fields of one record as plain strings, with no parsing or checks. A caller fills
''' them through the properties and reads them back. Calling Dispose blanks every field, which
''' leaves the instance as a new one would be.
''' </summary>
Public Class CTCI_2G
    Public Sub New()
    End Sub

    Public Sub Dispose()
        ' Dispose only resets the five fields to String.Empty, the same values their declarations
        ' give. The class has no Implements clause, so it is not IDisposable; a Using block will
        ' not accept it, and this runs only when called directly.
        v_strFIRM = String.Empty
        v_strORIGINAL_MESSAGE_TEXT = String.Empty
        v_strREJECT_REASON_CODE = String.Empty
        v_strMESSAGE_TYPE = String.Empty
        v_strORIGINAL_FIRM = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strFIRM As String = String.Empty
    Private v_strORIGINAL_MESSAGE_TEXT As String = String.Empty
    Private v_strREJECT_REASON_CODE As String = String.Empty
    Private v_strMESSAGE_TYPE As String = String.Empty
    Private v_strORIGINAL_FIRM As String = String.Empty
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
    Public Property ORIGINAL_MESSAGE_TEXT() As String
        Get
            Return (v_strORIGINAL_MESSAGE_TEXT)
        End Get
        Set(ByVal value As String)
            v_strORIGINAL_MESSAGE_TEXT = value
        End Set
    End Property
    Public Property REJECT_REASON_CODE() As String
        Get
            Return (v_strREJECT_REASON_CODE)
        End Get
        Set(ByVal value As String)
            v_strREJECT_REASON_CODE = value
        End Set
    End Property
    Public Property MESSAGE_TYPE() As String
        Get
            Return (v_strMESSAGE_TYPE)
        End Get
        Set(ByVal value As String)
            v_strMESSAGE_TYPE = value
        End Set
    End Property
    Public Property ORIGINAL_FIRM() As String
        Get
            Return (v_strORIGINAL_FIRM)
        End Get
        Set(ByVal value As String)
            v_strORIGINAL_FIRM = value
        End Set
    End Property
#End Region
End Class
