Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The bank and cash accounts, in the Accounts table. An account is used once money has moved
    ''' through it.
    ''' </summary>
    Public Class Accounts

        ''' <summary>
        ''' The accounts, only the enabled ones with onlyEnabled.
        ''' </summary>
        Public Shared Function GetAccounts(ByVal connectionString As String, ByVal onlyEnabled As Boolean) As List(Of Account)
            Return ToList(Of Account)(Sql.Table(connectionString, "SELECT ID, Name, Enabled, InitialAmount FROM Accounts WHERE (? = 0 OR Enabled = 1) ORDER BY ID", If(onlyEnabled, 1, 0)))
        End Function

        ''' <summary>
        ''' Every account, with the columns the accounts grid shows.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID AS Id, Name, Enabled, InitialAmount FROM Accounts ORDER BY ID")
        End Function

        ''' <summary>
        ''' The account's name, or "" when no account has the id.
        ''' </summary>
        Public Shared Function GetName(ByVal accountId As Integer, ByVal connectionString As String) As String
            Return ValueOr(Sql.Scalar(connectionString, "SELECT Name FROM Accounts WHERE ID = ?", accountId), "")
        End Function

        ''' <summary>
        ''' Stores the new account and gives its id.
        ''' </summary>
        Public Shared Function Insert(ByVal account As Account, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Dim entity As New AccountEntity
            entity.Name = account.Name
            entity.Enabled = account.Enabled
            entity.InitialAmount = account.InitialAmount
            Stored.Save(entity, userId, connectionString)
            Return entity.Id
        End Function

        Public Shared Sub Update(ByVal account As Account, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE Accounts SET Name = ?, Enabled = ?, InitialAmount = ?, UpdatePersonID = ?, UpdateDate = ? WHERE ID = ?", account.Name, account.Enabled, account.InitialAmount, userId, PersianTools.GetPersianDate(Date.Now), account.Id)
        End Sub

        Public Shared Sub Delete(ByVal accountId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.DeleteEntity(New AccountEntity(accountId))
        End Sub

        ''' <summary>
        ''' Whether money has been received, paid, transferred or moved through the account, or a
        ''' cheque book or cheque is drawn on it.
        ''' </summary>
        Public Shared Function IsUsed(ByVal accountId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT (SELECT COUNT(*) FROM RecMoney WHERE AccountID = ?) + (SELECT COUNT(*) FROM ExpensePaymentHistory WHERE AccountID = ?) + (SELECT COUNT(*) FROM AccountTransfer WHERE SourceAccountID = ? OR TargetAccountID = ?) + (SELECT COUNT(*) FROM ExtraTransaction WHERE AccountID = ?) + (SELECT COUNT(*) FROM IssuedCheques WHERE AccountID = ?) + (SELECT COUNT(*) FROM CheckBook WHERE AccountID = ?)",
                                      accountId, accountId, accountId, accountId, accountId, accountId, accountId)) > 0
        End Function

    End Class

End Namespace
