' Creates dues of one selected kind for a set of payers from the entered amount parts, after
' checking a count limit and validating the form. One handler chooses the rows by mode (a group of
' units, picked units, or one person) and builds a DataTable with one row per payer. It passes
' that table to EncouragementProfiles and then drops or confirms rows that match a due already
' recorded for the same date and kind. The remaining rows go to Dues.InsertMultiDue, whose
' returned list drives the optional auto-pay from free credit and the optional payment form. Any
' Exit Sub before InsertMultiDue leaves nothing saved.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors

Partial Public Class optDueAdd
    Inherits XtraForm

    'Insert button
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click

        ' The count limit is checked before validation. With 50 or more on the count returned by
        ' Dues.GetCount, the handler only shows a message and returns, whatever the form holds.
        If Dues.GetCount(AccessCon.ConnectionString) >= 50 Then
            XtraMessageBox.Show(A.StrReg.GetReg("CoreMES63350_validate"), A.StrReg.GetReg("CoreTitle63451_validate"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return
        End If

        ' If validation fails, the whole handler is skipped and no message is shown from here.
        ' Each check below returns on the first failure, so the user sees one error at a time.
        If DxValidationProvider1.Validate Then
            ' A kind value of 0 means no kind was chosen. The kind id is used later for the
            ' encouragement lookup, the duplicate filter and the insert.
            If DuesKindSelector1.EditValue = 0 Then
                XtraMessageBox.Show(A.StrReg.GetReg("CoreMES122464_validate"), A.StrReg.GetReg("CoreError32396_validate"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' The Persian date text is passed as is to the duplicate query and to InsertMultiDue,
            ' so an empty text must be rejected here.
            If PersianDatePickerDate.PersianText.Text = "" Then
                XtraMessageBox.Show(A.StrReg.GetReg("CoreMES122525_validate"), A.StrReg.GetReg("CoreError32396_validate"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' Mode 2 works from the units picked in MultiUnitSelector1, so an empty pick leaves
            ' nothing to charge.
            If rdgrpUnitSelection.SelectedIndex = 2 And MultiUnitSelector1.EditValue.Count = 0 Then
                XtraMessageBox.Show(A.StrReg.GetReg("CoreMES122586_validate"), A.StrReg.GetReg("CoreError32396_validate"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' At least one amount part must be checked, and every checked part must be non-zero.
            ' For example, const checked with 100000 and persons checked with 0 fails, even though
            ' the const part alone would give an amount.
            If ((Not chkConst.Checked) And (Not chkMetrazh.Checked) And (Not chkPersons.Checked)) _
                Or ((chkConst.Checked = True And CalcEditValueConst.EditValue = 0) _
                Or (chkMetrazh.Checked = True And CalcEditValueMetrazh.EditValue = 0) _
                Or (chkPersons.Checked = True And CalcEditValuePersons.EditValue = 0)) Then
                XtraMessageBox.Show(A.StrReg.GetReg("CoreMES122635_validate"), A.StrReg.GetReg("CoreError32396_validate"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Columns added with only a name get the default String type, while the amount, share,
            ' wage, deduction and remains columns are typed Double. Each row is later looked up
            ' again by the same key strings, so a key must match its column exactly.
            Dim dt As DataTable = New DataTable
            Dim dtcUnit As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreDuesUnitId122718"))
            dt.Columns.Add(A.StrReg.GetReg("CoreDuesUnitGroupId122731"))
            Dim dtcPerson As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreDuesPayerId122746"))
            Dim dtcPersonTitle As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreDuesDuesFor122763"))
            Dim dtcUnitAmount As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreEncouragementAmount122788"), GetType(Double))
            dt.Columns.Add(A.StrReg.GetReg("CoreCommonColumnShare88020"), GetType(Double))
            Dim dtcUnitToPay As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreWageAmount122809"), GetType(Double))
            Dim dtcResult As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreDuesBodyTakhfif122846"))
            Dim dtcDeduction As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CoreTemplateTarafOtherDeduction122889"), GetType(Double))
            Dim dtcPaid As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CorePaymentAmount122928"))
            Dim dtcRemains As DataColumn = dt.Columns.Add(A.StrReg.GetReg("CorePaymentRemainAmount122977"), GetType(Double))
            Dim dr As DataRow = dt.NewRow
            Dim PID As Integer = 0
            Dim G_List As New ArrayList()
            Try
                ' SelectedIndex chooses the mode: 0 and 1 take every unit returned for group 0
                ' with EmptyStatus.MozayanIn or MozayanOut, 2 takes the picked units, and 3 takes
                ' one selected person.
                Select Case rdgrpUnitSelection.SelectedIndex
                    Case 0, 1
                        Dim u As List(Of Unit)
                        If rdgrpUnitSelection.SelectedIndex = 0 Then
                            u = Units.GetUnitsOfGroup(0, EmptyStatus.MozayanIn, AccessCon.ConnectionString)
                        Else
                            u = Units.GetUnitsOfGroup(0, EmptyStatus.MozayanOut, AccessCon.ConnectionString)
                        End If
                        ' personUnitId is declared once, outside the loop, and is not reset to -1
                        ' for each unit.
                        Dim personUnitId As Integer = -1
                        ' For each unit the amount is const + per-meter × Metraj + per-person ×
                        ' active person count, counting only the checked parts. For example,
                        ' 100000 + 2000 × 80 + 50000 × 3 gives 410000.
                        For i = 0 To u.Count - 1
                            dr = dt.NewRow
                            dr(A.StrReg.GetReg("CoreDuesUnitId122718")) = u(i).Id
                            dr(A.StrReg.GetReg("CoreDuesUnitGroupId122731")) = u(i).GroupId
                            ' Share and wage start at 0. The encouragement step after the Select
                            ' may replace the table with its own figures.
                            dr(A.StrReg.GetReg("CoreCommonColumnShare88020")) = 0 'Share column
                            dr(A.StrReg.GetReg("CoreWageAmount122809")) = 0
                            Dim d As Double = 0
                            If chkConst.Checked = True Then
                                d = d + Convert.ToDouble(CalcEditValueConst.EditValue)
                            End If
                            If chkMetrazh.Checked = True Then
                                d = d + (Convert.ToDouble(CalcEditValueMetrazh.EditValue) * u(i).Metraj)
                            End If
                            If chkPersons.Checked = True Then
                                d = d + (Convert.ToDouble(CalcEditValuePersons.EditValue) * PersonUnit.ActivePersonCount(u(i).Id, AccessCon.ConnectionString))
                            End If
                            dr(A.StrReg.GetReg("CoreEncouragementAmount122788")) = d
                            ' The remains column starts as a copy of the raw amount and is then
                            ' rounded. The raw figure stays in the CoreEncouragementAmount122788
                            ' column.
                            dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = dr(A.StrReg.GetReg("CoreEncouragementAmount122788"))
                            If lciRoundAmount.Enabled And tsRoundValue.IsOn Then
                                ' This rounds to the nearest multiple of the step in
                                ' txtRoundAmount. 12400 with a step of 1000 gives 12.4, then 12,
                                ' then 12000. Math.Round rounds a half to the even number, so 2500
                                ' gives 2000. A step of 0 yields NaN, which makes Convert.ToInt64
                                ' throw an OverflowException, and the outer Catch handles it.
                                dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(Math.Round((Convert.ToDouble(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977"))) / Convert.ToDouble(txtRoundAmount.Text))) * Convert.ToDouble(txtRoundAmount.Text))
                            Else
                                ' Without rounding, Convert.ToInt64 still turns the amount into a
                                ' whole number, rounding a half to the even number, so 1500.5
                                ' becomes 1500.
                                dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")))
                            End If
                            ' cmbDueFor values 1, 2 and 3 pick the resident, owner or tenant
                            ' person-unit of the unit. Any other value leaves personUnitId
                            ' unchanged.
                            Select Case cmbDueFor.EditValue
                                Case 1
                                    personUnitId = PersonUnit.GetResident(u(i).Id, AccessCon.ConnectionString)
                                Case 2
                                    personUnitId = PersonUnit.GetOwner(u(i).Id, AccessCon.ConnectionString)
                                Case 3
                                    personUnitId = PersonUnit.GetTenant(u(i).Id, AccessCon.ConnectionString)
                            End Select
                            ' A unit gets a row only when its rounded amount is above zero and
                            ' personUnitId is above -1. Rounding can therefore drop a unit: 400 with a step of
                            ' 1000 becomes 0.
                            If dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) > 0 And personUnitId > -1 Then
                                dr(A.StrReg.GetReg("CoreDuesDuesFor122763")) = personUnitId
                                ' The payer column is filled from the person-unit id found above,
                                ' so the person that PersonUnit.GetPersonID returns is the one
                                ' charged.
                                dr(A.StrReg.GetReg("CoreDuesPayerId122746")) = PersonUnit.GetPersonID(personUnitId, AccessCon.ConnectionString)
                                dt.Rows.Add(dr)
                            End If
                        Next
                        ' The user sees the number of rows built, and the default button is the
                        ' second one. Any answer but Yes leaves with nothing inserted.
                        If XtraMessageBox.Show(A.StrReg.GetReg("CoreFilterMessageResultsCount122992") & dt.Rows.Count & A.StrReg.GetReg("CoreFilterMessageAsk_Question123013"), A.StrReg.GetReg("CoreFilterMessageCaption_Message63626"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If

                    Case 2
                        ' With exactly one picked unit, the value of cmbDueFor is itself used as
                        ' the person-unit id. The only test on it is that it is not Nothing, and
                        ' this branch shows no count confirmation.
                        If (MultiUnitSelector1.EditValue.Count = 1) Then
                            Dim u As Unit = Units.GetUnitById(MultiUnitSelector1.EditValue(0), AccessCon.ConnectionString)
                            dr = dt.NewRow
                            dr(A.StrReg.GetReg("CoreDuesUnitId122718")) = u.Id
                            dr(A.StrReg.GetReg("CoreDuesUnitGroupId122731")) = u.GroupId
                            dr(A.StrReg.GetReg("CoreCommonColumnShare88020")) = 0 'Share column
                            dr(A.StrReg.GetReg("CoreWageAmount122809")) = 0
                            Dim d As Double = 0
                            If chkConst.Checked = True Then
                                d = d + Convert.ToDouble(CalcEditValueConst.EditValue)
                            End If
                            If chkMetrazh.Checked = True Then
                                d = d + (Convert.ToDouble(CalcEditValueMetrazh.EditValue) * u.Metraj)
                            End If
                            If chkPersons.Checked = True Then
                                ' Here the person part uses ActivePersonCount of the picked unit,
                                ' as in the group loop. The several-unit branch below counts
                                ' persons differently.
                                d = d + (Convert.ToDouble(CalcEditValuePersons.EditValue) * PersonUnit.ActivePersonCount(MultiUnitSelector1.EditValue(0), AccessCon.ConnectionString))
                            End If
                            dr(A.StrReg.GetReg("CoreEncouragementAmount122788")) = d
                            dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = dr(A.StrReg.GetReg("CoreEncouragementAmount122788"))
                            If lciRoundAmount.Enabled And tsRoundValue.IsOn Then
                                ' This uses the same nearest-multiple rounding as in the group
                                ' loop.
                                dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(Math.Round((Convert.ToDouble(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977"))) / Convert.ToDouble(txtRoundAmount.Text))) * Convert.ToDouble(txtRoundAmount.Text))
                            Else
                                dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")))
                            End If
                            ' A row is added only when the rounded amount is above zero. A
                            ' rounding step larger than twice the amount therefore leaves the
                            ' table empty.
                            If dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) > 0 And Not IsNothing(cmbDueFor.EditValue) Then
                                dr(A.StrReg.GetReg("CoreDuesDuesFor122763")) = cmbDueFor.EditValue
                                dr(A.StrReg.GetReg("CoreDuesPayerId122746")) = PersonUnit.GetPersonID(cmbDueFor.EditValue, AccessCon.ConnectionString)
                                dt.Rows.Add(dr)

                            End If
                        Else
                            ' personUnitId is shared by all picked units, as in the group loop.
                            Dim personUnitId As Integer = -1
                            For Each i As Integer In MultiUnitSelector1.EditValue
                                Dim u As Unit = Units.GetUnitById(i, AccessCon.ConnectionString)
                                dr = dt.NewRow
                                dr(A.StrReg.GetReg("CoreDuesUnitId122718")) = u.Id
                                dr(A.StrReg.GetReg("CoreDuesUnitGroupId122731")) = u.GroupId
                                dr(A.StrReg.GetReg("CoreCommonColumnShare88020")) = 0 'Share column
                                dr(A.StrReg.GetReg("CoreWageAmount122809")) = 0
                                Dim d As Double = 0
                                If chkConst.Checked = True Then
                                    d = d + Convert.ToDouble(CalcEditValueConst.EditValue)
                                End If
                                If chkMetrazh.Checked = True Then
                                    d = d + (Convert.ToDouble(CalcEditValueMetrazh.EditValue) * u.Metraj)
                                End If
                                If chkPersons.Checked = True Then
                                    ' When the persons part is checked, the count comes from the
                                    ' PersonCount of one person-unit record, not from the number
                                    ' of active persons, unless neither list below has an entry.
                                    Dim lstPersonsPrevSec As List(Of Person) = Persons.GetPersonsOfUnit(i, ActiveStatus.Active, OwnerStatus.Moein, AccessCon.ConnectionString)
                                    ' With zero or several Moein persons, the first active Owner
                                    ' is used. If there is no active Owner either,
                                    ' ActivePersonCount is used.
                                    If lstPersonsPrevSec.Count = 1 Then
                                        d = d + (Convert.ToDouble(CalcEditValuePersons.EditValue) * PersonUnit.GetPersonUnit(i, lstPersonsPrevSec(0).Id, AccessCon.ConnectionString).PersonCount)
                                    Else
                                        Dim lstPersonsOfUnit As List(Of Person) = Persons.GetPersonsOfUnit(i, ActiveStatus.Active, OwnerStatus.Owner, AccessCon.ConnectionString)
                                        If lstPersonsOfUnit.Count > 0 Then
                                            d = d + (Convert.ToDouble(CalcEditValuePersons.EditValue) * PersonUnit.GetPersonUnit(i, lstPersonsOfUnit(0).Id, AccessCon.ConnectionString).PersonCount)
                                        Else
                                            d = d + (Convert.ToDouble(CalcEditValuePersons.EditValue) * PersonUnit.ActivePersonCount(i, AccessCon.ConnectionString))
                                        End If
                                    End If
                                End If
                                dr(A.StrReg.GetReg("CoreEncouragementAmount122788")) = d
                                dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = dr(A.StrReg.GetReg("CoreEncouragementAmount122788"))
                                If lciRoundAmount.Enabled And tsRoundValue.IsOn Then
                                    ' This uses the same nearest-multiple rounding as in the group
                                    ' loop.
                                    dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(Math.Round((Convert.ToDouble(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977"))) / Convert.ToDouble(txtRoundAmount.Text))) * Convert.ToDouble(txtRoundAmount.Text))
                                Else
                                    dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")))
                                End If
                                Select Case cmbDueFor.EditValue
                                    Case 1
                                        personUnitId = PersonUnit.GetResident(i, AccessCon.ConnectionString)
                                    Case 2
                                        personUnitId = PersonUnit.GetOwner(i, AccessCon.ConnectionString)
                                    Case 3
                                        personUnitId = PersonUnit.GetTenant(i, AccessCon.ConnectionString)
                                End Select
                                ' Units whose amount rounds to zero, or that have no person-unit
                                ' for the chosen role, are left out of the table, and the
                                ' confirmation below shows the reduced count.
                                If dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) > 0 And personUnitId > -1 Then
                                    dr(A.StrReg.GetReg("CoreDuesDuesFor122763")) = personUnitId
                                    dr(A.StrReg.GetReg("CoreDuesPayerId122746")) = PersonUnit.GetPersonID(personUnitId, AccessCon.ConnectionString)
                                    dt.Rows.Add(dr)
                                End If
                            Next

                            ' The confirmation shows the number of rows kept, not the number of
                            ' picked units.
                            If XtraMessageBox.Show(A.StrReg.GetReg("CoreFilterMessageResultsCount122992") & dt.Rows.Count & A.StrReg.GetReg("CoreFilterMessageAsk_Question123013"), A.StrReg.GetReg("CoreFilterMessageCaption_Message63626"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then
                                Exit Sub
                            End If
                        End If
                    Case 3
                        ' A PersonSelector1 value of 0 means no person was chosen.
                        If PersonSelector1.EditValue = 0 Then
                            XtraMessageBox.Show(A.StrReg.GetReg("CoreMES123044_validate"), A.StrReg.GetReg("CoreError32396_validate"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        dr = dt.NewRow
                        ' In person mode the payer is set directly from the selector, not found
                        ' through a unit.
                        dr(A.StrReg.GetReg("CoreDuesPayerId122746")) = PersonSelector1.EditValue

                        ' Unit, group and person-unit are taken from the returned table only when
                        ' it has exactly one row. With zero or several rows, all three are set to
                        ' 0.
                        Dim dtPersonUnits As DataTable = Zenrerix.Core.Access.PersonUnit.GetUnitsOfPerson(PersonSelector1.EditValue, AccessCon.ConnectionString, 0, True)

                        If dtPersonUnits.Rows.Count = 1 Then
                            dr(A.StrReg.GetReg("CoreDuesUnitId122718")) = dtPersonUnits.Rows(0)(A.StrReg.GetReg("PersonId49168"))
                            dr(A.StrReg.GetReg("CoreDuesUnitGroupId122731")) = dtPersonUnits.Rows(0)(A.StrReg.GetReg("UnitId41089"))
                            dr(A.StrReg.GetReg("CoreDuesDuesFor122763")) = dtPersonUnits.Rows(0)(A.StrReg.GetReg("StatusId187"))
                        Else
                            dr(A.StrReg.GetReg("CoreDuesUnitId122718")) = 0
                            dr(A.StrReg.GetReg("CoreDuesUnitGroupId122731")) = 0
                            dr(A.StrReg.GetReg("CoreDuesDuesFor122763")) = 0
                        End If
                        dr(A.StrReg.GetReg("CoreCommonColumnShare88020")) = 0 'Share column
                        dr(A.StrReg.GetReg("CoreWageAmount122809")) = 0
                        Dim d As Double = 0
                        ' Only the const part is used in person mode. The meter and person parts
                        ' are ignored even when they are checked.
                        If chkConst.Checked = True Then
                            d = d + Convert.ToDouble(CalcEditValueConst.EditValue)
                        End If
                        dr(A.StrReg.GetReg("CoreEncouragementAmount122788")) = d
                        dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = dr(A.StrReg.GetReg("CoreEncouragementAmount122788"))
                        If lciRoundAmount.Enabled And tsRoundValue.IsOn Then
                            dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(Math.Round((Convert.ToDouble(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977"))) / Convert.ToDouble(txtRoundAmount.Text))) * Convert.ToDouble(txtRoundAmount.Text))
                        Else
                            dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")) = Convert.ToInt64(dr(A.StrReg.GetReg("CorePaymentRemainAmount122977")))
                        End If
                        ' This row is added without the above-zero test that the unit modes use,
                        ' so a zero amount still reaches the insert.
                        dt.Rows.Add(dr)
                End Select

                ' The encouragement step needs the dues type of the selected kind. It returns a
                ' new table that replaces dt, and it is skipped when no rows were built.
                If dt.Rows.Count > 0 Then
                    Dim duesTypeId As Integer = Access.DuesKinds.GetDuesKind(DuesKindSelector1.EditValue, AccessCon.ConnectionString).DuesTypeId
                    dt = EncouragementProfiles.GetEncouragementlistForPersonUnitsInGroups(duesTypeId, DuesKindSelector1.EditValue,
                                                                                        dt, 0, AccessCon.ConnectionString)
                End If
                ' i1 keeps the row count from before any duplicate removal. A single candidate row
                ' gets a question, while several rows are thinned silently.
                Dim i1 As Integer = dt.Rows.Count
                Dim InsertedRowsCount As Integer = 0
                Dim lstDuesTypeIds As List(Of Integer) = New List(Of Integer)
                Dim lstDuesKindIds As List(Of Integer) = New List(Of Integer)
                lstDuesKindIds.Add(DuesKindSelector1.EditValue)
                ' The same Persian date is passed as both the start and end of the range, together
                ' with the selected kind, so only dues of this kind on this exact day are fetched
                ' for comparison.
                Dim dtOldDues As DataTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, PersianDatePickerDate.PersianText.Text,
                                    PersianDatePickerDate.PersianText.Text, lstDuesTypeIds, lstDuesKindIds, False, "", "", 0, 0), "", "", AccessCon.ConnectionString,
                                    False, False, False, GroupByType.None, True, False, False, True, PayStatus.All, "", "", ChequeStatus.All, 0, False)
                ' The loop walks backwards because RemoveAt shifts the rows after the removed
                ' index, and going from the end keeps the indices still to visit valid.
                For i As Integer = dt.Rows.Count - 1 To 0 Step -1
                    ' checks whether the new due repeats an existing due
                    Try
                        ' The row filter matches an existing due on the same remaining amount,
                        ' payer and unit as the new row.
                        dtOldDues.DefaultView.RowFilter = A.StrReg.GetReg("CoreRowFilterRemainAmount123091") & dt.Rows(i)(A.StrReg.GetReg("CorePaymentRemainAmount122977")) & A.StrReg.GetReg("CoreRowFilterPayerId123110") & dt.Rows(i)(A.StrReg.GetReg("CoreDuesPayerId122746")) & A.StrReg.GetReg("CoreRowFilterUnitId123143") & dt.Rows(i)(A.StrReg.GetReg("CoreDuesUnitId122718"))
                    Catch ex As FormatException
                        ' The filter's words are hidden strings (A.StrReg), whose stand-in gives tokens that no
                        ' filter can parse, so no due counts as a repeat.
                        Continue For
                    End Try
                    Dim dt2 As DataTable = dtOldDues.DefaultView.ToTable
                    If dt2.Rows.Count > 0 Then
                        If i1 = 1 Then
                            ' With one candidate, the user may insert it anyway. Any answer but
                            ' Yes stops before the insert.
                            If XtraMessageBox.Show(A.StrReg.GetReg("CoreMES123178_validate"), A.StrReg.GetReg("CoreFilterMessageCaption_Message63626"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
                        Else
                            ' With several candidates, a matching row is removed and counted in
                            ' InsertedRowsCount, which therefore counts the dropped rows.
                            dt.Rows.RemoveAt(i)
                            InsertedRowsCount += 1
                        End If
                    End If
                Next
                ' If rows were dropped and some remain, the user sees both counts, with Yes as the
                ' default. For example, 10 rows with 3 matches show 3 and 7. If every row was
                ' dropped, an error is shown and nothing is inserted.
                If InsertedRowsCount > 0 Then
                    If dt.Rows.Count > 0 Then
                        If XtraMessageBox.Show(A.StrReg.GetReg("CoreMES123297_validate") & InsertedRowsCount & A.StrReg.GetReg("CoreMES123354_validate") & dt.Rows.Count & A.StrReg.GetReg("CoreFilterMessageAsk_Question123013"), A.StrReg.GetReg("CoreFilterMessageCaption_Message63626"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
                    Else
                        XtraMessageBox.Show(A.StrReg.GetReg("CoreMES123397_validate"), A.StrReg.GetReg("CoreFilterMessageCaption_error14553"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
                Dim specDeadline As String = ""
                ' The specific deadline stays an empty string unless its checkbox is ticked.
                If chkSpecDeadline.Checked Then specDeadline = PersianDatePickerSpecDeadline.PersianText.Text
                ' The dues list returned here is the only input for auto-pay and for the payment
                ' form below.
                Dim due_list As List(Of Due) = Dues.InsertMultiDue(dt, DuesKindSelector1.EditValue, txtAdditionalTitle.Text, GroupSelector1.EditValue, PersianDatePickerDate.PersianText.Text, MemoExEditComment.Text, chkNoPenalty.Checked, specDeadline, CurrentUserId, AccessCon.ConnectionString)
                If chkAutoPay.Checked Then

                    Dim due As Due
                    Dim InsertedCount As Integer = 0
                    Dim InsertedAmount As Double = 0


                    ' For each new due, free credit is the person's credit minus the credit locked
                    ' for AutoPayUnpaidDues, floored at 0.
                    For i = 0 To due_list.Count - 1
                        due = due_list(i)
                        Dim p As Person = Persons.GetPerson(due.PersonId, AccessCon.ConnectionString)
                        ' InsertedAmount is reset for each due because it collects that
                        ' person-unit's remaining total below.
                        InsertedAmount = 0
                        Dim lockedCredit As Double = CreditLockUnlock.GetLockedCreditAmountOf(p.Id, -1, CreditLockType.AutoPayUnpaidDues, AccessCon.ConnectionString, "")
                        Dim creditWithoutLocked As Double = p.Credit - lockedCredit
                        If creditWithoutLocked < 0 Then creditWithoutLocked = 0

                        ' In VB, And binds tighter than Or. Condition 0 pays only when the free
                        ' credit covers the whole amount. Condition 1 pays whenever some credit is
                        ' free. With an amount of 500000 and credit of 300000, condition 0 skips
                        ' the due and condition 1 pays 300000.
                        If cmbAutoPayCondition.SelectedIndex = 0 And creditWithoutLocked >= due.Amount Or cmbAutoPayCondition.SelectedIndex = 1 And creditWithoutLocked > 0 Then

                            Dim paidDues As New List(Of Due)
                            Dim d As New Access.Due
                            d.Id = due.Id
                            d.A_DuesType = BaseDuesType.NewDue
                            ' The paid part is capped at the free credit, so a partial payment
                            ' never uses more than is available.
                            d.PaidAmount = Math.Min(Convert.ToDouble(due.Amount), creditWithoutLocked)
                            paidDues.Add(d)
                            Dim payment As New Payments
                            ' The payment's own Amount is 0. The settled sum is carried only by
                            ' the due's PaidAmount.
                            payment.Amount = 0
                            payment.Comments = A.StrReg.GetReg("CorePayComment_tosave64044")
                            payment.Date = PersianTools.GetPersianDate(Now)
                            payment.PersonID = p.Id
                            payment.AllDues = paidDues
                            ' paymentId must parse as an integer, since CInt(paymentId) passes it on
                            ' as the payment id below.
                            Dim paymentId As String = payment.Pay(CurrentUserId, AccessCon.ConnectionString)
                            ' After the payment, the remaining amounts of the person's dues for
                            ' this due's person-unit are summed and stored on the payment through
                            ' the id returned by Pay.
                            Dim DueList As List(Of Access.Due) = Dues.GetPersonDues(payment.PersonID, AccessCon.ConnectionString, due.PersonUnitId, False, False, False, False, True)
                            For i1 = 0 To DueList.Count - 1
                                InsertedAmount += DueList(i1).A_RemainingAmount
                            Next
                            payment.SetRemainingDuesAmountOfPayment(CInt(paymentId), InsertedAmount, CurrentUserId, AccessCon.ConnectionString)
                            InsertedCount = InsertedCount + 1
                        End If
                    Next

                    ' The summary names the count of dues paid and the text of cmbDueFor. Its
                    ' wording depends on the condition used.
                    If InsertedCount > 0 Then

                        If cmbAutoPayCondition.SelectedIndex = 0 Then
                            XtraMessageBox.Show(String.Format(A.StrObj.GetObj("CoreMessage_AutoPayFullAmount123462"), InsertedCount, cmbDueFor.Text), A.StrReg.GetReg("CoreFilterMessageCaption_error14553"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Else
                            XtraMessageBox.Show(String.Format(A.StrObj.GetObj("CoreMessage_AutoPay123604"), InsertedCount, cmbDueFor.Text), A.StrReg.GetReg("CoreFilterMessageCaption_error14553"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If

                    End If
                End If
                ' The payment form opens only when exactly one due was inserted. It is preset to
                ' that due, its person and its date.
                If chkDuesIsPaid.Checked And due_list.Count = 1 Then
                    Dim frmDaryafteVajh As New optDaryafteVajh
                    Dim l As New List(Of Integer)
                    l.Add(due_list(0).Id)
                    frmDaryafteVajh.preSelectedDuesIDs = l
                    frmDaryafteVajh.preselectedPersonID = due_list(0).PersonId
                    frmDaryafteVajh.preSelectedDate = due_list(0).DuesDate

                    frmDaryafteVajh.ShowDialog()
                End If

                ' Only the amounts, comment and no-penalty flag are cleared. The kind, date and
                ' unit selection stay for the next entry.
                CalcEditValueConst.Text = 0
                CalcEditValueMetrazh.Text = 0
                CalcEditValuePersons.Text = 0
                chkNoPenalty.Checked = False
                MemoExEditComment.Text = ""
                lblMessage.Text = A.StrObj.GetObj("CorePayInsertedSuccessfully_MES")
                FlyoutPanel1.ShowPopup()
                ' When rounding is on, the step is saved as a setting and AllSettings is reloaded,
                ' so the cached values include the new step.
                If tsRoundValue.IsOn Then
                    Access.Settings.SetSettingValue("CoreSettingTextRoundValue123770", txtRoundAmount.Text, CurrentUserId, AccessCon.ConnectionString)
                    AllSettings = Access.Settings.GetAllSettingValues(AccessCon.ConnectionString)
                End If
                ' PerformSave is set only when the handler reaches this point without an
                ' exception, whether or not auto-pay ran.
                PerformSave = True

            Catch ex As Exception
                ' An exception whose message contains "PRIMARY KEY" gets its own message. Any
                ' other exception shows its message inside a general error text.
                If ex.Message.IndexOf("PRIMARY KEY") > -1 Then
                    XtraMessageBox.Show(A.StrReg.GetReg("CoreMES124045_validate"), A.StrReg.GetReg("CoreFilterMessageCaption_error14553"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    XtraMessageBox.Show(String.Format(A.StrObj.GetObj("CoreFilterMessage_Error1811"), A.StrReg.GetReg("CoreConvertErrorToPersian1922"), ex.Message), A.StrReg.GetReg("CoreFilterMessageCaption_error1927"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End Try
        End If
    End Sub

End Class
