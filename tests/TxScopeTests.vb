''' <summary>
''' Drives TxScope through a subclass that exposes its protected Complete, Rollback and Abort. A
''' volatile resource enlisted in the ambient transaction records whether that transaction committed
''' or rolled back.
''' </summary>
Public Class TxScopeTests
    Private Class Resource
        Implements IEnlistmentNotification
        Public Committed, RolledBack As Boolean

        Public Sub Prepare(preparingEnlistment As PreparingEnlistment) Implements IEnlistmentNotification.Prepare
            ' Voting prepared lets two-phase commit go on to Commit.
            preparingEnlistment.Prepared()
        End Sub
        Public Sub Commit(enlistment As Enlistment) Implements IEnlistmentNotification.Commit
            Committed = True
            enlistment.Done()
        End Sub
        Public Sub Rollback(enlistment As Enlistment) Implements IEnlistmentNotification.Rollback
            RolledBack = True
            enlistment.Done()
        End Sub
        Public Sub InDoubt(enlistment As Enlistment) Implements IEnlistmentNotification.InDoubt
            enlistment.Done()
        End Sub
    End Class

    ' A caller of TxScope inherits it, as its members are Protected.
    Private Class Work
        Inherits TxScope
        Public ReadOnly Resource As New Resource()
        Public ReadOnly Scope As TransactionScope

        Public Sub New(scope As TransactionScope)
            MyBase.New(scope)
            Me.Scope = scope
            ' Transaction.Current is the transaction of the scope each test creates just before
            ' this constructor, so the resource joins that transaction.
            Transaction.Current.EnlistVolatile(Resource, EnlistmentOptions.None)
        End Sub
        Public Sub Finish()
            Complete()
        End Sub
        Public Sub Undo()
            Rollback()
        End Sub
        Public Sub Cancel()
            Abort()
        End Sub
    End Class

    <Fact>
    Public Sub Complete_Commits()
        Dim work As New Work(New TransactionScope())
        work.Finish()
        ' The test never disposes the scope, so Complete itself must carry the transaction through
        ' to commit.
        Assert.True(work.Resource.Committed)
    End Sub

    <Fact>
    Public Sub Rollback_RollsBack()
        Dim work As New Work(New TransactionScope())
        work.Undo()
        Assert.True(work.Resource.RolledBack)
        Assert.False(work.Resource.Committed)
    End Sub

    <Fact>
    Public Sub Complete_AfterAbort_DoesNotCommit()
        Dim work As New Work(New TransactionScope())
        work.Cancel()
        work.Finish()
        ' After Abort the test disposes the scope itself, and the rollback shows that the later
        ' Complete did not commit.
        work.Scope.Dispose()
        Assert.False(work.Resource.Committed)
        Assert.True(work.Resource.RolledBack)
    End Sub
End Class
