Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The payments and receipts jobs through their own forms on a fresh database, as the program
''' opens them.
''' </summary>
Public Class PaymentsTests
    Inherits FormTest

    ''' <summary>
    ''' This field is set when the test object is built, after the base constructor has made the
    ''' database. Every helper here therefore uses the fresh database.
    ''' </summary>
    Private ReadOnly Cs As String = Database.ConnectionString

    Private Function NewPayment(ByVal personId As Integer, ByVal amount As Double) As Integer
        ' The payment is cash, dated 1402/03/01, with the comment "first". The id that Pay returns
        ' is used as the receipt id.
        Return New Payments With {.PersonID = personId, .Amount = amount, .[Date] = "1402/03/01", .payMethod = PayMethods.Cash, .Comments = "first"}.Pay(1, Cs)
    End Function

    ' A payment's date, reference and comment edited.
    <Fact>
    Public Sub EditPaymentStoresTheChangedFields()
        Dim payment As Integer = NewPayment(Database.Insert("INSERT INTO Persons (Name) VALUES ('p')"), 300)
        Using form As New optEditPayment With {.RecID = payment}
            ' The count returned is the number of boxes shown, and 0 means the form opened without
            ' one.
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' The form shows the stored comment before it is edited.
            Assert.Equal("first", Part(Of MemoExEdit)(form, "MemoExEdit1").Text)
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerPayDate").PersianText.Text = "1402/03/05"
            Part(Of TextEdit)(form, "txtRefNo").Text = "R-7"
            Part(Of MemoExEdit)(form, "MemoExEdit1").Text = "second"
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() Part(Of SimpleButton)(form, "btnEdit").PerformClick()))
        End Using
        ' Only the ArrayList holding this one id narrows the list, so its first row is the edited
        ' payment.
        Dim row As DataRow = Payments.ListPayments("", "", "", "", "", "", "", False, "", "", ChequeStatus.All, False, "", New ArrayList From {payment}, "", "", "", Cs, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, PayMethods.Nothing, False, False).Rows(0)
        ' The date, reference and comment are compared as one array of stored values.
        Assert.Equal({"1402/03/05", "R-7", "second"}, {row("RecDate"), row("ReferenceID"), row("Comment")})
    End Sub

    ' Who stored a payment and when.
    <Fact>
    Public Sub MoreInfoShowsWhoStoredThePayment()
        Dim payment As Integer = NewPayment(Database.Insert("INSERT INTO Persons (Name) VALUES ('p')"), 300)
        Using form As New optGeneralMoreInfo With {.objID = payment, .objKind = A.StrReg.GetReg("mkv")}
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' The payment was stored during this test, so its insert date is today's Persian date.
            Assert.Equal(PersianTools.GetPersianDate(Now), Part(Of TextEdit)(form, "txtInsertDate").Text)
            ' The base class logs in user 1, so that user's name is shown as the one who stored
            ' the payment.
            Assert.Equal(Persons.GetNameOf(1, Cs), Part(Of TextEdit)(form, "txtInsertPerson").Text)
        End Using
    End Sub

    ' A prepayment's date and description edited.
    <Fact>
    Public Sub PrePaymentEditStoresTheDateAndDescription()
        Dim account As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        ' A transfer prepayment of 800 for person 1 is drawn from the new account.
        PrePayments.Insert(New PrePayment With {.PersonID = 1, .Amount = 800, .PaymentDate = "1402/01/01", .AccountId = account, .PayKind = PayMethods.Transfer}, 1, Cs)
        ' The only PrePayment row gives the id the form is opened on.
        Dim id As Integer = CInt(Database.Scalar("SELECT ID FROM PrePayment"))
        Using form As New optPrePaymentEdit With {.PrePaymentId = id}
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' The form loads the prepayment's account into its combo box.
            Assert.Equal(account, CInt(Part(Of ImageComboBoxEdit)(form, "cmbAccount").EditValue))
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerLoanDate").PersianText.Text = "1402/01/09"
            Part(Of MemoExEdit)(form, "MemoExEdit").Text = "advance"
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() Part(Of SimpleButton)(form, "btnEdit").PerformClick()))
            ' A done edit closes the form with OK.
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' The prepayment is read back from the database, not from the form.
        Dim stored As PrePayment = PrePayments.Get(id, Cs)
        Assert.Equal({"1402/01/09", "advance"}, {stored.PaymentDate, stored.Description})
    End Sub

    ' A settled due whose receipts fall short of it gets a receipt for the rest, and the
    ' receipt is logged.
    <Fact>
    Public Sub PaymentsCorrectionCompletesTheReceiptsOfASettledDue()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('p')")
        ' The due of 1000 is marked fully paid on 1402/01/05.
        Dim due As Integer = Database.Insert("INSERT INTO Dues (PersonID, DuesKindID, DuesDate, Amount, PaidAmount, Paid, PaidDate) VALUES (?, 1, '1402/01/01', 1000, 1000, 1, '1402/01/05')", person)
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (PayerID, Amount, RecDate, ResidNo, isCancel) VALUES (?, 600, '1402/01/05', 1, 0)", person)
        ' The receipt details cover only 600 of the due, which leaves 400 without a receipt.
        Database.Insert("INSERT INTO RecMoneyDetails (RecMoneyID, DuesID, PartialAmount, IsCanceled) VALUES (?, ?, 600, 0)", receipt, due)
        Using form As New optPaymentsCorrection()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' The check date is the last day of 1402, so the due's dates fall before it.
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerDate").PersianText.Text = "1402/12/29"
            Part(Of SimpleButton)(form, "btnCheck").PerformClick()
            ' The correction's last box tells it is done.
            Assert.Equal(1, Correct(form))
            ' Correct again without Show: the corrected due is not settled a second time.
            Assert.Equal(1, Correct(form))
        End Using
        ' After the correction the receipts cover the due in full: 600 + 400 = 1000.
        Assert.Equal(1000.0, Database.Scalar("SELECT SUM(PartialAmount) FROM RecMoneyDetails WHERE DuesID = ?", due))
        ' The correction's own detail row is the one for 400, and its RecMoneyID is the added
        ' receipt.
        Dim added As Object = Database.Scalar("SELECT RecMoneyID FROM RecMoneyDetails WHERE PartialAmount = 400")
        ' The added receipt is logged exactly once, under the RecMoney section.
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Logs WHERE ItemID = ? AND Section = ?", added, CInt(Logs.LogSections.RecMoney)))
        ' The existing receipt has ResidNo 1, so the last receipt number moves on to 2.
        Assert.Equal("2", A.l.SettingValue("LastResid", ""))
    End Sub

    ' A correction that fails on its second due (a unit's due with no payer) writes nothing and
    ' leaves the database free for the next save.
    <Fact>
    Public Sub PaymentsCorrectionThatFailsOnARowRollsBack()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('p')")
        Database.Insert("INSERT INTO Dues (PersonID, DuesKindID, DuesDate, Amount, PaidAmount, Paid, PaidDate) VALUES (?, 1, '1402/01/01', 1000, 1000, 1, '1402/01/05')", person)
        ' This due has no PersonID, so the correction fails on it.
        Database.Insert("INSERT INTO Dues (DuesKindID, DuesDate, Amount, PaidAmount, Paid, PaidDate) VALUES (1, '1402/01/02', 500, 500, 1, '1402/01/05')")
        Using form As New optPaymentsCorrection()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerDate").PersianText.Text = "1402/12/29"
            Part(Of SimpleButton)(form, "btnCheck").PerformClick()
            ' The one box shown reports the failure.
            Assert.Equal(1, Correct(form))
        End Using
        ' A later write here checks the database the existing comment speaks of.
        Database.Insert("INSERT INTO Persons (Name) VALUES ('q')")
        ' Zero receipts means the first due's receipt was undone together with the failing one.
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM RecMoney"))
    End Sub

    ''' <summary>
    ''' The correction's work, as the Correct button's thread runs it; gives how many boxes it showed.
    ''' </summary>
    Private Shared Function Correct(ByVal form As optPaymentsCorrection) As Integer
        ' Reflection runs the private StartWorking on the test's own thread. Each box it opens is
        ' answered OK, and their count is returned.
        Return Dialogs.Answer(DialogResult.OK, Sub() GetType(optPaymentsCorrection).GetMethod("StartWorking", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, Nothing))
    End Function

    Private Function NewPerson(ByVal credit As Double) As Integer
        Return Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('p', ?)", credit)
    End Function

    Private Function Credit(ByVal personId As Integer) As Double
        ' Scalar gives an Object, which CDbl turns into the person's credit.
        Return CDbl(Database.Scalar("SELECT Credit FROM Persons WHERE ID = ?", personId))
    End Function

    Private Shared Function Click(ByVal form As Form, ByVal button As String, Optional ByVal answer As DialogResult = DialogResult.Yes) As Integer
        ' Click answers Yes unless told otherwise, and it returns the number of boxes the button
        ' opened.
        Return Dialogs.Answer(answer, Sub() Part(Of SimpleButton)(form, button).PerformClick())
    End Function

    ' Credit moved from one person to another; the source may not give more than it has.
    <Fact>
    Public Sub TransferCreditMovesTheAmountAndRefusesMoreThanTheSourceHas()
        ' The source has 500 of credit and the target has 50.
        Dim source As Integer = NewPerson(500), target As Integer = NewPerson(50)
        Using form As New optTransferCredit()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' Choosing the source opens a box, which is answered OK.
            Dialogs.Answer(DialogResult.OK, Sub() Part(Of PersonSelector)(form, "PersonSelectorSource").EditValue = source)
            Part(Of PersonSelector)(form, "PersonSelectorTarget").EditValue = target
            Part(Of CalcEdit)(form, "CalcEditAmount").EditValue = 600
            ' 600 is more than the source's 500, so the editor's value falls to 0.
            Assert.Equal(0.0, CDbl(Part(Of CalcEdit)(form, "CalcEditAmount").Value))
            Part(Of CalcEdit)(form, "CalcEditAmount").EditValue = 200
            Click(form, "btnTransfer")
        End Using
        ' The 200 moves from source to target: 500 − 200 = 300, and 50 + 200 = 250.
        Assert.Equal({300.0, 250.0}, {Credit(source), Credit(target)})
    End Sub

    ' Part of a person's credit locked, then unlocked with a reason.
    <Fact>
    Public Sub CreditIsLockedAndUnlocked()
        ' The person starts with 555 of credit.
        Dim person As Integer = NewPerson(555)
        Using form As New optCreditLockUnlonk()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Part(Of PersonSelector)(form, "PersonSelector1").EditValue = person
            Part(Of CheckEdit)(form, "chkCustom").Checked = True
            ' Lock type 4 is chosen, as a Byte.
            Part(Of ImageComboBoxEdit)(form, "cmbLockType").EditValue = CByte(4)
            ' Any amount up to the credit left is taken, whether what is left holds a 0 digit or is 0.
            Part(Of CalcEdit)(form, "CalcEditCustomValue").EditValue = 255
            Assert.Equal(255D, Part(Of CalcEdit)(form, "CalcEditCustomValue").Value)
            Part(Of CalcEdit)(form, "CalcEditCustomValue").EditValue = 555
            Assert.Equal(555D, Part(Of CalcEdit)(form, "CalcEditCustomValue").Value)
            Part(Of CalcEdit)(form, "CalcEditCustomValue").EditValue = 222
            ' 222 is locked.
            Click(form, "btnLock")
            ' The form's locked-before box reads 222, and so does the library's total for the
            ' person.
            Assert.Equal(222.0, CDbl(Part(Of TextEdit)(form, "txtLockedBefore").Text))
            Assert.Equal(222.0, CreditLockUnlock.GetLockedCreditAmountOf(person, -1, CreditLockType._NotSet, Cs, ""))
            ' The only lock node is ticked, so the unlock applies to it.
            Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsLockCredits2Unlock").Nodes(0).Checked = True
            Part(Of MemoEdit)(form, "MemoEditUnlockReason").Text = "paid"
            Click(form, "btnUnlock")
        End Using
        ' After the unlock, nothing of the person's credit is locked.
        Assert.Equal(0.0, CreditLockUnlock.GetLockedCreditAmountOf(person, -1, CreditLockType._NotSet, Cs, ""))
        Assert.Equal("paid", Database.Scalar("SELECT UnlockReason FROM CreditLock"))
    End Sub

    ' Part of a person's credit paid back to him; the receipts and the transfers into the
    ' account it may be paid from are offered with their payer or source account, date and comment.
    <Fact>
    Public Sub PaymentReturnPaysBackPartOfTheCredit()
        Dim person As Integer = NewPerson(500)
        ' The 300 payment by another person is the receipt the form must offer.
        NewPayment(NewPerson(0), 300)
        Dim bank As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        ' The 50 transfer from Box into Bank is the transfer the form must offer once Bank is
        ' chosen.
        Database.Insert("INSERT INTO AccountTransfer (SourceAccountID, TargetAccountID, TransferDate, Amount) VALUES (?, ?, '1402/02/02', 50)", Accounts.Insert(New Account With {.Name = "Box", .Enabled = True}, 1, Cs), bank)
        Using form As New optPaymentReturn()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' Index 1 of the money source fills the receipts lookup.
            Part(Of RadioGroup)(form, "rdrgrpMoneySource").SelectedIndex = 1
            Dim receipt As DataRow = CType(Part(Of SearchLookUpEdit)(form, "slueRecMoneys").Properties.DataSource, DataTable).Rows(0)
            ' The receipt row shows the payer 'p', the date 1402/03/01 and the comment "first".
            Assert.Equal({"p", "1402/03/01", "first"}, {receipt("FullName"), receipt("mRecDate"), receipt("Comments")})
            ' Choosing Bank fills the transfers lookup with transfers into it.
            Part(Of ImageComboBoxEdit)(form, "cmbAccounts").EditValue = bank
            Dim transfer As DataRow = CType(Part(Of SearchLookUpEdit)(form, "slueAccTransfers").Properties.DataSource, DataTable).Rows(0)
            Assert.Equal({"Box", "1402/02/02"}, {transfer("mSrcAccount"), transfer("mDate")})
            Part(Of PersonSelector)(form, "PersonSelector1").EditValue = person
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePicker1").PersianText.Text = "1402/03/01"
            Part(Of CalcEdit)(form, "CalcEditMoney").EditValue = 200
            ' The payback runs without any box.
            Assert.Equal(0, Click(form, "btnPay"))
        End Using
        ' The person's credit falls by the 200 paid back: 500 − 200 = 300.
        Assert.Equal(300.0, Credit(person))
        ' The payback is stored as a receipt of −200.
        Assert.Equal(-200.0, Database.Scalar("SELECT Amount FROM RecMoney WHERE PayerID = ?", person))
    End Sub

    ' A prepayment paid to a person from an account, listed with the others.
    <Fact>
    Public Sub PrePaymentIsStoredAndListed()
        Dim person As Integer = NewPerson(0)
        Dim account As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        Using form As New optPrePayments()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Part(Of PersonSelector)(form, "PersonSelector1").EditValue = person
            Part(Of CalcEdit)(form, "CalcEditAmount").EditValue = 800
            Part(Of ImageComboBoxEdit)(form, "cmbAccount").EditValue = account
            Part(Of TextEdit)(form, "txtRefNo").Text = "T-1"
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerPaymentDate").PersianText.Text = "1402/01/01"
            ' The insert shows one box, which is answered Yes.
            Assert.Equal(1, Click(form, "btnInsert"))
            ' The list grid holds the one new prepayment.
            Assert.Equal(1, CType(Part(Of DevExpress.XtraGrid.GridControl)(form, "grdPrePayments").DataSource, DataTable).Rows.Count)
        End Using
        Assert.Equal(800.0, Database.Scalar("SELECT Amount FROM PrePayment WHERE PersonID = ?", person))
    End Sub

    Private Function NewDue(ByVal personId As Integer, ByVal amount As Double, ByVal dueDate As String) As Integer
        ' These dues have no unit or period, only a person, kind 1 and group 1.
        Return Dues.InsertMultiDueEntity(New List(Of Due) From {New Due With {.PersonId = personId, .Amount = amount, .DuesDate = dueDate, .DuesKindId = 1, .GroupId = 1}}, 1, Cs)(0).Id
    End Function

    ' A receipt spread over the payer's dues, the oldest first (each by what it still asks),
    ' with what is locked of his credit kept out of it.
    <Fact>
    Public Sub ReceiptSettlesTheOldestDuesFirstAndLeavesLockedCredit()
        Dim person As Integer = NewPerson(300)
        ' Of the credit of 300, 200 is locked, which leaves the 100 that txtOldCredit must show.
        CreditLockUnlock.Insert(person, 0, 4, 200, "1402/01/01", 1, Cs)
        ' The later due is stored first, so oldest-first must follow DuesDate and not Id.
        Dim later As Integer = NewDue(person, 700, "1402/02/10")
        Dim older As Integer = NewDue(person, 500, "1402/01/10")
        ' Scalar runs this UPDATE. The older due then owes 500 − 100 = 400.
        Database.Scalar("UPDATE Dues SET PaidAmount = 100 WHERE Id = ?", older)
        Using form As New optDaryafteVajh()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' Printing is switched off so that no receipt window opens.
            Part(Of ToggleSwitch)(form, "tsPrintResid").IsOn = False
            Part(Of PersonSelector)(form, "PersonSelector1").EditValue = person
            Assert.Equal(100.0, CDbl(Part(Of TextEdit)(form, "txtOldCredit").EditValue))
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerRecDate").PersianText.Text = PersianTools.GetPersianDate(Now)
            ' The 900 cash and the 100 usable credit make 1000. The older due takes 400 and the
            ' later due takes 600 of its 700, which leaves it 100.
            Part(Of CalcEdit)(form, "CalcEditMoney").EditValue = 900
            Assert.Equal(0, Click(form, "btnPay"))
        End Using
        Assert.Equal({0.0, 100.0}, {Remaining(older), Remaining(later)})
        ' Only the locked 200 remains as credit.
        Assert.Equal(200.0, Credit(person))
        ' The receipt records only the 900 of cash.
        Assert.Equal(900.0, Database.Scalar("SELECT Amount FROM RecMoney WHERE PayerID = ?", person))
    End Sub

    ' A receipt into the account the settings name for costs books a cost too, of a project
    ' chosen from a list that shows each project's start.
    <Fact>
    Public Sub ReceiptIntoTheCostsAccountOffersTheProjectsWithTheirStart()
        Dim account As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        ' The settings row names the new account as the costs account.
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('CostAccountId', ?)", account.ToString())
        ' A project named Roof starts on 1402/01/05.
        Projects.Insert("Roof", "", 0, "1402/01/05", "", 1, Cs)
        Using form As New optDaryafteVajh()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            ' Choosing the costs account fills the project lookup.
            Part(Of ImageComboBoxEdit)(form, "cmbAccounts").EditValue = account
            Dim project As DataRow = CType(Part(Of SearchLookUpEdit)(form, "SearchLookUpEditProject").Properties.DataSource, DataTable).Rows(0)
            ' The project lookup shows the project's title and start date.
            Assert.Equal({"Roof", "1402/01/05"}, {project("عنوان"), project("تاریخ شروع")})
        End Using
    End Sub

    Private Function Remaining(ByVal dueId As Integer) As Double
        Dim due = Dues.GetDueEntity(dueId, Cs)
        ' Both .Value calls throw if the due has no Amount or no PaidAmount.
        Return due.Amount.Value - due.PaidAmount.Value
    End Function

End Class
