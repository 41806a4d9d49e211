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
        ''' The balance of the account (of all accounts for 0) up to the date (all dates for ""): its
        ''' initial amount, plus the payments received into it and the transfers and deposits to it,
        ''' less the costs paid from it and the transfers and withdrawals from it. A returned cheque
        ''' moves nothing; on the cashed basis (Vosool, Passed, IsCurrentAccountCheq ...) a cheque
        ''' counts only once it is cashed, on any other basis once it is registered.
        ''' </summary>
        Public Shared Function LoadMojodi(ByVal accountId As Integer, ByVal connectionString As String, ByVal basis As ChequeStatus, ByVal toDate As String) As Double
            Dim cashedOnly As Boolean = {ChequeStatus.OnlyCashedCheques, ChequeStatus.Vosool, ChequeStatus.VusoolShodeh, ChequeStatus.CashedOnly, ChequeStatus.CashedCheque, ChequeStatus.IsCurrentAccountCheq, ChequeStatus.availableInBank}.Contains(basis)
            Dim values As New List(Of Object)
            Dim account = Function(column As String)
                              values.AddRange({accountId, accountId})
                              Return "(? = 0 AND COALESCE(" & column & ", 0) <> 0 OR " & column & " = ?)"
                          End Function
            Dim upTo = Function(column As String)
                           values.AddRange({If(toDate, ""), If(toDate, "")})
                           Return "(? = '' OR " & column & " <= ?)"
                       End Function
            Dim cheque = Function(table As String, cashedColumn As String)
                             values.AddRange({cashedOnly, If(toDate, ""), If(toDate, "")})
                             Return "(ChequeID IS NULL OR ChequeID IN (SELECT ID FROM " & table & " WHERE COALESCE(ReturnBackDate, '') = '' AND (? = 0 OR COALESCE(" & cashedColumn & ", '') <> '' AND (? = '' OR " & cashedColumn & " <= ?))))"
                         End Function
            Dim text As String = "SELECT (SELECT COALESCE(SUM(InitialAmount), 0) FROM Accounts WHERE " & account("ID") & ")" &
                " + (SELECT COALESCE(SUM(Amount), 0) FROM RecMoney WHERE isCancel = 0 AND " & account("AccountID") & " AND " & upTo("RecDate") & " AND " & cheque("ReceivedCheques", "RecAmountDate") & ")" &
                " - (SELECT COALESCE(SUM(Amount), 0) FROM ExpensePaymentHistory WHERE " & account("AccountID") & " AND " & upTo("PayDate") & " AND " & cheque("IssuedCheques", "VosoolDate") & ")" &
                " + (SELECT COALESCE(SUM(Amount), 0) FROM AccountTransfer WHERE " & account("TargetAccountID") & " AND " & upTo("TransferDate") & ")" &
                " - (SELECT COALESCE(SUM(Amount), 0) FROM AccountTransfer WHERE " & account("SourceAccountID") & " AND " & upTo("TransferDate") & ")" &
                " + (SELECT COALESCE(SUM(COALESCE(DepositAmount, 0) - COALESCE(WithdrawAmount, 0)), 0) FROM ExtraTransaction WHERE " & account("AccountID") & " AND " & upTo("TransDate") & ")"
            Return CDbl(Sql.Scalar(connectionString, text, values.ToArray()))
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
