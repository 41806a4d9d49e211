Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' Payments (receipts, RecMoney) of persons: money received, which settles the dues given and
    ''' leaves the rest as the person's credit (Persons.Credit), and the moves of credit (transfer,
    ''' return). A payment is filled as an object and stored by Pay, TransferCredit or ReturnMoney;
    ''' the lists and the cancel are shared.
    ''' </summary>
    Public Class Payments

        ' The columns of ListPayments that the cost voucher prints for the payer.
        Public Const ReceiptNo As String = "ResidNo"
        Public Const CompanyName As String = "Payer"
        Public Const NationalCode As String = "CodeMelli"
        Public Const EconomicCode As String = "PersonCode"
        Public Const Address As String = "Address"

        Public Property PersonID As Integer
        Public Property Amount As Double
        Public Property [Date] As String = ""
        Public Property Comments As String = ""
        Public Property AccountID As Integer
        Public Property payMethod As PayMethods
        Public Property RefNumber As String = ""
        Public Property ChequeNumber As String = ""
        Public Property ChequeDate As String = ""
        Public Property ChequeBankName As String = ""
        Public Property ChequeBankBranch As String = ""
        Public Property ChequeAccountName As String = ""
        ''' <summary>
        ''' Set when the payer is the unknown-payer person of the settings; such a payment is later
        ''' given to its person through UnknownPaymentId.
        ''' </summary>
        Public Property UnknownPayer As Boolean
        ''' <summary>
        ''' A payment stored for the unknown payer that this one gives to the person.
        ''' </summary>
        Public Property UnknownPaymentId As Integer
        ''' <summary>
        ''' The dues to settle, each with the part to settle now in its PaidAmount.
        ''' </summary>
        Public Property AllDues As New List(Of Due)
        Public Property SrcRecMoneyId As Integer
        Public Property SrcAccountTransferId As Integer
        Public Property WageAmount As Double

        ''' <summary>
        ''' Stores the payment: the amount received joins the person's credit, and each due given is
        ''' settled by its part (no more than it still owes), taken from that credit. Gives the
        ''' payment's id. With UnknownPaymentId, that stored payment becomes this person's instead of
        ''' a new one, and leaves the unknown payer's credit.
        ''' </summary>
        Public Function Pay(ByVal userId As Integer, ByVal connectionString As String) As Integer
            Dim today As String = PersianTools.GetPersianDate(Now)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "Pay")
                Dim receipt As RecMoneyEntity
                If UnknownPaymentId > 0 Then
                    receipt = New RecMoneyEntity(UnknownPaymentId)
                    adapter.FetchEntity(receipt)
                    ChangeCredit(adapter, receipt.PayerId, -receipt.Amount)
                    Amount = receipt.Amount
                    receipt.UpdateDate = today
                    receipt.UpdatePersonId = userId
                Else
                    receipt = NewReceipt(adapter, Amount, userId)
                End If
                receipt.PayerId = PersonID
                receipt.Comment = Comments
                Dim person As New PersonEntity(PersonID)
                adapter.FetchEntity(person)
                Dim settled As New List(Of RecMoneyDetailEntity)
                For Each item As Due In AllDues
                    Dim due As New DueEntity(item.Id)
                    adapter.FetchEntity(due)
                    Dim part As Double = Math.Min(item.PaidAmount, due.Amount.GetValueOrDefault() - due.PaidAmount.GetValueOrDefault())
                    If part > 0 Then
                        due.PaidAmount = due.PaidAmount.GetValueOrDefault() + part
                        Dues.SetPaidState(due, [Date])
                        due.UpdateDate = today
                        due.UpdatePersonId = userId
                        adapter.SaveEntity(due)
                        settled.Add(New RecMoneyDetailEntity With {.DuesId = due.Id, .PartialAmount = part, .PayDate = [Date], .IsCanceled = False, .InsertDate = today, .InsertPersonId = userId})
                    End If
                Next
                Dim paid As Double = settled.Sum(Function(detail) detail.PartialAmount.GetValueOrDefault())
                receipt.OldCredit = person.Credit.GetValueOrDefault()
                receipt.ExtraPaid = Amount - paid
                receipt.NewCredit = receipt.OldCredit + receipt.ExtraPaid
                person.Credit = receipt.NewCredit
                adapter.SaveEntity(person)
                adapter.SaveEntity(receipt, True)
                For Each detail As RecMoneyDetailEntity In settled
                    detail.RecMoneyId = receipt.Id
                    adapter.SaveEntity(detail)
                Next
                If payMethod = PayMethods.Cheque AndAlso ChequeNumber <> "" Then
                    Dim cheque As New ReceivedChequeEntity With {.Number = ChequeNumber, .Bank = ChequeBankName, .Branch = ChequeBankBranch, .Owner = ChequeAccountName,
                        .ChequeDate = ChequeDate, .Amount = Amount, .RecId_ = receipt.Id, .InsertDate = today, .InsertPersonId = userId}
                    adapter.SaveEntity(cheque, True)
                    receipt.ChequeId = cheque.Id
                    adapter.SaveEntity(receipt)
                End If
                adapter.Commit()
                Return receipt.Id
            End Using
        End Function

        ''' <summary>
        ''' Moves the amount of credit from this payment's person to the target person: a receipt
        ''' of minus the amount for the one and of the amount for the other.
        ''' </summary>
        Public Sub TransferCredit(ByVal targetPersonId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "TransferCredit")
                StoreCreditReceipt(adapter, PersonID, -Amount, userId)
                StoreCreditReceipt(adapter, targetPersonId, Amount, userId)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Pays the amount of the person's credit back to him: a receipt of minus the amount. A wage
        ''' (bank fee) is stored as a paid cost, with the money source chosen (a receipt or a
        ''' transfer).
        ''' </summary>
        Public Sub ReturnMoney(ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "ReturnMoney")
                StoreCreditReceipt(adapter, PersonID, -Amount, userId)
                If WageAmount > 0 Then
                    Dim wage As New CostEntity With {.Amount = WageAmount, .MoneyT = WageAmount, .CostDate = [Date], .PaidDate = [Date], .Paid = True, .Comment = Comments,
                        .GroupId = 1, .InsertDate = PersianTools.GetPersianDate(Now), .InsertPersonId = userId}
                    If AccountID > 0 Then wage.AccountId_ = AccountID
                    adapter.SaveEntity(wage, True)
                    Dim payment As New ExpensePaymentHistoryEntity With {.CostId = wage.Id, .Amount = WageAmount, .PayDate = [Date], .PayKind = CInt(payMethod).ToString(),
                        .ReferenceId = RefNumber, .Comment = Comments, .InsertDate = wage.InsertDate, .InsertPersonId = userId}
                    If AccountID > 0 Then payment.AccountId = AccountID
                    If SrcRecMoneyId > 0 Then payment.RecMoneyId = SrcRecMoneyId
                    If SrcAccountTransferId > 0 Then payment.AccountTransferId = SrcAccountTransferId
                    adapter.SaveEntity(payment)
                End If
                adapter.Commit()
            End Using
        End Sub

        Private Sub StoreCreditReceipt(ByVal adapter As DataAccessAdapter, ByVal personId As Integer, ByVal change As Double, ByVal userId As Integer)
            Dim receipt As RecMoneyEntity = NewReceipt(adapter, change, userId)
            receipt.PayerId = personId
            receipt.Comment = Comments
            receipt.ExtraPaid = change
            receipt.OldCredit = ChangeCredit(adapter, personId, change)
            receipt.NewCredit = receipt.OldCredit + change
            adapter.SaveEntity(receipt)
        End Sub

        Private Function NewReceipt(ByVal adapter As DataAccessAdapter, ByVal money As Double, ByVal userId As Integer) As RecMoneyEntity
            Dim receipt As New RecMoneyEntity With {.RecDate = [Date], .Amount = money, .PayKind = CInt(payMethod).ToString(), .ReferenceId = If(RefNumber <> "", RefNumber, ChequeNumber),
                .IsCancel = False, .ResidNo = NextReceiptNumber(adapter, userId), .InsertDate = PersianTools.GetPersianDate(Now), .InsertPersonId = userId}
            If AccountID > 0 Then receipt.AccountId = AccountID
            Return receipt
        End Function

        ''' <summary>
        ''' Adds the change to the person's credit and gives the credit before it.
        ''' </summary>
        Private Shared Function ChangeCredit(ByVal adapter As DataAccessAdapter, ByVal personId As Integer, ByVal change As Double) As Double
            Dim person As New PersonEntity(personId)
            adapter.FetchEntity(person)
            Dim before As Double = person.Credit.GetValueOrDefault()
            person.Credit = before + change
            adapter.SaveEntity(person)
            Return before
        End Function

        ''' <summary>
        ''' The next receipt number, kept in the setting LastResid, which moves on by one (past any
        ''' receipt stored with a higher number).
        ''' </summary>
        Friend Shared Function NextReceiptNumber(ByVal adapter As DataAccessAdapter, ByVal userId As Integer) As Integer
            Dim settings As EntityCollection(Of SettingEntity) = Stored.Collection(Of SettingEntity)(adapter, SettingFields.Variable = "LastResid")
            Dim setting As SettingEntity = If(settings.Count > 0, settings(0), New SettingEntity With {.Variable = "LastResid", .GroupId_ = 0, .InsertPersonId = userId})
            Dim number As Integer = 1
            Integer.TryParse(setting.Vvalue, number)
            number = Math.Max(number, CInt(Sql.Scalar(adapter.ConnectionString, "SELECT IFNULL(MAX(ResidNo), 0) + 1 FROM RecMoney")))
            setting.Vvalue = (number + 1).ToString()
            adapter.SaveEntity(setting)
            Return number
        End Function

        ''' <summary>
        ''' Records what the person still owes after the payment.
        ''' </summary>
        Public Shared Sub SetRemainingDuesAmountOfPayment(ByVal id As Integer, ByVal remaining As Double, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE RecMoney SET RemainingDuesAmount = ? WHERE ID = ?", remaining, id)
        End Sub

        ''' <summary>
        ''' Cancels the payment on the date: the dues it settled owe those parts again, the person's
        ''' credit loses what the payment had left in it, and its cheque counts as returned. Gives the
        ''' receipt number.
        ''' </summary>
        Public Shared Function CancelPayment(ByVal id As Integer, ByVal cancelDate As String, ByVal userId As Integer, ByVal connectionString As String) As String
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "CancelPayment")
                Dim receipt As New RecMoneyEntity(id)
                adapter.FetchEntity(receipt)
                If Not receipt.IsCancel Then
                    Dim settled As Double = 0
                    For Each detail As RecMoneyDetailEntity In Stored.Collection(Of RecMoneyDetailEntity)(adapter, RecMoneyDetailFields.RecMoneyId = id, RecMoneyDetailFields.IsCanceled = False)
                        settled += detail.PartialAmount.GetValueOrDefault()
                        If detail.DuesId.HasValue Then
                            Dim due As New DueEntity(detail.DuesId.Value)
                            If adapter.FetchEntity(due) Then
                                due.PaidAmount = due.PaidAmount.GetValueOrDefault() - detail.PartialAmount.GetValueOrDefault()
                                Dues.SetPaidState(due, cancelDate)
                                adapter.SaveEntity(due)
                            End If
                        End If
                        detail.IsCanceled = True
                        detail.UpdateDate = cancelDate
                        detail.UpdatePersonId = userId
                        adapter.SaveEntity(detail)
                    Next
                    ChangeCredit(adapter, receipt.PayerId, settled - receipt.Amount)
                    If receipt.ChequeId.GetValueOrDefault() > 0 Then
                        Dim cheque As New ReceivedChequeEntity(receipt.ChequeId.Value)
                        If adapter.FetchEntity(cheque) Then
                            cheque.ReturnBackDate = cancelDate
                            adapter.SaveEntity(cheque)
                        End If
                    End If
                    receipt.IsCancel = True
                    receipt.UpdateDate = cancelDate
                    receipt.UpdatePersonId = userId
                    adapter.SaveEntity(receipt)
                End If
                adapter.Commit()
                Return receipt.ResidNo.ToString()
            End Using
        End Function

        ''' <summary>
        ''' Stores the payment's date, pay method, account, reference and comment as edited.
        ''' </summary>
        Public Shared Sub EditPayment(ByVal id As Integer, ByVal payMethod As PayMethods, ByVal userId As Integer, ByVal connectionString As String, ByVal payDate As String,
                                      ByVal accountId As Object, ByVal reference As String, ByVal comment As String)
            Sql.Execute(connectionString, "UPDATE RecMoney SET RecDate = ?, PayKind = ?, AccountID = ?, ReferenceID = ?, Comment = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?",
                        payDate, CInt(payMethod).ToString(), If(accountId, DBNull.Value), reference, comment, PersianTools.GetPersianDate(Now), userId, id)
        End Sub

        Public Shared Function [Get](ByVal id As Integer, ByVal connectionString As String) As Payment
            Dim receipt As RecMoneyEntity = ReceivedMoneys.GetReceivedMoneyEntity(id, connectionString)
            Return New Payment With {.InsertDate = receipt.InsertDate, .InsertPersonID = receipt.InsertPersonId, .UpdateDate = receipt.UpdateDate, .UpdatePersonID = receipt.UpdatePersonId}
        End Function

        Public Shared Function GetRecMoney(ByVal id As Integer, ByVal connectionString As String) As RecMoneyEntity
            Return ReceivedMoneys.GetReceivedMoneyEntity(id, connectionString)
        End Function

        Public Shared Function GetPaymentsRowCount(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM RecMoney"))
        End Function

        Private Const ListSelect As String = "SELECT m.ID, m.ResidNo, m.ResidNo AS ResidNumber, m.RecDate, m.RecDate AS VajhDate, m.RecDate AS PayDate, m.RecDate AS PayDateString, m.Amount, m.Amount AS Money, " &
            "m.Amount AS FromNumber, m.PayerID, m.PayerID AS PersonId, p.Name AS Payer, p.Name AS PersonName, p.Name, p.Name AS FullName, m.RecDate AS mRecDate, m.Comment AS Comments, p.CodeMelli, p.PersonCode, p.PersonCode AS ClubStudentCode, " &
            "p.MalekLivingAddress AS Address, p.BankAccount AS ShabaNumber, NULL AS CardNumber, NULL AS StudentId, m.PayKind, m.PayKind AS VajhType, m.PayKind AS TypePay, m.PayKind AS PayMethod, " &
            "m.ReferenceID, m.ReferenceID AS RefrenceNumber, m.AccountID, a.Name AS AccountName, m.Comment, m.Comment AS Description, '' AS VajhDescription, 0 AS IsOptimistic, m.OldCredit, m.NewCredit, m.ExtraPaid, m.isCancel, " &
            "m.RemainingDuesAmount, m.InsertPersonID AS InsertedByPersonId, (SELECT COUNT(*) FROM ExpensePaymentHistory e WHERE e.RecMoneyID = m.ID) > 0 AS UsedInExp, " &
            "(SELECT GROUP_CONCAT(IFNULL(k.Title, '') || ' ' || IFNULL(d.DuesDate, '') || ': ' || r.PartialAmount, ', ') FROM RecMoneyDetails r JOIN Dues d ON d.Id = r.DuesID " &
            "LEFT JOIN DuesKind k ON k.Id = d.DuesKindID WHERE r.RecMoneyID = m.ID AND r.IsCanceled = 0) AS Details, " &
            "m.ChequeID, m.ChequeID AS ReceivedChequeId, c.Number AS ChequeNumber, c.ChequeDate, c.Bank AS BankName, c.Bank, c.Branch " &
            "FROM RecMoney m LEFT JOIN Persons p ON p.ID = m.PayerID LEFT JOIN Accounts a ON a.ID = m.AccountID LEFT JOIN ReceivedCheques c ON c.ID = m.ChequeID WHERE 1 = 1"

        ''' <summary>
        ''' The payments, one row each with the columns the receipt lists, look-ups and prints read
        ''' (under each name they give them; Details names the dues each settled and Month carries
        ''' them for the printed receipt): those of the ids given, else of the person, account, pay
        ''' method and date range. Cancelled ones come only with withCanceled; the cheque statuses
        ''' sort the payments by a cheque (PostdatedsOnly keeps those not yet cashed, CashedOnly the
        ''' cashed ones) and keep the others. The caption and column texts and the remaining flags choose what the callers show; the table
        ''' always carries every column.
        ''' </summary>
        Public Shared Function ListPayments(ByVal amountCaption As String, ByVal payerCaption As String, ByVal chequeNumberCaption As String, ByVal accountCaption As String,
                                            ByVal bankCaption As String, ByVal branchCaption As String, ByVal dateCaption As String, ByVal withCanceled As Boolean,
                                            ByVal fromDate As String, ByVal toDate As String, ByVal chequeStatus As ChequeStatus, ByVal byDate As Boolean, ByVal tableName As String,
                                            ByVal ids As ArrayList, ByVal bankColumn As String, ByVal dateColumn As String, ByVal groupColumn As String, ByVal connectionString As String,
                                            ByVal personId As Integer, ByVal accountId As Integer, ByVal withDetails As Boolean, ByVal onlyUnused As Boolean,
                                            ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String,
                                            ByVal withUnknownPayer As Boolean, ByVal withAccountTransfer As Boolean, ByVal text6 As String, ByVal withPerson As Boolean, ByVal withUnit As Boolean,
                                            ByVal payMethod As PayMethods, ByVal penaltiesAsOneRecord As Boolean, ByVal eachDuesKindAsOneRecord As Boolean) As DataTable
            Dim text As String = ListSelect
            Dim values As New List(Of Object)
            If ids IsNot Nothing AndAlso ids.Count > 0 Then
                text &= " AND m.ID IN (" & Marks(ids.Count) & ")"
                values.AddRange(ids.Cast(Of Object))
            Else
                Select Case payMethod
                    Case PayMethods.None, PayMethods.All, PayMethods.Selected
                    Case Else
                        text &= " AND m.PayKind = ?"
                        values.Add(CInt(payMethod).ToString())
                End Select
            End If
            If Not withCanceled Then text &= " AND m.isCancel = 0"
            If personId > 0 Then text &= " AND m.PayerID = ?" : values.Add(personId)
            If accountId > 0 Then text &= " AND m.AccountID = ?" : values.Add(accountId)
            If Not String.IsNullOrEmpty(fromDate) Then text &= " AND m.RecDate >= ?" : values.Add(fromDate)
            If Not String.IsNullOrEmpty(toDate) Then text &= " AND m.RecDate <= ?" : values.Add(toDate)
            If chequeStatus = ChequeStatus.PostdatedsOnly Then text &= " AND (IFNULL(m.ChequeID, 0) = 0 OR IFNULL(c.RecAmountDate, '') = '')"
            If chequeStatus = ChequeStatus.CashedOnly Then text &= " AND (IFNULL(m.ChequeID, 0) = 0 OR IFNULL(c.RecAmountDate, '') <> '')"
            Dim rows As DataTable = Sql.Table(connectionString, text & " ORDER BY m.RecDate, m.ResidNo", values.ToArray())
            rows.Columns.Add("Month", GetType(String), "Details")
            ' The receipt number under the name the receipt form's message reads it by.
            rows.Columns.Add(A.i.hh(100563), GetType(Integer), "ResidNo")
            Return rows
        End Function

        ''' <summary>
        ''' The person's payments (in the date range when one is given), the last first; TypePay is
        ''' how each was paid.
        ''' </summary>
        Public Shared Function ListLastPayments(ByVal fromDate As String, ByVal toDate As String, ByVal connectionString As String, ByVal personId As Integer) As DataTable
            Return Sql.Table(connectionString, ListSelect & " AND m.PayerID = ? AND m.isCancel = 0 AND (? = '' OR m.RecDate >= ?) AND (? = '' OR m.RecDate <= ?) ORDER BY m.RecDate DESC, m.ID DESC",
                             personId, fromDate, fromDate, toDate, toDate)
        End Function

    End Class

End Namespace
