Namespace Core.Access

    ''' <summary>
    ''' The figures of the main window's dashboard: units, people, areas, an account's balance,
    ''' the complex's performance and the dues still unpaid.
    ''' </summary>
    Public Class Statistics

        Public Shared Function GetCountOfUnits(ByVal connectionString As String) As Integer
            Return Units.GetUnitsCount(connectionString)
        End Function

        ''' <summary>
        ''' The number of people of the complex; the program's users are not counted.
        ''' </summary>
        Public Shared Function GetCountOfPersons(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Persons WHERE COALESCE(UserName, '') = ''"))
        End Function

        ''' <summary>
        ''' The number of units a tenant lives in (an active tenant period).
        ''' </summary>
        Public Shared Function GetNoOfUnitsTenantResident(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(DISTINCT UnitIDNew) FROM PersonUnit WHERE IsOwner = 0 AND Active = 1"))
        End Function

        Public Shared Function GetNoOfEmptyUnits(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Unit WHERE IsEmpty = 1"))
        End Function

        ''' <summary>
        ''' The area of all units together.
        ''' </summary>
        Public Shared Function GetSumOfMetrazh(ByVal connectionString As String) As Double
            Return CDbl(Sql.Scalar(connectionString, "SELECT COALESCE(SUM(Metraj), 0) FROM Unit"))
        End Function

        Public Shared Function AllMetrazhSummery(ByVal connectionString As String) As Double
            Return GetSumOfMetrazh(connectionString)
        End Function

        ''' <summary>
        ''' The balance of the account (of all accounts for 0) up to the date (all dates for ""), with
        ''' cheques counted on the basis given, as the account's transactions give it after their last
        ''' one, transfers between accounts included.
        ''' </summary>
        Public Shared Function LoadMojodi(ByVal accountId As Integer, ByVal connectionString As String, ByVal basis As ChequeStatus, ByVal toDate As String) As Double
            Dim transactions As DataTable = Reporting.TransactionsReport("", "", "", "", "", "", "", "", False, basis, "", If(toDate, ""), "", "", "", "", connectionString, accountId, True, "", False, False, False)
            Return CDbl(transactions.Rows(transactions.Rows.Count - 1)("Mandeh"))
        End Function

        ''' <summary>
        ''' The performance of the group (of the whole complex for 0): what was received against its
        ''' dues less what was paid for its costs.
        ''' </summary>
        Public Shared Function GroupFunctionality(ByVal connectionString As String, ByVal groupId As Integer) As Double
            Return CDbl(Sql.Scalar(connectionString, "SELECT (SELECT COALESCE(SUM(d.PartialAmount), 0) FROM RecMoneyDetails d JOIN RecMoney r ON r.ID = d.RecMoneyID LEFT JOIN Dues u ON u.Id = d.DuesID WHERE d.IsCanceled = 0 AND r.isCancel = 0 AND (? = 0 OR u.GroupID = ?))" &
                                                         " - (SELECT COALESCE(SUM(e.Amount), 0) FROM ExpensePaymentHistory e LEFT JOIN Cost c ON c.id = e.CostID WHERE ? = 0 OR c.GroupID = ?)", groupId, groupId, groupId, groupId))
        End Function

        Public Shared Function LoadAmalKard(ByVal connectionString As String) As Double
            Return GroupFunctionality(connectionString, 0)
        End Function

        ''' <summary>
        ''' What is still owed on the dues not yet paid, of the dues type (every type for 0).
        ''' </summary>
        Public Shared Function LoadNotPaidDues(ByVal duesTypeId As Integer, ByVal connectionString As String) As Long
            Return CLng(Sql.Scalar(connectionString, "SELECT COALESCE(SUM(COALESCE(d.Amount, 0) - COALESCE(d.PaidAmount, 0)), 0) FROM Dues d LEFT JOIN DuesKind k ON k.Id = d.DuesKindID WHERE d.Paid = 0 AND (? = 0 OR k.DuesTypeID = ?)", duesTypeId, duesTypeId))
        End Function

    End Class

End Namespace
