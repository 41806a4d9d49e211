Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' A virtual account: a fund that the incomes of some dues kinds feed and the costs of some
    ''' cost kinds draw on. It is the record of the VirtualAccounts table.
    ''' </summary>
    Public Class VirtualAccount
        Inherits VirtualAccountEntity
    End Class

End Namespace
