Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access

''' <summary>
''' The settings and setup jobs through their own forms on a fresh database, as the program opens
''' them, and the rules of the Core.Access methods they rest on.
''' </summary>
Public Class SetupTests
    Inherits FormTest

    ''' <summary>
    ''' Passed to every Core.Access call in these tests, so they read and write the database the
    ''' forms work on.
    ''' </summary>
    Private ReadOnly Cs As String = Database.ConnectionString

    ''' <summary>
    ''' Shows the form, and gives it back once the messages its load may show are answered.
    ''' </summary>
    Private Shared Function Opened(Of T As {Form, New})(Optional ByVal prepare As Action(Of T) = Nothing) As T
        ' The form is made and prepared before Show, so properties such as VirtualAccountId are
        ' set before its load runs. Answer's count must be 0, so any message shown during the load
        ' fails the test.
        Dim form As New T()
        If prepare IsNot Nothing Then prepare(form)
        Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
        Return form
    End Function

    Private Shared Function Click(ByVal form As Form, ByVal button As String, Optional ByVal answer As DialogResult = DialogResult.Yes) As Integer
        Dim pressed As SimpleButton = Part(Of SimpleButton)(form, button)
        ' OnClick is protected, so it is invoked by reflection to raise the button's Click
        ' handlers. The result is how many messages were answered with answer, which is Yes unless
        ' given.
        Return Dialogs.Answer(answer, Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(pressed, {EventArgs.Empty}))
    End Function

    ' A new virtual account with its title and initial amount.
    <Fact>
    Public Sub VirtualAccountEditCreatesTheAccount()
        Using form As mngVirtualAccountEdit = Opened(Of mngVirtualAccountEdit)()
            Part(Of TextEdit)(form, "txtTilte").Text = "Repairs fund"
            Part(Of CalcEdit)(form, "CalcEditInitialAmount").Value = 500
            ' Saving shows no message. The second save below must not add another account, as the
            ' count of 1 checks.
            Assert.Equal(0, Click(form, "btnSaveChanges"))
            Click(form, "btnSaveChanges")
        End Using
        ' COUNT(*) comes back as a Long, hence 1L.
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM VirtualAccounts"))
        Dim account As VirtualAccount = VirtualAccounts.GetVirtualAccount(CInt(Database.Scalar("SELECT Id FROM VirtualAccounts")), Cs)
        Assert.Equal("Repairs fund", account.Title)
        Assert.Equal(500.0, account.InitialAmount)
        Assert.True(account.Active)
    End Sub

    ' The account's dues and cost links, listed and then gone with the account.
    <Fact>
    Public Sub VirtualAccountLinksAreSavedListedAndDeletedWithTheAccount()
        ' The account is created directly, and the form gets its id before loading, so the tree
        ' shows this account's links.
        Dim id As Integer = VirtualAccounts.CreateVirtualAccount(New VirtualAccount With {.Title = "Fund", .Active = True}, 1, Cs)
        ' Database.Insert returns the new row's id.
        Dim kind As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID) VALUES ('Fee', 1)")
        Using form As mngVirtualAccountDuesKinds = Opened(Of mngVirtualAccountDuesKinds)(Sub(f) f.VirtualAccountId = id)
            Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfVirtualAccount").FindNodeByFieldValue("DuesKindId", kind).Checked = True
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        Using form As mngVirtualAccountCostKinds = Opened(Of mngVirtualAccountCostKinds)(Sub(f) f.VirtualAccountId = id)
            Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsCostsOfVirtualAccount").FindNodeByFieldValue("CostTypeID", 3).Checked = True
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        ' Assert.Single fails unless exactly one link is stored, and returns that link.
        Assert.Equal(kind, Assert.Single(VirtualAccounts.GetDuesTypeAndKind(id, Cs)).DuesKindID)
        Assert.Equal(3, Assert.Single(VirtualAccounts.GetCostTypeAndKind(id, Cs)).CostTypeID)
        Using form As mngVirtualAccounts = Opened(Of mngVirtualAccounts)()
            Assert.Equal(1, Part(Of ListBoxControl)(form, "ListBoxControlVirtualAccountRelatedDuesKindsAndTypes").Items.Count)
            ' The delete asks once, answered Yes, and must clear both link tables along with the
            ' account.
            Assert.Equal(1, Click(form, "btnDelete"))
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM VirtualAccounts"))
        Assert.Equal(0L, Database.Scalar("SELECT (SELECT COUNT(*) FROM VirtualAccountForDuesTypeAndKind) + (SELECT COUNT(*) FROM VirtualAccountForCostTypeAndKind)"))
    End Sub

    ' A saved kind that the tree no longer lists leaves the account's other kinds checked.
    <Fact>
    Public Sub VirtualAccountKeepsItsOtherKindsWhenASavedKindIsNoLongerListed()
        Dim id As Integer = VirtualAccounts.CreateVirtualAccount(New VirtualAccount With {.Title = "Fund", .Active = True}, 1, Cs)
        Dim gone As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID) VALUES ('Old', 1)")
        Dim kept As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID) VALUES ('Fee', 1)")
        ' Both kinds are ticked and saved, so the account holds two links before one of them drops
        ' out of the tree.
        Using form As mngVirtualAccountDuesKinds = Opened(Of mngVirtualAccountDuesKinds)(Sub(f) f.VirtualAccountId = id)
            For Each kind As Integer In {gone, kept}
                Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfVirtualAccount").FindNodeByFieldValue("DuesKindId", kind).Checked = True
            Next
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        ' Database.Scalar runs the UPDATE and its result is unused; the moved kind keeps its
        ' stored link.
        Database.Scalar("UPDATE DuesKind SET DuesTypeID = 6 WHERE Id = ?", gone)
        Using form As mngVirtualAccountDuesKinds = Opened(Of mngVirtualAccountDuesKinds)(Sub(f) f.VirtualAccountId = id)
            ' Reopening loads the stored links again. The kept kind must still be ticked, though
            ' one stored link has no node.
            Assert.True(Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfVirtualAccount").FindNodeByFieldValue("DuesKindId", kept).Checked)
        End Using
    End Sub

    ' A type of the group's, the persons' and the units' assets.
    <Fact>
    Public Sub AssetTypesOfEachKindAreSaved()
        Using form As AssestType = Opened(Of AssestType)()
            ' NewRow gives the row the table's columns and defaults before the title and top group
            ' are set.
            Dim group As DataRow = Rows(form, "grdGroupAssets").NewRow()
            group("Title") = "Lift"
            group("TopGroup") = "Building"
            Rows(form, "grdGroupAssets").Rows.Add(group)
            ' The first column, the id, is left Nothing for the database to fill in.
            Rows(form, "grdPersonsAssets").Rows.Add(Nothing, "Parking")
            Rows(form, "grdUnitAssets").Rows.Add(Nothing, "Storage")
            Assert.Equal(0, Click(form, "btnSaveChanges"))
            ' After saving, the group grid still holds one row.
            Assert.Equal(1, Rows(form, "grdGroupAssets").Rows.Count)
        End Using
        Assert.Equal("Building", Database.Scalar("SELECT TopGroup FROM AssetType WHERE Title = 'Lift'"))
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM PersonAssetType WHERE Name = 'Parking'"))
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM UnitAssetType WHERE Name = 'Storage'"))
        ' A type only deleted is still asked about when the form closes, and Yes saves it.
        Using form As AssestType = Opened(Of AssestType)()
            Dim storage As DataRow = Rows(form, "grdUnitAssets").Select("Title = 'Storage'")(0)
            ' The row is deleted through the grid view, and nothing else is changed before
            ' closing.
            Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "GridViewUnitAssets").DeleteRow(Rows(form, "grdUnitAssets").Rows.IndexOf(storage))
            ' Closing with the pending deletion asks once, and the default Yes saves it.
            Assert.Equal(1, Click(form, "btnClose"))
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM UnitAssetType WHERE Name = 'Storage'"))
    End Sub

    ' An account added and another renamed in the grid; with two accounts now, the
    ' multi-account setting is switched on.
    <Fact>
    Public Sub AccountsAreAddedAndRenamed()
        Dim cash As Integer = Accounts.Insert(New Account With {.Name = "Cash", .Enabled = True}, 1, Cs)
        Using form As mngAccounts = Opened(Of mngAccounts)()
            ' Row 0 is the Cash account inserted above, renamed in place.
            Rows(form, "grdZaribTabaghat").Rows(0)("Name") = "Treasury"
            ' Values in column order: an id left to the database, the name, enabled, and initial
            ' amount 1000.
            Rows(form, "grdZaribTabaghat").Rows.Add(Nothing, "Bank", True, 1000)
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Assert.Equal("Treasury", Accounts.GetName(cash, Cs))
        Assert.Equal(1000.0, Database.Scalar("SELECT InitialAmount FROM Accounts WHERE Name = 'Bank'"))
        ' With two accounts now stored, the save writes the string True under EnableMultiAcounts.
        Assert.Equal("True", A.l.SettingValue("EnableMultiAcounts", ""))
    End Sub

    ' A stored setting's value changed in the raw settings grid.
    <Fact>
    Public Sub RawSettingsEditorStoresTheChangedValue()
        ' The setting is stored first, so the grid has a ChartType row to edit.
        Settings.SetSettingValue("ChartType", "Pie", 1, Cs)
        Using form As mngAllSettings = Opened(Of mngAllSettings)()
            ' The value is changed in the grid's bound table.
            Rows(form, "GridControl1").Select("VName = 'ChartType'")(0)("VValue") = "Bar"
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Assert.Equal("Bar", A.l.SettingValue("ChartType", ""))
    End Sub

    ' A value cleared in the raw settings grid fails to save when closing with Yes: the error is
    ' shown and the window stays open with the edit.
    <Fact>
    Public Sub RawSettingsEditorStaysOpenWithItsEditWhenTheSaveOnClosingFails()
        Settings.SetSettingValue("ChartType", "Pie", 1, Cs)
        Using form As mngAllSettings = Opened(Of mngAllSettings)()
            Dim cleared As DataRow = Rows(form, "GridControl1").Select("VName = 'ChartType'")(0)
            ' DBNull leaves the setting without a value, and the save below then fails.
            cleared("VValue") = DBNull.Value
            ' HasChanges is private; setting it makes closing ask whether to save.
            form.GetType().GetField("HasChanges", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, True)
            ' This Answer returns the titles of the windows shown, in order, each answered Yes:
            ' first the save question, then the failure message.
            Assert.Equal({"ذخیره‌ی تغییرات", "عملیات ناموفق"}, Dialogs.Answer(Sub() form.Close(), Sub(window) window.DialogResult = DialogResult.Yes))
            Assert.True(form.Visible)
            ' The row stays Modified, so the cleared value is still in the grid.
            Assert.Equal(DataRowState.Modified, cleared.RowState)
            ' Closing again with No discards the edit, so the stored value stays Pie.
            Dialogs.Answer(DialogResult.No, Sub() form.Close())
        End Using
        Assert.Equal("Pie", A.l.SettingValue("ChartType", ""))
    End Sub

    ' A dues kind added in the grid, then two kinds merged into the first, with their dues.
    <Fact>
    Public Sub DuesKindsAreAddedAndMergedWithTheirDues()
        Using form As mngDuesKinds = Opened(Of mngDuesKinds)()
            Dim kind As DataRow = Rows(form, "grdDuesKinds").NewRow()
            ' Type 1 and no penalty are set on the new row before it is added.
            kind("DuesTypeID") = 1
            kind("Title") = "Water"
            kind("HavePenalty") = False
            Rows(form, "grdDuesKinds").Rows.Add(kind)
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Dim water As Integer = CInt(Database.Scalar("SELECT Id FROM DuesKind WHERE Title = 'Water'"))
        ' Gas is inserted directly with one dues row of 10, so the merge has dues to move.
        Dim gas As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID, IsSystematic, HavePenalty) VALUES ('Gas', 1, 0, 0)")
        Database.Insert("INSERT INTO Dues (DuesKindID, Amount) VALUES (?, 10)", gas)
        Using form As mngDuesKinds = Opened(Of mngDuesKinds)()
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "GridViewDuesKinds")
            ' Only the two kinds are selected, and the merge asks once, answered Yes.
            view.ClearSelection()
            view.SelectRow(view.LocateByValue("KindID", water))
            view.SelectRow(view.LocateByValue("KindID", gas))
            Assert.Equal(1, Click(form, "btnMergeKinds"))
        End Using
        ' Either kind may survive: exactly one of the two remains, and the dues row must now point
        ' at it.
        Dim kept As Object = Database.Scalar("SELECT Id FROM DuesKind WHERE Id IN (?, ?)", water, gas)
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM DuesKind WHERE Id IN (?, ?)", water, gas))
        Assert.Equal(CLng(kept), CLng(Database.Scalar("SELECT DuesKindID FROM Dues")))
    End Sub

    ' A dues kind deleted from the grid takes its profile and virtual-account links along.
    <Fact>
    Public Sub DeletedDuesKindLeavesNoLinks()
        ' A kind with a penalty, linked to a penalty profile in group 1, so the delete has a link
        ' to remove.
        Dim kind As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID, IsSystematic, HavePenalty) VALUES ('Fee', 3, 0, 1)")
        Dim penalty As Integer = PenaltyProfiles.CreatePenaltyProfile(New PenaltyProfile With {.Title = "Late"}, 1, Cs)
        PenaltyProfiles.SetPenaltyProfileForDuesTypeAndKindInGroups(penalty, 1, New List(Of PenaltyProfileForDuesTypeAndKindInGroups) From {New PenaltyProfileForDuesTypeAndKindInGroups With {.Active = True, .DuesKindID = kind}}, 1, Cs)
        Using form As mngDuesKinds = Opened(Of mngDuesKinds)()
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "GridViewDuesKinds")
            ' The kind is focused before the delete, which asks once. Afterwards the profile has
            ' no links left.
            view.FocusedRowHandle = view.LocateByValue("KindID", kind)
            Assert.Equal(1, Click(form, "btnDelete"))
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM DuesKind WHERE Id = ?", kind))
        Assert.Empty(PenaltyProfiles.GetPenaltyProfileForDuesTypeAndKindInGroups(Cs, penalty, 0, 0, 0))
    End Sub

    ' A penalty profile whose date range ends before it begins is refused, and stored once the
    ' range is right; the amount boxes a percent profile leaves empty count as 0.
    <Fact>
    Public Sub PenaltyProfileIsStoredOnlyWithItsDatesInOrder()
        Using form As mngPenaltyProfileEdit = Opened(Of mngPenaltyProfileEdit)()
            Part(Of TextEdit)(form, "txtTilte").Text = "Late"
            ' A 2 percent profile with both date limits switched on, so both dates take part in
            ' the check.
            Part(Of SpinEdit)(form, "spnedtPercent").EditValue = 2
            Part(Of CheckEdit)(form, "chkValidDateFromOn").Checked = True
            Part(Of CheckEdit)(form, "chkValidDateToOn").Checked = True
            ' From 1403/06/01 to 1403/01/01 the range ends before it begins, so the save shows one
            ' message and stores nothing.
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerValidDateFrom").PersianText.Text = "1403/06/01"
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerValidDateTo").PersianText.Text = "1403/01/01"
            Assert.Equal(1, Click(form, "btnSaveChanges"))
            Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM PenaltyProfile"))
            ' With the end moved to 1403/12/29, the save goes through without a message.
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerValidDateTo").PersianText.Text = "1403/12/29"
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        ' The SQL joins the end date, percent and amount: the percent 2 comes back as 2.0 and the
        ' empty amount as 0.0.
        Assert.Equal("1403/12/29|2.0|0.0", Database.Scalar("SELECT ValidDateTo || '|' || Percent || '|' || Amount FROM PenaltyProfile WHERE Title = 'Late'"))
    End Sub

    ' An encouragement profile for payments before a day of the month.
    <Fact>
    Public Sub EncouragementProfileIsStoredWithItsReward()
        Dim id As Integer
        Using form As mngEncouragementProfileEdit = Opened(Of mngEncouragementProfileEdit)()
            Part(Of TextEdit)(form, "txtTilte").Text = "Early"
            ' The toggle turns the reward on, with 5 percent for payments made up to day 10 of the
            ' month.
            Part(Of ToggleSwitch)(form, "tsPaidToDateOn").IsOn = True
            Part(Of SpinEdit)(form, "spnedtPaidToDatePercent").EditValue = 5
            Part(Of SpinEdit)(form, "spnedtPaidToDateDay").EditValue = 10
            Assert.Equal(0, Click(form, "btnSaveChanges"))
            ' The id is read from the form after saving and before it is disposed.
            id = form.EncouragementProfileID
        End Using
        Dim profile As EncouragementProfile = EncouragementProfiles.GetEncouragementProfile(id, Cs)
        Assert.Equal("Early", profile.Title)
        Assert.True(profile.PaidToDate)
        Assert.Equal(5.0, CDbl(profile.PaidToDatePercent))
        Assert.Equal(10, CInt(profile.PaidToDateDay))
    End Sub

    ' The units a cost kind is divided over, chosen from the group's units.
    <Fact>
    Public Sub UnitsInvolvedWithACostKindAreStored()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Lift', 2)")
        ' Two units in group 1, of which only the second is chosen, so the stored set differs from
        ' all units.
        Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('1', 1)")
        Dim second As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('2', 1)")
        Using form As mngUnitsInvolvedWithExpenseType = Opened(Of mngUnitsInvolvedWithExpenseType)(Sub(f) f.CostKindID = kind)
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "grdviewUnit")
            view.ClearSelection()
            view.SelectRow(view.LocateByValue("UnitId", second))
            ' The chosen row shows its group title, unit name and tenant status, joined by |.
            Assert.Equal("مجتمع|2|پر", String.Join("|", {"UnitgroupTitle", "UnitTitle", "TenantStatusTitle"}.Select(Function(field) view.GetRowCellDisplayText(view.LocateByValue("UnitId", second), field))))
            ' The save shows one message, answered OK.
            Assert.Equal(1, Click(form, "btnSave", DialogResult.OK))
        End Using
        ' Only the second unit is stored for the kind in group 1, and reopening selects it again.
        Assert.Equal(second, Assert.Single(ExpenseTypeUnit.GetUnitsInvolvedWithExpenseType(kind, 1, Cs)).UnitIdnew)
        Using form As mngUnitsInvolvedWithExpenseType = Opened(Of mngUnitsInvolvedWithExpenseType)(Sub(f) f.CostKindID = kind)
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "grdviewUnit")
            Assert.True(view.IsRowSelected(view.LocateByValue("UnitId", second)))
        End Using
    End Sub

    ' The program's settings saved and read back by the settings form, the complex renamed,
    ' and the reminder and quick-access panel settings stored where the main window reads them.
    <Fact>
    Public Sub SettingsAreStoredWhereTheProgramReadsThemAndShownAgain()
        Dim account As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        Using form As mngSetting = Opened(Of mngSetting)()
            Part(Of TextEdit)(form, "txtComplexName").Text = "Sunrise"
            Part(Of TextEdit)(form, "txtComplexCashier").Text = "Cashier"
            ' Both account combos take the new Bank account's id.
            Part(Of ImageComboBoxEdit)(form, "cmbTargetAccount").EditValue = account
            Part(Of ImageComboBoxEdit)(form, "cmbAccounts").EditValue = account
            Part(Of ToggleSwitch)(form, "tsAlwaysShowMainDockPanels").IsOn = True
            Part(Of ToggleSwitch)(form, "tsReminder4IssuedCheques").IsOn = False
            Part(Of RadioGroup)(form, "rdgrpRemainigCalcMethod").SelectedIndex = 1
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        ' The complex name is stored as group 1's name.
        Assert.Equal("Sunrise", Groups.GetGroupName(1, Cs))
        Assert.Equal(A.i.hh(14471), A.l.SettingValue("ShowQuickAccessDockPanels", ""))
        Assert.Equal(A.i.hh(14568), A.l.SettingValue("Reminder4IssuedCheques", ""))
        Using form As mngSetting = Opened(Of mngSetting)()
            Assert.Equal("Sunrise", Part(Of TextEdit)(form, "txtComplexName").Text)
            Assert.True(Part(Of ToggleSwitch)(form, "tsAlwaysShowMainDockPanels").IsOn)
            Assert.False(Part(Of ToggleSwitch)(form, "tsReminder4IssuedCheques").IsOn)
            ' The incoming-cheques reminder, which the test never touches, reads back as on.
            Assert.True(Part(Of ToggleSwitch)(form, "tsReminder4IncomingCheques").IsOn)
            Assert.Equal(1, Part(Of RadioGroup)(form, "rdgrpRemainigCalcMethod").SelectedIndex)
            Assert.Equal(account, Part(Of ImageComboBoxEdit)(form, "cmbAccounts").EditValue)
            ' The cloud server's second button, answered Yes, clears the chosen server's stored sign-in.
            Settings.SetSettingValue("GoogleRefreshToken", "token", 1, Cs)
            Part(Of ComboBoxEdit)(form, "cmbCloudServer").SelectedIndex = 1
            ' PressButton presses the combo's second button, at index 1, and its one question is
            ' answered Yes.
            Assert.Equal(1, Dialogs.Answer(DialogResult.Yes, Sub() PressButton(Part(form, "cmbCloudServer"), 1)))
        End Using
        ' The fallback unset would come back if the setting were missing, so the empty string
        ' shows it was stored empty.
        Assert.Equal("", A.l.SettingValue("GoogleRefreshToken", "unset"))
    End Sub

    ' A floor's coefficient in the complex.
    <Fact>
    Public Sub FloorCoefficientIsStoredForTheGroup()
        Using form As mngZaribTabaghat = Opened(Of mngZaribTabaghat)()
            Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1
            ' Stage 2 with coefficient 1.5 for group 1, in the grid's column order.
            Rows(form, "grdZaribTabaghat").Rows.Add(2, 1.5, 1)
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Assert.Equal(1.5, Database.Scalar("SELECT StageValue FROM CoefficientStage WHERE GroupID = 1 AND StageNO = 2"))
    End Sub

    ' A repeated stage is refused; once corrected, the save sends only what is not stored yet.
    <Fact>
    Public Sub FloorCoefficientsAreSavedAgainAfterARefusedStage()
        Using form As mngZaribTabaghat = Opened(Of mngZaribTabaghat)()
            Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1
            Rows(form, "grdZaribTabaghat").Rows.Add(2, 1.5, 1)
            ' A second row with the same stage 2 makes the save refuse with one message.
            Dim repeated As DataRow = Rows(form, "grdZaribTabaghat").Rows.Add(2, 1.8, 1)
            Assert.Equal(1, Click(form, "btnSaveChanges"))
            ' Moving the repeated row to stage 3 lets the next save pass, storing its 1.8 under
            ' stage 3.
            repeated("StageNo") = 3
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Assert.Equal(1.8, Database.Scalar("SELECT StageValue FROM CoefficientStage WHERE GroupID = 1 AND StageNO = 3"))
    End Sub

    ' The complex's charge formula; the winter charge renames the monthly charge's kind.
    <Fact>
    Public Sub ChargeFormulaIsStoredAndTheWinterChargeRenamesTheChargeKind()
        Using form As mngFormula = Opened(Of mngFormula)()
            Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1
            ' A constant charge of 500000 with the seasonal charge switched on, for group 1.
            Part(Of CheckEdit)(form, "chkUseConstCharge").Checked = True
            Part(Of TextEdit)(form, "txtConstChargeValue").Text = "500000"
            Part(Of ToggleSwitch)(form, "tsSeasonalCharge").IsOn = True
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Dim formula As MonthlyChargeFormulaSettings = MonthlyChargeFormula.GetFormula(1, Cs)
        Assert.True(formula.ConstantChargeOn)
        Assert.Equal(500000.0, formula.ConstantChargeAmount)
        ' Dues kind 1, the monthly charge's kind, now carries the winter title.
        Assert.Equal("هزینه فصل زمستان", DuesKinds.GetDuesKind(1, Cs).Title)
    End Sub

    ' The penalty profiles' settings, and a profile deleted from the list.
    <Fact>
    Public Sub PenaltyProfilesListKeepsItsSettingsAndDeletesAProfile()
        PenaltyProfiles.CreatePenaltyProfile(New PenaltyProfile With {.Title = "Late"}, 1, Cs)
        Using form As mngPenaltyProfiles = Opened(Of mngPenaltyProfiles)()
            ' The value is a Byte because Assert.Equal on the boxed EditValue below matches only a
            ' Byte 4, so reopening must give the stored value back as a Byte.
            Part(Of ImageComboBoxEdit)(form, "cmbPenaltyRecordingTimeTypeID").EditValue = CByte(4)
            Part(Of CheckEdit)(form, "chkUseRounding").Checked = True
            Part(Of TextEdit)(form, "txtRoundAmount").EditValue = "500"
            ' Saving the settings shows no message, and the delete asks once.
            Assert.Equal(0, Click(form, "btnSaveSettings"))
            Assert.Equal(1, Click(form, "btnDelete"))
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM PenaltyProfile"))
        ' The reopened list still shows the stored settings, though its only profile was deleted.
        Using form As mngPenaltyProfiles = Opened(Of mngPenaltyProfiles)()
            Assert.Equal(CByte(4), Part(Of ImageComboBoxEdit)(form, "cmbPenaltyRecordingTimeTypeID").EditValue)
            Assert.True(Part(Of CheckEdit)(form, "chkUseRounding").Checked)
            Assert.Equal("500", Part(Of TextEdit)(form, "txtRoundAmount").EditValue)
        End Using
    End Sub

    ' A dues kind linked in the complex to a penalty and to an encouragement profile; a
    ' stored link to a kind the tree does not list leaves the others ticked.
    <Fact>
    Public Sub ProfilesAreLinkedToADuesKindInTheGroup()
        Dim kind As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID, IsSystematic, HavePenalty) VALUES ('Fee', 3, 0, 1)")
        Dim penalty As Integer = PenaltyProfiles.CreatePenaltyProfile(New PenaltyProfile With {.Title = "Late"}, 1, Cs)
        Dim encouragement As Integer = EncouragementProfiles.CreateEncouragementProfile(New EncouragementProfile With {.Title = "Early"}, 1, Cs)
        Using form As mngPenaltyProfileDuesKinds = Opened(Of mngPenaltyProfileDuesKinds)(Sub(f) f.PenaltyProfileId = penalty)
            Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1
            ' Group 1 is chosen before the kind is ticked and saved.
            Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfPenaltyProfile").FindNodeByFieldValue("DuesKindID", kind).Checked = True
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        Using form As mngEncouragementProfileDuesKinds = Opened(Of mngEncouragementProfileDuesKinds)(Sub(f) f.EncouragementProfileId = encouragement)
            Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1
            Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfEncouragementProfile").FindNodeByFieldValue("trlscolDuesKindId", kind).Checked = True
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        ' Each profile holds exactly one link in group 1, to the new kind.
        Assert.Equal(kind, Assert.Single(PenaltyProfiles.GetPenaltyProfileForDuesTypeAndKindInGroups(Cs, penalty, 1, 0, 0)).DuesKindID)
        Assert.Equal(kind, Assert.Single(EncouragementProfiles.GetEncouragementProfileForDuesTypeAndKindInGroups(Cs, encouragement, 1, 0, 0)).DuesKindID)
        ' A kind of type 5, which the tree does not list, is linked ahead of the listed kind.
        Dim unlisted As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID, IsSystematic, HavePenalty) VALUES ('Other', 5, 0, 0)")
        EncouragementProfiles.SetEncouragementProfileForDuesTypeAndKindInGroups(encouragement, 1, {unlisted, kind}.Select(Function(id) New EncouragementProfileForDuesTypeAndKindInGroups With {.Active = True, .DuesKindID = id}).ToList(), 1, Cs)
        Using form As mngEncouragementProfileDuesKinds = Opened(Of mngEncouragementProfileDuesKinds)(Sub(f) f.EncouragementProfileId = encouragement)
            ' Choosing the group loads the stored links without any message.
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() Part(Of GroupSelector)(form, "GroupSelector1").EditValue = 1))
            ' The listed kind stays ticked, though the link stored before it has no node.
            Assert.True(Part(Of DevExpress.XtraTreeList.TreeList)(form, "trlsDuesOfEncouragementProfile").FindNodeByFieldValue("trlscolDuesKindId", kind).Checked)
        End Using
    End Sub

    ' The encouragement profiles' list shows a profile and deletes it.
    <Fact>
    Public Sub EncouragementProfilesListDeletesAProfile()
        EncouragementProfiles.CreateEncouragementProfile(New EncouragementProfile With {.Title = "Early"}, 1, Cs)
        Using form As mngEncouragementProfiles = Opened(Of mngEncouragementProfiles)()
            ' The list shows the one profile, and the delete asks once.
            Assert.Equal(1, Rows(form, "grdEncouragementProfile").Rows.Count)
            Assert.Equal(1, Click(form, "btnDelete"))
        End Using
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM EncouragementProfile"))
    End Sub

    ' A cost kind added in the grid, and how it is divided among the complex's units set
    ' through its division method button, which opens nothing before the kind is saved.
    <Fact>
    Public Sub CostKindIsAddedAndItsDivisionMethodSet()
        Using form As mngCostKinds = Opened(Of mngCostKinds)()
            Dim kind As DataRow = Rows(form, "grdHazinehKind").NewRow()
            kind("CostTypeId") = 2
            kind("Title") = "Lift"
            Rows(form, "grdHazinehKind").Rows.Add(kind)
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(form, "GridViewCostKind")
            ' The unsaved row is focused, and its division button shows no message.
            view.FocusedRowHandle = view.LocateByValue("Title", "Lift")
            Assert.Equal(0, Click(form, "btnHowDevide"))
            Assert.Equal(0, Click(form, "btnSaveChanges"))
            ' After saving, the kind is focused again, so the button works on the stored kind.
            view.FocusedRowHandle = view.LocateByValue("Title", "Lift")
            ' PerformClick opens the division window. The callback receives it, sets Metrazh to
            ' 100 on its AllUnit row and presses its save button.
            Dialogs.Answer(Sub() Part(Of SimpleButton)(form, "btnHowDevide").PerformClick(),
                           Sub(method)
                               Rows(method, "grdMethod").Select("UnitSet = 'AllUnit'")(0)("Metrazh") = 100
                               Part(Of SimpleButton)(method, "btnSave").PerformClick()
                           End Sub)
        End Using
        Dim id As Integer = CInt(Database.Scalar("SELECT Id FROM CostKind WHERE Title = 'Lift'"))
        Assert.Equal(2, CInt(Database.Scalar("SELECT CostTypeID FROM CostKind WHERE Id = ?", id)))
        ' The division is stored per kind and group, here group 1, under ByMetrazhForAllUnit.
        Assert.Equal(100, CInt(Database.Scalar("SELECT ByMetrazhForAllUnit FROM ExpenseTypeDivisionMethod WHERE CostKindID = ? AND GroupID = 1", id)))
    End Sub

    ' The receipt rules; the next receipt number and the bank wage's cost kind, the built-in
    ' one shown by its title, are stored where the receipts and the payments read them.
    <Fact>
    Public Sub ReceiptRulesAreStoredWhereReceiptsAndPaymentsReadThem()
        Const wage As Integer = 902
        Using form As mngRecPaySetting = Opened(Of mngRecPaySetting)()
            Part(Of SpinEdit)(form, "spnedtNextResid").EditValue = 25
            Part(Of ToggleSwitch)(form, "tsMustPayAllDues").IsOn = True
            ' Given the kind's id, the selector's inner search box must show that kind's title.
            Part(Of CostKindSelector)(form, "CostKindSelectorKarmozd").EditValue = wage
            Assert.Equal("کارمزد بانکی", Part(Of SearchLookUpEdit)(Part(form, "CostKindSelectorKarmozd"), "SearchLookUpEditCostKind").Text)
            Assert.Equal(0, Click(form, "btnSave"))
        End Using
        ' The next receipt number is stored as the string 25 under LastResid, and the kind's id as
        ' a string under KeyCostKindIdKarmozd.
        Assert.Equal("25", A.l.SettingValue("LastResid", ""))
        Assert.Equal(CStr(wage), A.l.SettingValue("KeyCostKindIdKarmozd", ""))
        Using form As mngRecPaySetting = Opened(Of mngRecPaySetting)()
            ' Reopening reads both values back into the form.
            Assert.True(Part(Of ToggleSwitch)(form, "tsMustPayAllDues").IsOn)
            Assert.Equal(wage, Part(Of CostKindSelector)(form, "CostKindSelectorKarmozd").EditValue)
        End Using
    End Sub

    ' A cost kind's usage price ranges; a range starting inside the one before it is refused.
    <Fact>
    Public Sub UsagePriceRangesAreStoredOnlyWhenTheyDoNotOverlap()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID, IsSystematic) VALUES ('Water', 2, 0)")
        Using form As mngCostPriceRange = Opened(Of mngCostPriceRange)(Sub(f) f.CostKindId = kind)
            ' Columns: an id left to the database, the kind, from, to, price and a last 0. The
            ' second range starts at 50, inside 0 to 100.
            Rows(form, "grdCostPriceRanges").Rows.Add(Nothing, kind, 0, 100, 1000, 0)
            Rows(form, "grdCostPriceRanges").Rows.Add(Nothing, kind, 50, 200, 2000, 0)
            ' The overlap is refused with one message, and neither range is stored.
            Assert.Equal(1, Click(form, "btnSaveChanges"))
            Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM CostPriceRange"))
            ' A second range starting at 100, where the first ends, is accepted, and both ranges
            ' are stored.
            Rows(form, "grdCostPriceRanges").Rows(1)("RangeFrom") = 100
            Assert.Equal(0, Click(form, "btnSaveChanges"))
        End Using
        Assert.Equal(2L, Database.Scalar("SELECT COUNT(*) FROM CostPriceRange WHERE CostKindID = ?", kind))
    End Sub

End Class
