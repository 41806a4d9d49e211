' Edits due records, either one record or several at once. SelectedIdsToEdit decides the mode in
' both Load and the save handler. With one id, Load reads the record into _Entity and fills every
' field. Saving then checks the amount against what was already paid and calls Dues.Modify with
' every field. With several ids, Load hides the per-record fields and shows an edit checkbox
' beside each shared field, and saving calls Dues.ModifyMultiple with zero or empty values for
' unchecked fields. DialogResult tells the caller the outcome: Yes after a save, No after Close.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses

Public Class optDueEdit
    ''' <summary>
    ''' The caller must fill this before the form loads. A Count of exactly 1 selects single-record
    ''' mode, and any other count, including zero, selects the multi-record layout and save path.
    ''' </summary>
    Public SelectedIdsToEdit As List(Of Integer)
    ''' <summary>
    ''' Assigned only in single-record mode during Load, and read only by the single-record branch
    ''' of the save handler.
    ''' </summary>
    Private _Entity As DueEntity

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
        ' No is returned here so the caller can tell a plain close from a save, which returns Yes.
        DialogResult = Windows.Forms.DialogResult.No
        Close()
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            ' Same split as in Load, so the fields read here match the layout Load built.
            If SelectedIdsToEdit.Count = 1 Then
                ' If the validation rules fail, nothing is saved and the form stays open, with no
                ' message from this handler.
                If DxValidationProvider1.Validate Then
                    If PersianDatePickerDate.PersianText.Text = "" Then
                        XtraMessageBox.Show("تاریخ معتبر نیست", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                    'ویرایش
                    If _Entity.PaidAmount > 0 Then
                        ' Amount warnings apply only when part of the due is already paid.
                        ' Example: Amount 1000 and PaidAmount 400. A new value of 800 asks once
                        ' because it is below 1000. A value of 300 asks twice because it is also
                        ' below 400. A value of 1200 asks the third question. Each prompt defaults
                        ' to Cancel, and any answer but Yes aborts before saving.
                        If Convert.ToInt64(CalcEditValue.EditValue) < _Entity.Amount Then
                            Dim res1 As DialogResult = XtraMessageBox.Show("مبلغ انتخاب شده کمتر از مبلغ مشخص شده در این رکورد است" & vbNewLine & "آیا میخواهید ویرایش شود؟", "پرداخت شده غیرصفر", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                            If res1 <> Windows.Forms.DialogResult.Yes Then
                                Exit Sub
                            End If
                            If _Entity.PaidAmount > Convert.ToInt64(CalcEditValue.EditValue) Then
                                Dim res2 As DialogResult = XtraMessageBox.Show("مبلغ انتخاب شده کمتر از مبلغ پرداخت شده برای این رکورد است" & vbNewLine & "آیا میخواهید ویرایش شود؟", "پرداخت نشده", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                                If res2 <> Windows.Forms.DialogResult.Yes Then
                                    Exit Sub
                                End If
                            End If
                        ElseIf Convert.ToInt64(CalcEditValue.EditValue) > _Entity.Amount Then
                            Dim res1 As DialogResult = XtraMessageBox.Show("مبلغ انتخاب شده از مبلغ مشخص شده در این رکورد بیشتر میباشد" & vbNewLine & "آیا میخواهید ویرایش شود؟", "پرداخت شده غیرصفر", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                            If res1 <> Windows.Forms.DialogResult.Yes Then
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Single mode sends every field, even unchanged ones, keyed by the only id in
                    ' the list. The deadline text is passed as shown, even when empty.
                    Dues.Modify(SelectedIdsToEdit(0), Convert.ToInt64(CalcEditValue.EditValue), CInt(DuesKindSelector1.EditValue), txtAdditionalTitle.Text, PersianDatePickerDate.PersianText.Text, MemoExEditComment.Text, PersonSelector1.EditValue, PersonUnitSelector1.EditValue,  'ضرب الاجل: 
                                     PersianDatePickerDeadlineDate.PersianText.Text, GroupSelector1.EditValue, chkNoPenalty.Checked, A.k.UserId, StrCon.ConnectionString)
                    ' Yes is returned only after Modify completes without throwing.
                    DialogResult = Windows.Forms.DialogResult.Yes
                    Close()
                End If
            Else
                ' One confirmation covers the whole batch, and any answer but Yes aborts with
                ' nothing saved.
                Dim res1 As DialogResult = XtraMessageBox.Show("آیا میخواهید تغییرات اعمال شده بروی رکورد‌های انتخاب شده اعمال شود؟", "تائیدیه عملیات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If res1 <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
                ' Zero is the value sent when the due kind is left unchanged. A checked box with
                ' no kind chosen (0) is rejected instead of being sent as zero.
                Dim intDuesKind As Integer = 0
                If chkEditDuesKind.Checked Then
                    If DuesKindSelector1.EditValue = 0 Then
                        XtraMessageBox.Show("نوع وجه به درستی انتخاب نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    Else
                        intDuesKind = DuesKindSelector1.EditValue
                    End If
                End If
                ' Stays empty when the title checkbox is unchecked. The other text fields below
                ' follow the same pattern.
                Dim strAddTitle As String = ""
                If chkEditAdditionalTitle.Checked Then
                    strAddTitle = txtAdditionalTitle.Text
                End If
                ' Only a positive value counts. Zero or a negative value in a checked box leaves
                ' this at 0. The checkbox handlers below keep increase and decrease from both
                ' being checked.
                Dim dblIncAmount As Double = 0
                If chkIncreaseAmount.Checked And CalcEditIncrementAmount.EditValue > 0 Then
                    dblIncAmount = CalcEditIncrementAmount.EditValue
                End If
                Dim dblDecAmount As Double = 0
                If chkDecreaseAmount.Checked And CalcEditDecrementAmount.EditValue > 0 Then
                    dblDecAmount = CalcEditDecrementAmount.EditValue
                End If
                ' A date is required only when its edit box is checked. An empty picker is then an
                ' error rather than being sent as empty.
                Dim strDate As String = ""
                If chkEditDate.Checked Then
                    If PersianDatePickerDate.PersianText.Text = "" Then
                        XtraMessageBox.Show("تاریخ به درستی انتخاب نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                    strDate = PersianDatePickerDate.PersianText.Text
                End If
                Dim strComment As String = ""
                If chkEditComment.Checked Then
                    strComment = MemoExEditComment.Text
                End If
                Dim strDeadlineDate As String = ""
                If chkEditDeadlineDate.Checked Then
                    strDeadlineDate = PersianDatePickerDeadlineDate.PersianText.Text
                End If
                ' VB converts the Boolean to the text "True" or "False". The variable stays empty
                ' when the box is unchecked.
                Dim strNoPenalty As String = ""
                If chkEditNoPenalty.Checked Then
                    strNoPenalty = chkNoPenalty.Checked
                End If
                Dues.ModifyMultiple(SelectedIdsToEdit, intDuesKind, strAddTitle, dblIncAmount, dblDecAmount, strDate, strComment, strDeadlineDate, strNoPenalty, A.k.UserId, StrCon.ConnectionString)
                DialogResult = Windows.Forms.DialogResult.Yes
                Close()
            End If
        Catch ex As Exception
            ' The data layer's error is recognised by its exact message text. That case gets its
            ' own dialog, and all other errors get the generic database message.
            If ex.Message = "وجه انتخاب شده قابل ویرایش نمیباشد" Then
                XtraMessageBox.Show("وجه صدور شده قابل ویرایش نمیباشد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format("{0}{1}", ERROR_DB, ex.Message), ERROR_SHOW_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    Private Sub optDueEdit_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Both selectors are loaded before the entity values are assigned below, so their
            ' EditValue can match a loaded item.
            GroupSelector1.LoadData(False, False, 0, False)
            DuesKindSelector1.LoadData()
            If SelectedIdsToEdit.Count = 1 Then
                'ویرایش
                _Entity = Dues.GetDueEntity(SelectedIdsToEdit(0), StrCon.ConnectionString)
                ' If the due has the kind stored under the Salary/DuesKind setting and a granted
                ' loan points to it, the selector is reloaded with system kinds so this kind can
                ' appear, then locked. The setting is converted with CDbl before comparing.
                If _Entity.DuesKindId = CDbl(A.l.SettingValue("Salary", "DuesKind")) Then
                    If GrantedLoans.GetLoanOfDues(_Entity.Id, StrCon.ConnectionString) > 0 Then
                        DuesKindSelector1.WithSystemDuesTypes = True
                        DuesKindSelector1.LoadData()
                        DuesKindSelector1.ReadOnly = True
                    End If
                End If
                ' Same locking rule for a due whose kind matches the Loan/DuesKind setting and
                ' that has prepayments linked to it.
                If _Entity.DuesKindId = CDbl(A.l.SettingValue("Loan", "DuesKind")) Then
                    If PrePayments.GetPrePaymentsOfDues(_Entity.Id, StrCon.ConnectionString) > 0 Then
                        DuesKindSelector1.WithSystemDuesTypes = True
                        DuesKindSelector1.LoadData()
                        DuesKindSelector1.ReadOnly = True
                    End If
                End If

                CalcEditValue.EditValue = _Entity.Amount
                DuesKindSelector1.EditValue = _Entity.DuesKindId
                txtAdditionalTitle.Text = _Entity.AdditionalTitle
                PersianDatePickerDate.PersianText.Text = _Entity.DuesDate
                MemoExEditComment.Text = _Entity.Comments
                GroupSelector1.EditValue = _Entity.GroupId

                ' Without a unit the person list uses the default scheme with no unit. Otherwise
                ' it uses a custom scheme scoped to the due's unit.
                If IsNothing(_Entity.UnitIdnew) Then
                    PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, " -کلیه کاربران - ", 0, 0, 0, False, PersonType.Unknown, True, PersonType.Unknown, True, False)
                Else
                    PersonSelector1.LoadData(PersonListScheme.CustomScheme, False, _Entity.UnitIdnew, False, " -کلیه کاربران - ", 0, 0, 0, False, PersonType.Unknown, True, PersonType.Unknown, True, False)
                End If
                ' The person's unit list is loaded before the unit value is set below, so the
                ' stored unit id can be found in it.
                If Not IsNothing(_Entity.PersonId) Then
                    PersonSelector1.EditValue = _Entity.PersonId
                    PersonUnitSelector1.LoadData(_Entity.PersonId)
                End If
                If Not IsNothing(_Entity.PersonUnitId) Then
                    PersonUnitSelector1.EditValue = _Entity.PersonUnitId
                End If
                'وجوهی که مقدار پرداخت شده دارند  نباید کاربر را نمیتوانند تغییر دهند
                If _Entity.PaidAmount > 0 Then
                    PersonSelector1.ReadOnly = True
                End If

                ' An empty deadline leaves the picker as it is, because only text longer than zero
                ' characters is copied.
                If _Entity.PaymentDeadline.Length > 0 Then
                    PersianDatePickerDeadlineDate.PersianText.Text = _Entity.PaymentDeadline
                End If

                chkNoPenalty.Checked = _Entity.NoPenalty

                ' In single mode the amount is edited directly, so the increase and decrease
                ' controls are hidden.
                lciIncreaseAmountCheck.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciIncreaseAmount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lblIncreaseAmount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciDecreaseAmountCheck.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciDecreaseAmount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lblDecreaseAmount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            Else
                ' Multi mode hides fields that cannot be shared across records: person, unit,
                ' amount and group.
                lciPerson.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciPersonUnit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAmount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                ' Each shared field starts disabled, and its edit checkbox is shown. Checking that
                ' box enables the field through the handlers in the region below.
                lciDuesKind.Enabled = False
                lciEditDuesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciAdditionalTitle.Enabled = False
                lciEditAdditionalTitle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciDate.Enabled = False
                lciEditDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciComment.Enabled = False
                lciEditComment.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciDeadlineDate.Enabled = False
                lciEditDeadlineDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciNoPenalty.Enabled = False
                lciEditNoPenalty.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkNoPenalty.Text = "بدون جریمه"
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}{1}", ERROR_DB, ex.Message), ERROR_SHOW_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the same unit when the person changes. It reads the unit of the current person-unit,
    ''' reloads the list for the new person, then selects that person's entry for the same unit.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        Try
            Dim id As Integer = 0
            ' Read before LoadData, because reloading the list replaces the current selection.
            If PersonUnitSelector1.EditValue > 0 Then
                id = PersonUnit.GetPersonUnitEntity(PersonUnitSelector1.EditValue, StrCon.ConnectionString).UnitIdnew
            End If
            PersonUnitSelector1.LoadData(PersonSelector1.EditValue)
            If id = 0 Then
                ' Setting 0 also runs PersonUnitSelector1_EditValueChanged, which resets both
                ' lists.
                PersonUnitSelector1.EditValue = 0
            Else
                PersonUnitSelector1.EditValue = PersonUnit.GetPersonUnit(id, PersonSelector1.EditValue, StrCon.ConnectionString).Id
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}{1}", ERROR_DB, ex.Message), ERROR_SHOW_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#Region "Edit checkboxes"
    ''' <summary>
    ''' Each edit checkbox enables or disables its field's layout item. In multi mode this decides
    ''' which values the save handler reads.
    ''' </summary>
    Private Sub chkDuesKind_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditDuesKind.CheckedChanged
        lciDuesKind.Enabled = chkEditDuesKind.Checked
    End Sub

    Private Sub chkEditAdditionalTitle_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditAdditionalTitle.CheckedChanged
        lciAdditionalTitle.Enabled = chkEditAdditionalTitle.Checked
    End Sub

    Private Sub chkEditDate_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditDate.CheckedChanged
        lciDate.Enabled = chkEditDate.Checked
    End Sub

    Private Sub chkEditComment_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditComment.CheckedChanged
        lciComment.Enabled = chkEditComment.Checked
    End Sub

    Private Sub PersonUnitSelector1_EditValueChanged() Handles PersonUnitSelector1.EditValueChanged
        ' Clearing the unit resets the person list to all persons and empties the unit list.
        If PersonUnitSelector1.EditValue = 0 Then
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, " -کلیه کاربران - ", 0, 0, 0, False, PersonType.Unknown, True, PersonType.Unknown, True, False)
            PersonUnitSelector1.LoadData(0)
        End If
    End Sub

    Private Sub chkEditDeadlineDate_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditDeadlineDate.CheckedChanged
        lciDeadlineDate.Enabled = chkEditDeadlineDate.Checked
    End Sub

    ''' <summary>
    ''' Increase and decrease exclude each other. Unchecking the other box fires its own handler,
    ''' which disables its field.
    ''' </summary>
    Private Sub chkIncreaseAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkIncreaseAmount.CheckedChanged
        lciIncreaseAmount.Enabled = chkIncreaseAmount.Checked
        If chkIncreaseAmount.Checked Then
            chkDecreaseAmount.Checked = False
        End If
    End Sub

    Private Sub chkDecreaseAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkDecreaseAmount.CheckedChanged
        lciDecreaseAmount.Enabled = chkDecreaseAmount.Checked
        If chkDecreaseAmount.Checked Then
            chkIncreaseAmount.Checked = False
        End If
    End Sub

    Private Sub chkEditNoPenalty_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditNoPenalty.CheckedChanged
        ' Only in multi mode does this checkbox decide whether the no-penalty flag is sent.
        lciNoPenalty.Enabled = chkEditNoPenalty.Checked
    End Sub
#End Region

End Class
