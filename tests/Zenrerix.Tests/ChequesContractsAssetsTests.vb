Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The rules of the cheques, loans, transfers, contracts, assets and SMS templates, each test on a
''' fresh database made from the shipped Zenrerix.sql. An account's balance is what its receipts,
''' transfers in and extra deposits brought in less what its payments, transfers out and extra
''' withdrawals took out.
''' </summary>
Public Class ChequesContractsAssetsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the test class for every test, so each test gets its own
    ''' TestDatabase. No state carries over from one test to the next.
    ''' </summary>
    Private ReadOnly Db As New TestDatabase()
    ''' <summary>
    ''' The connection string is read once from the test database and passed as Cs to every
    ''' Zenrerix.Core call, so all those calls work on this test's own copy.
    ''' </summary>
    Private ReadOnly Cs As String = Db.ConnectionString

    ''' <summary>
    ''' Runs after each test and disposes that test's database.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ''' <summary>
    ''' Gives a Persian-calendar date string the given number of days from today. Tests compare
    ''' dates relative to the run day, such as a cheque due in 5 days being cashed on day 4 or day
    ''' 5, so they do not depend on the calendar.
    ''' </summary>
    Private Shared Function Day(ByVal offset As Integer) As String
        Return PersianTools.GetPersianDate(Date.Now.AddDays(offset))
    End Function

    ''' <summary>
    ''' Each call adds a new enabled account and returns its id, so accounts made in one test never
    ''' share movements.
    ''' </summary>
    Private Function NewAccount() As Integer
        Return Db.Insert("INSERT INTO Accounts (Name, Enabled) VALUES ('a', 1)")
    End Function

    ''' <summary>
    ''' The derived one-row table x binds accountId once as column a, so every subquery reads the
    ''' same parameter. IFNULL turns the sum over no rows into 0, so an untouched account reads 0.
    ''' Receipts with isCancel set are left out. Example: a 300 extra deposit and a 120 extra
    ''' withdrawal give 0 - 0 + 0 - 0 + (300 - 120) = 180.
    ''' </summary>
    Private Function Balance(ByVal accountId As Integer) As Double
        Return CDbl(Db.Scalar("SELECT IFNULL((SELECT SUM(Amount) FROM RecMoney WHERE AccountID = x.a AND isCancel = 0), 0) - IFNULL((SELECT SUM(Amount) FROM ExpensePaymentHistory WHERE AccountID = x.a), 0) " &
                              "+ IFNULL((SELECT SUM(Amount) FROM AccountTransfer WHERE TargetAccountID = x.a), 0) - IFNULL((SELECT SUM(Amount) FROM AccountTransfer WHERE SourceAccountID = x.a), 0) " &
                              "+ IFNULL((SELECT SUM(IFNULL(DepositAmount, 0) - IFNULL(WithdrawAmount, 0)) FROM ExtraTransaction WHERE AccountID = x.a), 0) FROM (SELECT ? AS a) x", accountId))
    End Function

    ''' <summary>
    ''' Adds a cost dated today with MoneyT 0. The barter test later reads MoneyT to see how much of
    ''' the cost the barters covered.
    ''' </summary>
    Private Function NewCost(ByVal amount As Double) As Integer
        Return Db.Insert("INSERT INTO Cost (Amount, CostDate, MoneyT) VALUES (?, ?, 0)", amount, Day(0))
    End Function

    <Fact>
    Public Sub TransferMovesTheAmountBetweenAccountsAndBackOnDelete()
        Dim source As Integer = NewAccount(), target As Integer = NewAccount(), other As Integer = NewAccount()
        ' The last argument, 50, is charged to the source only. The source drops by 1000 + 50 =
        ' 1050, while the target gains just the 1000.
        AccountTransfer.Insert(1000, source, target, Day(0), "out", True, "in", True, PayMethods.Transfer, "R1", 0, 1, Cs, 50)
        Assert.Equal(-1050, Balance(source))
        Assert.Equal(1000, Balance(target))
        ' Listing by target account returns this transfer. PayableAmount holds the 1000 without
        ' the 50.
        Dim row As DataRow = AccountTransfer.List(Cs, 0, target).Rows(0)
        Assert.Equal(1000, CDbl(row("PayableAmount")))
        Assert.Equal("R1", row("RefNo"))

        ' Edit needs the cost and dues ids that the insert created. Get exposes them as nullable
        ' values, and for a transfer both are set, so .Value is read directly.
        Dim transfer = AccountTransfer.Get(CInt(row("ID")), Cs)
        ' Changes the amount to 700 and the target to another account. The source goes to -(700 +
        ' 50) = -750, the old target back to 0 and the new one to 700.
        AccountTransfer.Edit(transfer.Id, 700, source, other, Day(0), transfer.CostId.Value, "out", transfer.DuesId.Value, "in", PayMethods.Transfer, "R2", 1, Cs)
        Assert.Equal(-750, Balance(source))
        Assert.Equal(0, Balance(target))
        Assert.Equal(700, Balance(other))

        ' After the delete the source still reads -50: the transfer's own amount is removed but
        ' its 50 charge stays. Listing with account 0 gives all transfers, and none is left.
        AccountTransfer.Delete(transfer.Id, 1, Cs)
        Assert.Equal(-50, Balance(source))
        Assert.Equal(0, Balance(other))
        Assert.Equal(0, AccountTransfer.List(Cs, 0, 0).Rows.Count)
    End Sub

    <Fact>
    Public Sub IssuedChequeIsListedByItsCashingAndReturnTakesItsPaymentsBack()
        Dim account As Integer = NewAccount()
        ' Two cheques on the same account, due in 2 and 3 days. Neither is cashed yet.
        Dim cashed As Integer = IssuedCheques.Insert("11", Day(2), 500, account, "", 0, 1, Cs)
        Dim returned As Integer = IssuedCheques.Insert("12", Day(3), 800, account, "", 0, 1, Cs)
        Assert.True(IssuedCheques.IsExist("11", Day(2), 500, account, Cs))
        ' Both uncashed cheques due ahead count as incoming.
        Assert.Equal(2, IssuedCheques.LoadIncomingIssuedCheques(Cs).Count)
        Assert.Equal(0, IssuedCheques.LoadIssuedCheques(Cs, account, 0, False, "", "", "", "", "", "", False, True).Rows.Count)

        ' Records the cashing date of the 500 cheque. With Day(1) in that filter position, only
        ' the cashed cheque is listed, and the incoming list shrinks to the other cheque.
        IssuedCheques.SetVosoolDate(cashed, Day(2), 1, Cs)
        Dim listed As DataTable = IssuedCheques.LoadIssuedCheques(Cs, account, 0, False, "", "", "", "", Day(1), "", False, True)
        Assert.Equal(cashed, CInt(Assert.Single(listed.Rows.Cast(Of DataRow)())("ID")))
        Assert.Single(IssuedCheques.LoadIncomingIssuedCheques(Cs))

        ' The loan of 600 is paid with the 800 cheque, which ties the cheque to a cost of 600.
        GrantedLoans.Insert(New GrantedLoan With {.PersonID = 1, .Amount = 600, .ReturnedAmount = 600, .LoanDate = Day(0), .AccountId = account, .PayKind = PayMethods.Cheque, .ChequeId = returned}, 1, Cs)
        Assert.Equal(600, IssuedCheques.GetAmountOfRelatedCosts(returned, Cs))
        Assert.True(IssuedCheques.UsedInExpensePayment(returned, Cs))
        Dim withdraw As New ExtraTransaction With {.AccountID = account, .Amount = 300, .TransDate = Day(0), .payMethod = PayMethods.Cheque, .WithdrawChequeId = returned}
        ' The cheque already covers 600, and 600 + 300 = 900 is more than its 800, so the
        ' withdrawal is refused with ChequeAmountExceeded.
        Assert.Equal(ExtraTransactions.ChequeAmountExceeded, Assert.ThrowsAny(Of Exception)(Sub() ExtraTransactions.AddWithdraw(withdraw, 1, Cs)).Message)
        Assert.Equal(-600, Balance(account))

        ' Marking the cheque as returned takes back what it paid. Its related costs fall to 0, the
        ' account balance returns to 0, the cost's MoneyT goes back to 0, and the cheque is listed
        ' under the returned flags.
        IssuedCheques.SetReturnBackDate(returned, Day(3), 1, Cs)
        Assert.Equal(0, IssuedCheques.GetAmountOfRelatedCosts(returned, Cs))
        Assert.Equal(0, Balance(account))
        Assert.Equal(0, CDbl(Db.Scalar("SELECT MoneyT FROM Cost")))
        Assert.Equal(1, IssuedCheques.LoadIssuedCheques(Cs, account, 0, True, "", "", "", "", "", "", True, True).Rows.Count)
    End Sub

    <Fact>
    Public Sub ReceivedChequeIsCashedOnlyFromItsDate()
        Dim account As Integer = NewAccount()
        Dim lender As Integer = Db.Insert("INSERT INTO Persons (Name) VALUES ('lender')")
        ' A received loan paid by a cheque dated 5 days ahead. It creates both the received cheque
        ' and a receipt, which is why RecMoneyID is set in the joined row.
        ReceivedLoans.Insert(New ReceivedLoan With {.PersonID = lender, .Amount = 900, .ReturnedAmount = 900, .LoanDate = Day(0), .AccountId = account, .PayKind = PayMethods.Cheque,
                             .ChequeNumber = "77", .ChequeBankName = "b", .ChequeBankBranch = "c", .ChequeAccountName = "d", .ChequeDate = Day(5)}, 1, Cs)
        Dim row As DataRow = ReceivedCheques.GetReceivedChequesWithRecMoneys("", "", "", "", "", "", True, False, Cs, account).Rows(0)
        Assert.Equal("lender", row("PayerName"))
        Assert.False(IsDBNull(row("RecMoneyID")))
        Dim chequeId As Integer = CInt(row("ID"))
        Assert.Single(ReceivedCheques.LoadIncomingReceivedCheques(Cs))

        ' The cashing date may not come before the cheque's date. Day 4 is refused, while day 5,
        ' the same day, is accepted and stored as RecAmountDate.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() ReceivedCheques.SetRecAmountDate(chequeId, Day(4), 1, Cs))
        Assert.Equal(ReceivedCheques.CashedBeforeItsDate, ex.Message)
        ReceivedCheques.SetRecAmountDate(chequeId, Day(5), 1, Cs)
        Assert.Equal(Day(5), ReceivedCheques.GetReceivedChequeEntity(chequeId, Cs).RecAmountDate)
        ' Once cashed, the cheque is no longer incoming.
        Assert.Empty(ReceivedCheques.LoadIncomingReceivedCheques(Cs))
        Assert.Equal(0, ReceivedCheques.GetReceivedChequesWithRecMoneys("", "", "", "", Day(6), "", False, False, Cs, 0).Rows.Count)
    End Sub

    <Fact>
    Public Sub GrantedLoanIsReturnedByBarterUpToWhatIsLeft()
        Dim account As Integer = NewAccount()
        ' The account pays the 1000 plus a wage of 10, so the balance is -1010. ReturnedAmount of
        ' 1200 is what the borrower owes back.
        GrantedLoans.Insert(New GrantedLoan With {.PersonID = 1, .Amount = 1000, .ReturnedAmount = 1200, .LoanDate = Day(0), .AccountId = account, .PayKind = PayMethods.Cash, .WageAmount = 10}, 1, Cs)
        Assert.Equal(-1010, Balance(account))
        Dim loan As DataRow = GrantedLoans.List(True, Cs, 1).Rows(0)
        Dim loanId As Integer = CInt(loan("Id"))
        ' GetLoanOfDues maps the loan's dues id back to the loan itself.
        Assert.Equal(loanId, GrantedLoans.GetLoanOfDues(CInt(loan("DuesId")), Cs))

        Dim smallCost As Integer = NewCost(500), bigCost As Integer = NewCost(2000)
        ' A barter of 500 against the 500 cost counts as 500 refunded, which leaves 1200 - 500 =
        ' 700 still owed on the loan.
        GrantedLoans.Barter(loanId, smallCost, 500, Day(0), "", 1, Cs)
        Assert.Equal(500, CDbl(GrantedLoans.List(False, Cs, 0).Rows(0)("RefundedAmount")))
        ' The small cost is fully covered, so even 1 more is refused with MoreThanCostRemain.
        Assert.Equal(GrantedLoans.MoreThanCostRemain, Barter(loanId, smallCost, 1))
        ' The big cost has room for 800, but only 700 is left on the loan, so MoreThanLoanRemain
        ' is raised.
        Assert.Equal(GrantedLoans.MoreThanLoanRemain, Barter(loanId, bigCost, 800))
        ' A loan with a barter against it cannot be deleted.
        Assert.Equal(GrantedLoans.InUse, Assert.ThrowsAny(Of Exception)(Sub() GrantedLoans.Delete(loanId, 1, Cs)).Message)

        ' Bartering the last 700 settles the loan, so it leaves the open list (first argument
        ' True). The big cost's MoneyT becomes 700, and the balance stays at -1010 because a
        ' barter moves no money through the account.
        GrantedLoans.Barter(loanId, bigCost, 700, Day(0), "", 1, Cs)
        Assert.Equal(0, GrantedLoans.List(True, Cs, 0).Rows.Count)
        Assert.Equal(700, CDbl(Db.Scalar("SELECT MoneyT FROM Cost WHERE id = ?", bigCost)))
        Assert.Equal(-1010, Balance(account))
    End Sub

    ''' <summary>
    ''' Expects the barter to throw and returns the exception's message so the test can compare it
    ''' with a named constant.
    ''' </summary>
    Private Function Barter(ByVal loanId As Integer, ByVal costId As Integer, ByVal amount As Double) As String
        Return Assert.ThrowsAny(Of Exception)(Sub() GrantedLoans.Barter(loanId, costId, amount, Day(0), "", 1, Cs)).Message
    End Function

    <Fact>
    Public Sub ReceivedLoanIsDeletedOnlyBeforeAnInstalment()
        Dim account As Integer = NewAccount()
        Dim loan As New ReceivedLoan With {.PersonID = 1, .Amount = 2000, .ReturnedAmount = 2100, .LoanDate = Day(0), .AccountId = account, .PayKind = PayMethods.Cash}
        ReceivedLoans.Insert(loan, 1, Cs)
        ' Inserting the same object twice makes two separate loans. The account gains 2000 + 2000
        ' = 4000, and ReturnedAmount is not counted.
        ReceivedLoans.Insert(loan, 1, Cs)
        Assert.Equal(4000, Balance(account))
        Dim loans As DataTable = ReceivedLoans.List(True, Cs)
        Dim paid As DataRow = loans.Rows(0), unpaid As DataRow = loans.Rows(1)
        ' An instalment of 100 recorded straight against the first loan's cost. It shows as
        ' RefundedAmount and lowers the balance by 100.
        Db.Insert("INSERT INTO ExpensePaymentHistory (CostID, Amount, AccountID) VALUES (?, 100, ?)", paid("CostId"), account)
        Assert.Equal(100, CDbl(ReceivedLoans.List(True, Cs).Rows(0)("RefundedAmount")))
        Assert.Equal(ReceivedLoans.InUse, Assert.ThrowsAny(Of Exception)(Sub() ReceivedLoans.Delete(CInt(paid("Id")), 1, Cs)).Message)

        ' The loan with no instalment can be deleted, which takes its 2000 back: 4000 - 100 - 2000
        ' = 1900.
        ReceivedLoans.Delete(CInt(unpaid("Id")), 1, Cs)
        Assert.Equal(1900, Balance(account))
        Assert.Single(ReceivedLoans.List(False, Cs).Rows.Cast(Of DataRow)())
    End Sub

    <Fact>
    Public Sub ExtraDepositAndWithdrawalMoveTheAccountUntilConverted()
        Dim account As Integer = NewAccount()
        ' A 300 deposit by cheque, given a cheque number and date, and a 120 cash withdrawal leave
        ' the account at 180.
        Dim depositId As Integer = ExtraTransactions.AddDeposit(New ExtraTransaction With {.AccountID = account, .Amount = 300, .TransDate = Day(0), .payMethod = PayMethods.Cheque, .DepositeChequeNo = "9", .DepositeChequeDate = Day(1)}, 1, Cs)
        Dim withdrawId As Integer = ExtraTransactions.AddWithdraw(New ExtraTransaction With {.AccountID = account, .Amount = 120, .TransDate = Day(0), .payMethod = PayMethods.Cash}, 1, Cs)
        Assert.Equal(180, Balance(account))
        Dim deposit As ExtraTransaction = ExtraTransactions.GetExtraTransaction(depositId, Cs)
        Assert.True(deposit.IsDeposite)
        Assert.Equal("9", deposit.DepositeChequeNo)

        ' The deposit becomes a receipt from person 1 and the withdrawal a cost of kind 5. Both
        ' leave the extra-transaction list, person 1 gains 300 credit, and the balance stays 180
        ' because the same money is now counted through RecMoney and ExpensePaymentHistory.
        ExtraTransactions.ConvertDepositToRecMoney(depositId, 1, 1, Cs)
        ExtraTransactions.ConvertWithdrawToCost(withdrawId, 5, 1, Cs)
        Assert.Equal(0, ExtraTransactions.List(Cs).Rows.Count)
        Assert.Equal(1, CInt(Db.Scalar("SELECT PayerID FROM RecMoney")))
        Assert.Equal(300, CDbl(Db.Scalar("SELECT Credit FROM Persons WHERE ID = 1")))
        Assert.Equal(5, CInt(Db.Scalar("SELECT CostKindID FROM Cost")))
        Assert.Equal(180, Balance(account))
    End Sub

    <Fact>
    Public Sub ContractRemindersFollowTermsAndServices()
        Dim expiring As New ContractType With {.Title = "lift", .HaveReminder = True}
        Dim mandatory As New ContractType With {.Title = "insurance", .Mandatory = True}
        ' One type with a reminder and one mandatory type, neither with a contract yet.
        ContractTypes.Add(expiring, 1, Cs)
        ContractTypes.Add(mandatory, 1, Cs)
        Dim liftId As Integer = CInt(ContractTypes.List(Cs).Select("Title = 'lift'")(0)("Id"))
        ' With no contracts, both types are listed, in the order insurance then lift.
        Assert.Equal({"insurance", "lift"}, ContractTypes.ListOfMandatoryOrNotExist(Cs).Select(Function(t) t.Title))

        ' The contract runs from 40 days ago to 10 days ahead with a service every 30 days. Lift
        ' leaves the missing list and becomes a coming-soon expiration. With no service recorded
        ' over 40 days, the contract counts as late for service.
        Contracts.Add(New Contract With {.Title = "c", .ContractTypeID = liftId, .StartDate = Day(-40), .EndDate = Day(10), .HaveReminder = True, .PeriodicServicesDays = 30}, 0, 1, Cs)
        Assert.Equal({"insurance"}, ContractTypes.ListOfMandatoryOrNotExist(Cs).Select(Function(t) t.Title))
        Assert.Equal("lift", Assert.Single(ContractTypes.ListOfCommingSoonExpiration(Cs)).Title)
        Dim contractId As Integer = Assert.Single(Contracts.ListOfContractsWithDelayInService(Cs)).Id

        ' A service 5 days ago is within the 30 days, so the delay clears.
        ContractPeriodicServices.Add(New ContractPeriodicService With {.ContractID = contractId, .ServiceDate = Day(-5), .Description = "s"}, 1, Cs)
        Assert.Empty(Contracts.ListOfContractsWithDelayInService(Cs))
        ' A following contract of the same type, starting the day after the first ends, removes
        ' the coming-soon warning. The type now counts as used.
        Contracts.Add(New Contract With {.Title = "renewal", .ContractTypeID = liftId, .StartDate = Day(11), .EndDate = Day(400), .HaveReminder = True}, 0, 1, Cs)
        Assert.Empty(ContractTypes.ListOfCommingSoonExpiration(Cs))
        Assert.True(ContractTypes.IsUsed(liftId, Cs))
    End Sub

    <Fact>
    Public Sub AssetCountFollowsEachAction()
        Dim typeId As Integer = Db.Insert("INSERT INTO AssetType (Title) VALUES ('chair')")
        ' Ten chairs in group 1. GetAssetForType then finds the asset by its type.
        GroupAssets.Insert(New GroupAsset With {.AssetTypeId = typeId, .GroupId = 1, .Count = 10, .ActionDate = Day(0)}, 1, Cs)
        Dim assetId As Integer = GroupAssets.GetAssetForType(typeId, Cs)
        Assert.Equal(typeId, GroupAssets.ExistAssetForType(typeId, Cs))
        ' Traced from 10: consume 3 gives 7, lend 2 gives 5, get 1 gives 6, sell 4 gives 2. Repair
        ' leaves the count at 2.
        For Each change In {New With {.Action = AssetActions.Consume, .Count = 3.0, .Left = 7.0}, New With {.Action = AssetActions.Lend, .Count = 2.0, .Left = 5.0},
                            New With {.Action = AssetActions.Get, .Count = 1.0, .Left = 6.0}, New With {.Action = AssetActions.Sell, .Count = 4.0, .Left = 2.0},
                            New With {.Action = AssetActions.Repair, .Count = 1.0, .Left = 2.0}}
            GroupAssets.SetAssetAction(assetId, change.Action, Day(0), change.Count, 0, 0, 1, Cs)
            Assert.Equal(change.Left, GroupAssets.Get(assetId, Cs).Count)
        Next
        ' Selling 3 when only 2 are left is refused.
        Assert.Equal(GroupAssets.StockIsSmall, Assert.ThrowsAny(Of Exception)(Sub() GroupAssets.SetAssetAction(assetId, AssetActions.Sell, Day(0), 3, 0, 0, 1, Cs)).Message)

        Dim history As DataTable = GroupAssets.AssetHistory(assetId, Cs)
        ' Deleting the sale history row gives back its 4, so the count goes from 2 to 6.
        GroupAssets.DeleteAssetHistory(CInt(history.Select("Action = 'Sell'")(0)("Id")), 1, Cs)
        Assert.Equal(6, GroupAssets.Get(assetId, Cs).Count)
        ' Deleting the original Add of 10 would leave 6 - 10 below zero, so it is refused with the
        ' same message.
        Assert.Equal(GroupAssets.StockIsSmall, Assert.ThrowsAny(Of Exception)(Sub() GroupAssets.DeleteAssetHistory(CInt(history.Select("Action = 'Add'")(0)("Id")), 1, Cs)).Message)
        ' Inserting again for the same type adds 5 to the existing asset (6 + 5 = 11) rather than
        ' making a new one, and records serial S1.
        GroupAssets.Insert(New GroupAsset With {.AssetTypeId = typeId, .Count = 5, .ActionDate = Day(0), .Serial = "S1"}, 1, Cs)
        Assert.Equal(11, GroupAssets.Get(assetId, Cs).Count)
        Assert.Equal("S1", GroupAssets.ListSerials(assetId, Cs).Rows(0)("SerialNumber"))
    End Sub

    <Fact>
    Public Sub SmsTemplateKeepsItsTextAndPatternAndHoldsItsType()
        Dim typeId As Integer = MessageTypes.Insert("debt", 1, Cs)
        Dim templateId As Integer = MessageTemplates.Insert("t", typeId, "<FirstName> owes <Price>", 1, Cs)
        Assert.Equal("<FirstName> owes <Price>", MessageTemplates.GetText(templateId, Cs))
        ' A template inserted without a pattern code reads back an empty pattern.
        Assert.Equal("", MessageTemplates.GetPatternCode(templateId, Cs))
        ' The type counts as used while a template refers to it. Once the template is deleted, it
        ' no longer does.
        Assert.True(MessageTypes.IsUsed(typeId, Cs))

        ' The arguments are the id, the type, then the title, the text and the pattern code.
        MessageTemplates.Update(templateId, typeId, "t2", "<LastName>", "P-1", 1, Cs)
        Dim row As DataRow = MessageTemplates.List(Cs).Rows(0)
        Assert.Equal("P-1", MessageTemplates.GetPatternCode(templateId, Cs))
        Assert.Equal("debt", row("MessageTypeTitle"))
        Assert.Equal("<LastName>", row("MTMessageText"))

        MessageTemplates.Delete(templateId, 1, Cs)
        Assert.False(MessageTypes.IsUsed(typeId, Cs))
    End Sub

End Class
