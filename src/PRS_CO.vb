''' <summary>
''' Wraps a single reference number string that the caller sets and reads. No checks are applied,
''' and Dispose resets it to String.Empty.
''' </summary>
Public Class PRS_CO

    Public Sub New()
    End Sub

    Public Sub Dispose()
        v_strREFERENCE_NUMBER = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strREFERENCE_NUMBER As String = String.Empty
#End Region
#Region "Properties"
    Public Property REFERENCE_NUMBER() As String
        Get
            Return (v_strREFERENCE_NUMBER)
        End Get
        Set(ByVal value As String)
            v_strREFERENCE_NUMBER = value
        End Set
    End Property
#End Region
End Class
