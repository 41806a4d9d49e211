Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The rules of dues and payments, each on a fresh database: the monthly charge per unit, split,
''' discounts, the dues count the trial cap reads, payments settling and cancelled, locked credit
''' and credit transfer.
''' </summary>
Public Class DuesPaymentsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own
    ''' TestDatabase, and Dispose releases it when the test ends.
    ''' </summary>
    Private ReadOnly Db As New TestDatabase
    ''' <summary>
    ''' The connection string is read once, when the instance is built, and is passed to every Core
    ''' call so that they all work on this test's database.
    ''' </summary>
    Private ReadOnly Cs As String = Db.ConnectionString

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ''' <summary>
    ''' Adds a person named 'p' with the given starting credit and returns the new ID from
    ''' Db.Insert. The later balance checks start from this credit.
    ''' </summary>
    Private Function NewPerson(Optional ByVal credit As Double = 0) As Integer
        Return Db.Insert("INSERT INTO Persons (Name, Credit) VALUES ('p', ?)", credit)
    End Function

    Private Function Credit(ByVal personId As Integer) As Double
        Return CDbl(Db.Scalar("SELECT Credit FROM Persons WHERE ID = ?", personId))
    End Function

    ''' <summary>
    ''' Adds a single due through the same multi-insert call the application uses, with kind 1 and
    ''' group 1, and returns the Id of the first entity it gives back.
    ''' </summary>
    Private Function NewDue(ByVal personId As Integer, ByVal amount As Double, ByVal dueDate As String) As Integer
        Return Dues.InsertMultiDueEntity(New List(Of Due) From {New Due With {.PersonId = personId, .Amount = amount, .DuesDate = dueDate, .DuesKindId = 1, .GroupId = 1}}, 1, Cs)(0).Id
    End Function

    ''' <summary>
    ''' Discounts also lower this value. In the discount test, a 400 discount on a 1,000 due gives
    ''' 600, so PaidAmount counts discounts as well as payments.
    ''' </summary>
    Private Function Remaining(ByVal dueId As Integer) As Double
        Dim due = Dues.GetDueEntity(dueId, Cs)
        Return due.Amount.Value - due.PaidAmount.Value
    End Function

    ''' <summary>
    ''' Pays from the amount and the person's usable credit, filling the dues in their list order
    ''' as the payment form does.
    ''' </summary>
    Private Function PayInOrder(ByVal personId As Integer, ByVal amount As Double, ByVal usableCredit As Double) As Integer
        ' The cash and the usable credit form one pool. Each due takes what it still needs from
        ' the pool until the pool is empty, and later dues then get zero.
        Dim left As Double = amount + usableCredit
        Dim toPay As New List(Of Due)
        ' The settlement order comes from the list order here. The oldest-first test shows that
        ' this list runs by due date, not by the order the dues were inserted.
        For Each due As Due In Dues.GetPersonDues(personId, Cs, 0, False, False, False, False, False)
            toPay.Add(New Due With {.Id = due.Id, .PaidAmount = Math.Min(due.A_RemainingAmount, left)})
            left -= toPay.Last().PaidAmount
        Next
        ' The returned integer is used as the payment's ID when the payment is cancelled. Its date
        ' and cash method are fixed for every test.
        Return New Payments With {.PersonID = personId, .Amount = amount, .[Date] = "1402/03/01", .payMethod = PayMethods.Cash, .AllDues = toPay}.Pay(1, Cs)
    End Function

    ''' <summary>
    ''' Gives the receipt rows of one person. The tests read their ResidNo and Money columns.
    ''' </summary>
    Private Function Receipts(ByVal personId As Integer) As DataTable
        Return Payments.ListPayments("", "", "", "", "", "", "", False, "", "", ChequeStatus.All, False, "", New ArrayList, "", "", "", Cs, personId, 0, True, False, "", "", "", "", "", False, True, "", True, True, PayMethods.Nothing, False, False)
    End Function

    <Fact>
    Public Sub MonthlyChargeFollowsTheFormulaTheFloorCoefficientAndTheUnitAndIsStored()
        Dim owner As Integer = NewPerson(), tenant As Integer = NewPerson()
        ' Unit A is 100 m on stage 2. Unit B is an empty 80 m unit with UnitCode 12. Unit C is 50
        ' m and marked NoCharge.
        Dim rented As Integer = Db.Insert("INSERT INTO Unit (UnitName, Metraj, stage, GroupID) VALUES ('A', 100, 2, 1)")
        Dim empty As Integer = Db.Insert("INSERT INTO Unit (UnitName, Metraj, stage, GroupID, IsEmpty, UnitCode) VALUES ('B', 80, 1, 1, 1, 12)")
        Dim free As Integer = Db.Insert("INSERT INTO Unit (UnitName, Metraj, stage, GroupID, NoCharge) VALUES ('C', 50, 1, 1, 1)")
        ' The owner and a tenant of three people share A, and the owner also holds B and C. C
        ' carries two people but is charged nothing, so only two charge rows are expected.
        For Each unit In {New With {.Person = owner, .Unit = rented, .Owner = 1, .Count = 0}, New With {.Person = tenant, .Unit = rented, .Owner = 0, .Count = 3},
                          New With {.Person = owner, .Unit = empty, .Owner = 1, .Count = 0}, New With {.Person = owner, .Unit = free, .Owner = 1, .Count = 2}}
            Db.Scalar("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) VALUES (?, ?, ?, 1, ?)", unit.Person, unit.Unit, unit.Owner, unit.Count)
        Next
        ' Stage 2 has the coefficient 1.5, which the floor amount is multiplied by for unit A.
        Db.Scalar("INSERT INTO CoefficientStage (StageNO, StageValue, GroupID) VALUES (2, 1.5, 1)")
        MonthlyChargeFormula.SetFormula(1, New MonthlyChargeFormulaSettings With {.ConstantChargeOn = True, .ConstantChargeAmount = 100250, .MeterBasedOn = True, .MeterBasedAmount = 1000,
            .NumberOfPeopleBasedOn = True, .NumberOfPeopleBasedAmount = 20000, .FloorBasedOn = True, .FloorBasedAmount = 50000, .FloorBasedAmountMultiplyFloorCoefficient = True,
            .EmptyUnitsChargeOn = True, .EmptyUnitsChargeConstantAmount = 30000, .EmptyUnitsChargePerMeterAmount = 100, .Rounding = True, .RoundingAmount = 1000, .AddingUnitCodeToMonthlyChargeAmount = True}, 1, Cs)

        ' The charges are worked out for month 7 of 1402 without being stored, which is why the
        ' month still reads as not inserted below.
        Dim charges As DataTable = ChargeCalculation.Calculate(7, 1402, 0, 1, Cs)

        Assert.Equal(2, charges.Rows.Count)
        ' 100,250 + 100 m x 1,000 + 3 x 20,000 + 50,000 x 1.5 = 335,250, rounded; the tenant pays.
        Assert.Equal({335000.0, CDbl(tenant)}, {charges.Select("UnitID = " & rented)(0)("Amount"), charges.Select("UnitID = " & rented)(0)("PersonID")})
        ' 30,000 + 80 m x 100 = 38,000, rounded, then its unit code 12 at its end.
        Assert.Equal({38012.0, CDbl(owner)}, {charges.Select("UnitID = " & empty)(0)("Amount"), charges.Select("UnitID = " & empty)(0)("PersonID")})
        Assert.False(Dues.IsMonthlychargeInserted("1402/07", Cs))
        ' Storing the rows makes dues dated 1402/07/01, and from then on the month is seen as
        ' inserted and as the last monthly charge.
        Dim stored As List(Of Due) = Dues.InsertMonthlyCharge(charges, "1402/07/01", "مهر 1402", "", 1, Cs)
        Assert.Equal(2, stored.Count)
        Assert.True(Dues.IsMonthlychargeInserted("1402/07", Cs))
        Assert.Equal("1402/07/01", Dues.GetLastInsertedMonthlyCharge(Cs))
        Assert.Equal(335000.0, Dues.GetPersonDuesAmount(tenant, BaseDuesType.All, Cs, 0))
        ' With the residence start date checked (mngFormula), a tenant who came on the 16th of the
        ' 30-day month pays its last 15 days: 335,250 x 15 / 30, rounded.
        Settings.SetSettingValue("UseResidenceRecords", A.i.hh(14471), 1, Cs)
        ' Tracing it: 335,250 x 15 / 30 = 167,625, which rounds to 168,000 with the 1,000 step.
        Db.Scalar("UPDATE PersonUnit SET EntryDate = '1402/07/16' WHERE PersonID = ?", tenant)
        Assert.Equal(168000.0, ChargeCalculation.Calculate(7, 1402, 0, 1, Cs).Select("UnitID = " & rented)(0)("Amount"))
    End Sub

    <Fact>
    Public Sub SplitKeepsTheSumAndThePaymentsOnThePartOfTheFirstPerson()
        Dim first As Integer = NewPerson(), second As Integer = NewPerson()
        Dim due As Integer = NewDue(first, 1000, "1402/01/01")
        PayInOrder(first, 300, 0)
        ' Parts of 700 and 400 add up to 1,100, more than the 1,000 due, so the split is refused.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() Dues.Split(due, first, 0, 700, "", second, 0, 400, "", 1, Cs))
        Assert.Equal("مبلغ قابل تفکیک قطعه 2، بیش از مقدار باقیمانده است", ex.Message)

        ' Parts of 600 and 400 keep the sum at 1,000. The 300 already paid stays on the first
        ' part, leaving 300 owed there, while the second person's part of 400 is still wholly
        ' owed.
        Dues.Split(due, first, 0, 600, "a", second, 0, 400, "b", 1, Cs)

        Assert.Equal(300.0, Remaining(due))
        Dim part As Due = Assert.Single(Dues.GetPersonDues(second, Cs, 0, False, False, False, False, False))
        Assert.Equal({400.0, 400.0}, {part.Amount, part.A_RemainingAmount})
    End Sub

    <Fact>
    Public Sub DiscountLowersWhatTheDueAsksUntilItIsCancelled()
        Dim person As Integer = NewPerson()
        Dim due As Integer = NewDue(person, 1000, "1402/01/01")
        Discounts.Add(New Discount With {.DuesID = due, .Amount = 400, .Comment = "x"}, 1, Cs)
        ' optDueAddDiscount allows at most Amount - PaidAmount: now 600.
        Assert.Equal(600.0, Remaining(due))
        ' The second discount of 600 covers what is left, so the due becomes paid with no money
        ' paid at all.
        Discounts.Add(New Discount With {.DuesID = due, .Amount = 600}, 1, Cs)
        Assert.True(Dues.GetDueEntity(due, Cs).Paid)

        ' Row 0 is the 400 discount, as the 400 left owing after the cancel shows. The 600
        ' discount still stands.
        Dim first As Integer = CInt(Discounts.GetDiscounts("", "", Cs, due, 0, 0, False, False, "", "").Rows(0)("Id"))
        Discounts.Cancel(first, 1, Cs)

        Assert.Equal(400.0, Remaining(due))
        Assert.False(Dues.GetDueEntity(due, Cs).Paid)
        ' A cancelled discount drops out of the list.
        Assert.Equal(1, Discounts.GetDiscounts("", "", Cs, due, 0, 0, False, False, "", "").Rows.Count)
    End Sub

    <Fact>
    Public Sub DuesCountReachesTheTrialCapAndFallsWithADeletion()
        Dim person As Integer = NewPerson()
        ' Fifty dues of 10 each, all for one person.
        For index As Integer = 1 To 50
            NewDue(person, 10, "1402/01/01")
        Next
        Assert.Equal(50, Dues.GetCount(Cs))
        Dues.Delete(New ArrayList From {Dues.GetPersonDues(person, Cs, 0, False, False, False, False, False)(0).Id}, 1, Cs)
        Assert.Equal(49, Dues.GetCount(Cs))
    End Sub

    <Fact>
    Public Sub PaymentSettlesTheOldestDuesFirstAndItsCancelRestoresThem()
        Dim person As Integer = NewPerson()
        ' The later due is inserted first, so the test catches an order that follows insertion
        ' instead of due date.
        Dim later As Integer = NewDue(person, 700, "1402/02/10")
        Dim older As Integer = NewDue(person, 500, "1402/01/10")

        Dim payment As Integer = PayInOrder(person, 1000, 0)

        Assert.True(Dues.GetDueEntity(older, Cs).Paid)
        Assert.Equal(200.0, Remaining(later))
        ' 1,000 is used in full, 500 on the older due and 500 on the later one, so nothing is left
        ' over to become credit.
        Assert.Equal(0.0, Credit(person))
        Assert.Equal(1, CInt(Receipts(person).Rows(0)("ResidNo")))

        ' Cancelling gives back the full amounts, leaves the credit as it was, and removes the
        ' receipt.
        Payments.CancelPayment(payment, "1402/03/02", 1, Cs)

        Assert.Equal({500.0, 700.0}, {Remaining(older), Remaining(later)})
        Assert.False(Dues.GetDueEntity(older, Cs).Paid)
        Assert.Equal(0.0, Credit(person))
        Assert.Equal(0, Receipts(person).Rows.Count)
    End Sub

    <Fact>
    Public Sub LockedCreditIsNotSpentUntilUnlocked()
        Dim person As Integer = NewPerson(500)
        CreditLockUnlock.Insert(person, 0, 4, 300, "1402/01/01", 1, Cs)
        Dim locked As Double = CreditLockUnlock.GetLockedCreditAmountOf(person, -1, CreditLockType.AutoPayUnpaidDues, Cs, "")
        Assert.Equal(300.0, locked)
        Dim due As Integer = NewDue(person, 350, "1402/01/01")

        ' Only 500 - 300 = 200 of the credit may be spent. The 350 due takes all of it, leaving
        ' 150 owed and 300 of credit, which is exactly the locked part.
        PayInOrder(person, 0, Credit(person) - locked)

        Assert.Equal(300.0, Credit(person))
        Assert.Equal(150.0, Remaining(due))
        ' The test expects exactly one lock row, and unlocking it moves it to the unlocked list.
        Dim lockId As Integer = CInt(Assert.Single(CreditLockUnlock.GetLockedCredits(person, Cs, "", "").Rows)("id"))
        CreditLockUnlock.Unlock(lockId, "r", "1402/02/01", 1, Cs)
        Assert.Equal(0.0, CreditLockUnlock.GetLockedCreditAmountOf(person, -1, CreditLockType.AutoPayUnpaidDues, Cs, ""))
        Assert.Equal(1, CreditLockUnlock.GetUnLockedCredits(person, Cs, "", "").Rows.Count)
    End Sub

    <Fact>
    Public Sub CreditTransferMovesTheAmountBetweenTheTwoBalances()
        Dim source As Integer = NewPerson(500), target As Integer = NewPerson(50)

        Dim transfer As New Payments With {.PersonID = source, .Amount = 200, .[Date] = "1402/03/01", .payMethod = PayMethods.CreditTransfer, .Comments = "t"}
        ' The source goes from 500 to 300 and the target from 50 to 250. Each side gets a receipt,
        ' negative for the source and positive for the target.
        transfer.TransferCredit(target, 1, Cs)

        Assert.Equal({300.0, 250.0}, {Credit(source), Credit(target)})
        Assert.Equal(-200.0, CDbl(Receipts(source).Rows(0)("Money")))
        Assert.Equal(200.0, CDbl(Receipts(target).Rows(0)("Money")))
    End Sub

End Class
