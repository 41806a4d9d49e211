''' <summary>
''' Lets an operator lock part of a selected person's credit and release earlier locks. Choosing a
''' person, directly or by double-clicking a row of the locked-credits grid, runs LoadData. LoadData
''' fills the credit boxes, the unit selector, three tree lists (credits to lock, current locks,
''' released locks) and the grid. The lock-amount column of trlsCredits2Lock and an optional custom
''' amount are both checked by CheckRemaining. It recomputes the free credit into txtNewCredit and
''' runs after cell edits, node double-clicks and custom-value changes. btnLock and btnUnlock write
''' through Core.Access.CreditLockUnlock and then call LoadData again, so every view is reread from
''' the database.
''' </summary>
Public Class optCreditLockUnlonk
    Private Sub LoadData(ByVal PersonID As Integer)
        ' The person's total credit is shown as the starting figure. CheckRemaining and the
        ' auto-distribution in LoadUserUnits_withConifg parse this text back into a number.
        Dim p As Core.Access.Person = Core.Access.Persons.GetPerson(PersonID, Common.Database.ConnectionString)
        RunOnUIThread(Me.txtOldCredit, Sub() Me.txtOldCredit.Text = p.Credit)

        ' Unit -1 and the _NotSet lock type are passed as filter arguments. The result goes to
        ' txtLockedBefore, which every remaining-credit calculation subtracts from the credit.
        Dim plocked As Double = Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonID, -1, Core.CreditLockType._NotSet, Common.Database.ConnectionString, "")
        RunOnUIThread(Me.txtLockedBefore, Sub() Me.txtLockedBefore.Text = plocked)

        ' The suggested-locks tree is rebuilt only when this setting is exactly the string "True";
        ' otherwise trlsCredits2Lock is left as it is.
        If Common.GetConfig("allow-change-users-the-lock-of-themselves_ltlockUnlock", "False") = "True" Then
            LoadUserUnits_withConifg(PersonID)
        End If

        Me.PersonUnitSelector1.LoadData(PersonID)

        LoadPersonLocked(PersonID)

        LoadPersonUnlocked(PersonID)

        ' Runs after the trees are filled so txtNewCredit reflects the new rows and the current
        ' custom amount.
        CheckRemaining(CalcEditCustomValue.Value)

        ' Person id 0 is passed, the same query as the Load handler, so the grid is refreshed on
        ' every reload.
        Dim tblLocked As DataTable = Core.Access.CreditLockUnlock.GetLockedCredits(0, Common.Database.ConnectionString, "", "")
        grdLockedCredis.DataSource = tblLocked

        grdviewLockedCredits.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Node values are positional and must match the tree's column order. The first value is the
    ''' lock id, which btnUnlock reads back through trlsLockedId.
    ''' </summary>
    Private Sub LoadPersonLocked(ByVal PersonID As Integer)
        Me.trlsLockCredits2Unlock.Nodes.Clear()
        ' The adds are bracketed by Begin/EndUnboundLoad so the tree updates once after all nodes
        ' are in, not once per node.
        Me.trlsLockCredits2Unlock.BeginUnboundLoad()
        Dim tbl As DataTable = Core.Access.CreditLockUnlock.GetLockedCredits(PersonID, Common.Database.ConnectionString, "", "")
        For Each row As DataRow In tbl.Rows
            Me.trlsLockCredits2Unlock.Nodes.Add(New Object() {row("id"), row("lock_type"), row("نام گروه"), row("واحد"), row("amount")})
        Next
        Me.trlsLockCredits2Unlock.EndUnboundLoad()
    End Sub

    ''' <summary>
    ''' Same pattern as LoadPersonLocked, with three more columns for lock date, release reason and
    ''' release date.
    ''' </summary>
    Private Sub LoadPersonUnlocked(ByVal PersonID As Integer)
        Me.trlsUnlockedCredits.Nodes.Clear()
        Me.trlsUnlockedCredits.BeginUnboundLoad()
        Dim tbl As DataTable = Core.Access.CreditLockUnlock.GetUnLockedCredits(PersonID, Common.Database.ConnectionString, "", "")
        For Each row As DataRow In tbl.Rows
            Me.trlsUnlockedCredits.Nodes.Add(New Object() {row("id"), row("lock_type"), row("نام گروه"), row("واحد"), row("amount"), row("lock_date"), row("علت_آزادسازی"), row("unlock_date")})
        Next
        Me.trlsUnlockedCredits.EndUnboundLoad()
    End Sub

    ''' <summary>
    ''' For each unit of the person, compares a configured required amount with what is already
    ''' locked for that unit and lock type, and adds a node only when the locked amount is short.
    ''' Node values are type byte (1 or 2), group, unit, unit id, required, already locked, still to
    ''' lock, and a lock amount that starts at 0.
    ''' </summary>
    Private Sub LoadUserUnits_withConifg(ByVal PersonID As Integer)
        ' Both settings default to "0" and are converted to Double; each rule is applied only when
        ' its value is above zero.
        Dim PrivilegeCredit As Double = Common.GetConfig("require_credit", "0")
        Dim PrivilegeCreditByHouse As Double = Common.GetConfig("parent_house_units_must_have_credit", "0")

        Dim tblUnits As DataTable = Core.Access.PersonUnit.GetUnitsOfPerson(PersonID, Common.Database.ConnectionString, 0, True)
        Me.trlsCredits2Lock.Nodes.Clear()
        Me.trlsCredits2Lock.BeginUnboundLoad()
        For Each rowUnit As DataRow In tblUnits.Rows
            ' A residential unit can yield two nodes: type 1 for require_credit, and type 2 when
            ' this person is the unit's resident. A non-residential unit can only yield type 2.
            If rowUnit("خانه مسکونی") Then
                If PrivilegeCredit > 0 Then
                    Dim locked = Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonID, rowUnit("شناسه واحد"), Core.CreditLockType.LockType_NOT_TAKED_ROOMMATE, Common.Database.ConnectionString, "")
                    If locked < PrivilegeCredit Then
                        Me.trlsCredits2Lock.Nodes.Add(New Object() {Convert.ToByte(1), rowUnit("نام گروه"), rowUnit("واحد"), rowUnit("شناسه واحد"), PrivilegeCredit, locked, PrivilegeCredit - locked, 0})
                    End If
                End If

                ' Resolves the unit's resident to a person id and compares it with PersonID, so
                ' the parent-house rule applies only to the person's own residence.
                If Core.Access.PersonUnit.GetPersonID(Core.Access.PersonUnit.GetResident(rowUnit("شناسه واحد"), Common.Database.ConnectionString), Common.Database.ConnectionString) = PersonID And PrivilegeCreditByHouse > 0 Then
                    Dim locked = Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonID, rowUnit("شناسه واحد"), Core.CreditLockType.LockType_NOT_TAKED_PARENTHOUSE, Common.Database.ConnectionString, "")
                    If locked < PrivilegeCreditByHouse Then
                        Me.trlsCredits2Lock.Nodes.Add(New Object() {Convert.ToByte(2), rowUnit("نام گروه"), rowUnit("واحد"), rowUnit("شناسه واحد"), PrivilegeCreditByHouse, locked, PrivilegeCreditByHouse - locked, 0})
                    End If
                End If
            ElseIf rowUnit("خانه مسکونی") = False And PrivilegeCreditByHouse > 0 Then
                Dim locked = Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonID, rowUnit("شناسه واحد"), Core.CreditLockType.LockType_NOT_TAKED_PARENTHOUSE, Common.Database.ConnectionString, "")
                If locked < PrivilegeCreditByHouse Then
                    Me.trlsCredits2Lock.Nodes.Add(New Object() {Convert.ToByte(2), rowUnit("نام گروه"), rowUnit("واحد"), rowUnit("شناسه واحد"), PrivilegeCreditByHouse, locked, PrivilegeCreditByHouse - locked, 0})
                End If
            End If
        Next
        Me.trlsCredits2Lock.EndUnboundLoad()
        ' Free credit is the credit minus what is already locked. Each node, in tree order, takes
        ' its full to-lock value if it fits, otherwise whatever is left. Example: credit 500,
        ' locked 100, nodes needing 300 and 250. The first gets 300, leaving 100; the second gets
        ' 100; txtNewCredit shows 0.
        Dim remaining As Double = Convert.ToDouble(Me.txtOldCredit.Text) - Convert.ToDouble(Me.txtLockedBefore.Text)
        Dim last As Integer = Me.trlsCredits2Lock.Nodes.Count - 1
        For i As Integer = 0 To last
            If Me.trlsCredits2Lock.Nodes(i)(trlscolToLock) <= remaining Then
                Me.trlsCredits2Lock.Nodes(i)(trlscolLockAmount) = Me.trlsCredits2Lock.Nodes(i)(trlscolToLock)
            Else
                Me.trlsCredits2Lock.Nodes(i)(trlscolLockAmount) = remaining
            End If
            remaining -= Me.trlsCredits2Lock.Nodes(i)(trlscolLockAmount)
        Next
        Me.txtNewCredit.Text = remaining
    End Sub

    ''' <summary>
    ''' Each group becomes one combo item, and the same item object is added to all three repository
    ''' lists.
    ''' </summary>
    Private Sub optCreditLockUnlonk_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim lstGroup As List(Of Core.Access.Group) = Core.Access.Groups.GetGroups(Common.Database.ConnectionString, 0)
        For i As Integer = 0 To lstGroup.Count - 1
            Dim ci As New DevExpress.XtraEditors.Controls.ImageComboBoxItem With {.Description = lstGroup(i).Name, .Value = lstGroup(i).Id}
            Me.RepositoryItemImageComboBoxGroup.Items.Add(ci)
            Me.RepositoryItemImageComboBoxGroup2.Items.Add(ci)
            Me.RepositoryItemImageComboBoxGroup3.Items.Add(ci)
        Next

        ' Changing this selector raises EditValueChanged, which drives LoadData.
        Me.PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, Core.PersonType.All, True, Core.PersonType.All, True, False)
        ' The custom-lock group stays disabled until chkCustom is checked (see
        ' chkCustom_CheckedChanged).
        Me.lcgCustom.Enabled = False
        ' With a single group the group column adds nothing, so it is hidden.
        If lstGroup.Count = 1 Then
            Me.colGroupName.Visible = False
        End If
        Dim tblLocked As DataTable = Core.Access.CreditLockUnlock.GetLockedCredits(0, Common.Database.ConnectionString, "", "")
        grdLockedCredis.DataSource = tblLocked

        grdviewLockedCredits.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Toggles the focused node's lock amount. If it is 0, it is set to the to-lock value, or to
    ''' the free credit in txtNewCredit when that is smaller; otherwise it is reset to 0. Example:
    ''' to-lock 200 with txtNewCredit 150 sets the amount to 150.
    ''' </summary>
    Private Sub trlsCredits2Lock_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles trlsCredits2Lock.DoubleClick
        If Not IsNothing(Me.trlsCredits2Lock.FocusedNode) Then
            If Me.trlsCredits2Lock.FocusedNode(trlscolLockAmount) = 0 Then
                If Me.txtNewCredit.Text >= Me.trlsCredits2Lock.FocusedNode(trlscolToLock) Then
                    Me.trlsCredits2Lock.FocusedNode(trlscolLockAmount) = Me.trlsCredits2Lock.FocusedNode(trlscolToLock)
                Else
                    Me.trlsCredits2Lock.FocusedNode(trlscolLockAmount) = Convert.ToDouble(Me.txtNewCredit.Text)
                End If
            Else
                Me.trlsCredits2Lock.FocusedNode(trlscolLockAmount) = 0
            End If

            ' Re-totals after the toggle so txtNewCredit matches the new amount.
            CheckRemaining(CalcEditCustomValue.Value)
        End If
    End Sub

    ''' <summary>
    ''' Remaining credit is recomputed from scratch on each call. It fails with a message if any row
    ''' locks more than its to-lock value, or if the total would go below zero. On success it writes
    ''' txtNewCredit and returns the validation provider's result, which a remaining credit of
    ''' exactly zero passes too.
    ''' </summary>
    Private Function CheckRemaining(ByVal NewValue As Double) As Boolean
        Try
            Dim remaining As Double = Convert.ToDouble(Me.txtOldCredit.Text) - Convert.ToDouble(Me.txtLockedBefore.Text)
            Dim last As Integer = Me.trlsCredits2Lock.Nodes.Count - 1
            For i As Integer = 0 To last
                ' Rows are checked one at a time. The first over-limit row ends the check before
                ' txtNewCredit is written.
                If Me.trlsCredits2Lock.Nodes.Item(i)(trlscolLockAmount) > Me.trlsCredits2Lock.Nodes.Item(i)(trlscolToLock) Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("مقدار اعتبار قابل قفل کوچتر از مقداری که به قفل دلخواه انتخاب شده است می باشد", "خطا")
                    Return False
                Else
                    remaining = remaining - Me.trlsCredits2Lock.Nodes(i)(trlscolLockAmount)
                End If
            Next

            ' NewValue comes in as a parameter because the EditValueChanging handler must check a
            ' proposed value before the editor stores it.
            If Me.chkCustom.Checked And NewValue > 0 Then
                remaining = remaining - NewValue
            End If

            If remaining < 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("مقدار اعتبار قابل قفل کوچتر از مقداری که به قفل دلخواه انتخاب شده است می باشد", "خطا")
                Return False
            End If

            Me.txtNewCredit.Text = remaining
            Return Me.DxValidationProvider1.Validate OrElse remaining = 0
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در برنامه", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    Private Sub trlsCredits2Lock_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles trlsCredits2Lock.CellValueChanged
        ' The result is ignored here, so an over-limit edit stays in the cell but has been
        ' reported.
        CheckRemaining(CalcEditCustomValue.Value)
    End Sub

    Private Sub btnLock_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLock.Click
        Try
            ' A custom lock needs a lock type. Lock types below 3 also need a unit chosen in
            ' PersonUnitSelector1.
            If Me.chkCustom.Checked And Me.CalcEditCustomValue.Value > 0 Then
                If Me.cmbLockType.SelectedIndex = -1 Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("لطفا نوع قفل مورد نظر خود را انتخاب نمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                If Me.cmbLockType.EditValue < Convert.ToByte(3) Then '//اگر نوع قفل، عوارض خودرو نباشد یک واحد را باید انتخاب کند
                    If Me.PersonUnitSelector1.EditValue < 1 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("لطفا واحد مورد نظر خود را انتخاب نمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
            End If

            ' Nothing is written unless a person is selected (EditValue above 0).
            If Me.PersonSelector1.EditValue > 0 Then
                ' Totals are checked again just before inserting, so nothing is written when the
                ' amounts no longer fit the free credit.
                If Not CheckRemaining(CalcEditCustomValue.Value) Then
                    Exit Sub
                End If
                Dim success As Boolean = False
                ' One lock record per node with a positive lock amount, using that node's unit id
                ' and type byte.
                For i As Integer = 0 To Me.trlsCredits2Lock.Nodes.Count - 1
                    '//ایجاد قفل برای سیستم نسخه قبل
                    If Me.trlsCredits2Lock.Nodes.Item(i)(trlscolLockAmount) > 0 Then
                        Core.Access.CreditLockUnlock.Insert(Me.PersonSelector1.EditValue, Me.trlsCredits2Lock.Nodes.Item(i)(trlscolUnitId), Me.trlsCredits2Lock.Nodes.Item(i)(Me.trlscolCreditLockType), Me.trlsCredits2Lock.Nodes.Item(i)(Me.trlscolLockAmount), Core.PersianTools.GetPersianDate(Date.Now), CurrentPerson.operator_name, Common.Database.ConnectionString)
                        success = True
                    End If
                Next

                ' The unit selector holds a person-unit id, which is resolved to UnitIdnew through
                ' GetPersonUnitEntity. With no unit chosen, unit 0 is stored.
                If Me.chkCustom.Checked And Me.CalcEditCustomValue.Value > 0 Then '//ایجاد قفل نسخه جدید
                    If Me.PersonUnitSelector1.EditValue > 0 Then '//ایجاد قفل بر اساس واحد
                        Dim unitID As Integer = Me.PersonUnitSelector1.EditValue
                        Dim unitEntity As DALAccess.EntityClasses.PersonUnitEntity = Core.Access.PersonUnit.GetPersonUnitEntity(unitID, Common.Database.ConnectionString)
                        Core.Access.CreditLockUnlock.Insert(Me.PersonSelector1.EditValue, unitEntity.UnitIdnew.Value, Me.cmbLockType.EditValue, CalcEditCustomValue.Value, Core.PersianTools.GetPersianDate(Date.Now), CurrentPerson.operator_name, Common.Database.ConnectionString)
                    Else
                        Core.Access.CreditLockUnlock.Insert(Me.PersonSelector1.EditValue, 0, Me.cmbLockType.EditValue, CalcEditCustomValue.Value, Core.PersianTools.GetPersianDate(Date.Now), CurrentPerson.operator_name, Common.Database.ConnectionString)
                    End If
                    success = True
                    ' Clears the custom amount so the next lock starts without one.
                    CalcEditCustomValue.EditValue = 0
                End If

                If success = True Then
                    LabelControl1.Text = "عملیات با موفقیت انجام شد"
                    FlyoutPanel1.ShowPopup()
                End If
                ' Reloads even when nothing was inserted, so the trees and credit figures match
                ' the database.
                LoadData(Me.PersonSelector1.EditValue)
            Else
                Dim msgResult = DevExpress.XtraEditors.XtraMessageBox.Show("لطفا سرپرست مورد نظر خود را انتخاب کنید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            Dim msgResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در برنامه", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the window state under the current user's registry options key, against the form's
    ''' name: "maximize" when maximized, otherwise "width,height".
    ''' </summary>
    Private Sub optCreditLockUnlonk_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Zenrerix\Options")
                key.SetValue("optCreditLockUnlonk", "maximize")
            End Using
        Else
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Zenrerix\Options")
                key.SetValue("optCreditLockUnlonk", String.Format("{0},{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Requires a non-empty reason and at least one checked node. Each checked node in the tree's
    ''' Nodes collection is released by its lock id.
    ''' </summary>
    Private Sub btnUnlock_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnlock.Click
        If Me.MemoEditUnlockReason.Text = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("لطفا علت آزادسازی را یادداشت کنید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        If Me.trlsLockCredits2Unlock.GetAllCheckedNodes.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("لطفا حداقل یک مورد را جهت آزادسازی انتخاب کنید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Try
            For i As Integer = 0 To Me.trlsLockCredits2Unlock.Nodes.Count - 1
                If Me.trlsLockCredits2Unlock.Nodes.Item(i).Checked = True Then
                    Core.Access.CreditLockUnlock.Unlock(Me.trlsLockCredits2Unlock.Nodes.Item(i)(trlsLockedId), Me.MemoEditUnlockReason.Text, Core.PersianTools.GetPersianDate(Date.Now), CurrentPerson.operator_name, Common.Database.ConnectionString)
                End If
            Next
            LabelControl1.Text = "آزادسازی با موفقیت انجام شد"
            FlyoutPanel1.ShowPopup()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در برنامه", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' Runs after the Try block even when a release fails, so the trees show which locks were
        ' actually released.
        LoadData(Me.PersonSelector1.EditValue)
    End Sub

    Private Sub chkCustom_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkCustom.CheckedChanged
        Me.lcgCustom.Enabled = chkCustom.Checked
    End Sub

    ''' <summary>
    ''' Shows "group name / unit" for the selected row of a SearchLookUpEdit. It leaves the text
    ''' unchanged when the edit value maps to no data row.
    ''' </summary>
    Private Sub Search_CalcEdit_CustomDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs)
        Dim edit As DevExpress.XtraEditors.SearchLookUpEdit = TryCast(sender, DevExpress.XtraEditors.SearchLookUpEdit)
        Dim i As Integer = edit.Properties.View.GetRowHandle(edit.Properties.GetIndexByKeyValue(edit.EditValue))
        If edit.Properties.View.IsDataRow(i) = False Then
            Return
        End If
        Dim row As DataRow = edit.Properties.View.GetDataRow(i)
        e.DisplayText = String.Format("{0} / {1}", Core.Access.Groups.GetGroupName(row("نام گروه"), Common.Database.ConnectionString), row("واحد"))
    End Sub

    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        ' Every change of the selected person reloads all views for that person.
        LoadData(Me.PersonSelector1.EditValue)
    End Sub

    Private Sub btnPrintList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintList.Click
        A.l.ShowPrintPreview(Me.grdLockedCredis, "قفل اعتبارات", 100, False)
    End Sub

    ''' <summary>
    ''' Selecting the row's person in PersonSelector1 triggers LoadData through EditValueChanged.
    ''' The form then switches to the unlock tab.
    ''' </summary>
    Private Sub grdviewLockedCredits_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles grdviewLockedCredits.DoubleClick
        If Me.grdviewLockedCredits.IsDataRow(Me.grdviewLockedCredits.FocusedRowHandle) Then
            Dim PersonID As Integer = Me.grdviewLockedCredits.GetFocusedRowCellValue("행위자아이디")
            Me.PersonSelector1.EditValue = PersonID
            Me.TabbedControlGroup1.SelectedTabPage = Me.lcgUnlock
        End If
    End Sub

    ''' <summary>
    ''' Cancelling the change keeps the old custom amount whenever CheckRemaining rejects the
    ''' proposed value. On success, txtNewCredit already reflects the new value.
    ''' </summary>
    Private Sub CalcEditCustomValue_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CalcEditCustomValue.EditValueChanging
        Try
            If Not CheckRemaining(e.NewValue) Then
                e.Cancel = True
            End If

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در برنامه", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
