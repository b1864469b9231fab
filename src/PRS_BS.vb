''' <summary>
''' Holds a firm and two halt flags as strings, one named for automatch and one for put-through.
''' Pass-through properties store them, and Dispose blanks all three.
''' </summary>
Public Class PRS_BS

    Public Sub New()
    End Sub

    Public Sub Dispose()
        v_strFIRM = String.Empty
        ' Both flags are cleared along with the firm, so a disposed instance reports no flag
        ' value.
        v_strAUTOMATCH_HALT_FLAG_ALPH = String.Empty
        v_strPUT_THROUGH_HALT_FLAG_ALPH = String.Empty
    End Sub
#Region "Member Variables"
    Private v_strFIRM As String = String.Empty
    ''' <summary>
    ''' The flags are text, not Boolean, and any test of their value is left to the caller.
    ''' </summary>
    Private v_strAUTOMATCH_HALT_FLAG_ALPH As String = String.Empty
    Private v_strPUT_THROUGH_HALT_FLAG_ALPH As String = String.Empty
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
    Public Property AUTOMATCH_HALT_FLAG_ALPH() As String
        Get
            Return (v_strAUTOMATCH_HALT_FLAG_ALPH)
        End Get
        Set(ByVal value As String)
            v_strAUTOMATCH_HALT_FLAG_ALPH = value
        End Set
    End Property
    Public Property PUT_THROUGH_HALT_FLAG_ALPH() As String
        Get
            Return (v_strPUT_THROUGH_HALT_FLAG_ALPH)
        End Get
        Set(ByVal value As String)
            v_strPUT_THROUGH_HALT_FLAG_ALPH = value
        End Set
    End Property
#End Region
End Class
