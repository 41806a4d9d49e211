Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The people and units jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class PeopleUnitsTests
    Inherits FormTest

    ''' <summary>
    ''' Inserts a period that is always active with 2 people and returns its ID. Owner 0 leaves the
    ''' period without an owner person; a tenant period may name the owner's person ID instead.
    ''' </summary>
    Private Function AddPeriod(ByVal person As Integer, ByVal unit As Integer, ByVal isOwner As Boolean, Optional ByVal owner As Integer = 0) As Integer
        Return Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount, OwnerID) VALUES (?, ?, ?, 1, 2, ?)", person, unit, isOwner, owner)
    End Function

    <Fact>
    Public Sub PeopleListSavesAnEditAndDeletesAPerson()
        ' An edit made directly in the grid's bound DataTable counts as a change, and
        ' btnSaveChanges writes it to Persons.
        Dim tenant As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Tenant', 0)")
        Dim gone As Integer = Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Gone', 0)")
        Using form As New mngPeople()
            form.Show()
            Dim people As DataTable = Find(form, "grdPeople").DataSource
            people.Select("ID = " & tenant)(0)("Phone") = "021"
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal("021", Database.Scalar("SELECT Phone FROM Persons WHERE ID = ?", tenant))

            ' The delete button acts on the focused grid row, so the row of the person to remove
            ' is focused first. The button asks for confirmation, which the handler answers Yes.
            Dim view = Find(form, "grdPeople").MainView
            view.FocusedRowHandle = view.LocateByValue("ID", gone)
            Dialogs.Answer(Sub() Find(form, "BtnDeletePerson").PerformClick(), Sub(window) window.DialogResult = DialogResult.Yes)
        End Using
        ' COUNT comes back from the database as a Long, so the expected value is 0L. The check
        ' runs after the form has been disposed.
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM Persons WHERE ID = ?", gone))
    End Sub

    ' The contractor selector lists a person added by its "+" button.
    <Fact>
    Public Sub AddedPersonIsStoredAndTheContractorSelectorListsHim()
        Using form As New mngPeopleAdd()
            form.Show()
            ' The single money field fills both Credit and InitialCredit, as the stored 500|500
            ' shows. The save closes the form with OK and exposes the new ID through PersonID.
            Find(form, "txtName").EditValue = "Builder"
            Find(form, "txtJob").EditValue = "Mason"
            Find(form, "CalcEditMoney").EditValue = 500
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
            Assert.Equal("Builder|Mason|500|500", Database.Scalar("SELECT Name || '|' || Job || '|' || CAST(Credit AS INT) || '|' || CAST(InitialCredit AS INT) FROM Persons WHERE ID = ?", form.PersonID))
            ' LoadData must run before EditValue is set, so that the selector's list already holds
            ' the new person whose name it then reports.
            Using selector As New ContractorSelector()
                selector.LoadData()
                selector.EditValue = form.PersonID
                Assert.Equal("Builder", selector.PersonName)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub InitialCreditChangedFromThePeopleListMovesTheCredit()
        ' Worked example: credit 300 against initial 100, so 200 has moved since. Changing the
        ' initial credit to 250 adds 150, giving 450. That value appears both in the database and
        ' in the focused grid row without reopening the form.
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Credit, InitialCredit) VALUES ('Owner', 300, 100)")
        Using form As New mngPeople()
            form.Show()
            Dim view = Find(form, "grdPeople").MainView
            view.FocusedRowHandle = view.LocateByValue("ID", person)
            ' A phone he typed in the list and has not saved yet is saved, not lost, by the change.
            TypeInCell(Find(form, "grdPeople"), view.FocusedRowHandle, Part(form, "colPhone"), "021")
            Dim change As Button = Find(form, "btnChangeInitialCredit")
            ' Showing the dock panel and focusing the button takes focus from the grid, as a real
            ' click does, while the phone cell is still being edited.
            Find(form, "DockPanel1").Show()
            Assert.True(change.Focus())
            Dialogs.Answer(Sub() change.PerformClick(),
                           Sub(window)
                               Find(window, "txtNewInitialCredit").Text = "250"
                               Find(window, "btnChange").PerformClick()
                           End Sub)
            Assert.Equal("250|450", Database.Scalar("SELECT CAST(InitialCredit AS INT) || '|' || CAST(Credit AS INT) FROM Persons WHERE ID = ?", person))
            Assert.Equal(450.0, CDbl(view.GetFocusedRowCellValue("Credit")))
            Assert.Equal("021", Database.Scalar("SELECT Phone FROM Persons WHERE ID = ?", person))
        End Using
    End Sub

    <Fact>
    Public Sub PersonAssetsOfHisUnitAreSaved()
        ' The owner holds two periods of the same unit: the first active, the second ended.
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('1', 1)")
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')")
        Dim period As Integer = AddPeriod(person, unit, True)
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) VALUES (?, ?, 0, 0)", person, unit)
        Dim key As Integer = Database.Insert("INSERT INTO PersonAssetType (Name) VALUES ('Key')")
        Using form As New mngPersonAssets() With {.PersonID = person}
            form.Show()
            ' The unit look-up marks his ended period inactive; he picks his current one.
            Dim units = Find(form, "SearchLookUpEditPersonUnits")
            ' The ended period is listed after the active one and carries IsDisable True.
            Assert.Equal({False, True}, CType(units.Properties.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(held) CBool(held("IsDisable"))))
            ' Picking the period loads its assets into grdAsset. A new row must carry that
            ' PersonUnitID to be saved under it.
            units.EditValue = period
            Dim assets As DataTable = Find(form, "grdAsset").DataSource
            Dim row As DataRow = assets.NewRow()
            row("AssetTypeId") = key
            row("Number") = "K-7"
            row("PersonUnitID") = period
            assets.Rows.Add(row)
            Find(form, "btnSaveChanges").PerformClick()
            ' A second save does not write the saved row again.
            Find(form, "btnSaveChanges").PerformClick()
        End Using
        Assert.Equal("K-7", Database.Scalar("SELECT Number FROM PersonAsset WHERE PersonUnitID = ? AND AssetTypeID = ?", period, key))
        ' One row after two saves shows that the second save found nothing new to write.
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM PersonAsset"))
        ' An asset deleted in the grid is deleted as the form closes, which saves changes by default.
        Using form As New mngPersonAssets() With {.PersonID = person}
            form.Show()
            ' Selecting the period again reloads its saved asset. That asset is the only row, so
            ' it is deleted as row 0.
            Find(form, "SearchLookUpEditPersonUnits").EditValue = period
            Find(form, "grdAsset").MainView.DeleteRow(0)
            form.Close()
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM PersonAsset"))
    End Sub

    <Fact>
    Public Sub MultiUnitSelectorGivesTheSelectedUnits()
        Dim first As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('1', 1)")
        ' The second unit sits in a new group, which shows that LoadData(0) lists units of more
        ' than one group.
        Dim second As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('2', ?)", Database.Insert("INSERT INTO Groups (Name) VALUES ('Block B')"))
        Using form As New Form(), selector As New MultiUnitSelector()
            form.Controls.Add(selector)
            form.Show()
            selector.LoadData(0)
            Find(selector, "btnSelectAllUnits").PerformClick()
            ' The order of the selected IDs is not asserted, hence the sort.
            Assert.Equal({first, second}, selector.EditValue.OrderBy(Function(id) id))
        End Using
    End Sub

    <Fact>
    Public Sub UnitsListShowsTheUnitsWithTheFocusedOnesOwnerAndOpensItsFile()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID, Metraj) VALUES ('7', 1, 80)")
        Database.Insert("INSERT INTO Unit (UnitName, GroupID, Metraj) VALUES ('8', 1, 90)")
        AddPeriod(Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')"), unit, True)
        Using form As New mngUnit()
            form.Show()
            Dim view = Find(form, "grdUnits").MainView
            ' Both units are listed. Focusing the owned one fills the info list with the
            ' registered owner label followed by his name.
            Assert.Equal(2, view.RowCount)
            view.FocusedRowHandle = view.LocateByValue("Id", unit)
            Assert.Contains(A.StrReg.GetReg("OwnerOfUnit") & "Owner", CType(Find(form, "ListBoxControlUnitInfo").Items, IEnumerable).Cast(Of Object).Select(Function(item) CStr(item)))
            ' Answer runs the click, closes each window it opens and returns the opened windows.
            ' Exactly one is expected.
            Dim opened As List(Of String) = Dialogs.Answer(Sub() Find(form, "btnViewEdit").PerformClick(), Sub(window) window.Close())
            Assert.Single(opened)
        End Using
    End Sub

    <Fact>
    Public Sub UnitFileSavesItsTenantAndAssetsAndLinksTheTenantToTheOwner()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('7', 1)")
        Dim owner As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')")
        AddPeriod(owner, unit, True)
        ' The tenant period is stored with owner 0, so the owner link checked after saving must
        ' come from the save itself.
        Dim tenantPeriod As Integer = AddPeriod(Database.Insert("INSERT INTO Persons (Name) VALUES ('Tenant')"), unit, False)
        Dim parking As Integer = Database.Insert("INSERT INTO UnitAssetType (Name) VALUES ('Parking')")
        Using form As New mngUnitInfo() With {.UnitId = unit}
            form.Show()
            Dim tenants As DataTable = Find(form, "grdTenants").DataSource
            ' Both edits are made in the grids' bound DataTables. The asset row uses the grid's
            ' column names, which are stored as Number and Amount in UnitAsset.
            tenants.Select("ID = " & tenantPeriod)(0)("PersonCount") = 4
            Dim assets As DataTable = Find(form, "grdUnitAsset").DataSource
            Dim asset As DataRow = assets.NewRow()
            asset("AssetTypeID") = parking
            asset("AssetNumber") = "P-3"
            asset("PrimaryAmount") = 1
            asset("UnitID") = unit
            assets.Rows.Add(asset)
            Find(form, "btnSaveChanges").PerformClick()
        End Using
        ' The tenant period keeps its edited count of 4 and now carries the owner's person ID.
        Assert.Equal("4|" & owner, Database.Scalar("SELECT PersonCount || '|' || OwnerID FROM PersonUnit WHERE ID = ?", tenantPeriod))
        Assert.Equal("P-3|1", Database.Scalar("SELECT Number || '|' || CAST(Amount AS INT) FROM UnitAsset WHERE UnitIDNew = ? AND AssetTypeID = ?", unit, parking))
    End Sub

    ' A save refused for the second active owner a unit holds, or failing on a residence record's
    ' cleared date, keeps the unit file's edits in its grids to be put right, from the save button
    ' or from closing, with auto-save or with Yes.
    <Fact>
    Public Sub UnitFileKeepsItsEditsWhenTheSaveIsRefusedOrFails()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('7', 1)")
        Dim owner As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')")
        ' Two active owner periods on one unit make the first pass's save refused. After that pass
        ' the seller's period is ended, so in the second pass the save fails only on the cleared
        ' date.
        Dim period As Integer = AddPeriod(owner, unit, True)
        Dim seller As Integer = AddPeriod(Database.Insert("INSERT INTO Persons (Name) VALUES ('Seller')"), unit, True)
        Dim record As Integer = Database.Insert("INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, PersonUnitID, StatusID, PersonCount) VALUES ('1402/01/01', ?, ?, ?, 3, 2)", unit, owner, period)
        For Each stored As Object In {"1402/01/05", DBNull.Value}
            Using form As New mngUnitInfo() With {.UnitId = unit}
                form.Show()
                Dim residence As DataTable = Find(form, "grdResidenceRecords").DataSource
                residence.Select("ID = " & record)(0)("ChangeDate") = stored
                ' In both passes one message is answered OK. The grid keeps the very same table
                ' with the row still Modified, so the edit is not lost to a reload.
                Assert.Equal(1, Dialogs.Answer(DialogResult.OK, Sub() Find(form, "btnSaveChanges").PerformClick()))
                Assert.Same(residence, Find(form, "grdResidenceRecords").DataSource)
                Assert.Equal(DataRowState.Modified, residence.Select("ID = " & record)(0).RowState)
                ' Setting the private dataChanged flag makes closing try the save. With auto-save
                ' on by default, the same single message appears and the form stays open.
                form.GetType().GetField("dataChanged", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).SetValue(form, True)
                Assert.Equal(1, Dialogs.Answer(DialogResult.OK, Sub() form.Close()))
                Assert.True(form.Visible)
                ' With auto-save off, closing asks first. On the cleared-date pass, Yes tries the
                ' save, so two dialogs are answered and the form stays open. No then closes it
                ' without saving.
                Find(form, "chkAutoSaveChanges").Checked = False
                If IsDBNull(stored) Then
                    Assert.Equal(2, Dialogs.Answer(DialogResult.Yes, Sub() form.Close()))
                    Assert.True(form.Visible)
                End If
                Dialogs.Answer(DialogResult.No, Sub() form.Close())
            End Using
            Database.Insert("UPDATE PersonUnit SET Active = 0 WHERE ID = ?", seller)
        Next
        ' Neither pass wrote the record, so its original date remains.
        Assert.Equal("1402/01/01", Database.Scalar("SELECT ChangeDate FROM ResidenceRecords WHERE ID = ?", record))
    End Sub

    <Fact>
    Public Sub ResidenceRecordIsAddedAfterTheUnitsLastOne()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('7', 1)")
        Dim owner As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')")
        ' The unit already has two residence records; the new one is dated after the last of them.
        Dim period As Integer = AddPeriod(owner, unit, True)
        For Each day As String In {"1402/01/01", "1402/02/01"}
            Database.Insert("INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, PersonUnitID, StatusID, PersonCount) VALUES (?, ?, ?, ?, 3, 2)", day, unit, owner, period)
        Next
        Using form As New optUnitChangeAddEvent() With {.UnitId = unit}
            form.Show()
            Find(form, "PersianDatePicker1").PersianText.Text = "1402/03/01"
            Find(form, "SpinEdit1").EditValue = 3
            Find(form, "imgcmbStatus").EditValue = CByte(3)
            Find(form, "btnSave").PerformClick()
        End Using
        ' Count and status come from the form. The person and period stored are the unit's active
        ' owner and his period.
        Assert.Equal("3|" & owner & "|" & period, Database.Scalar("SELECT PersonCount || '|' || PersonID || '|' || PersonUnitID FROM ResidenceRecords WHERE ChangeDate = '1402/03/01'"))
    End Sub

    ' mngUnitInfo tells these refusals apart by their messages. A tenant row added there and not
    ' saved yet has no period to delete.
    <Fact>
    Public Sub PeriodWithAssetsOrTenantsUnderItIsNotDeleted()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('1', 1)")
        Dim owner As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Owner')")
        Dim tenant As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Tenant')")
        Dim ownerPeriod As Integer = AddPeriod(owner, unit, True)
        Dim tenantPeriod As Integer = AddPeriod(tenant, unit, False, owner)
        Database.Insert("INSERT INTO PersonAsset (PersonUnitID, Number) VALUES (?, 'K-1')", tenantPeriod)
        Using form As New mngUnitInfo() With {.UnitId = unit}
            form.Show()
            ' The added row is not saved, so it has no period ID. Deleting it must open no dialog
            ' at all.
            Dim added As DataRow = CType(Find(form, "grdTenants").DataSource, DataTable).Rows.Add()
            added("UnitWithPerson") = owner
            added("IsActive") = False
            Dim view = Find(form, "grdTenants").MainView
            view.FocusedRowHandle = view.LocateByValue("UnitWithPerson", owner)
            Assert.Empty(Dialogs.Answer(Sub() Find(form, "btnDeleteTenant").PerformClick()))
        End Using

        ' The owner period has a tenant period under it, and the tenant period has an asset. Each
        ' delete therefore throws, each with its own registered message.
        Assert.Equal(A.StrReg.GetReg("str_4_CanNotDeleteThisPersonUnit_HaveSubTenants"), Assert.ThrowsAny(Of Exception)(Sub() PersonUnit.Delete(ownerPeriod, 1, Database.ConnectionString)).Message)
        Assert.Equal(A.StrReg.GetReg("str_4_CanNotDeleteThisOwner_HaveAsset"), Assert.ThrowsAny(Of Exception)(Sub() PersonUnit.Delete(tenantPeriod, 1, Database.ConnectionString)).Message)
        ' Once the asset is gone, the tenant period can be deleted, and then the owner period,
        ' which no longer has a tenant under it. This order is needed: the owner period goes last.
        Database.Insert("DELETE FROM PersonAsset")
        PersonUnit.Delete(tenantPeriod, 1, Database.ConnectionString)
        PersonUnit.Delete(ownerPeriod, 1, Database.ConnectionString)
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM PersonUnit"))
    End Sub

End Class
