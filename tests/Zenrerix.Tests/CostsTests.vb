Imports System.Windows.Forms
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access

''' <summary>
''' The costs jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class CostsTests
    Inherits FormTest

    ''' <summary>
    ''' A cost of this year, unpaid, of a new kind; gives its id.
    ''' </summary>
    Private Function NewCost(ByVal amount As Double, Optional ByVal kindTitle As String = "Lift repair", Optional ByVal contractor As Object = Nothing) As Integer
        ' Each call makes a kind of its own, of cost type 1, so costs made in one test can be told
        ' apart by kind title.
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES (?, 1)", kindTitle)
        ' The cost is dated today in the Persian calendar, in group 1, with nothing paid; the
        ' contractor is passed as Nothing unless a person is given.
        Return Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT, Contractor) VALUES (?, ?, ?, 1, 0, ?)", kind, amount, Zenrerix.Core.PersianTools.GetPersianDate(Now), contractor)
    End Function

    ''' <summary>
    ''' A unit of the complex with its owner, who lives there; gives the unit's id.
    ''' </summary>
    Private Function NewUnit(ByVal name As String, ByVal area As Double) As Integer
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, Metraj, GroupID) VALUES (?, ?, 1)", name, area)
        Dim owner As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES (?, 0)", "Owner " & name)
        ' The owner lives there from long before any cost a test makes, counted as two people, so
        ' every period a test divides over falls after the entry.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount, EntryDate) VALUES (?, ?, 1, 1, 2, '1390/01/01')", owner, unit)
        Return unit
    End Function

    ''' <summary>
    ''' Shows the dialog as the workspace shows it, answering it with reply and the other windows
    ''' it opens with Yes; gives their captions, each with its message.
    ''' </summary>
    Private Shared Function Shown(ByVal dialog As Form, ByVal reply As Action(Of Form)) As List(Of String)
        ' The caption and text of each message box are gathered here in the order the windows
        ' come.
        Dim messages As New List(Of String)
        ' Using disposes the dialog once it has closed, so no test has to.
        Using dialog
            ' Dialogs.Answer runs the modal ShowDialog and hands each window to the handler; the
            ' program's own forms are XtraForms and go to reply, and anything else is taken for a
            ' message box.
            Dialogs.Answer(Sub() dialog.ShowDialog(), Sub(window)
                                                          If TypeOf window Is XtraForm Then
                                                              reply(window)
                                                          Else
                                                              ' The text is read from the box's non-public field
                                                              ' msgbox_text by reflection; when the field is
                                                              ' missing, ?. leaves the part after the colon empty.
                                                              messages.Add(window.Text & ": " & window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(window))
                                                              ' Setting DialogResult closes the modal window with
                                                              ' Yes, which confirms any question it asked.
                                                              window.DialogResult = DialogResult.Yes
                                                          End If
                                                      End Sub)
        End Using
        Return messages
    End Function

    ''' <summary>
    ''' Opens the costs workspace with the cost focused, runs the work on it and answers the
    ''' windows it opens with reply.
    ''' </summary>
    Private Shared Sub OnCost(ByVal costId As Integer, ByVal work As Action(Of optHazineha), ByVal reply As Action(Of Form))
        Using workspace As New optHazineha()
            workspace.Show()
            Dim view As Object = Part(workspace, "grdviewExpense")
            ' The view is late bound through Object; LocateByValue gives the handle of the row
            ' whose ExpID is the cost, and that row becomes the focused one.
            view.FocusedRowHandle = view.LocateByValue("ExpID", costId)
            ' Windows the work opens are answered as in Shown, but message boxes are not gathered.
            Dialogs.Answer(Sub() work(workspace), Sub(window)
                                                      If TypeOf window Is XtraForm Then reply(window) Else window.DialogResult = DialogResult.Yes
                                                  End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Picks the first row of the SearchLookUpEdit's list, as the user does.
    ''' </summary>
    Private Shared Sub PickFirst(ByVal list As Object)
        ' With the popup open, the first visible cell of the grid's first row is made current and
        ' the list's non-public Pick is invoked on it by reflection.
        list.ShowPopup()
        Dim grid As DataGridView = Part(list, "grid")
        grid.CurrentCell = grid.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        list.GetType().GetMethod("Pick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, Nothing)
    End Sub

    <Fact>
    Public Sub AddProjectStoresIt()
        Using form As New optProjectsAdd()
            form.Show()
            ' The name box must be visible before it is filled.
            Assert.True(Find(form, "txtProjectName").Visible)
            Find(form, "txtProjectName").EditValue = "Lobby"
            Find(form, "CalcEditBudget").EditValue = 5000
            Find(form, "PersianDatePickerStartDate").PersianText.Text = "1402/01/05"
            ' The add window saves through a button named btnInsertIssuedCheque.
            Find(form, "btnInsertIssuedCheque").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
            ' Name, budget as an integer and start date are read back as one string from the row
            ' of the form's ProjectId.
            Assert.Equal("Lobby|5000|1402/01/05", Database.Scalar("SELECT ProjectName || '|' || CAST(Budget AS INT) || '|' || StartDate FROM Projects WHERE Id = ?", form.ProjectId))
        End Using
    End Sub

    <Fact>
    Public Sub RecurringCostsAreDefinedThenInsertedAsCostsOfTheDate()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Cleaning', 1)")
        Using manager As New mngRecurringCosts()
            manager.Show()
            ' The grid's data source is a DataTable, so a row added to it stands for one the user
            ' typed.
            Dim rows As DataTable = Find(manager, "GridControl1").DataSource
            ' Its first value is left empty; the amount 1200 and the first date are what the
            ' stored row gives back.
            rows.Rows.Add(Nothing, kind, 1200.0, "1402/01/01", "1402/12/29", "Monthly", 1)
            Find(manager, "btnSaveChanges").PerformClick()
        End Using
        Assert.Equal("1200|1402/01/01", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || FromDate FROM RecurringCosts WHERE CostKindID = ?", kind))

        Using insert As New optRecurringCostsInsert()
            insert.Show()
            Find(insert, "PersianDatePickerInsertDate").PersianText.Text = "1402/05/01"
            ' The insert may open windows, so it runs under Dialogs.Answer.
            Dialogs.Answer(Sub() Find(insert, "btnInsert").PerformClick())
        End Using
        ' The inserted cost takes the recurring amount, the date picked in the insert window, and
        ' group 1.
        Assert.Equal("1200|1402/05/01|1", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || CostDate || '|' || GroupID FROM Cost WHERE CostKindID = ?", kind))
    End Sub

    <Fact>
    Public Sub ProjectsListShowsItsCostsAndStoresEdits()
        Dim project As Integer = Database.Insert("INSERT INTO Projects (ProjectName, ConfirmedDate, Budget) VALUES ('Roof', '1402/01/01', 100)")
        ' The project's single cost is 70, of which 20 is paid.
        Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, ProjectID, MoneyT) VALUES (901, 70, '1402/02/01', ?, 20)", project)
        Using form As New optProjects()
            form.Show()
            Dim projects As DataTable = Find(form, "grdProjects").DataSource
            ' CostsAmount shows the cost's full 70, not the 20 paid.
            Assert.Equal(70.0, projects.Rows(0)("CostsAmount"))
            Assert.Equal(1, CType(Find(form, "grdExpenses").DataSource, DataTable).Rows.Count)
            ' The user types the new budget into its cell and goes to the save button: the grid posts the row as it loses focus.
            Dim cells As DataGridView = Part(Find(form, "grdProjects"), "grid")
            Dim budget As Integer = cells.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is Part(form, "colProjectBudget")).Index
            ' ShowEditor is invoked by reflection with the row, the column's index and the text
            ' typed into it.
            cells.GetType().GetMethod("ShowEditor", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {0, budget, "250"})
            Dim save As Button = Find(form, "btnAcceptChanges")
            ' Focus must succeed for the grid to lose focus and post the row.
            Assert.True(save.Focus())
            save.PerformClick()
            ' The list prints in a preview of its pages that needs no printer.
            Dim pages As Integer = -1
            ' Dialogs.Answer gives back the captions of the windows it answered, here only the
            ' preview's.
            Assert.Equal({"فهرست پروژه‌ها"}, Dialogs.Answer(Sub() Find(form, "btnPrintList").PerformClick(),
                                                           Sub(window)
                                                               ' The preview's Pages are counted before the window
                                                               ' is closed, so the one-row list is seen to fill a
                                                               ' single page.
                                                               pages = Part(window, "Pages").Count
                                                               window.Close()
                                                           End Sub).ToArray())
            Assert.Equal(1, pages)
        End Using
        ' The budget read back after the form is disposed shows the save reached the database.
        Assert.Equal(250.0, Database.Scalar("SELECT Budget FROM Projects WHERE Id = ?", project))
    End Sub

    <Fact>
    Public Sub ProjectDeletedInTheListIsSavedOnClosing()
        Dim project As Integer = Database.Insert("INSERT INTO Projects (ProjectName, ConfirmedDate, Budget) VALUES ('Roof', '1402/01/01', 100)")
        Using form As New optProjects()
            form.Show()
            Dim view As Object = Part(form, "grdViewProjects")
            ' DeleteRow only takes the row out of the view; nothing is stored until the form
            ' closes.
            view.DeleteRow(view.LocateByValue("Id", project))
            ' Yes answers the question the form asks on closing, which stores the deletion.
            Dialogs.Answer(DialogResult.Yes, Sub() form.Close())
        End Using
        ' COUNT comes back as a Long, hence 0L.
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM Projects"))
    End Sub

    <Fact>
    Public Sub PayACostLeavesItsRemaining()
        Dim cost As Integer = NewCost(1000)
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (RecDate, Amount, ResidNo, PayKind) VALUES ('1402/01/01', 700, 12, '1')")
        Shown(New optHazinehAddPayment With {.expid = cost},
               Sub(window)
                   ' 400 of the 1000 is paid, so the cost stays unpaid.
                   Part(window, "CalcEditPaidAmount").EditValue = 400.0
                   ' The money is spent from a receipt the user picks.
                   Part(window, "rdrgrpMoneySource").SelectedIndex = 1
                   PickFirst(Part(window, "slueRecMoneys"))
                   Part(window, "btnInsert").PerformClick()
               End Sub)
        ' MoneyT holds what has been paid, 400, and Paid stays 0.
        Assert.Equal("400|0", Database.Scalar("SELECT CAST(MoneyT AS INT) || '|' || Paid FROM Cost WHERE id = ?", cost))
        ' The history row records the receipt the money came from; the scalar is a Long, so the id
        ' is widened to compare.
        Assert.Equal(CLng(receipt), Database.Scalar("SELECT RecMoneyID FROM ExpensePaymentHistory WHERE CostID = ?", cost))
    End Sub

    <Fact>
    Public Sub PayACostWithAChequeAndATransferAddedFromThePayment()
        Dim cost As Integer = NewCost(1000)
        Dim bank As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Bank', 1, 5000)")
        Dim fund As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Fund', 1, 5000)")
        ' One reply handles the payment window and each window its field buttons open.
        Shown(New optHazinehAddPayment With {.expid = cost},
               Sub(window)
                   ' For the cheque and transfer windows AddedFromAField fills them and returns
                   ' True, so the payment steps below run only in the payment window.
                   If AddedFromAField(window, bank, fund) Then Return
                   PayByAChequeAndATransferAddedFromTheirFields(window, bank)
                   Part(window, "CalcEditPaidAmount").EditValue = 400.0
                   Part(window, "btnInsert").PerformClick()
               End Sub)
        ' The history row joins to the cheque numbered 120 and to the transfer that came from the
        ' fund.
        Assert.Equal("120|" & fund, Database.Scalar("SELECT i.Number || '|' || t.SourceAccountID FROM ExpensePaymentHistory e JOIN IssuedCheques i ON i.ID = e.ChequeID JOIN AccountTransfer t ON t.ID = e.AccountTransferID WHERE e.CostID = ?", cost))
    End Sub

    <Fact>
    Public Sub PayACostInCashAfterPickingAChequeStoresNoCheque()
        Dim cost As Integer = NewCost(1000)
        Dim bank As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Bank', 1, 5000)")
        Shown(New optHazinehAddPayment With {.expid = cost},
               Sub(window)
                   ' Only a cheque window is expected here, so bank is passed for both accounts.
                   If AddedFromAField(window, bank, bank) Then Return
                   Part(window, "cmbAccounts").EditValue = bank
                   Part(window, "rdrgrpPayKind").SelectedIndex = 2
                   ' The cheque field's first button adds a cheque from the bank, which the field
                   ' then holds.
                   PressButton(Part(window, "SearchLookUpEditCheques"), 0)
                   ' The user pays in cash after all; the cheque stays in its disabled field.
                   Part(window, "rdrgrpPayKind").SelectedIndex = 0
                   Part(window, "CalcEditPaidAmount").EditValue = 400.0
                   Part(window, "btnInsert").PerformClick()
               End Sub)
        ' One payment row, and NULLIF turns a ChequeID of 0 into NULL, so the second count is 0
        ' whether no cheque was stored as 0 or as NULL.
        Assert.Equal("1|0", Database.Scalar("SELECT COUNT(*) || '|' || COUNT(NULLIF(ChequeID, 0)) FROM ExpensePaymentHistory WHERE CostID = ?", cost))
    End Sub

    <Fact>
    Public Sub DivideACostByParameterGivesEachUnitADue()
        Dim units() As Integer = {NewUnit("1", 60), NewUnit("2", 140)}
        Dim cost As Integer = NewCost(10000)
        ' The cost's kind is split wholly by area over all units.
        Database.Insert("INSERT INTO ExpenseTypeDivisionMethod (CostKindID, GroupID, ByMetrazhForAllUnit) SELECT CostKindID, 1, 100 FROM Cost WHERE id = ?", cost)
        Dim saveCaption As String = Nothing
        Dim messages As List(Of String) = Shown(New optHazinehDevideByParameter With {.CostId = cost},
               Sub(window)
                   Part(window, "btnSave").PerformClick()
                   ' The print's preview is not one of the program's XtraForms, so Shown gathers
                   ' its caption, with no text, and closes it with Yes.
                   Part(window, "btnPrint").PerformClick()
                   saveCaption = Part(window, "btnSave").Text
                   Part(window, "DuesKindSelector1").EditValue = 1
                   ' With the due kind set, saving asks for confirmation, which Shown answers Yes,
                   ' and then reports success.
                   Part(window, "btnSave").PerformClick()
               End Sub)
        ' With no due kind chosen, saving only asks for one; the messages, the print's title and the
        ' save button show their texts.
        Assert.Equal({"بررسی: نوع بدهی را انتخاب کنید.", "سهم واحدها از هزینه Lift repair: ", "تایید تقسیم هزینه: هزینه بین واحدها تقسیم و بدهی آنها ثبت شود؟", "عملیات موفق: هزینه تقسیم شد."}, messages)
        Assert.Equal("محاسبه برای انتخاب تیپ سکونت در واحد", saveCaption)
        ' 10000 by area over 60 and 140 square metres: 10000 × 60 / 200 = 3000 and 10000 × 140 /
        ' 200 = 7000, ordered by unit.
        Assert.Equal("3000|7000", Database.Scalar("SELECT GROUP_CONCAT(CAST(Amount AS INT), '|') FROM (SELECT Amount FROM Dues WHERE CostID = ? ORDER BY UnitIDNew)", cost))
        Assert.True(CBool(Database.Scalar("SELECT Divided FROM Cost WHERE id = ?", cost)))
        ' A cost of no amount gives no unit a due, and from 50 dues on the trial divides nothing.
        Dim refusals As New List(Of String)
        For Each amount As Double In {0, 500}
            ' Before the second round, 48 dues join the 2 already stored, reaching the trial's 50.
            If amount > 0 Then Database.Insert("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 48) INSERT INTO Dues (Amount, DuesDate) SELECT 1, '1402/01/01' FROM n")
            ' Each round copies the first cost's kind and date with a new amount.
            Dim other As Integer = Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT) SELECT CostKindID, ?, CostDate, 1, 0 FROM Cost WHERE id = ?", amount, cost)
            refusals.AddRange(Shown(New optHazinehDevideByParameter With {.CostId = other},
                                    Sub(window)
                                        Part(window, "DuesKindSelector1").EditValue = 1
                                        Part(window, "btnSave").PerformClick()
                                        ' The window is closed here so ShowDialog returns.
                                        window.Close()
                                    End Sub))
        Next
        ' The cost of no amount is asked for and confirmed, then reported undivided; the second
        ' gets only the trial's refusal.
        Assert.Equal({messages(2), "بررسی: هزینه تقسیم نشد.", "نسخه آزمایشی: در نسخه آزمایشی بیش از ۵۰ بدهی ثبت نمی‌شود."}, refusals)
        ' The first division's 2 and the 48 added are all the dues; the refused divisions stored
        ' none.
        Assert.Equal(50L, Database.Scalar("SELECT COUNT(*) FROM Dues"))
    End Sub

    <Fact>
    Public Sub PaySeveralCostsSharesTheAmountOverThemInTurn()
        Dim costs() As Integer = {NewCost(300), NewCost(500, "Cleaning")}
        Shown(New optHazinehAddPaymentMulti(),
               Sub(window)
                   ' The decimal 600 is the amount to share over both costs.
                   Part(window, "CalcEditPaidAmount").EditValue = 600D
                   Part(window, "btnPay").PerformClick()
                   window.Close()
               End Sub)
        ' The 600 pays the first cost's 300 in full, Paid 1, and the other 300 goes to the second
        ' cost of 500, which stays unpaid; GROUP_CONCAT's default separator is the comma.
        Assert.Equal("300|1,300|0", Database.Scalar("SELECT GROUP_CONCAT(CAST(MoneyT AS INT) || '|' || Paid) FROM (SELECT MoneyT, Paid FROM Cost ORDER BY id)"))
    End Sub

    <Fact>
    Public Sub PaySeveralCostsRefusesRowsThatPayMoreThanTheTotal()
        Dim costs() As Integer = {NewCost(400), NewCost(400, "Cleaning"), NewCost(400, "Garden")}
        Shown(New optHazinehAddPaymentMulti(),
               Sub(window)
                   Part(window, "CalcEditPaidAmount").EditValue = 600D
                   ' The total fills 400 and 200; the user raises the second row to 400, and a
                   ' double-click on the third fills it with what is left of the total, -200.
                   Dim tree As Object = Part(window, "trlsExpenses")
                   ' The value is set on the node through the column that holds the payment.
                   tree.Nodes(1).SetValue(Part(window, "trlscolPayValue"), 400D)
                   tree.FocusedNode = tree.Nodes(2)
                   ' OnDoubleClick is protected on Control, so it is invoked by reflection on the
                   ' tree with the third node focused.
                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tree, {EventArgs.Empty})
                   Part(window, "btnPay").PerformClick()
                   window.Close()
               End Sub)
        ' The pay is refused as a whole: no cost has anything paid.
        Assert.Equal(0L, Database.Scalar("SELECT CAST(SUM(MoneyT) AS INT) FROM Cost"))
    End Sub

    <Fact>
    Public Sub EditACostsPaymentStoresItsNewDateAndComment()
        Dim cost As Integer = NewCost(1000)
        Dim fund As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled) VALUES ('Fund', 1)")
        Dim bank As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled) VALUES ('Bank', 1)")
        ' The fund sends 900 to the bank, and the stored payment of 400 is made from the bank with
        ' pay kind '0'.
        Database.Insert("INSERT INTO AccountTransfer (SourceAccountID, TargetAccountID, TransferDate, Amount) VALUES (?, ?, '1402/01/01', 900)", fund, bank)
        Dim payment As Integer = Database.Insert("INSERT INTO ExpensePaymentHistory (CostID, PayDate, Amount, PayKind, AccountID) VALUES (?, '1402/01/01', 400, '0', ?)", cost, bank)
        ' The cost's paid total matches the payment already stored.
        Database.Insert("UPDATE Cost SET MoneyT = 400 WHERE id = ?", cost)
        Dim transferSource As Object = Nothing
        Shown(New optHazinehEditPayment With {.exppayid = payment},
               Sub(window)
                   ' The first row of the transfers list is read through the lookup's view before
                   ' anything is edited.
                   transferSource = Part(window, "slueAccTransfers").Properties.View.GetRowCellDisplayText(0, "SrcAccountName")
                   Part(window, "PersianDatePickerPayDate").PersianText.Text = "1402/02/02"
                   Part(window, "MemoExEditComment").Text = "Corrected"
                   Part(window, "btnEdit").PerformClick()
               End Sub)
        ' Date and comment are stored; the amount, left untouched, stays 400.
        Assert.Equal("1402/02/02|Corrected|400", Database.Scalar("SELECT PayDate || '|' || Comment || '|' || CAST(Amount AS INT) FROM ExpensePaymentHistory WHERE ID = ?", payment))
        ' The transfers the payment may be spent from show the account they came from.
        Assert.Equal("Fund", transferSource)
    End Sub

    <Fact>
    Public Sub ACostsDuesAndAssetsAreListed()
        Dim cost As Integer = NewCost(1000)
        Dim unit As Integer = NewUnit("1", 60)
        ' The cost is marked divided, with one due of it to the unit.
        Database.Insert("INSERT INTO Dues (UnitIDNew, Amount, PaidAmount, DuesDate, DuesKindID, CostID, Paid) VALUES (?, 1000, 0, '1402/01/01', 1, ?, 0)", unit, cost)
        Database.Insert("UPDATE Cost SET Divided = 1 WHERE id = ?", cost)
        Dim type As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('Lamp')")
        Dim asset As Integer = Database.Insert("INSERT INTO Assets (AssetTypeID, GroupID, CountAmount) VALUES (?, 1, 4)", type)
        ' The asset's history ties it to the cost.
        Database.Insert("INSERT INTO AssetHistory (AssetID, CostID, Action, CountAmount) VALUES (?, ?, 'Add', 4)", asset, cost)
        Dim listed As New List(Of Integer)
        For Each dialog As Form In {New optCostRelatedDues With {.CostId = cost}, New optCostRelatedAssets With {.CostId = cost}}
            Shown(dialog, Sub(window)
                              ' The grid's name depends on which of the two windows is shown.
                              listed.Add(CType(Part(window, If(TypeOf window Is optCostRelatedDues, "grdDues", "grdAssets")).DataSource, DataTable).Rows.Count)
                              window.Close()
                          End Sub)
        Next
        Assert.Equal({1, 1}, listed)
    End Sub

    <Fact>
    Public Sub PayACostFromThePersonsPrePayment()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Gardener', 0)")
        Dim cost As Integer = NewCost(1000, contractor:=person)
        Dim prePayment As Integer = Database.Insert("INSERT INTO PrePayment (Amount, PaymentDate, PersonID) VALUES (300, '1402/01/01', ?)", person)
        ' The pay button alone pays the cost from the person's prepayment.
        Shown(New optPrePaymentPayWithCost With {.PersonId = person, .CostId = cost}, Sub(window) Part(window, "btnPay").PerformClick())
        Assert.Equal("300|0", Database.Scalar("SELECT CAST(MoneyT AS INT) || '|' || Paid FROM Cost WHERE id = ?", cost))
        ' TopID on the history row is the prepayment's id; all 300 of it is used, leaving the cost
        ' 700 short.
        Assert.Equal(300.0, Database.Scalar("SELECT Amount FROM ExpensePaymentHistory WHERE CostID = ? AND TopID = ?", cost, prePayment))
    End Sub

    <Fact>
    Public Sub OffsetACostAgainstTheLoanGrantedToThePerson()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Guard', 0)")
        Dim cost As Integer = NewCost(1000, contractor:=person)
        Dim due As Integer = Database.Insert("INSERT INTO Dues (PersonID, Amount, PaidAmount, DuesDate, Paid) VALUES (?, 500, 0, '1402/01/01', 0)", person)
        ' The loan of 500 has a due of 500 on the person.
        Database.Insert("INSERT INTO GrantedLoans (Amount, ReturnedAmount, LoanDate, DuesID, PersonID) VALUES (500, 500, '1402/01/01', ?, ?)", due, person)
        Shown(New optGrantedLoanTahatorWithCost With {.PersonId = person, .CostId = cost}, Sub(window) Part(window, "btnTahator").PerformClick())
        ' The offset pays 500 of the cost and sets the loan's due as paid by the same 500.
        Assert.Equal(500.0, Database.Scalar("SELECT MoneyT FROM Cost WHERE id = ?", cost))
        Assert.Equal(500.0, Database.Scalar("SELECT PaidAmount FROM Dues WHERE Id = ?", due))
    End Sub

    <Fact>
    Public Sub MeterReadingsGiveEachUnitItsUsageSinceTheLastReading()
        Dim units() As Integer = {NewUnit("1", 60), NewUnit("2", 60)}
        Dim cost As Integer = NewCost(900)
        Dim kind As Integer = CInt(Database.Scalar("SELECT CostKindID FROM Cost WHERE id = ?", cost))
        ' An earlier cost of the same kind carries the units' previous readings, 100 and 200.
        Dim earlier As Integer = Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT) VALUES (?, 500, '1390/01/01', 1, 0)", kind)
        Database.Insert("INSERT INTO ExpenseUnitUsageHistory (UnitIDNew, CostKindID, CostID, CounterNumber) VALUES (?, ?, ?, 100), (?, ?, ?, 200)", units(0), kind, earlier, units(1), kind, earlier)
        Shown(New optUnitExpenseUsageHistory With {.CostKindId = kind, .GroupId = 1, .ExpDetailGroupId = 1},
              Sub(window)
                  Dim readings As DataTable = Part(window, "grdUsages").DataSource
                  ' The grid's columns are named in Persian; the new readings are 130 and 260.
                  readings.Rows(0)("مقدار شمارنده") = 130
                  readings.Rows(1)("مقدار شمارنده") = 260
                  Part(window, "btnSave").PerformClick()
                  window.Close()
              End Sub)
        ' Usage is the new reading less the previous one: 130 − 100 = 30 and 260 − 200 = 60.
        Assert.Equal("30|60", Database.Scalar("SELECT GROUP_CONCAT(CAST(Usage AS INT), '|') FROM (SELECT Usage FROM ExpenseUnitUsageHistory WHERE CostID = ? ORDER BY UnitIDNew)", cost))
    End Sub

    <Fact>
    Public Sub AddACostStoresItPaid()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Lift repair', 1)")
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (RecDate, Amount, ResidNo, PayKind) VALUES ('1402/01/01', 900, 12, '1')")
        Shown(New optHazinehAdd(),
              Sub(window)
                  Part(window, "CostKindSelector1").EditValue = kind
                  Part(window, "CalcEditCostValue").EditValue = 800.0
                  Part(window, "PersianDatePickerCostDate").PersianText.Text = "1402/03/04"
                  ' The money comes from a receipt, the first one in the list.
                  Part(window, "rdrgrpMoneySource").SelectedIndex = 1
                  PickFirst(Part(window, "slueRecMoneys"))
                  Part(window, "btnInsert").PerformClick()
                  window.Close()
              End Sub)
        ' The cost is stored with its whole 800 paid at entry, so Paid is 1.
        Assert.Equal("800|800|1|1402/03/04", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || CAST(MoneyT AS INT) || '|' || Paid || '|' || CostDate FROM Cost WHERE CostKindID = ?", kind))
        ' The payment is spent from the receipt picked.
        Assert.Equal("800|" & receipt, Database.Scalar("SELECT CAST(SUM(e.Amount) AS INT) || '|' || MAX(e.RecMoneyID) FROM ExpensePaymentHistory e JOIN Cost c ON c.id = e.CostID WHERE c.CostKindID = ?", kind))
    End Sub

    <Fact>
    Public Sub AddACostOfAProjectPaidByAChequeAndATransferAddedFromTheEntry()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Lift repair', 1)")
        Dim bank As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Bank', 1, 5000)")
        Dim fund As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Fund', 1, 5000)")
        Shown(New optHazinehAdd(),
              Sub(window)
                  ' Each window the entry opens goes through this handler, so field windows are
                  ' filled first and the rest runs in the entry only.
                  If AddedFromAField(window, bank, fund) Then Return
                  Part(window, "CostKindSelector1").EditValue = kind
                  Part(window, "CalcEditCostValue").EditValue = 800.0
                  Part(window, "PersianDatePickerCostDate").PersianText.Text = "1402/03/04"
                  ' The project field's first button adds a project, which the field then holds.
                  PressButton(Part(window, "SearchLookUpEditProject"), 0)
                  PayByAChequeAndATransferAddedFromTheirFields(window, bank)
                  Part(window, "btnInsert").PerformClick()
                  window.Close()
              End Sub)
        ' One history row ties the 800 paid to cheque 120 from the bank, to the cost's project
        ' Lobby and to the transfer from the fund.
        Assert.Equal("800|120|" & bank & "|Lobby|" & fund, Database.Scalar("SELECT CAST(e.Amount AS INT) || '|' || i.Number || '|' || i.AccountID || '|' || p.ProjectName || '|' || t.SourceAccountID FROM ExpensePaymentHistory e JOIN IssuedCheques i ON i.ID = e.ChequeID " &
                                                                       "JOIN Cost c ON c.id = e.CostID JOIN Projects p ON p.Id = c.ProjectID JOIN AccountTransfer t ON t.ID = e.AccountTransferID"))
    End Sub

    ''' <summary>
    ''' Pays from the bank by a cheque and out of a transfer into it, as the cost entry and the
    ''' cost payment both offer: the cheque field's first button adds the cheque, which the field
    ''' then holds, and the transfers field's first button makes the transfer, which the field then
    ''' lists and the user picks.
    ''' </summary>
    Private Shared Sub PayByAChequeAndATransferAddedFromTheirFields(ByVal window As Form, ByVal bank As Integer)
        ' The bank is chosen first; the cheque stored is checked later to be drawn on it.
        Part(window, "cmbAccounts").EditValue = bank
        ' Index 2 of each radio group is the choice the summary names: the cheque, then the
        ' transfer.
        Part(window, "rdrgrpPayKind").SelectedIndex = 2
        PressButton(Part(window, "SearchLookUpEditCheques"), 0)
        Part(window, "rdrgrpMoneySource").SelectedIndex = 2
        PressButton(Part(window, "slueAccTransfers"), 0)
        ' Once the transfer window has stored it, the transfer is the first row of the field's
        ' list.
        PickFirst(Part(window, "slueAccTransfers"))
    End Sub

    ''' <summary>
    ''' Fills and saves the window that a field's add button opens: a cheque of 800, a project named
    ''' Lobby, or a transfer of 800 from the fund into the bank; tells whether it was one of them.
    ''' </summary>
    Private Shared Function AddedFromAField(ByVal window As Form, ByVal bank As Integer, ByVal fund As Integer) As Boolean
        If TypeOf window Is optIssuedChequesAdd Then
            ' The cheque's number, 120, is what the payment tests read back.
            Part(window, "txtChequeNo").Text = "120"
            Part(window, "PersianDatePickerChequeDate").PersianText.Text = "1402/03/04"
            Part(window, "CalcEditMoney").EditValue = 800.0
            Part(window, "btnInsertIssuedCheque").PerformClick()
        ElseIf TypeOf window Is optProjectsAdd Then
            Part(window, "txtProjectName").EditValue = "Lobby"
            ' The project window saves through a button of the same name as the cheque window's.
            Part(window, "btnInsertIssuedCheque").PerformClick()
        ElseIf TypeOf window Is optAccountTransfer Then
            Part(window, "cmbSrcAccount").EditValue = fund
            Part(window, "cmbTargetAccount").EditValue = bank
            Part(window, "CalcEditMoney").EditValue = 800.0
            Part(window, "PersianDatePickerTransferDate").PersianText.Text = "1402/03/01"
            Part(window, "btnTransfer").PerformClick()
            ' Only the transfer window is closed here by the handler.
            window.Close()
        Else
            ' Any other window is left to the caller.
            Return False
        End If
        Return True
    End Function

    <Fact>
    Public Sub TheTrialKeepsTheCostsAtThirty()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Water', 1)")
        ' Thirty costs are inserted straight into the table, without the form.
        For i As Integer = 1 To 30
            Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID) VALUES (?, 10, '1402/01/01', 1)", kind)
        Next
        Using form As New optHazinehAdd()
            form.Show()
            Part(form, "CostKindSelector1").EditValue = kind
            Part(form, "CalcEditCostValue").EditValue = 800.0
            ' The trial's refusal is the only window the insert opens.
            Dim refusals = Dialogs.Answer(Sub() Part(form, "btnInsert").PerformClick())
            Assert.Single(refusals)
        End Using
        ' No 31st cost is stored.
        Assert.Equal(30L, Database.Scalar("SELECT COUNT(*) FROM Cost"))
    End Sub

    <Fact>
    Public Sub DivideACostByUsageChargesEachUnitByThePriceRanges()
        Dim units() As Integer = {NewUnit("1", 60), NewUnit("2", 60)}
        Dim cost As Integer = NewCost(2250)
        Dim kind As Object = Database.Scalar("SELECT CostKindID FROM Cost WHERE id = ?", cost)
        Database.Insert("INSERT INTO CostPriceRange (CostKindID, RangeFrom, RangeTo, Amount, SubtractionItem) VALUES (?, 0, 10, 100, 0), (?, 10, 50, 150, 0)", kind, kind)
        ' Usage 15 for the first unit and 5 for the second, 20 in all.
        Database.Insert("INSERT INTO ExpenseUnitUsageHistory (UnitIDNew, CostKindID, CostID, CounterNumber, Usage) VALUES (?, ?, ?, 15, 15), (?, ?, ?, 5, 5)", units(0), kind, cost, units(1), kind, cost)
        ' One by one, the grid's units share the cost by their usage: 112.5 a unit of usage, made whole.
        Using window As New optHazinehDevideByUsage With {.CostId = cost}
            window.Show()
            ' Index 1 shares the cost by usage.
            Part(window, "rdgrpCalcCostType").SelectedIndex = 1
            Part(window, "btnCalc").PerformClick()
            ' 2250 / 20 = 112.5 a unit of usage: 15 × 112.5 = 1687.5 and 5 × 112.5 = 562.5 become
            ' 1688 and 562, each half going to the even neighbour.
            Assert.Equal({1688.0, 562.0}, {0, 1}.Select(Function(row) CDbl(Part(window, "GridView1").GetRowCellValue(row, "Amount"))))
            ' Turning rounding on recalculates at once, to the step of 100; the switch is stored, so
            ' it is turned off again.
            Part(window, "tsRoundValue").IsOn = True
            ' To the step of 100, 1688 gives 1700 and 562 gives 600.
            Assert.Equal({1700.0, 600.0}, {0, 1}.Select(Function(row) CDbl(Part(window, "GridView1").GetRowCellValue(row, "Amount"))))
            Part(window, "tsRoundValue").IsOn = False
            ' A coefficient may be a fraction: a half of each share.
            Part(window, "txtCoeff").Text = "1/2"
            Part(window, "btnCalc").PerformClick()
            ' A half of each: 843.75 gives 844 and 281.25 gives 281.
            Assert.Equal({844.0, 281.0}, {0, 1}.Select(Function(row) CDbl(Part(window, "GridView1").GetRowCellValue(row, "Amount"))))
        End Using
        Shown(New optHazinehDevideByUsage With {.CostId = cost},
               Sub(window)
                   ' Index 2 charges by the price ranges instead.
                   Part(window, "rdgrpCalcCostType").SelectedIndex = 2
                   Part(window, "btnCalc").PerformClick()
                   Part(window, "DuesKindSelector1").EditValue = 1
                   ' Saving with a due kind stores one due per unit; Shown answers the
                   ' confirmation Yes.
                   Part(window, "btnSave").PerformClick()
                   window.Close()
               End Sub)
        ' 15 is 10 at 100 and 5 at 150; 5 is 5 at 100.
        Assert.Equal("1750|500", Database.Scalar("SELECT GROUP_CONCAT(CAST(Amount AS INT), '|') FROM (SELECT Amount FROM Dues WHERE CostID = ? ORDER BY UnitIDNew)", cost))
    End Sub

    <Fact>
    Public Sub ADiscountAfterPaymentMakesWhatWasOverpaidADueOfTheContractor()
        Dim contractor As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Lift company', 0)")
        Dim cost As Integer = NewCost(1000, contractor:=contractor)
        Database.Insert("INSERT INTO ExpensePaymentHistory (CostID, PayDate, Amount, PayKind) VALUES (?, '1402/01/01', 1000, '0')", cost)
        ' The cost is stored fully paid, with a history row of 1000.
        Database.Insert("UPDATE Cost SET MoneyT = 1000, Paid = 1 WHERE id = ?", cost)
        Shown(New optHazinehDiscountAfterPayment With {.CostId = cost},
               Sub(window)
                   Part(window, "CalcEditDiscountAmount").EditValue = 200.0
                   Part(window, "btnSave").PerformClick()
               End Sub)
        ' The discount lowers the cost to 800.
        Assert.Equal(800.0, Database.Scalar("SELECT Amount FROM Cost WHERE id = ?", cost))
        ' The 200 now overpaid becomes a due of the contractor, tied to the cost.
        Assert.Equal(200.0, Database.Scalar("SELECT Amount FROM Dues WHERE CostID = ? AND PersonID = ?", cost, contractor))
    End Sub

    <Fact>
    Public Sub TheWorkspaceStoresEditedCostsAndDeletesOne()
        Dim costs() As Integer = {NewCost(1000), NewCost(500, "Cleaning")}
        ' The second cost is fully paid, 500 of 500.
        Database.Insert("UPDATE Cost SET MoneyT = 500, Paid = 1 WHERE id = ?", costs(1))
        OnCost(costs(0), Sub(workspace)
                             ' Row 1 of the grid's table is the second cost, raised here from 500
                             ' to 600.
                             CType(Part(workspace, "grdExpenses").DataSource, DataTable).Rows(1)("Amount") = 600.0
                             Part(workspace, "btnSaveChanges").PerformClick()
                             ' Delete takes the focused first cost, and its confirmation is
                             ' answered Yes; reply is Nothing because no other form is expected.
                             Part(workspace, "btnDelete").PerformClick()
                         End Sub, Nothing)
        ' The paid cost raised to 600 has 100 left to pay, so it is no longer paid.
        Assert.Equal("600|0", Database.Scalar("SELECT GROUP_CONCAT(CAST(Amount AS INT) || '|' || Paid) FROM Cost"))
    End Sub

End Class
