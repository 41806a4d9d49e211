Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

''' <summary>
''' The rules of the costs and profiles classes of Zenrerix.Core.Access, each on a fresh database.
''' </summary>
Public Class CostsProfilesTests

    ''' <summary>
    ''' Stores the entity in the database as a new row (or, when not new, its changes) and gives
    ''' it back with its key.
    ''' </summary>
    Private Shared Function Save(Of T As IEntity2)(ByVal db As TestDatabase, ByVal entity As T) As T
        ' Each save opens its own adapter on the test database and disposes it at once, so no
        ' adapter outlives the call.
        Using adapter As New DataAccessAdapter(db.ConnectionString)
            adapter.SaveEntity(entity)
        End Using
        Return entity
    End Function

    ''' <summary>
    ''' Rows are read in the table's own order, which the array assertions rely on.
    ''' </summary>
    Private Shared Function Amounts(ByVal rows As DataTable, ByVal column As String) As Double()
        Return rows.Rows.Cast(Of DataRow).Select(Function(row) CDbl(row(column))).ToArray()
    End Function

    ''' <summary>
    ''' Each unit gets a person of its own linked to it, active, counted as two people and entering
    ''' at the given date; the names carry the area so units stay apart.
    ''' </summary>
    Private Shared Function NewUnit(ByVal db As TestDatabase, ByVal metraj As Single, ByVal isEmpty As Boolean, ByVal isOwner As Boolean, ByVal entryDate As String) As UnitEntity
        Dim unit As UnitEntity = Save(db, New UnitEntity With {.UnitName = "U" & metraj, .Metraj = metraj, .IsEmpty = isEmpty})
        Dim person As PersonEntity = Save(db, New PersonEntity With {.Name = "P" & metraj})
        Save(db, New PersonUnitEntity With {.PersonId = person.Id, .UnitIdnew = unit.Id, .IsOwner = isOwner, .Active = True, .PersonCount = 2, .EntryDate = entryDate})
        Return unit
    End Function

    <Fact>
    Public Sub DivisionByParameterGivesEachUnitItsShareOfTheKindsMethod()
        Using db As New TestDatabase()
            Dim kind As CostKindEntity = Save(db, New CostKindEntity With {.Title = "آسانسور"})
            Dim units() As UnitEntity = {NewUnit(db, 50, False, True, "1400/01/01"), NewUnit(db, 100, False, True, "1400/01/01"), NewUnit(db, 150, True, True, "1400/01/01")}
            Dim costId As Integer = New CostsAndPayments With {.CostKindId = kind.Id, .Amount = 300000, .CostDate = "1402/07/10"}.AddExpensePayment(1, db.ConnectionString)
            ' With no division method stored for the kind yet, dividing gives no rows and the
            ' method's text is empty.
            Assert.Equal(0, CostDivisionByParameter.DevideOneCost(costId, "1402/07/01", "1402/07/30", 30, PersonType.FirstCreditor, False, db.ConnectionString).Rows.Count)
            Assert.Equal("", CostKinds.GetCostKindDivisionMethodAsText(kind.Id, 0, db.ConnectionString))

            ' Half by area over all units, half by unit over the units not empty.
            Save(db, New ExpenseTypeDivisionMethodEntity With {.CostKindId = kind.Id, .GroupId = 0, .ByMetrazhForAllUnit = 50, .ByUnitCountForNonemptyUnit = 50})
            ' Of the 300000, half, 150000, goes by area over all 300 square metres: 25000, 50000
            ' and 75000; the other half goes by count to the two units not empty, 75000 each. The
            ' empty unit takes only its area share.
            Dim portions As DataTable = CostDivisionByParameter.DevideOneCost(costId, "1402/07/01", "1402/07/30", 30, PersonType.FirstCreditor, False, db.ConnectionString)
            Assert.Equal({100000.0, 125000.0, 75000.0}, Amounts(portions, "Amount"))
            ' Rows come in the order the units were made.
            Assert.Equal(units.Select(Function(unit) unit.Id), portions.Rows.Cast(Of DataRow).Select(Function(row) CInt(row("UnitId"))))
            Assert.NotEqual("", CostKinds.GetCostKindDivisionMethodAsText(kind.Id, 0, db.ConnectionString))

            ' A unit kept from charges takes no share unless asked for.
            Save(db, New UnitEntity With {.Id = units(0).Id, .NoCharge = True, .IsNew = False})
            ' Without the first unit the area half is split over 250 square metres, 60000 and
            ' 90000, and the count half goes whole to the one unit left that is neither empty nor
            ' kept from charges: 60000 + 150000 = 210000 for the second, 90000 for the third.
            Assert.Equal({210000.0, 90000.0}, Amounts(CostDivisionByParameter.DevideOneCost(costId, "", "", 30, PersonType.FirstCreditor, False, db.ConnectionString), "Amount"))
            ' The last argument set brings the kept unit back, so all three units get a row.
            Assert.Equal(3, CostDivisionByParameter.DevideOneCost(costId, "", "", 30, PersonType.FirstCreditor, True, db.ConnectionString).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ResidentsShareTheUnitsPortionByTheDaysTheyLivedThere()
        Using db As New TestDatabase()
            Dim kind As CostKindEntity = Save(db, New CostKindEntity With {.Title = "آب"})
            Dim unit As UnitEntity = NewUnit(db, 100, False, True, "1400/01/01")
            Dim tenant As PersonEntity = Save(db, New PersonEntity With {.Name = "مستاجر"})
            ' The tenant enters halfway through the 30-day period, counted as three people.
            Save(db, New PersonUnitEntity With {.PersonId = tenant.Id, .UnitIdnew = unit.Id, .IsOwner = False, .Active = True, .PersonCount = 3, .EntryDate = "1402/07/16"})
            ' The whole amount goes by unit count over all units, so the only unit takes all of
            ' it.
            Save(db, New ExpenseTypeDivisionMethodEntity With {.CostKindId = kind.Id, .GroupId = 0, .ByUnitCountForAllUnit = 100})
            Dim costId As Integer = New CostsAndPayments With {.CostKindId = kind.Id, .Amount = 30000, .CostDate = "1402/07/30"}.AddExpensePayment(1, db.ConnectionString)

            Dim residents As DataRow = Assert.Single(CostDivisionByParameter.DevideOneCost(costId, "1402/07/01", "1402/07/30", 30, PersonType.AllResidencePersons, False, db.ConnectionString).Rows.Cast(Of DataRow))
            Assert.Equal(tenant.Id, CInt(residents("PersonId")))
            ' The tenant lived there from the 16th to the 30th, 15 of the 30 days, so 30000 × 15 /
            ' 30 = 15000.
            Assert.Equal(15, CInt(residents("DaysNumberPortion")))
            Assert.Equal(15000.0, CDbl(residents("Amount")))
            ' Asked for the first creditor, the owner gets the unit's whole portion instead, not
            ' shared by days.
            Dim owner As DataRow = Assert.Single(CostDivisionByParameter.DevideOneCost(costId, "1402/07/01", "1402/07/30", 30, PersonType.FirstCreditor, False, db.ConnectionString).Rows.Cast(Of DataRow))
            Assert.NotEqual(tenant.Id, CInt(owner("PersonId")))
            Assert.Equal(30000.0, CDbl(owner("Amount")))
        End Using
    End Sub

    <Fact>
    Public Sub UsageIsTheCounterSinceTheKindsEarlierReadingAndRangesBelongToTheKind()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim kind As CostKindEntity = Save(db, New CostKindEntity With {.Title = "گاز"})
            Dim other As CostKindEntity = Save(db, New CostKindEntity With {.Title = "برق"})
            Dim first As UnitEntity = NewUnit(db, 80, False, True, "1400/01/01")
            Dim second As UnitEntity = NewUnit(db, 90, False, True, "1400/01/01")
            Dim june As Integer = New CostsAndPayments With {.CostKindId = kind.Id, .Amount = 1000, .CostDate = "1402/06/01"}.AddExpensePayment(1, cs)
            Dim july As Integer = New CostsAndPayments With {.CostKindId = kind.Id, .Amount = 1000, .CostDate = "1402/07/01"}.AddExpensePayment(1, cs)
            ' The June reading is the first of the kind, so there is nothing earlier to subtract
            ' from it.
            ExpenseUnitUsageHistory.SaveCounterValueOfUnits(New List(Of UnitUsageValue) From {New UnitUsageValue With {.UnitID = first.Id, .CounterValue = 100}}, kind.Id, june, 1, cs)
            ' In July the first unit reads 130, and the second, read for the first time, comes
            ' with its usage given as 5.
            ExpenseUnitUsageHistory.SaveCounterValueOfUnits(New List(Of UnitUsageValue) From {New UnitUsageValue With {.UnitID = first.Id, .CounterValue = 130},
                                                                                              New UnitUsageValue With {.UnitID = second.Id, .CounterValue = 40, .Usage = 5}}, kind.Id, july, 1, cs)

            Dim usages As List(Of UnitUsageValue) = ExpenseUnitUsageHistory.GetUsageOfUnits(july, 0, cs)
            ' The first unit's usage is its counter less the kind's earlier reading, 130 − 100 =
            ' 30; the second, with no earlier reading, keeps the 5 it was given.
            Assert.Equal(New Double?() {30, 5}, usages.Select(Function(usage) usage.Usage))
            ' The earliest reading has no usage at all, not zero.
            Assert.Null(ExpenseUnitUsageHistory.GetUsageOfUnits(june, 0, cs)(0).Usage)
            Assert.Equal(30.0, CDbl(ExpenseUnitUsageHistory.GetCounterValueAndUsageOfUnits(july, 0, cs).Select("UnitID = " & first.Id)(0)("CounterDifference")))
            ' After the July readings are deleted, no unit listed for that cost has a usage.
            ExpenseUnitUsageHistory.DeleteSavedCounterValueOfUnits(july, 1, cs)
            Assert.All(ExpenseUnitUsageHistory.GetUsageOfUnits(july, 0, cs), Sub(usage) Assert.Null(usage.Usage))

            CostKinds.InsertPriceRange(New CostPriceRange With {.CostKindId = kind.Id, .RangeFrom = 0, .RangeTo = 10, .Amount = 100, .SubtractionItem = 0}, 1, cs)
            CostKinds.InsertPriceRange(New CostPriceRange With {.CostKindId = kind.Id, .RangeFrom = 10, .RangeTo = 50, .Amount = 150, .SubtractionItem = 0}, 1, cs)
            ' A range of the other kind must not show among this kind's.
            CostKinds.InsertPriceRange(New CostPriceRange With {.CostKindId = other.Id, .RangeFrom = 0, .RangeTo = 99, .Amount = 7, .SubtractionItem = 0}, 1, cs)
            ' The collection's order is not relied on, so the amounts are sorted before comparing.
            Assert.Equal({100.0, 150.0}, CostKinds.GetCostPriceRangesAsCollection(kind.Id, cs).Select(Function(range) range.Amount.Value).OrderBy(Function(amount) amount))
            Dim band As DataRow = CostKinds.GetCostPriceRanges(kind.Id, cs).Rows(1)
            ' The update finds the band by its id alone; the table's second row is the 10 to 50
            ' band, whose 150 becomes 200 while the first keeps 100.
            CostKinds.UpdatePriceRange(New CostPriceRange With {.Id = CInt(band("Id")), .Amount = 200}, 1, cs)
            Assert.Equal({100.0, 200.0}, Amounts(CostKinds.GetCostPriceRanges(kind.Id, cs), "Amount"))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentsLeaveTheCostsRemainingAmountAndMayNotPassIt()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim kind As CostKindEntity = Save(db, New CostKindEntity With {.Title = "نظافت"})
            ' The cost is stored with 400 of its 1000 already paid in cash.
            Dim costId As Integer = New CostsAndPayments With {.CostKindId = kind.Id, .Amount = 1000, .CostDate = "1402/07/01", .PaidAmount = 400, .PaidDate = "1402/07/01", .PayKind = PayMethods.Cash}.AddExpensePayment(1, cs)
            Dim row As DataRow = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), cs, False, False, 0, "", "", 0, DivisionStatus.All).Rows(0)
            ' The remaining column is the amount less what has been paid, 1000 − 400 = 600, and
            ' the cost is not yet paid.
            Assert.Equal(600.0, CDbl(row("باقیمانده")))
            Assert.False(CBool(row("IsPayed")))

            Dim payment As New CostsAndPayments With {.ID = costId, .PaidAmount = 700, .PaidDate = "1402/07/05", .PayKind = PayMethods.Transfer}
            ' 700 is more than the 600 left, so the payment is refused with the class's own
            ' message.
            Assert.Equal(CostsAndPayments.MoreThanRemain, Assert.Throws(Of Exception)(Function() payment.AddPayment(1, cs)).Message)
            payment.PaidAmount = 600
            ' Exactly the remaining 600 settles the cost.
            Dim lastPayment As Integer = payment.AddPayment(1, cs)
            Assert.True(CostsAndPayments.GetCostEntity(costId, cs).Paid)
            ' With that flag set the list leaves out the cost now paid.
            Assert.Equal(0, CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), cs, False, True, 0, "", "", 0, DivisionStatus.All).Rows.Count)

            CostsAndPayments.DeletePayment(lastPayment, 1, cs)
            ' Deleting the second payment leaves only the first in the history, and the paid total
            ' falls back to 400.
            Dim firstPayment As Integer = CInt(Assert.Single(CostsAndPayments.GetExpensePaymentHistory(costId, cs).Rows.Cast(Of DataRow))("Id"))
            Assert.Equal(400.0, CostsAndPayments.GetCostEntity(costId, cs).MoneyT.Value)
            ' Edited to 1001 the first payment would pass the cost's 1000 and is refused; exactly
            ' 1000 is taken and pays the cost off.
            Assert.Throws(Of Exception)(Sub() CostsAndPayments.EditPayment(firstPayment, 0, "", "1402/07/02", "Cash", "", 1, cs, 1001, False, 0, 0))
            CostsAndPayments.EditPayment(firstPayment, 0, "", "1402/07/02", "Cash", "", 1, cs, 1000, False, 0, 0)
            Assert.True(CostsAndPayments.GetCostEntity(costId, cs).Paid)
            ' A date written day first is refused with its own message.
            Assert.Equal(CostsAndPayments.WrongDate, Assert.Throws(Of Exception)(Sub() CostsAndPayments.EditPayment(firstPayment, 0, "", "02/07/1402", "Cash", "", 1, cs, -1, False, 0, 0)).Message)
        End Using
    End Sub

    <Fact>
    Public Sub TheCountTheTrialCapReadsCountsEveryStoredCost()
        Using db As New TestDatabase()
            ' The count reads the stored costs however they were added, one at a time or in a
            ' batch, and falls when one is deleted.
            Assert.Equal(0, CostsAndPayments.GetCount(db.ConnectionString))
            Dim costId As Integer = New CostsAndPayments With {.Amount = 10, .CostDate = "1402/07/01"}.AddExpensePayment(1, db.ConnectionString)
            CostsAndPayments.BatchInsert(New ArrayList From {New CostEntity With {.Amount = 5}, New CostEntity With {.Amount = 6}}, 1, db.ConnectionString)
            Assert.Equal(3, CostsAndPayments.GetCount(db.ConnectionString))
            CostsAndPayments.DeleteCost(costId, "", 1, db.ConnectionString)
            Assert.Equal(2, CostsAndPayments.GetCount(db.ConnectionString))
        End Using
    End Sub

    <Fact>
    Public Sub MergingCostKindsMovesTheirCostsToTheFirstButNotASystematicKind()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim kinds() As Integer = Enumerable.Range(1, 3).Select(Function(i) Save(db, New CostKindEntity With {.Title = "K" & i}).Id).ToArray()
            Dim systematic As Integer = Save(db, New CostKindEntity With {.Title = "S", .IsSystematic = True}).Id
            CostsAndPayments.BatchInsert(New ArrayList From {New CostEntity With {.CostKindId = kinds(1), .Amount = 5}, New CostEntity With {.CostKindId = kinds(2), .Amount = 6}}, 1, cs)

            ' The first id in the array is the kind kept; the costs of the other two move to it
            ' and those kinds are deleted.
            CostKinds.Merge(kinds, 1, cs)
            Assert.Equal(2, CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer) From {kinds(0)}, cs, False, False, 0, "", "", 0, DivisionStatus.All).Rows.Count)
            Assert.Null(CostKinds.GetCostKind(kinds(1), cs))
            Assert.Null(CostKinds.GetCostKind(kinds(2), cs))
            Assert.True(CostKinds.IsUsedInCost(kinds(0), cs))

            ' A merge that includes a systematic kind fails, as does deleting that kind, and it is
            ' still there afterwards.
            Assert.Throws(Of Exception)(Sub() CostKinds.Merge({kinds(0), systematic}, 1, cs))
            Assert.Throws(Of Exception)(Sub() CostKinds.Delete(systematic, 1, cs))
            Assert.NotNull(CostKinds.GetCostKind(systematic, cs))
        End Using
    End Sub

    <Fact>
    Public Sub PenaltyProfilesConflictOnlyWhereTheirPeriodsMeetOnTheSameDues()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim sameType As Integer = Save(db, New DuesKindEntity With {.Title = "شارژ", .DuesTypeId = 3}).Id
            Dim otherType As Integer = Save(db, New DuesKindEntity With {.Title = "جریمه", .DuesTypeId = 4}).Id
            ' The first profile is bounded at both ends, through the end of the sixth month.
            Dim first As Integer = PenaltyProfiles.CreatePenaltyProfile(New PenaltyProfile With {.Title = "A", .Active = True, .ValidDateFromOn = True, .ValidDateFrom = "1402/01/01", .ValidDateToOn = True, .ValidDateTo = "1402/06/31"}, 1, cs)
            ' It applies to dues type 3 in group 1.
            PenaltyProfiles.SetPenaltyProfileForDuesTypeAndKindInGroups(first, 1, New List(Of PenaltyProfileForDuesTypeAndKindInGroups) From {New PenaltyProfileForDuesTypeAndKindInGroups With {.Active = True, .DuesTypeID = 3}}, 1, cs)
            Dim link As PenaltyProfileForDuesTypeAndKindInGroups = Assert.Single(PenaltyProfiles.GetPenaltyProfileForDuesTypeAndKindInGroups(cs, first, 0, 0, 0))
            ' The link comes back with the titles of dues type 3 and group 1 from the fresh
            ' database's own rows.
            Assert.Equal("نظافت منزل", link.DuesTypeTitle)
            Assert.Equal("مجتمع", link.GroupName)

            ' The second starts the day after the first ends and has no end, so the two periods do
            ' not meet.
            Dim second As New PenaltyProfile With {.Title = "B", .Active = True, .ValidDateFromOn = True, .ValidDateFrom = "1402/07/01"}
            Dim secondId As Integer = PenaltyProfiles.CreatePenaltyProfile(second, 1, cs)
            Assert.False(PenaltyProfiles.HasConflict(secondId, 1, cs, 3, 0))
            ' Moving its start a month earlier makes the two periods overlap for a month.
            second.ValidDateFrom = "1402/06/01"
            PenaltyProfiles.UpdatePenaltyProfile(second, 1, cs)
            Assert.True(PenaltyProfiles.HasConflict(secondId, 1, cs, 3, 0))
            ' A dues kind of type 3 conflicts as the type itself does; one of type 4 does not.
            Assert.True(PenaltyProfiles.HasConflict(secondId, 1, cs, 0, sameType))
            Assert.False(PenaltyProfiles.HasConflict(secondId, 1, cs, 0, otherType))
            ' In another group the first profile's link does not apply.
            Assert.False(PenaltyProfiles.HasConflict(secondId, 2, cs, 3, 0))
            ' With the first profile deleted there is nothing left to overlap.
            PenaltyProfiles.DeletePenaltyProfile(first, 1, cs)
            Assert.False(PenaltyProfiles.HasConflict(secondId, 1, cs, 3, 0))
        End Using
    End Sub

    <Fact>
    Public Sub AnEncouragementProfileTakesItsDuesFromTheOtherProfilesOfTheGroup()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim kind As Integer = Save(db, New DuesKindEntity With {.Title = "شارژ", .DuesTypeId = 3}).Id
            ' Neither profile is given a period.
            Dim first As Integer = EncouragementProfiles.CreateEncouragementProfile(New EncouragementProfile With {.Title = "A"}, 1, cs)
            Dim second As Integer = EncouragementProfiles.CreateEncouragementProfile(New EncouragementProfile With {.Title = "B"}, 1, cs)
            Dim links As New List(Of EncouragementProfileForDuesTypeAndKindInGroups) From {New EncouragementProfileForDuesTypeAndKindInGroups With {.Active = True, .DuesKindID = kind}}
            EncouragementProfiles.SetEncouragementProfileForDuesTypeAndKindInGroups(first, 1, links, 1, cs)

            ' Once the first holds the kind, the second conflicts on it and on its dues type 3,
            ' but not in group 2.
            Assert.True(EncouragementProfiles.HasConflict(second, 1, cs, 0, kind))
            Assert.True(EncouragementProfiles.HasConflict(second, 1, cs, 3, 0))
            Assert.False(EncouragementProfiles.HasConflict(second, 2, cs, 0, kind))
            ' Giving the second the same link takes it from the first, whose list in group 1 is
            ' then empty.
            EncouragementProfiles.SetEncouragementProfileForDuesTypeAndKindInGroups(second, 1, links, 1, cs)
            Assert.Empty(EncouragementProfiles.GetEncouragementProfileForDuesTypeAndKindInGroups(cs, first, 1, 0, 0))
            Assert.Equal(kind, Assert.Single(EncouragementProfiles.GetEncouragementProfileForDuesTypeAndKindInGroups(cs, second, 1, 0, 0)).DuesKindID)
        End Using
    End Sub

    <Fact>
    Public Sub AVirtualAccountTakesTheReceiptsAndPaysTheCostsOfItsLinkedKinds()
        Using db As New TestDatabase()
            Dim cs As String = db.ConnectionString
            Dim duesKind As Integer = Save(db, New DuesKindEntity With {.Title = "شارژ", .DuesTypeId = 3}).Id
            Dim costKind As Integer = Save(db, New CostKindEntity With {.Title = "نظافت", .CostTypeId = CostTypes.PeriodicCost}).Id
            Dim otherKind As Integer = Save(db, New CostKindEntity With {.Title = "آب", .CostTypeId = CostTypes.SubscriptionCost}).Id
            ' The account opens with 1000 and is linked to one dues kind and one cost kind; the
            ' other cost kind stays unlinked.
            Dim account As Integer = VirtualAccounts.CreateVirtualAccount(New VirtualAccount With {.Title = "صندوق", .Active = True, .InitialAmount = 1000}, 1, cs)
            VirtualAccounts.SetDuesTypeAndKind(account, New List(Of VirtualAccountForDuesTypeAndKind) From {New VirtualAccountForDuesTypeAndKind With {.Active = True, .DuesKindID = duesKind}}, 1, cs)
            VirtualAccounts.SetCostTypeAndKind(account, New List(Of VirtualAccountForCostTypeAndKind) From {New VirtualAccountForCostTypeAndKind With {.Active = True, .CostKindID = costKind}}, 1, cs)
            ' The dues title comes from type 3's row in the fresh database, the cost title from
            ' the cost type's own GetTitle.
            Assert.Equal("نظافت منزل", Assert.Single(VirtualAccounts.GetDuesTypeAndKind(account, cs)).DuesTypeTitle)
            Assert.Equal(CostTypes.PeriodicCost.GetTitle(), Assert.Single(VirtualAccounts.GetCostTypeAndKind(account, cs)).CostTypeTitle)

            Dim due As DueEntity = Save(db, New DueEntity With {.DuesKindId = duesKind, .Amount = 300})
            ' A receipt of 200 pays part of a due of the linked dues kind.
            Dim receipt As RecMoneyEntity = Save(db, New RecMoneyEntity With {.RecDate = "1402/07/05", .Amount = 200})
            Save(db, New RecMoneyDetailEntity With {.RecMoneyId = receipt.Id, .DuesId = due.Id, .PartialAmount = 200, .PayDate = "1402/07/05"})
            For Each kind As Integer In {costKind, otherKind}
                ' Both costs are paid in full; the id that adding them returns is not needed, so
                ' Call discards it.
                Call New CostsAndPayments With {.CostKindId = kind, .Amount = 500, .CostDate = "1402/07/10", .PaidAmount = 500, .PaidDate = "1402/07/10"}.AddExpensePayment(1, cs)
            Next

            Dim july As DataRow = Assert.Single(VirtualAccounts.Report("1402/07/01", "1402/07/30", 0, ChequeStatus.All, cs).Rows.Cast(Of DataRow))
            ' For the month: the initial 1000, 200 in from the linked dues, 500 out for the linked
            ' cost only, with the unlinked cost's 500 left out, and 1000 + 200 − 500 = 700
            ' remaining.
            Assert.Equal({1000.0, 200.0, 500.0, 700.0}, {"موجودی اولیه", "گردش عریضی واریزیهاجاری", "گردش عریضی پرداختی هاجاری", "باقیمانده"}.Select(Function(column) CDbl(july(column))))
            ' From a start after the receipt and with no end, the receipt is carried into the
            ' opening amount, 1200, and only the payment on the 10th moves it, down to 700.
            Dim later As DataRow = VirtualAccounts.Report("1402/07/08", "", 0, ChequeStatus.All, cs).Rows(0)
            Assert.Equal({1200.0, 0.0, 500.0, 700.0}, {"موجودی اولیه", "گردش عریضی واریزیهاجاری", "گردش عریضی پرداختی هاجاری", "باقیمانده"}.Select(Function(column) CDbl(later(column))))
        End Using
    End Sub

End Class
