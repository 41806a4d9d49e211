Namespace Core.Access

    ''' <summary>
    ''' The virtual accounts: funds that take the receipts of some dues types and kinds and pay the
    ''' costs of some cost types and kinds.
    ''' </summary>
    Public Class VirtualAccounts

        Private Const DuesLinks As String = "VirtualAccountForDuesTypeAndKind"
        Private Const CostLinks As String = "VirtualAccountForCostTypeAndKind"
        Private Const Owner As String = "VirtualAccountID"

        ''' <summary>
        ''' The account, or Nothing when none has the id.
        ''' </summary>
        Public Shared Function GetVirtualAccount(ByVal id As Integer, ByVal connectionString As String) As VirtualAccount
            Return Stored.Fetched(New VirtualAccount With {.Id = id}, connectionString)
        End Function

        Public Shared Function GetVirtualAccountsAsDataTable(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, Title, Description, IFNULL(InitialAmount, 0.0) AS InitialAmount, Active FROM VirtualAccounts ORDER BY Id")
        End Function

        Public Shared Function CreateVirtualAccount(ByVal account As VirtualAccount, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Stored.Save(account, userId, connectionString)
            Return account.Id
        End Function

        Public Shared Function UpdateVirtualAccount(ByVal account As VirtualAccount, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            Return Stored.Save(account, userId, connectionString)
        End Function

        ''' <summary>
        ''' Deletes the account with its links to dues and cost kinds.
        ''' </summary>
        Public Shared Sub DeleteVirtualAccount(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM " & DuesLinks & " WHERE " & Owner & " = ?", id)
            Sql.Execute(connectionString, "DELETE FROM " & CostLinks & " WHERE " & Owner & " = ?", id)
            Sql.Execute(connectionString, "DELETE FROM VirtualAccounts WHERE Id = ?", id)
        End Sub

        ''' <summary>
        ''' The dues types and kinds whose receipts the account takes (only the active links when
        ''' onlyActives is set).
        ''' </summary>
        Public Shared Function GetDuesTypeAndKind(ByVal virtualAccountId As Integer, ByVal connectionString As String, Optional ByVal onlyActives As Boolean = False) As List(Of VirtualAccountForDuesTypeAndKind)
            Return DuesTypeAndKindLink.Read(Of VirtualAccountForDuesTypeAndKind)(DuesLinks, Owner, virtualAccountId, Nothing, 0, 0, onlyActives, connectionString)
        End Function

        Public Shared Sub SetDuesTypeAndKind(ByVal virtualAccountId As Integer, ByVal links As List(Of VirtualAccountForDuesTypeAndKind), ByVal userId As Integer, ByVal connectionString As String)
            DuesTypeAndKindLink.Write(DuesLinks, Owner, virtualAccountId, Nothing, links, userId, connectionString)
        End Sub

        ''' <summary>
        ''' The cost types and kinds whose costs the account pays (only the active links when
        ''' onlyActives is set); a kind link has the title of its kind's type.
        ''' </summary>
        Public Shared Function GetCostTypeAndKind(ByVal virtualAccountId As Integer, ByVal connectionString As String, Optional ByVal onlyActives As Boolean = False) As List(Of VirtualAccountForCostTypeAndKind)
            Dim rows As DataTable = Sql.Table(connectionString,
                "SELECT l.Active, IFNULL(l.CostTypeID, 0) AS CostTypeID, IFNULL(l.CostKindID, 0) AS CostKindID, IFNULL(k.CostTypeID, 0) AS KindTypeID, IFNULL(k.Title, '') AS CostKindTitle " &
                "FROM " & CostLinks & " l LEFT JOIN CostKind k ON k.Id = l.CostKindID WHERE l." & Owner & " = ? AND (? = 0 OR l.Active = 1) ORDER BY l.Id",
                virtualAccountId, onlyActives)
            Dim links As New List(Of VirtualAccountForCostTypeAndKind)
            For Each row As DataRow In rows.Rows
                Dim costType As Integer = If(CInt(row("CostTypeID")) > 0, CInt(row("CostTypeID")), CInt(row("KindTypeID")))
                links.Add(New VirtualAccountForCostTypeAndKind With {.Active = CBool(row("Active")), .CostTypeID = CInt(row("CostTypeID")), .CostKindID = CInt(row("CostKindID")),
                                                                     .CostTypeTitle = CType(costType, CostTypes).GetTitle(), .CostKindTitle = CStr(row("CostKindTitle"))})
            Next
            Return links
        End Function

        ''' <summary>
        ''' Makes the links the account's cost types and kinds.
        ''' </summary>
        Public Shared Sub SetCostTypeAndKind(ByVal virtualAccountId As Integer, ByVal links As List(Of VirtualAccountForCostTypeAndKind), ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM " & CostLinks & " WHERE " & Owner & " = ?", virtualAccountId)
            For Each link As VirtualAccountForCostTypeAndKind In links
                Sql.Execute(connectionString, "INSERT INTO " & CostLinks & " (" & Owner & ", Active, CostTypeID, CostKindID, InsertPersonID) VALUES (?, ?, ?, ?, ?)",
                            virtualAccountId, link.Active, link.CostTypeID, link.CostKindID, userId)
            Next
        End Sub

        ''' <summary>
        ''' Each account's turnover between the dates (either may be empty for no bound), in the
        ''' group (all for 1 or less): its code, title and description, the balance before the
        ''' period (its initial amount with the earlier turnover), the receipts of its dues, the
        ''' payments of its costs, and what remains. The receipts and payments count by the date
        ''' they were made.
        ''' </summary>
        Public Shared Function Report(ByVal fromDate As String, ByVal toDate As String, ByVal groupId As Integer, ByVal chequeStatus As ChequeStatus, ByVal connectionString As String) As DataTable
            Const Receipts As String = "IFNULL((SELECT SUM(d.PartialAmount) FROM RecMoneyDetails d INNER JOIN RecMoney r ON r.ID = d.RecMoneyID INNER JOIN Dues u ON u.Id = d.DuesID " &
                "LEFT JOIN DuesKind k ON k.Id = u.DuesKindID WHERE d.IsCanceled = 0 AND r.isCancel = 0 AND (p.groupId <= 1 OR u.GroupID = p.groupId) AND {0} AND EXISTS (SELECT 1 FROM " & DuesLinks & " a " &
                "WHERE a." & Owner & " = v.Id AND a.Active = 1 AND ((a.DuesKindID > 0 AND a.DuesKindID = u.DuesKindID) OR (a.DuesTypeID > 0 AND a.DuesTypeID = k.DuesTypeID)))), 0.0)"
            Const Payments As String = "IFNULL((SELECT SUM(e.Amount) FROM ExpensePaymentHistory e INNER JOIN Cost c ON c.id = e.CostID LEFT JOIN CostKind k ON k.Id = c.CostKindID " &
                "WHERE (p.groupId <= 1 OR c.GroupID = p.groupId) AND {0} AND EXISTS (SELECT 1 FROM " & CostLinks & " a " &
                "WHERE a." & Owner & " = v.Id AND a.Active = 1 AND ((a.CostKindID > 0 AND a.CostKindID = c.CostKindID) OR (a.CostTypeID > 0 AND a.CostTypeID = k.CostTypeID)))), 0.0)"
            Dim before As String = "{0} < p.fromDate"
            Dim during As String = "{0} >= p.fromDate AND (p.toDate = '' OR {0} <= p.toDate)"
            Return Sql.Table(connectionString,
                "SELECT *, [موجودی اولیه] + [گردش عریضی واریزیهاجاری] - [گردش عریضی پرداختی هاجاری] AS [باقیمانده] FROM (" &
                "SELECT v.Id AS [کد], v.Title AS [عنوان], v.Description AS [شرح], " &
                "IFNULL(v.InitialAmount, 0.0) + " & String.Format(Receipts, String.Format(before, "d.PayDate")) & " - " & String.Format(Payments, String.Format(before, "e.PayDate")) & " AS [موجودی اولیه], " &
                String.Format(Receipts, String.Format(during, "d.PayDate")) & " AS [گردش عریضی واریزیهاجاری], " &
                String.Format(Payments, String.Format(during, "e.PayDate")) & " AS [گردش عریضی پرداختی هاجاری] " &
                "FROM VirtualAccounts v, (SELECT ? AS fromDate, ? AS toDate, ? AS groupId) p WHERE v.Active = 1 ORDER BY v.Id)",
                If(fromDate, ""), If(toDate, ""), groupId)
        End Function

    End Class

End Namespace
