Imports System.Reflection
Imports System.Windows.Forms
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The cheques, loans, accounts and transfers jobs through their own forms on a fresh database,
''' as the program opens them.
''' </summary>
Public Class ChequesAccountsTests
    Inherits FormTest

    ''' <summary>
    ''' Focuses the grid's row whose column holds the value.
    ''' </summary>
    Private Shared Sub Focus(ByVal view As Object, ByVal column As String, ByVal value As Object)
        ' The view parameter is typed Object, so RowCount, GetRowCellValue and FocusedRowHandle
        ' are late bound. Rows are scanned from the top, and the first match wins.
        For row As Integer = 0 To view.RowCount - 1
            ' Equals compares boxed values, so the value has to have the cell's exact type: an
            ' Integer 5 does not match a Long 5. The Return is part of the single-line If, so the
            ' loop stops only when a row matches.
            If view.GetRowCellValue(row, column).Equals(value) Then view.FocusedRowHandle = row : Return
        Next
        ' When the scan finds no row, it throws instead of leaving the previous focus in place, so
        ' a later button press cannot act on the wrong row.
        Throw New ArgumentException("no row holds " & value.ToString())
    End Sub

    ''' <summary>
    ''' Adds an enabled account with its opening amount. The tests use the value returned by Insert
    ''' as the account's ID when they set combos and read balances.
    ''' </summary>
    Private Function NewAccount(ByVal name As String, ByVal initialAmount As Double) As Integer
        Return Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES (?, 1, ?)", name, initialAmount)
    End Function

    Private Function Balance(ByVal account As Integer) As Double
        ' Reads the balance with ChequeStatus.None and an empty filter. The tests pass
        ' ChequeStatus.OnlyCashedCheques directly when a balance should ignore cheques that have
        ' not been cashed yet.
        Return Statistics.LoadMojodi(account, Database.ConnectionString, ChequeStatus.None, "")
    End Function

    <Fact>
    Public Sub TransferMovesTheAmountBetweenTheAccountsBalances()
        ' Starts with Bank at 1000 and Cash at 0, so each movement shows up in the asserted
        ' balances.
        Dim bank As Integer = NewAccount("Bank", 1000), cash As Integer = NewAccount("Cash", 0)
        Using transfers As New optAccountTransfer()
            transfers.Show()
            Find(transfers, "cmbSrcAccount").EditValue = bank
            Find(transfers, "cmbTargetAccount").EditValue = cash
            Find(transfers, "CalcEditMoney").EditValue = 300.0
            ' A fee of 20 on top of the 300 moved. The asserts below expect the fee to leave only
            ' the source account.
            Find(transfers, "CalcEditKarmozd").EditValue = 20.0
            Find(transfers, "PersianDatePickerTransferDate").PersianText.Text = "1402/03/01"
            ' The transfer asks for confirmation, and this answers it Yes.
            Dialogs.Answer(DialogResult.Yes, Sub() Find(transfers, "btnTransfer").PerformClick())
            Assert.Equal(1, CType(Find(transfers, "grdAccountTransfers").DataSource, DataTable).Rows.Count)
            ' The target starts at 0 and receives the full 300. The 20 fee does not reduce it.
            Assert.Equal("300", Find(transfers, "txtTargetMojodi").Text)
            Dim printed As New List(Of String)
            ' The receipt print button should open exactly one window, a report preview. That
            ' window's type name is recorded and the window is closed so the test can go on.
            Dialogs.Answer(Sub() Find(transfers, "BtnPrintResid").PerformClick(),
                           Sub(window)
                               printed.Add(window.GetType().Name)
                               window.Close()
                           End Sub)
            Assert.Equal({"ReportPreviewForm"}, printed)
        End Using
        ' The source loses the amount plus the fee: 1000 − 300 − 20 = 680.
        Assert.Equal(680.0, Balance(bank))
        Assert.Equal(300.0, Balance(cash))
    End Sub

    ''' <summary>
    ''' A receipt into the account of a cheque dated the day, and the cheque's id.
    ''' </summary>
    Private Function NewReceivedCheque(ByVal account As Integer, ByVal amount As Double, ByVal chequeDate As String) As Integer
        ' The cheque is inserted first so the receipt can point at its ID.
        Dim cheque As Integer = Database.Insert("INSERT INTO ReceivedCheques (Number, Bank, Branch, Owner, ChequeDate, Amount) VALUES ('111', 'Melli', 'Center', 'Owner', ?, ?)", chequeDate, amount)
        ' The receipt is entered with PayKind '3' and ChequeID pointing at the cheque. The receipt
        ' date is fixed, and only the cheque date varies between calls.
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo, AccountID, PayKind, ChequeID) VALUES ('1402/01/10', ?, 1, 5, ?, '3', ?)", amount, account, cheque)
        ' The back link can only be written after the receipt exists. Insert is reused for the
        ' UPDATE, and its result is ignored.
        Database.Insert("UPDATE ReceivedCheques SET RecID_ = ? WHERE ID = ?", receipt, cheque)
        Return cheque
    End Function

    ''' <summary>
    ''' The received cheques list over every cheque, receipt and cashing date of the years.
    ''' </summary>
    Private Shared Function ReceivedChequesOfTheYears() As optReceivedCheques
        ' The date ranges are set in the initializer, before Show, so they are in place when the
        ' form's Load runs on first show. The ranges cover the cheque dates and the later cashing
        ' dates the tests use.
        Dim list As New optReceivedCheques With {.CheckDateDurationstart = "1400/01/01", .CheckDateDurationEnd = "1404/12/29", .RecDateDurationstart = "1400/01/01",
            .RecDateDurationEnd = "1404/12/29", .RecAmountDateDurationstart = "1400/01/01", .RecAmountDateDurationEnd = "1404/12/29"}
        list.Show()
        Return list
    End Function

    ''' <summary>
    ''' Presses the button of the cheques list; the date dialog it opens gets the day and is saved,
    ''' and every message is answered Yes; a dialog the save leaves open is cancelled. Gives the
    ''' captions of the windows answered.
    ''' </summary>
    Private Shared Function SetChequeDate(ByVal list As Form, ByVal button As String, ByVal day As String) As List(Of String)
        ' Dialogs.Answer passes each window opened by the click to the callback below, so messages
        ' and the date dialog can get different handling.
        Return Dialogs.Answer(Sub() Find(list, button).PerformClick(),
                              Sub(window)
                                  ' A window without the date picker is taken to be a message and
                                  ' answered Yes. The Return is inside the single-line If.
                                  If window.Controls.Find("PersianDatePicker1", True).Length = 0 Then window.DialogResult = DialogResult.Yes : Return
                                  Find(window, "PersianDatePicker1").PersianText.Text = day
                                  ' Saving fills the date column that matches the button:
                                  ' RecAmountDate for btnSetChequePayDate and ReturnBackDate for
                                  ' btnCancel.
                                  Find(window, "btnSave").PerformClick()
                                  ' A save that was refused leaves the modal dialog open. Setting
                                  ' its DialogResult to Cancel closes it, so the click that opened
                                  ' it can return.
                                  If window.DialogResult = DialogResult.None Then window.DialogResult = DialogResult.Cancel
                              End Sub)
    End Function

    <Fact>
    Public Sub ReceivedChequeCountsInTheBalanceOnceCashedAndNotAfterItIsReturned()
        ' The account starts at 0, so the balance consists only of the cheque once it counts.
        Dim bank As Integer = NewAccount("Bank", 0)
        Dim cheque As Integer = NewReceivedCheque(bank, 500, "1402/02/01")
        Dim payer As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Payer1')")
        ' The payer is made the active owner of a new unit before the receipt is pointed at them.
        ' The list is then expected to show the payer's name.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) VALUES (?, ?, 1, 1)", payer, Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('A1', 1)"))
        Database.Insert("UPDATE RecMoney SET PayerID = ? WHERE ChequeID = ?", payer, cheque)
        Using list As optReceivedCheques = ReceivedChequesOfTheYears()
            Assert.Equal(1, CType(Find(list, "grdReceivedCheques").DataSource, DataTable).Rows.Count)
            ' StartsWith is used because the PayerName column may carry more than the bare person
            ' name.
            Assert.StartsWith("Payer1", CStr(CType(Find(list, "grdReceivedCheques").DataSource, DataTable).Rows(0)("PayerName")))
            ' The cheque has not been cashed yet, so the balance that counts only cashed cheques
            ' is 0.
            Assert.Equal(0.0, Statistics.LoadMojodi(bank, Database.ConnectionString, ChequeStatus.OnlyCashedCheques, ""))

            ' Setting the pay date cashes the cheque. It should be stored exactly as entered, and
            ' after that the cashed-only balance becomes 500.
            SetChequeDate(list, "btnSetChequePayDate", "1402/02/05")
            Assert.Equal("1402/02/05", Database.Scalar("SELECT RecAmountDate FROM ReceivedCheques WHERE ID = ?", cheque))
            Assert.Equal(500.0, Statistics.LoadMojodi(bank, Database.ConnectionString, ChequeStatus.OnlyCashedCheques, ""))
        End Using

        ' A second cheque of 200 is added after the first list is closed. A new list is then
        ' opened so its grid loads both rows.
        Dim bounced As Integer = NewReceivedCheque(bank, 200, "1402/02/01")
        Using list As optReceivedCheques = ReceivedChequesOfTheYears()
            ' Two rows are listed now, so the returned cheque is chosen by its ID instead of
            ' relying on which row has focus.
            Focus(Part(list, "GridViewReceivedCheques"), "ID", bounced)
            SetChequeDate(list, "btnCancel", "1402/02/10")
        End Using
        Assert.Equal("1402/02/10", Database.Scalar("SELECT ReturnBackDate FROM ReceivedCheques WHERE ID = ?", bounced))
        ' The plain balance counts the cashed 500 and leaves out the returned 200.
        Assert.Equal(500.0, Balance(bank))
    End Sub

    <Fact>
    Public Sub ReceivedChequeIsEditedFromTheList()
        Dim cheque As Integer = NewReceivedCheque(NewAccount("Bank", 0), 500, "1402/02/01")
        Using list As optReceivedCheques = ReceivedChequesOfTheYears()
            ' The list's edit button opens the edit dialog. The new number is saved with the
            ' dialog's own edit button.
            Dialogs.Answer(Sub() Find(list, "btnEdit").PerformClick(),
                           Sub(window)
                               Find(window, "txtChequeNo").Text = "222"
                               Find(window, "btnEdit").PerformClick()
                           End Sub)
        End Using
        ' CAST AS INT makes the amount read "500" rather than a decimal form. That the amount
        ' stays 500 shows the edit changed only the number.
        Assert.Equal("222|500", Database.Scalar("SELECT Number || '|' || CAST(Amount AS INT) FROM ReceivedCheques WHERE ID = ?", cheque))
    End Sub

    <Fact>
    Public Sub IssuedChequeIsAddedCashedAndReturnedWhichTakesItsPaymentOffTheCost()
        ' The account starts at 1000, so the 400 cheque shows as 1000 → 600 → 1000 across cashing
        ' and return.
        Dim bank As Integer = NewAccount("Bank", 1000)
        Using list As New optIssuedCheques()
            list.Show()
            Dialogs.Answer(Sub() Find(list, "btnAdd").PerformClick(),
                           Sub(window)
                               Find(window, "cmbAccounts").EditValue = bank
                               Find(window, "txtChequeNo").Text = "7001"
                               Find(window, "PersianDatePickerChequeDate").PersianText.Text = "1402/04/01"
                               Find(window, "CalcEditMoney").EditValue = 400.0
                               Find(window, "btnInsertIssuedCheque").PerformClick()
                           End Sub)
            ' The dialog gives no ID back, so the new cheque is found by its number and account.
            Dim cheque As Integer = CInt(Database.Scalar("SELECT ID FROM IssuedCheques WHERE Number = '7001' AND AccountID = ?", bank))
            Dim cost As Integer = Database.Insert("INSERT INTO Cost (Amount, CostDate, MoneyT, Paid) VALUES (400, '1402/04/01', 400, 1)")
            ' Links a cost, marked paid, to the cheque with PayKind '3'. This makes the cheque's
            ' payment appear under related costs.
            Database.Insert("INSERT INTO ExpensePaymentHistory (CostID, Amount, PayDate, AccountID, PayKind, ChequeID) VALUES (?, 400, '1402/04/01', ?, '3', ?)", cost, bank, cheque)
            ' While the cheque is not cashed, the cashed-only balance stays at the opening 1000.
            Assert.Equal(1000.0, Statistics.LoadMojodi(bank, Database.ConnectionString, ChequeStatus.OnlyCashedCheques, ""))

            Dim costsListed As Integer
            ' The related costs window should list exactly the one cost linked above.
            Dialogs.Answer(Sub() Find(list, "btnRelatedCosts").PerformClick(),
                           Sub(window)
                               costsListed = CType(Find(window, "grdExpenses").DataSource, DataTable).Rows.Count
                               window.Close()
                           End Sub)
            Assert.Equal(1, costsListed)

            SetChequeDate(list, "btnSetChequePayDate", "1402/04/05")
            ' After cashing, the cashed-only balance is 1000 − 400 = 600, and the cheque is still
            ' listed.
            Assert.Equal(600.0, Statistics.LoadMojodi(bank, Database.ConnectionString, ChequeStatus.OnlyCashedCheques, ""))
            Assert.Equal(1, CType(Find(list, "grdIssuedCheques").DataSource, DataTable).Rows.Count)

            ' The cashing date is cleared straight in the database so that returning the cheque
            ' can be tried. btnList then reloads the grid from the data.
            Database.Insert("UPDATE IssuedCheques SET VosoolDate = NULL WHERE ID = ?", cheque)
            Find(list, "btnList").PerformClick()
            SetChequeDate(list, "btnCancel", "1402/04/06")
            Assert.Equal("1402/04/06", Database.Scalar("SELECT ReturnBackDate FROM IssuedCheques WHERE ID = ?", cheque))
            ' The returned cheque no longer lowers the plain balance, so the account is back at
            ' 1000.
            Assert.Equal(1000.0, Balance(bank))
        End Using
    End Sub

    ''' <summary>
    ''' The edit dialog moves the transfer to another target account and keeps the
    ''' comments and reference it loaded; the costs paid from it are listed.
    ''' </summary>
    <Fact>
    Public Sub TransferIsEditedAndListsTheCostsPaidFromIt()
        Dim bank As Integer = NewAccount("Bank", 1000), cash As Integer = NewAccount("Cash", 0), safe As Integer = NewAccount("Safe", 0)
        ' One transfer of 300 from Bank to Cash. The query below expects "out" to become the
        ' cost's comment, "in" the dues' comments, and "R1" the payment reference.
        AccountTransfer.Insert(300, bank, cash, "1402/03/01", "out", True, "in", True, PayMethods.Transfer, "R1", 0, 1, Database.ConnectionString, 0)
        ' The table holds only this transfer, so the scalar query returns its ID.
        Dim transfer As Integer = CInt(Database.Scalar("SELECT ID FROM AccountTransfer"))
        Dim cost As Integer = Database.Insert("INSERT INTO Cost (Amount, CostDate, MoneyT) VALUES (100, '1402/03/02', 100)")
        ' A cost paid from the transfer, commented 'paint'. The associated expenses window should
        ' list it after the edit.
        Database.Insert("INSERT INTO ExpensePaymentHistory (CostID, Amount, PayDate, AccountTransferID, Comment) VALUES (?, 100, '1402/03/02', ?, 'paint')", cost, transfer)
        Using transfers As New optAccountTransfer()
            transfers.Show()
            Dialogs.Answer(Sub() Find(transfers, "btnEdit").PerformClick(),
                           Sub(window)
                               ' The edit lowers the amount to 250 and moves the target from Cash
                               ' to Safe.
                               Find(window, "CalcEditMoney").EditValue = 250.0
                               Find(window, "cmbTargetAccount").EditValue = safe
                               Find(window, "btnEdit").PerformClick()
                           End Sub)
            Dim comments As New List(Of Object)
            Dialogs.Answer(Sub() Find(transfers, "btnAssociatedExpenses").PerformClick(),
                           Sub(window)
                               comments.AddRange(CType(Find(window, "grdExpenses").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(row) row("ExpenseComment")))
                               window.Close()
                           End Sub)
            Assert.Equal({"paint"}, comments)
        End Using
        ' Joins through the transfer's CostID and DuesID to check that the comments and reference
        ' loaded by the edit dialog were written back unchanged.
        Assert.Equal("out|in|R1", Database.Scalar("SELECT k.Comment || '|' || d.Comments || '|' || e.ReferenceID FROM AccountTransfer t JOIN Cost k ON k.id = t.CostID " &
                                                  "JOIN Dues d ON d.ID = t.DuesID JOIN ExpensePaymentHistory e ON e.CostID = t.CostID"))
        ' With no fee, the source loses the edited amount (1000 − 250 = 750). Cash loses
        ' everything it gained, and Safe receives the 250.
        Assert.Equal(750.0, Balance(bank))
        Assert.Equal(0.0, Balance(cash))
        Assert.Equal(250.0, Balance(safe))
    End Sub

    <Fact>
    Public Sub ChequeBookIsAddedAndListsItsCheques()
        Dim bank As Integer = NewAccount("Bank", 0)
        Dim listed As New List(Of Object)
        Using list As New optIssuedCheques()
            list.Show()
            ' The cheque books dialog is used twice: first to add the book, then, once reopened,
            ' to list its cheques.
            Dialogs.Answer(Sub() Find(list, "btnCheckBooks").PerformClick(),
                           Sub(books)
                               Find(books, "cmbAccount").EditValue = bank
                               Find(books, "txtTitle").Text = "Book A"
                               Find(books, "SpinEditStartNumber").Value = 100
                               Find(books, "SpinEditEndNumber").Value = 150
                               Find(books, "btnInsert").PerformClick()
                               books.Close()
                           End Sub)
            ' The new book's ID is found by all four fields just entered, which also checks that
            ' each of them was saved.
            Dim book As Integer = CInt(Database.Scalar("SELECT Id FROM CheckBook WHERE Title = 'Book A' AND AccountID = ? AND StartNumber = 100 AND EndNumber = 150", bank))
            ' Issues cheque 120, which falls inside the book's range of 100–150, against that
            ' book.
            IssuedCheques.Insert("120", "1402/05/01", 90, bank, "", book, 1, Database.ConnectionString)
            ' The dialog is opened again so its grid reloads and includes the cheque issued after
            ' it first closed.
            Dialogs.Answer(Sub() Find(list, "btnCheckBooks").PerformClick(),
                           Sub(books)
                               listed.AddRange(CType(Find(books, "grdIssuedCheques").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(row) row("Number")))
                               books.Close()
                           End Sub)
        End Using
        Assert.Equal({"120"}, listed)
    End Sub

    <Fact>
    Public Sub GuaranteeChequeAddedToTheGridIsSaved()
        Using cheques As New optGuaranteeCheques()
            cheques.Show()
            ' The grid's DataSource is bound late and assigned as a DataTable. The grid starts
            ' empty on a fresh database.
            Dim rows As DataTable = Find(cheques, "grdGuaranteeCheques").DataSource
            ' Adds a row made from the values of a new row, that is, the table's defaults. Row 0
            ' is then filled in place.
            rows.Rows.Add(rows.NewRow().ItemArray)
            Dim row As DataRow = rows.Rows(0)
            row("Number") = "55" : row("Bank") = "Melli" : row("Branch") = "Center" : row("Owner") = "Tenant" : row("Amount") = 5000.0
            row("PersonID") = 1 : row("ReceivedDate") = "1402/06/01"
            Part(cheques, "btnSaveChanges").PerformClick()
            ' After saving, the grid still shows the one cheque.
            Assert.Equal(1, CType(Find(cheques, "grdGuaranteeCheques").DataSource, DataTable).Rows.Count)
        End Using
        ' The stored cheque should carry the number, the whole amount and the received date
        ' entered in the grid.
        Assert.Equal("55|5000|1402/06/01", Database.Scalar("SELECT Number || '|' || CAST(Amount AS INT) || '|' || ReceivedDate FROM GuaranteeCheques"))
    End Sub

    ''' <summary>
    ''' Records a loan through its list form: to or from a new person, of the amount, by the
    ''' account; then edits it from the list, where the edit dialog gets the description and the
    ''' account it moves to.
    ''' </summary>
    Private Function LendThroughTheList(ByVal list As Form, ByVal account As Integer, ByVal amount As Double, ByVal description As String, ByVal editedAccount As Integer) As Integer
        ' A new active person for each call, so the loan can later be found by its PersonID.
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Active_) VALUES ('Lender', 1)")
        list.Show()
        Find(list, "PersonSelector1").EditValue = person
        Find(list, "CalcEditAmount").EditValue = amount
        ' The returned amount is set equal to the loan amount.
        Find(list, "CalcEditReturnedAmount").EditValue = amount
        Find(list, "cmbAccount").EditValue = account
        Find(list, "PersianDatePickerLoanDate").PersianText.Text = "1402/08/01"
        ' Confirms the insert with Yes. The edit button then works on the loan just added.
        Dialogs.Answer(DialogResult.Yes, Sub() Find(list, "btnInsert").PerformClick())
        Dialogs.Answer(Sub() Find(list, "btnEdit").PerformClick(),
                       Sub(window)
                           Find(window, "MemoExEdit").Text = description
                           ' The edit dialog moves the loan to another account as it saves the new
                           ' description.
                           Find(window, "cmbAccount").EditValue = editedAccount
                           Find(window, "btnEdit").PerformClick()
                       End Sub)
        Return person
    End Function

    <Fact>
    Public Sub GrantedLoanIsPaidOutOfTheAccountAndEditedFromTheList()
        ' Both accounts start at 5000. The loan is paid from Bank and then moved to Cash by the
        ' edit.
        Dim bank As Integer = NewAccount("Bank", 5000), cash As Integer = NewAccount("Cash", 5000)
        Using list As New optGrantedLoan()
            Dim person As Integer = LendThroughTheList(list, bank, 1000, "edited", cash)
            Assert.Equal("1000|edited", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || Description FROM GrantedLoans WHERE PersonID = ?", person))
        End Using
        ' After the move, Bank is back at 5000 and Cash pays the 1000 (5000 − 1000 = 4000).
        Assert.Equal(5000.0, Balance(bank))
        Assert.Equal(4000.0, Balance(cash))
    End Sub

    <Fact>
    Public Sub ReceivedLoanComesIntoTheAccountAndIsEditedFromTheList()
        ' Both accounts start at 0, so each balance shows only the 2000 loan.
        Dim bank As Integer = NewAccount("Bank", 0), cash As Integer = NewAccount("Cash", 0)
        Using list As New optReceivedLoan()
            Dim person As Integer = LendThroughTheList(list, bank, 2000, "edited", cash)
            Assert.Equal("2000|edited", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || Description FROM ReceivedLoans WHERE PersonID = ?", person))
        End Using
        ' The received 2000 ends up in Cash alone once the edit moves it off Bank.
        Assert.Equal(0.0, Balance(bank))
        Assert.Equal(2000.0, Balance(cash))
    End Sub

    <Fact>
    Public Sub ExtraDepositIsAddedFromTheListAndConvertedToTheReceiptOfAPayer()
        Dim bank As Integer = NewAccount("Bank", 0)
        Dim payer As Integer = Database.Insert("INSERT INTO Persons (Name, Active_) VALUES ('Payer', 1)")
        Using list As New optExtraTransactions()
            list.Show()
            ' Add may open message boxes as well as the add dialog. Those are answered Yes, and
            ' only the add dialog is filled.
            Dialogs.Answer(Sub() Part(list, "btnAddTransaction").PerformClick(),
                           Sub(window)
                               If TypeOf window IsNot optExtraTransactionsAddEdit Then window.DialogResult = DialogResult.Yes : Return
                               ' The first option of the transaction type group is chosen, which
                               ' the test's name calls a deposit.
                               Find(window, "rdgrpTransactionType").SelectedIndex = 0
                               Find(window, "cmbAccounts").EditValue = bank
                               Find(window, "CalcEditValue").EditValue = 300.0
                               Find(window, "PersianDatePickerDate").PersianText.Text = "1402/07/01"
                               Find(window, "btnInsert").PerformClick()
                           End Sub)
            Assert.Equal(1, CType(Find(list, "grdTransactions").DataSource, DataTable).Rows.Count)
            ' The deposit alone brings the empty account to 300.
            Assert.Equal(300.0, Balance(bank))

            Dialogs.Answer(Sub() Find(list, "btnConvertToRecMoney").PerformClick(),
                           Sub(window)
                               ' The convert dialog is picked out by its type, and any other
                               ' window is answered Yes.
                               If TypeOf window IsNot optExtraTransactionsConvert Then window.DialogResult = DialogResult.Yes : Return
                               Find(window, "PersonSelector1").EditValue = payer
                               Find(window, "btnConvert").PerformClick()
                           End Sub)
            ' Once the deposit is converted, it leaves the extra transactions list.
            Assert.Equal(0, CType(Find(list, "grdTransactions").DataSource, DataTable).Rows.Count)
        End Using
        Assert.Equal("300|" & bank, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || AccountID FROM RecMoney WHERE PayerID = ?", payer))
        ' The conversion turns the deposit into a receipt of the same 300 into the same account.
        ' The balance stays 300 rather than counting it twice.
        Assert.Equal(300.0, Balance(bank))
    End Sub

    <Fact>
    Public Sub ExtraChequeDepositEditedFromTheListGivesItsChequeTheNewAmount()
        ' A deposit made by cheque, added straight through ExtraTransactions. It should create
        ' both a receipt and a received cheque joined by ChequeID.
        ExtraTransactions.AddDeposit(New ExtraTransaction With {.AccountID = NewAccount("Bank", 0), .Amount = 300, .TransDate = "1402/07/01", .payMethod = PayMethods.Cheque,
                                     .DepositeChequeNo = "55", .DepositeChequeDate = "1402/09/09"}, 1, Database.ConnectionString)
        Using list As New optExtraTransactions()
            list.Show()
            Dialogs.Answer(Sub() Find(list, "btnEdit").PerformClick(),
                           Sub(window)
                               Find(window, "CalcEditValue").EditValue = 250.0
                               Find(window, "btnInsert").PerformClick()
                           End Sub)
        End Using
        ' The join expects one receipt and its cheque, and the edit must change both amounts to
        ' 250.
        Assert.Equal("250|250", Database.Scalar("SELECT CAST(r.Amount AS INT) || '|' || CAST(c.Amount AS INT) FROM RecMoney r JOIN ReceivedCheques c ON c.ID = r.ChequeID"))
    End Sub

    ' An issued cheque registered from a payment of costs, a repeated cheque, a cashed
    ' cheque's return and the cheque books' edits and deletions.

    <Fact>
    Public Sub ChequeRegisteredFromThePaymentOfCostsTakesItsAccountAndBookAndPaysThem()
        Dim bank As Integer = NewAccount("Bank", 1000)
        ' The book covers numbers 100–150, so the number 120 used below falls inside it.
        Dim book As Integer = Database.Insert("INSERT INTO CheckBook (AccountID, Title, StartNumber, EndNumber) VALUES (?, 'Book A', 100, 150)", bank)
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Lift repair', 1)")
        ' A cost of 300, which the payment below settles in full.
        Dim cost As Integer = Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT) VALUES (?, 300, '1402/01/01', 1, 0)", kind)
        Dim numberShown As Boolean
        Using payment As New optHazinehAddPaymentMulti()
            payment.Show()
            Find(payment, "cmbAccounts").EditValue = bank
            ' The third option of the pay kind group is selected before the cheques lookup is
            ' used.
            Find(payment, "rdrgrpPayKind").SelectedIndex = 2
            ' The lookup's Plus button is found among its child Buttons by the Kind held in their
            ' Tag. First throws if no such button exists.
            Dim plus As Button = CType(Find(payment, "SearchLookUpEditCheques"), Control).Controls.OfType(Of Button).First(Function(b) b.Tag.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)
            Dialogs.Answer(Sub() plus.PerformClick(),
                           Sub(window)
                               ' Windows other than the add dialog are answered OK.
                               If TypeOf window IsNot optIssuedChequesAdd Then window.DialogResult = DialogResult.OK : Return
                               Find(window, "SearchLookUpEditChequeBooks").EditValue = book
                               ' Records whether the number box is still visible once a book is
                               ' chosen. The assert after the dialog closes expects it to be.
                               numberShown = Find(window, "txtChequeNo").Visible
                               Find(window, "txtChequeNo").Text = "120"
                               Find(window, "PersianDatePickerChequeDate").PersianText.Text = "1402/01/01"
                               Find(window, "CalcEditMoney").EditValue = 300.0
                               Find(window, "btnInsertIssuedCheque").PerformClick()
                               ' If the insert was refused, the dialog is still open. Cancelling
                               ' closes it so the Plus click can return.
                               If window.DialogResult = DialogResult.None Then window.DialogResult = DialogResult.Cancel
                           End Sub)
            Assert.True(numberShown)
            ' The paid amount equals the cost's 300.
            Find(payment, "CalcEditPaidAmount").EditValue = 300D
            Dialogs.Answer(Sub() Find(payment, "btnPay").PerformClick())
        End Using
        ' The cheque should be saved with the account and book chosen in the payment and its
        ' dialog.
        Dim cheque As Integer = CInt(Database.Scalar("SELECT ID FROM IssuedCheques WHERE Number = '120' AND AccountID = ? AND CheckBookID = ?", bank, book))
        ' The cost's payment record should carry the full 300 and the new cheque's ID.
        Assert.Equal("300|" & cheque, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || ChequeID FROM ExpensePaymentHistory WHERE CostID = ?", cost))
    End Sub

    <Fact>
    Public Sub RepeatedIssuedChequeIsRefused()
        Dim bank As Integer = NewAccount("Bank", 0)
        ' Cheque 7001 already exists on the account before the add form is opened.
        IssuedCheques.Insert("7001", "1402/04/01", 400, bank, "", 0, 1, Database.ConnectionString)
        ' AccountID is set before Show, so the add form starts bound to that account.
        Using add As New optIssuedChequesAdd With {.AccountID = bank}
            add.Show()
            Find(add, "txtChequeNo").Text = "7001"
            Find(add, "PersianDatePickerChequeDate").PersianText.Text = "1402/04/01"
            Find(add, "CalcEditMoney").EditValue = 400.0
            ' Entering the same number is expected to raise exactly one message, answered OK.
            Assert.Equal(1, Dialogs.Answer(DialogResult.OK, Sub() Find(add, "btnInsertIssuedCheque").PerformClick()))
            ' The form's ChqueID is expected to stay -1 when nothing is inserted.
            Assert.Equal(-1, add.ChqueID)
        End Using
        ' COUNT(*) comes back as a Long, so 1L is compared. Only the first cheque exists.
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM IssuedCheques"))
    End Sub

    <Fact>
    Public Sub CashedIssuedChequeIsNotReturned()
        Dim bank As Integer = NewAccount("Bank", 1000)
        Dim cheque As Integer = IssuedCheques.Insert("7001", "1402/04/01", 400, bank, "", 0, 1, Database.ConnectionString)
        ' Cashing the cheque beforehand is what should block its return.
        IssuedCheques.SetVosoolDate(cheque, "1402/04/05", 1, Database.ConnectionString)
        Using list As New optIssuedCheques()
            list.Show()
            Assert.Equal(1, Rows(list, "grdIssuedCheques").Rows.Count)
            ' Exactly one window is expected, a message answered Yes, rather than the date dialog.
            Assert.Equal(1, SetChequeDate(list, "btnCancel", "1402/04/06").Count)
        End Using
        ' The refused return leaves ReturnBackDate null.
        Assert.Equal(DBNull.Value, Database.Scalar("SELECT ReturnBackDate FROM IssuedCheques WHERE ID = ?", cheque))
    End Sub

    <Fact>
    Public Sub ChequeBooksAreEditedAndDeletedButNotOneThatIssuedACheque()
        Dim bank As Integer = NewAccount("Bank", 0)
        Dim used As Integer = Database.Insert("INSERT INTO CheckBook (AccountID, Title, IssueDate, StartNumber, EndNumber) VALUES (?, 'Used', '1402/01/01', 100, 150)", bank)
        Dim spare As Integer = Database.Insert("INSERT INTO CheckBook (AccountID, Title, IssueDate, StartNumber, EndNumber) VALUES (?, 'Spare', '1402/01/02', 200, 250)", bank)
        ' Cheque 120 is issued from the Used book, so that book is the one that must not be
        ' deleted.
        IssuedCheques.Insert("120", "1402/05/01", 90, bank, "", used, 1, Database.ConnectionString)
        Using books As New optCheckBooks()
            books.Show()
            Dim view As Object = Part(books, "GridViewCheckBooks")
            ' The final assert expects row 0 to be the Used book, so the rename lands on the book
            ' that survives.
            Rows(books, "grdCheckBooks").Rows(0)("Title") = "Renamed"
            ' Deleting the book that issued a cheque raises a dialog, which is answered. The final
            ' assert expects that book to remain.
            Dialogs.Answer(Sub() view.DeleteRow(view.LocateByValue("Id", used)))
            ' The Spare book has no cheques, and its deletion raises no dialog.
            view.DeleteRow(view.LocateByValue("Id", spare))
            Dialogs.Answer(Sub() Find(books, "btnSaveChanges").PerformClick())
        End Using
        ' Only the renamed Used book is left. The Spare book is deleted when the changes are
        ' saved.
        Assert.Equal("Renamed|" & used, Database.Scalar("SELECT GROUP_CONCAT(Title || '|' || Id) FROM CheckBook"))
    End Sub

End Class
