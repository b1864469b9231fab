''' <summary>
''' Holds one timestamp as a string, set and read through TIMESTAMP and reset to String.Empty by
''' Dispose.
''' </summary>
Public Class PRS_TS

    Public Sub New()
    End Sub

    Public Sub Dispose()
        v_strTIMESTAMP = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strTIMESTAMP As String = String.Empty
#End Region
#Region "Properties"
    Public Property TIMESTAMP() As String
        Get
            Return (v_strTIMESTAMP)
        End Get
        Set(ByVal value As String)
            v_strTIMESTAMP = value
        End Set
    End Property
#End Region
End Class
