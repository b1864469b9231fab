' Wraps an optional TransactionScope so derived classes choose its outcome: Complete marks it
' complete and disposes it only when neither Abort nor Rollback ran, while Rollback disposes it
' without completing.
Imports System.Transactions

Public Class TxScope
    Private ReadOnly txscope As TransactionScope
    Private isComplete As Boolean = True

    Public Sub New()

    End Sub

    Public Sub New(ByVal tx As TransactionScope)
        Me.txscope = tx
    End Sub

    Protected Sub Abort()
        isComplete = False
    End Sub

    Protected Sub Rollback()
        isComplete = False
        If Not txscope Is Nothing Then txscope.Dispose()
    End Sub

    Protected Sub Complete()
        If isComplete And (Not txscope Is Nothing) Then
            ' Errors from Complete are discarded, and Finally still disposes the scope.
            Try
                txscope.Complete()
            Catch ex As Exception

            Finally
                txscope.Dispose()
            End Try

        End If
    End Sub
End Class
