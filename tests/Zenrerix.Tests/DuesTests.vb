Imports System.Reflection
Imports System.Windows.Forms
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The dues jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class DuesTests
    Inherits FormTest

    ''' <summary>
    ''' A person who owns a new unit: the person's id and his period's id.
    ''' </summary>
    Private Function NewOwner(ByVal name As String) As (Person As Integer, Period As Integer)
        ' The unit is in group 1 with a Metraj of 100, and the same name labels both the unit and
        ' its person. The id that each Database.Insert returns is used as that row's key.
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID, Metraj, stage) VALUES (?, 1, 100, 1)", name)
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES (?)", name)
        ' The PersonUnit row makes the person the unit's active owner, with two people living
        ' there. Its id is the period returned with the person, and the dues later store it as
        ' PersonUnitID.
        Return (person, Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) VALUES (?, ?, 1, 1, 2)", person, unit))
    End Function

    ''' <summary>
    ''' Recurring dues are saved first, then issued for one date. The issued due must carry the
    ''' recurring amount and title, and it must be tied to the owner's unit.
    ''' </summary>
    <Fact>
    Public Sub RecurringDuesAreDefinedThenIssuedAsDuesOfTheDate()
        Dim owner = NewOwner("A1")
        Using manager As New mngRecurringDues()
            manager.Show()
            ' Rows go straight into the DataTable bound to the grid, so the save button finds them
            ' as new rows. FromDate and ToDate span all of 1402, so the issue date of 1402/05/01
            ' falls inside that range.
            Dim rows As DataTable = Find(manager, "GridControl1").DataSource
            Dim row As DataRow = rows.NewRow()
            row("DuesKindID") = 1 : row("Amount") = 700.0 : row("PersonID") = owner.Person : row("PersonUnitID") = owner.Period
            row("FromDate") = "1402/01/01" : row("ToDate") = "1402/12/29" : row("AdditionalTitle") = "Parking"
            rows.Rows.Add(row)
            Find(manager, "btnSaveChanges").PerformClick()
        End Using
        ' The || concatenation lets a single Scalar check two columns at once. Amount 700.0 is
        ' cast to INT, which gives '700|Parking'.
        Assert.Equal("700|Parking", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || AdditionalTitle FROM RecurringDues WHERE PersonID = ?", owner.Person))

        Using insert As New optRecurringDuesInsert()
            insert.Show()
            Find(insert, "PersianDatePickerInsertDate").PersianText.Text = "1402/05/01"
            ' This call passes no result to answer with, so Dialogs.Answer gives back the windows
            ' the click opened; the test discards them here.
            Dialogs.Answer(Sub() Find(insert, "btnInsert").PerformClick())
            ' DialogResult.Yes is how the insert form reports that it issued the dues.
            Assert.Equal(DialogResult.Yes, insert.DialogResult)
        End Using
        ' The UnitIDNew IS NOT NULL condition makes the check fail unless the issued due was tied
        ' to the owner's unit and not only to the person.
        Assert.Equal("700|1402/05/01|Parking", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || DuesDate || '|' || AdditionalTitle FROM Dues WHERE PersonID = ? AND UnitIDNew IS NOT NULL", owner.Person))
    End Sub

    ''' <summary>
    ''' The month's charge is calculated and saved, and a second calculation of the same month must
    ''' then offer no rows.
    ''' </summary>
    <Fact>
    Public Sub MonthlyChargeIsCalculatedSavedAndNotOfferedAgain()
        ' A unit that takes no charge, so that the charged unit's id is not its group's.
        Database.Insert("INSERT INTO Unit (UnitName, GroupID, NoCharge) VALUES ('X', 1, 1)")
        Dim owner = NewOwner("A1")
        ' The unit's tenant pays its charge, and the residents check finds nothing changed.
        Dim tenant As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('T')")
        ' The INSERT…SELECT copies the owner's unit into a second PersonUnit row. IsOwner 0 makes
        ' the new person the tenant, with 3 people living there.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) SELECT ?, UnitIDNew, 0, 1, 3 FROM PersonUnit WHERE ID = ?", tenant, owner.Period)
        ' Group 1's formula has a constant part of 1000 and a meter-based part of 10. The unit's
        ' Metraj is 100, so the charge is 1000 + 10 × 100 = 2000, the amount the save is checked
        ' for.
        MonthlyChargeFormula.SetFormula(1, New MonthlyChargeFormulaSettings With {.ConstantChargeOn = True, .ConstantChargeAmount = 1000, .MeterBasedOn = True, .MeterBasedAmount = 10}, 1, Database.ConnectionString)
        Using form As New optMohasebeSharjMahane()
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Dim units As DataTable = Part(form, "RepositoryItemSearchLookUpEditUnits").DataSource
            ' The unit lookup's first row must show the same value in its Id column and in its
            ' displayed unit-id column.
            Assert.Equal(units.Rows(0)("Id"), units.Rows(0)("شناسه واحد"))
            Find(form, "txtYear").EditValue = "1402"
            ' Index 6 is the seventh month, so the saved charge is dated 1402/07/01.
            Find(form, "cmbMonth").SelectedIndex = 6
            ' Assert.Empty means the calculation opened no window at all.
            Assert.Empty(Dialogs.Answer(Sub() Find(form, "btnCalc").PerformClick()))
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnSave").PerformClick())
            ' The charge goes to the tenant, not to the owner, and the one query checks the
            ' amount, the date and the payer together.
            Assert.Equal("2000|1402/07/01|" & tenant, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || DuesDate || '|' || PersonID FROM Dues WHERE DuesKindID = 1"))

            ' The box this recalculation shows is answered OK. The grid must then be empty,
            ' because the month already has its charge.
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnCalc").PerformClick())
            Assert.Equal(0, CType(Find(form, "grdCharge").DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyChargeSavedUnderTheHijriCalendarIsNotOfferedAgain()
        NewOwner("A1")
        MonthlyChargeFormula.SetFormula(1, New MonthlyChargeFormulaSettings With {.ConstantChargeOn = True, .ConstantChargeAmount = 1000}, 1, Database.ConnectionString)
        ' Calendar type "1" is stored for user 1 before the form opens, so the form reads 1445 and
        ' month index 0 under that calendar.
        Settings.SetSettingValue(Settings.LocalizationOptions.CalendarType, "1", 1, Database.ConnectionString)
        Using form As New optMohasebeSharjMahane()
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Find(form, "txtYear").EditValue = "1445"
            Find(form, "cmbMonth").SelectedIndex = 0
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnCalc").PerformClick())
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnSave").PerformClick())
            ' Exactly one due exists: the constant 1000 for the single unit.
            Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Dues"))
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnCalc").PerformClick())
            ' The recalculation must find the month saved under the Hijri calendar already
            ' charged, and so it offers no rows.
            Assert.Equal(0, CType(Find(form, "grdCharge").DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    ''' <summary>
    ''' A new dues kind of the simple type.
    ''' </summary>
    Private Function NewKind() As Integer
        Return Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID) VALUES ('Parking', 3)")
    End Function

    ''' <summary>
    ''' A due of the kind for the owner's unit.
    ''' </summary>
    Private Function NewDue(ByVal owner As (Person As Integer, Period As Integer), ByVal kind As Integer, ByVal amount As Double) As Integer
        ' The unit is read back from the period's PersonUnit entity, so the due carries the
        ' period's own unit. The .Value call throws if the period has no unit.
        Dim unit As Integer = PersonUnit.GetPersonUnitEntity(owner.Period, Database.ConnectionString).UnitIdnew.Value
        ' InsertMultiDueEntity takes a list and returns the stored dues, so the new due's id is
        ' the Id of the first one. The due is dated with today's Persian date.
        Return Dues.InsertMultiDueEntity(New List(Of Due) From {New Due With {.PersonId = owner.Person, .PersonUnitId = owner.Period, .UnitIDNew = unit, .GroupId = 1,
                                                                .Amount = amount, .DuesKindId = kind, .DuesDate = PersianTools.GetPersianDate(Now)}}, 1, Database.ConnectionString)(0).Id
    End Function

    <Fact>
    Public Sub IncomeIsDispensedToTheOwnersAsCredit()
        ' Both owners come from NewOwner, so their units are alike: Metraj 100 and two people
        ' each.
        Dim first = NewOwner("A1"), second = NewOwner("A2")
        ' The 1000 due serves as the income that is dispensed.
        Dim income As Integer = NewDue(first, NewKind(), 1000)
        ' The setting of the cost kind the dispensation is booked under (its key is a hidden string).
        Settings.SetSettingValue(A.i.hh(113052), CStr(Database.Insert("INSERT INTO CostKind (Title) VALUES ('Dispensed')")), 1, Database.ConnectionString)
        ' IncomeID must be set before Show, so the form opens on that income.
        Using form As New optDueDispensation() With {.IncomeID = income}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            ' Select all picks both owners before the dispense runs.
            Find(form, "btnSelectAll").PerformClick()
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnDispense").PerformClick())
        End Using
        ' The 1000 is split into 500 of credit for each owner. GROUP_CONCAT puts both values in
        ' one string.
        Assert.Equal("500|500", Database.Scalar("SELECT GROUP_CONCAT(CAST(Credit AS INT), '|') FROM Persons WHERE ID IN (?, ?)", first.Person, second.Person))
        ' The whole 1000 is booked as one cost under the kind named by the setting.
        Assert.Equal(1000L, Database.Scalar("SELECT CAST(Amount AS INT) FROM Cost"))
        ' The bills (optGhabzCharge) read the income's id from the start of each receipt's comment.
        Assert.StartsWith("شناسه تاریخچه شارژ: " & income & " ماه ", CStr(Database.Scalar("SELECT Comment FROM RecMoney WHERE PayerID = ?", first.Person)))
    End Sub

    ''' <summary>
    ''' A discount larger than the 1000 still owed is refused, while a smaller one is subtracted
    ''' from the due.
    ''' </summary>
    <Fact>
    Public Sub DiscountAboveWhatRemainsIsRefusedAndOneWithinItLowersTheDue()
        Dim due As Integer = NewDue(NewOwner("A1"), NewKind(), 1000)
        Using form As New optDueAddDiscount() With {.DueId = due}
            form.Show()
            ' 1001 is one more than the 1000 due, so the form must refuse it.
            Find(form, "CalcEditDiscountAmount").EditValue = 1001
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnAddDiscount").PerformClick())
            ' No Discount row may be written by the refused attempt.
            Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM Discount"))
            Find(form, "CalcEditDiscountAmount").EditValue = 600
            ' 600 is within the 1000 still owed, so this discount is accepted and confirmed with
            ' Yes.
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnAddDiscount").PerformClick())
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        ' The due's amount drops by the discount: 1000 − 600 = 400.
        Assert.Equal(400L, Database.Scalar("SELECT CAST(Amount AS INT) FROM Dues WHERE Id = ?", due))
    End Sub

    <Fact>
    Public Sub DueDetailsShowItsDiscounts()
        Dim due As Integer = NewDue(NewOwner("A1"), NewKind(), 1000)
        ' The discount is stored through the library, without any form, so that only the form's
        ' display is tested.
        Discounts.Add(New Discount With {.DuesID = due, .Amount = 300}, 1, Database.ConnectionString)
        Using form As New optDueMoreInfo() With {.DueID = due}
            form.Show()
            ' The details grid shows the discount's 300 in its DiscountAmount column, as a Double.
            Assert.Equal(300.0, CType(Find(form, "grdDiscounts").DataSource, DataTable).Rows(0)("DiscountAmount"))
        End Using
    End Sub

    <Fact>
    Public Sub DiscountsListCancelsADiscount()
        Dim due As Integer = NewDue(NewOwner("A1"), NewKind(), 1000)
        Discounts.Add(New Discount With {.DuesID = due, .Amount = 300}, 1, Database.ConnectionString)
        Using form As New optDiscounts()
            form.Show()
            ' The list holds only this one discount, so the cancel applies to it and is confirmed
            ' with Yes.
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnCancel").PerformClick())
        End Using
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Discount WHERE Canceled = 1"))
        ' After the cancel the due's amount reads 1000.
        Assert.Equal(1000L, Database.Scalar("SELECT CAST(Amount AS INT) FROM Dues WHERE Id = ?", due))
    End Sub

    <Fact>
    Public Sub DiscountsListStoresAComment()
        Dim due As Integer = NewDue(NewOwner("A1"), NewKind(), 1000)
        Discounts.Add(New Discount With {.DuesID = due, .Amount = 300}, 1, Database.ConnectionString)
        Using form As New optDiscounts()
            form.Show()
            ' The comment is written into the grid's bound table. The save button is reached
            ' through Part because the form keeps it as a field.
            CType(Find(form, "grdDiscounts").DataSource, DataTable).Rows(0)("Comment") = "agreed"
            Part(form, "btnSaveChanges").PerformClick()
        End Using
        Assert.Equal("agreed", Database.Scalar("SELECT Comment FROM Discount"))
    End Sub

    <Fact>
    Public Sub TrialRefusesTheChargeOnceFiftyDuesAreStored()
        Dim owner = NewOwner("A1")
        Dim kind As Integer = NewKind()
        ' Fifty dues of 10 each bring the stored count to the level the test name gives for
        ' refusing the charge.
        For count As Integer = 1 To 50
            NewDue(owner, kind, 10)
        Next
        MonthlyChargeFormula.SetFormula(1, New MonthlyChargeFormulaSettings With {.ConstantChargeOn = True, .ConstantChargeAmount = 1000}, 1, Database.ConnectionString)
        Using form As New optMohasebeSharjMahane()
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnCalc").PerformClick())
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnSave").PerformClick())
        End Using
        ' The count is still 50, so the month's charge was not saved.
        Assert.Equal(50L, Database.Scalar("SELECT COUNT(*) FROM Dues"))
    End Sub

    <Fact>
    Public Sub DueIsEdited()
        Dim owner = NewOwner("A1")
        Dim due As Integer = NewDue(owner, NewKind(), 1000)
        ' SelectedIdsToEdit holds the one due to edit; it must be set before Show.
        Using form As New optDueEdit() With {.SelectedIdsToEdit = New List(Of Integer) From {due}}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Find(form, "CalcEditValue").EditValue = 1200
            Find(form, "txtAdditionalTitle").Text = "Spring"
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnSaveChanges").PerformClick())
            ' The edit form reports a saved edit with DialogResult.Yes.
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        ' The query checks that the amount and title changed while PersonUnitID stayed on the
        ' owner's period.
        Assert.Equal("1200|Spring|" & owner.Period, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || AdditionalTitle || '|' || PersonUnitID FROM Dues WHERE Id = ?", due))
    End Sub

    <Fact>
    Public Sub DueIsSplitBetweenTwoPersons()
        Dim owner = NewOwner("A1")
        Dim tenant As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('T')")
        ' The tenant shares the owner's unit through a second, non-owner PersonUnit row.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) SELECT ?, UnitIDNew, 0, 1, 1 FROM PersonUnit WHERE ID = ?", tenant, owner.Period)
        Dim due As Integer = NewDue(owner, NewKind(), 1000)
        Using form As New optDueSplit() With {.DueID = due}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            ' The tenant becomes the second part's person. The two amounts, 700 + 300, add up to
            ' the 1000 due.
            Find(form, "PersonSelectorPart2").EditValue = tenant
            Find(form, "CalcEditValue1").EditValue = 700
            Find(form, "CalcEditValue2").EditValue = 300
            Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnSplit").PerformClick())
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        ' Ordered by Id, the 700 part comes before the 300 part.
        Assert.Equal("700|300", Database.Scalar("SELECT GROUP_CONCAT(CAST(Amount AS INT), '|') FROM (SELECT Amount FROM Dues ORDER BY Id)"))
    End Sub

    <Fact>
    Public Sub DuesListShowsThePersonsDuesAndDeletesOne()
        Dim owner = NewOwner("A1")
        Dim due As Integer = NewDue(owner, NewKind(), 900)
        ' preSelectedPerson limits the list to the owner's dues.
        Using form As New optDues() With {.preSelectedPerson = owner.Person}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Dim rows As DataTable = Find(form, "grdDues").DataSource
            ' Single throws unless the list has exactly one row, and that row must be the new due.
            Assert.Equal(due, CInt(rows.Rows.Cast(Of DataRow).Single()("Id")))
            ' The grid view is reached through Part, and its first row is selected for the delete.
            Part(form, "grdviewDues").SelectRow(0)
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnDelete").PerformClick())
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM Dues"))
    End Sub

    <Fact>
    Public Sub PenaltyHistoryOfADueIsReset()
        Dim owner = NewOwner("A1")
        Dim due As Integer = NewDue(owner, NewKind(), 900)
        ' The unpaid due gets a penalty history of two occurrences under profile 1.
        Database.Insert("INSERT INTO DuesPenaltyProfileStatus (DuesID, PenaltyProfileID, NumberOfOccurrence) VALUES (?, 1, 2)", due)
        ' A paid due selected with it keeps its history.
        Dim paid As Integer = NewDue(owner, NewKind(), 400)
        ' The one Insert call runs two statements: it marks the second due paid, then gives it the
        ' same kind of history.
        Database.Insert("UPDATE Dues SET Paid = 1 WHERE ID = ?; INSERT INTO DuesPenaltyProfileStatus (DuesID, PenaltyProfileID, NumberOfOccurrence) VALUES (?, 1, 2)", paid, paid)
        Using form As New optDues() With {.preSelectedPerson = owner.Person}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Part(form, "grdviewDues").SelectRow(0)
            ' Both dues are selected, so the reset sees the paid due as well as the unpaid one.
            Part(form, "grdviewDues").SelectRow(1)
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnResetPenaltyHistory").PerformClick())
        End Using
        ' Only the paid due's history row remains. CLng matches the Long that Scalar returns.
        Assert.Equal(CLng(paid), Database.Scalar("SELECT DuesID FROM DuesPenaltyProfileStatus"))
    End Sub

    <Fact>
    Public Sub IncomeReceiptOfADueIsPreviewed()
        Dim owner = NewOwner("A1")
        NewDue(owner, NewKind(), 900)
        Using form As New optDues() With {.preSelectedPerson = owner.Person}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Part(form, "grdviewDues").SelectRow(0)
            ' The windows the click opened are returned; exactly one preview must appear.
            Dim windows As List(Of String) = Dialogs.Answer(Sub() Find(form, "btnPrintResid").PerformClick())
            Assert.Equal(1, windows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DuesAreAddedToEveryUnitsOwner()
        Dim first = NewOwner("A1"), second = NewOwner("A2")
        ' The second unit is rented: its owner, not its tenant, takes the due of "all owners".
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) SELECT ?, UnitIDNew, 0, 1 FROM PersonUnit WHERE ID = ?", Database.Insert("INSERT INTO Persons (Name) VALUES ('T')"), second.Period)
        Dim kind As Integer = NewKind()
        Using form As New optDueAdd()
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Find(form, "DuesKindSelector1").EditValue = kind
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/01"
            ' Index 0 of the unit choice and index 1 of whom the due is for give one due per unit
            ' owner here, as the count of 2 checks.
            Find(form, "rdgrpUnitSelection").SelectedIndex = 0
            Find(form, "cmbDueFor").SelectedIndex = 1
            Find(form, "chkConst").Checked = True
            Find(form, "CalcEditValueConst").EditValue = 500
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnInsert").PerformClick())
            ' The form is closed before its DialogResult is read.
            form.Close()
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        ' Two dues are counted, one for each owner, with the tenant left out. The query also
        ' matches the kind, the amount of 500 and the date.
        Assert.Equal(2L, Database.Scalar("SELECT COUNT(*) FROM Dues WHERE DuesKindID = ? AND Amount = 500 AND DuesDate = '1402/05/01' AND PersonID IN (?, ?)", kind, first.Person, second.Person))
    End Sub

    ' One chosen unit's due goes to the person picked among its own, also after the choice of
    ' units was left for another mode and taken again.
    <Fact>
    Public Sub DueOfOneChosenUnitIsChargedToItsOwner()
        NewOwner("A1")
        Dim second = NewOwner("A2")
        Dim kind As Integer = NewKind()
        Using form As New optDueAdd()
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            ' The unit grid lives inside the MultiUnitSelector, so Part reaches into that control
            ' for its view.
            Dim units As Object = Part(Find(form, "MultiUnitSelector1"), "grdviewUnit")
            ' The second owner's unit is found in the grid by its id column and selected.
            units.SelectRow(units.LocateByValue("کد واحد", CInt(Database.Scalar("SELECT UnitIDNew FROM PersonUnit WHERE ID = ?", second.Period))))
            Find(form, "rdgrpUnitSelection").SelectedIndex = 0
            ' The selection moves to mode 0 and back to mode 2, and the unit picked earlier must
            ' still be used.
            Find(form, "rdgrpUnitSelection").SelectedIndex = 2
            Find(form, "DuesKindSelector1").EditValue = kind
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/01"
            Find(form, "chkConst").Checked = True
            Find(form, "CalcEditValueConst").EditValue = 500
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnInsert").PerformClick())
        End Using
        ' The due carries the second owner's person and period, and the first unit gets nothing.
        Assert.Equal(second.Person & "|" & second.Period, Database.Scalar("SELECT PersonID || '|' || PersonUnitID FROM Dues WHERE DuesKindID = ?", kind))
    End Sub

    <Fact>
    Public Sub DueIsAddedToOnePersonInHisUnit()
        Dim owner = NewOwner("A1")
        Dim kind As Integer = NewKind()
        ' The owner is preselected, so the form picks his period in the unit without any unit
        ' choice.
        Using form As New optDueAdd() With {.preSelectedPerson = owner.Person}
            Dialogs.Answer(DialogResult.OK, Sub() form.Show())
            Find(form, "DuesKindSelector1").EditValue = kind
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/01"
            Find(form, "chkConst").Checked = True
            Find(form, "CalcEditValueConst").EditValue = 300
            Dialogs.Answer(DialogResult.Yes, Sub() Find(form, "btnInsert").PerformClick())
        End Using
        ' The due is found through the owner's unit, and its PersonUnitID must be his period.
        Assert.Equal("300|" & owner.Period, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || PersonUnitID FROM Dues WHERE PersonID = ? AND UnitIDNew IN (SELECT UnitIDNew FROM PersonUnit WHERE ID = ?)", owner.Person, owner.Period))
    End Sub

End Class
