Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The people and units of the complex, the login and the dashboard, on a fresh database made
''' from the shipped Zenrerix.sql.
''' </summary>
Public Class PeopleSetupTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test. Each test therefore gets its own
    ''' fresh database, which is disposed through Dispose. Cs is read once from that database and
    ''' passed to every Core call.
    ''' </summary>
    Private ReadOnly Db As New TestDatabase()
    Private ReadOnly Cs As String = Db.ConnectionString

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ''' <summary>
    ''' Inserts a unit into group 1 and returns the new row's ID. Metraj defaults to 100, which the
    ''' dashboard test relies on for its area sum.
    ''' </summary>
    Private Function AddUnit(ByVal name As String, Optional ByVal empty As Boolean = False, Optional ByVal metraj As Double = 100) As Integer
        Return Db.Insert("INSERT INTO Unit (UnitName, GroupID, IsEmpty, Metraj) VALUES (?, 1, ?, ?)", name, empty, metraj)
    End Function

    ''' <summary>
    ''' Inserts a PersonUnit row, a period in which a person holds a unit as owner or tenant, and
    ''' returns its ID. PersonCount is the head count that period carries.
    ''' </summary>
    Private Function AddPeriod(ByVal personId As Integer, ByVal unitId As Integer, ByVal isOwner As Boolean, ByVal active As Boolean, Optional ByVal personCount As Integer = 1) As Integer
        Return Db.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) VALUES (?, ?, ?, ?, ?)", personId, unitId, isOwner, active, personCount)
    End Function

    ' corePassword: the user found by his name, his password compared, then his role.
    <Fact>
    Public Sub FirstStartUserLogsInWithHisPasswordAndRole()
        ' The fresh database already holds the administrator as a person with ID 1. The lookup
        ' matches the whole user name, so a shorter name finds nobody. A person added later gets
        ' role 0, unlike the administrator's positive role.
        Dim user As Person = Persons.GetPersonByUserName("administrator", Cs)
        Assert.Equal("<PASSWORD>", user.Password)
        Assert.Equal(1, user.Id)
        Assert.True(Persons.GetUserRole(user.Id, Cs) > 0)
        Assert.Null(Persons.GetPersonByUserName("admin", Cs))
        Dim tenant As Integer = Persons.AddNewPerson(New Person With {.Name = "Tenant"}, 1, Cs)
        Assert.Equal(0, Persons.GetUserRole(tenant, Cs))
    End Sub

    <Fact>
    Public Sub LoginAndLogoutAreLoggedForTheUser()
        ' Each call writes one log entry for user 1. The first filtered list keeps only the
        ' logout, dated today in the Persian calendar. The list with -1 returns both entries, and
        ' only one user appears in the log.
        Security.LogIn(1, Cs)
        Security.LogOut(1, Cs)
        Dim logouts As DataTable = Logs.List(1, 2, 0, "", "", 1, Cs)
        Assert.Equal(1, logouts.Rows.Count)
        Assert.Equal(PersianTools.GetPersianDate(Date.Now), logouts.Rows(0)("LogDate"))
        Assert.Equal(2, Logs.List(0, 0, 0, "", "", -1, Cs).Rows.Count)
        Assert.Equal(1, Logs.GetUsers(Cs).Rows.Count)
    End Sub

    <Fact>
    Public Sub AdministratorsMayUseTheCheckedSectionsAndOthersMayNot()
        ' Access is checked per user and section: user 1 has section 14 and user 2 does not. A
        ' section the shipped data does not know is refused even to user 1.
        Assert.True(Security.GetAccess(1, 14, Cs))
        Assert.False(Security.GetAccess(2, 14, Cs))
        Assert.False(Security.GetAccess(1, 99, Cs))
    End Sub

    ' coreMain ends the program above 10 units.
    <Fact>
    Public Sub UnitsCountCountsEveryUnit()
        ' Eleven units, one over the limit of ten, show that the count is not capped. The fresh
        ' database holds no units of its own, so all 11 are counted.
        For i As Integer = 1 To 11
            AddUnit(CStr(i))
        Next
        Assert.Equal(11, Units.GetUnitsCount(Cs))
    End Sub

    <Fact>
    Public Sub UnitResidentIsItsActiveTenantElseItsActiveOwner()
        ' A unit with no periods has no owner, so GetOwner gives -1. With an owner period of 2
        ' people and an ended tenant period of 5, there is no active tenant and the owner is the
        ' resident. ActivePersonCount then gives the resident period's count, 2, not 2 + 5.
        Dim unit As Integer = AddUnit("12")
        Dim owner As Integer = Persons.AddNewPerson(New Person With {.Name = "Owner"}, 1, Cs)
        Dim tenant As Integer = Persons.AddNewPerson(New Person With {.Name = "Tenant"}, 1, Cs)
        Dim former As Integer = Persons.AddNewPerson(New Person With {.Name = "Former"}, 1, Cs)
        Assert.Equal(-1, PersonUnit.GetOwner(unit, Cs))
        Dim ownerPeriod As Integer = AddPeriod(owner, unit, True, True, 2)
        AddPeriod(former, unit, False, False, 5)
        Assert.Equal(-1, PersonUnit.GetTenant(unit, Cs))
        Assert.Equal(ownerPeriod, PersonUnit.GetResident(unit, Cs))
        Assert.Equal(2, PersonUnit.ActivePersonCount(unit, Cs))
        ' Once an active tenant period of 4 people exists, the tenant becomes the resident and the
        ' count becomes 4, not 2 + 4. GetOwner still gives the owner period, and tenant lists
        ' asked for All include the ended period too.
        Dim tenantPeriod As Integer = AddPeriod(tenant, unit, False, True, 4)
        Assert.Equal(ownerPeriod, PersonUnit.GetOwner(unit, Cs))
        Assert.Equal(tenantPeriod, PersonUnit.GetResident(unit, Cs))
        Assert.Equal(tenant, PersonUnit.GetPersonID(PersonUnit.GetTenant(unit, Cs), Cs))
        Assert.Equal(4, PersonUnit.ActivePersonCount(unit, Cs))
        Assert.Equal({tenant, former}, Persons.GetPersonsOfUnit(unit, ActiveStatus.All, OwnerStatus.Tenant, Cs).Select(Function(p) p.Id))
        Assert.Equal({owner}, Persons.GetPersonsOfUnit(unit, ActiveStatus.Active, OwnerStatus.Owner, Cs).Select(Function(p) p.Id))
        Assert.Equal(2, PersonUnit.GetPersonUnits(OwnerStatus.Tenant, ActiveStatus.All, Cs, unit).Rows.Count)
        ' UpdateOwnerofTenant writes the active owner's person ID into the unit's tenant periods.
        ' It leaves the owner period's OwnerId null.
        PersonUnit.UpdateOwnerofTenant(unit, 1, Cs)
        Assert.Equal(owner, PersonUnit.GetPersonUnitEntity(tenantPeriod, Cs).OwnerId)
        Assert.Null(PersonUnit.GetPersonUnitEntity(ownerPeriod, Cs).OwnerId)
        ' The tenant leaves: the owner lives there again.
        Dim period = PersonUnit.GetPersonUnit(unit, tenant, Cs)
        ' Ending the tenant period through Update makes the owner period the resident again. The
        ' unit then no longer counts as tenant-resident.
        period.Active = False
        PersonUnit.Update(period, 1, Cs)
        Assert.Equal(ownerPeriod, PersonUnit.GetResident(unit, Cs))
        Assert.Equal(0, Statistics.GetNoOfUnitsTenantResident(Cs))
    End Sub

    ' The person lists (selectors, people grid): a row a period, former ones marked, users left out.
    <Fact>
    Public Sub PersonsWithUnitsListsPeriodsAndLeavesOutUsersAndEndedPeriodsWhenAsked()
        Dim unit As Integer = AddUnit("7")
        Dim owner As Integer = Persons.AddNewPerson(New Person With {.Name = "Owner"}, 1, Cs)
        Dim former As Integer = Persons.AddNewPerson(New Person With {.Name = "Former"}, 1, Cs)
        Dim contractor As Integer = Persons.AddNewPerson(New Person With {.Name = "Contractor"}, 1, Cs)
        AddPeriod(owner, unit, True, True)
        AddPeriod(former, unit, True, False)
        ' The flags are positional. With this set, the list has one row per period plus persons
        ' with no period, in ID order. The ended period's unit code gets the suffix given as the
        ' second argument, and the owner's unit name appears in the Owner column.
        Dim all As DataTable = PersonUnit.GetPersonsWithUnits(False, "old", Cs, 0, 0, 0, False, PersonType.RealSide, True, PersonType.RealSide, True, False, 0, False)
        Assert.Equal({contractor, former, owner}, all.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))))
        Assert.Equal("7 (old)", all.Select("ID = " & former)(0)("UnitCode"))
        Assert.Equal("7", all.Select("ID = " & owner)(0)("Owner"))
        ' With the first flag and the other changed flags, only active periods are listed. The
        ' former owner and the contractor with no unit therefore drop out.
        Dim current As DataTable = PersonUnit.GetPersonsWithUnits(True, "old", Cs, 0, 0, 0, True, PersonType.All, True, PersonType.All, False, False, 0, False)
        Assert.Equal({owner}, current.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))))
        ' With an empty suffix and the twelfth flag set, the list has one more row than the first
        ' call's three.
        Assert.Equal(4, PersonUnit.GetPersonsWithUnits(False, "", Cs, 0, 0, 0, False, PersonType.All, True, PersonType.All, True, True, 0, False).Rows.Count)
    End Sub

    ' mngPeopleChangeInitialCredit: what the person paid or owes since stays in his credit.
    <Fact>
    Public Sub ChangingTheInitialCreditMovesTheCreditByTheDifference()
        ' Worked example: initial credit 100 and credit 100. The credit then falls to 70 through
        ' 30 paid or owed. Raising the initial credit to 150 adds the difference of 50, giving
        ' 120, so the 30 stays accounted for.
        Dim id As Integer = Persons.AddNewPerson(New Person With {.Name = "Owner", .InitialCredit = 100, .Credit = 100}, 1, Cs)
        Dim person As Person = Persons.GetPerson(id, Cs)
        person.Credit = 70
        Persons.Update(person, 1, Cs)
        Persons.ChangeInitialCredit(id, 150, 1, Cs)
        person = Persons.GetPerson(id, Cs)
        Assert.Equal(150.0, person.InitialCredit)
        Assert.Equal(120.0, person.Credit)
        ' An unset mobile number is read back as an empty string, not Nothing.
        Assert.Equal("", person.Mobile1)
    End Sub

    <Fact>
    Public Sub DashboardCountsUnitsPeopleTenantsEmptyUnitsAndArea()
        ' The areas 80 + 60.5 + the default 100 sum to 240.5. The tenant has an active and an
        ' ended period on the same unit, yet only one tenant-resident unit is counted. The person
        ' count of 1 leaves out the administrator already in the database.
        Dim rented As Integer = AddUnit("1", metraj:=80)
        AddUnit("2", empty:=True, metraj:=60.5)
        AddUnit("3")
        Dim tenant As Integer = Persons.AddNewPerson(New Person With {.Name = "Tenant"}, 1, Cs)
        AddPeriod(tenant, rented, False, True)
        AddPeriod(tenant, rented, False, False)
        Assert.Equal(3, Statistics.GetCountOfUnits(Cs))
        Assert.Equal(1, Statistics.GetCountOfPersons(Cs))
        Assert.Equal(1, Statistics.GetNoOfUnitsTenantResident(Cs))
        Assert.Equal(1, Statistics.GetNoOfEmptyUnits(Cs))
        Assert.Equal(240.5, Statistics.AllMetrazhSummery(Cs))
    End Sub

    ' The balance of an account from every money movement; a cheque counts once cashed on the
    ' cashed basis and once registered on the registered one; a returned cheque never.
    <Fact>
    Public Sub AccountBalanceAddsEveryMoneyMovementUpToTheDate()
        Dim bank As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True, .InitialAmount = 1000}, 1, Cs)
        Dim cash As Integer = Accounts.Insert(New Account With {.Name = "Cash", .Enabled = True, .InitialAmount = 50}, 1, Cs)
        Db.Insert("INSERT INTO RecMoney (AccountID, Amount, RecDate) VALUES (?, 300, '1402/01/10')", bank)
        ' A cancelled receipt stays out of every balance asserted below.
        Db.Insert("INSERT INTO RecMoney (AccountID, Amount, RecDate, isCancel) VALUES (?, 999, '1402/01/10', 1)", bank)
        ' This cheque has a due date but no cashed date. On the cashed basis it counts only once a
        ' cashed date is set; on the registered basis it counts from its receipt.
        Dim pending As Integer = Db.Insert("INSERT INTO ReceivedCheques (Amount, ChequeDate) VALUES (200, '1402/03/01')")
        Db.Insert("INSERT INTO RecMoney (AccountID, Amount, RecDate, ChequeID) VALUES (?, 200, '1402/01/11', ?)", bank, pending)
        ' A cheque with a return date is left out on both bases.
        Dim returned As Integer = Db.Insert("INSERT INTO ReceivedCheques (Amount, ReturnBackDate) VALUES (400, '1402/01/20')")
        Db.Insert("INSERT INTO RecMoney (AccountID, Amount, RecDate, ChequeID) VALUES (?, 400, '1402/01/11', ?)", bank, returned)
        Db.Insert("INSERT INTO ExpensePaymentHistory (AccountID, Amount, PayDate) VALUES (?, 120, '1402/01/12')", bank)
        ' A payment made by an issued cheque that has a cashed date counts as its 30 on both
        ' bases.
        Dim issued As Integer = Db.Insert("INSERT INTO IssuedCheques (AccountID, Amount, VosoolDate) VALUES (?, 30, '1402/01/13')", bank)
        Db.Insert("INSERT INTO ExpensePaymentHistory (AccountID, Amount, PayDate, ChequeID) VALUES (?, 30, '1402/01/12', ?)", bank, issued)
        Db.Insert("INSERT INTO AccountTransfer (SourceAccountID, TargetAccountID, Amount, TransferDate) VALUES (?, ?, 100, '1402/01/14')", bank, cash)
        Db.Insert("INSERT INTO ExtraTransaction (AccountID, DepositAmount, WithdrawAmount, TransDate) VALUES (?, 25, 0, '1402/01/15'), (?, 0, 5, '1402/02/01')", bank, bank)
        ' Cashed basis: 1000 + 300 - 120 - 30 - 100 + 25 - 5 = 1070. The pending and returned
        ' cheques are left out, and the transfer is subtracted from its source account.
        Assert.Equal(1000.0 + 300 - 120 - 30 - 100 + 25 - 5, Statistics.LoadMojodi(bank, Cs, ChequeStatus.Vosool, ""))
        ' The registered basis adds the pending cheque, giving 1270.
        Assert.Equal(1000.0 + 300 + 200 - 120 - 30 - 100 + 25 - 5, Statistics.LoadMojodi(bank, Cs, ChequeStatus.Sabtshod, ""))
        ' With a cut-off date, movements after it drop out: the transfer and both extra
        ' transactions. That gives 1350.
        Assert.Equal(1000.0 + 300 + 200 - 120 - 30, Statistics.LoadMojodi(bank, Cs, ChequeStatus.Sabtshod, "1402/01/12"))
        ' The transfer is added to its target account: 50 + 100 = 150.
        Assert.Equal(50.0 + 100, Statistics.LoadMojodi(cash, Cs, ChequeStatus.Vosool, ""))
        ' Account 0 sums all accounts. The transfer cancels out and the initial amounts add to
        ' 1050, giving 1220.
        Assert.Equal(1050.0 + 300 - 120 - 30 + 25 - 5, Statistics.LoadMojodi(0, Cs, ChequeStatus.Passed, ""))
        ' Giving the pending cheque a cashed date moves it into the cashed basis, which now equals
        ' the registered one, 1270. The cash account counts as used because a transfer touches it.
        Db.Insert("UPDATE ReceivedCheques SET RecAmountDate = '1402/03/01' WHERE ID = ?", pending)
        Assert.Equal(1000.0 + 300 + 200 - 120 - 30 - 100 + 25 - 5, Statistics.LoadMojodi(bank, Cs, ChequeStatus.Vosool, ""))
        Assert.True(Accounts.IsUsed(cash, Cs))
    End Sub

End Class
