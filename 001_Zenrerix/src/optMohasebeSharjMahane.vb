' Calculates, reviews and saves periodic charge dues for units, with the period shown as a month
' or a three-month block depending on the calendar and period settings. On load the form fills the
' year and period list from today's date, binds the grid lookups and restores the auto-pay and SMS
' options. Calculate fills dtDues from ChargeCalculation.Calculate, drops rows that already exist
' as dues on the same register date, and warns about units whose resident or person count no
' longer matches the calculated row. Save inserts dtDues as dues, can settle them from each
' person's usable credit, and then clears dtDues. Changing the month or year also clears dtDues,
' so a save always needs a fresh calculation for the period on screen.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Public Class optMohasebeSharjMahane
    ''' <summary>
    ''' Stays True until near the end of Load. The auto-pay, auto-pay condition and SMS handlers
    ''' write settings only when it is False, so filling those controls from stored settings does
    ''' not write the same values back.
    ''' </summary>
    Private blnLoad As Boolean = True
    ''' <summary>
    ''' Holds the rows of the last calculation, which are bound to grdCharge and consumed by save.
    ''' It is emptied after a successful save and whenever the month or year changes, so save only
    ''' sees rows calculated for the period currently selected.
    ''' </summary>
    Private dtDues As New DataTable
    ''' <summary>
    ''' Filled once at load from the SharjRegisterDay setting, with 0 as the default; CInt throws if
    ''' the stored value is not numeric.
    ''' </summary>
    Private nDefaultMonthlyChargeDay As Integer
    ''' <summary>
    ''' Import and export only show the demo-version notice; they read and write no data.
    ''' </summary>
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub

    ''' <summary>
    ''' Stores the window state in the current-user registry key under RegistryMaximized: the
    ''' maximized marker when maximized, otherwise width and height formatted through
    ''' RegistrySizeMakValue. CreateSubKey opens the key or creates it, so the first close also
    ''' succeeds.
    ''' </summary>
    Private Sub optMohasebeSharjMahane_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Using objKey As RegistryKey = Registry.CurrentUser.CreateSubKey(SoftSettings.RegistryKeyAddress)
            If Me.WindowState = FormWindowState.Maximized Then
                objKey.SetValue(SoftSettings.RegistryMaximized, SoftSettings.RegistryMaximizedValue)
            Else
                objKey.SetValue(SoftSettings.RegistryMaximized, String.Format(SoftSettings.RegistrySizeMakValue, Me.Width, Me.Height))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Controls are filled while blnLoad is still True, so their change handlers only adjust
    ''' enabled or visible state. blnLoad is cleared before the optional recurring-costs prompt, so
    ''' later user edits are persisted.
    ''' </summary>
    Private Sub optMohasebeSharjMahane_Load(sender As Object, e As EventArgs) Handles Me.Load

        If ReadAppSettingValue(SoftSettings.ShowAutoFilterRow, "0") = "1" Then
            grdviewcharge.OptionsView.ShowAutoFilterRow = True
        Else
            grdviewcharge.OptionsView.ShowAutoFilterRow = False
        End If

        nDefaultMonthlyChargeDay = CInt(ReadAppSettingValue("SharjRegisterDay", 0))
        lciMonthlyCharge.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always


        ' The code assumes strToday is a Persian date in Latin digits laid out as yyyy/mm/dd. For
        ' "1402/07/15", the year is chars 0..3 and the month is chars 5..6.
        Dim strToday As String = Persia.PersianWord.ConvertToLatinNumber(PersianTools.GetPersianDate(DateAndTime.Now))
        ' CalendarType "1" fills the list with twelve entries, taken from every third slot of
        ' gstrMonths, and selects the current Hijri month: Hijri month 9 becomes index 8. Any
        ' other value takes the year from the Persian strToday and then branches on the period
        ' type.
        Select Case ReadAppSettingValue(SoftSettings.CalendarType, "0")
            Case "1" 'HijriDate
                Dim objNowHijri As New System.Globalization.HijriCalendar
                txtYear.Text = objNowHijri.GetYear(DateTime.Today)
                cmbMonth.Properties.Items.Clear()
                cmbMonth.Properties.Items.AddRange({ChargeCalculation.gstrMonths(0), ChargeCalculation.gstrMonths(3), ChargeCalculation.gstrMonths(6), ChargeCalculation.gstrMonths(9), ChargeCalculation.gstrMonths(12), ChargeCalculation.gstrMonths(15), ChargeCalculation.gstrMonths(18), ChargeCalculation.gstrMonths(21), ChargeCalculation.gstrMonths(24), ChargeCalculation.gstrMonths(27), ChargeCalculation.gstrMonths(30), ChargeCalculation.gstrMonths(33)})
                cmbMonth.SelectedIndex = objNowHijri.GetMonth(DateTime.Today) - 1
            Case Else
                txtYear.Text = strToday.Substring(0, 4)
                ' Period type "1" shows four entries, gstrBimonths slots 0, 2, 4 and 6, one for
                ' each three-month block. Persian month "08" matches the "07".."09" case and
                ' selects index 2; calculate and save turn that back into the block's first month
                ' with index*3+1, which gives 7.
                Select Case ReadAppSettingValue(SoftSettings.CalculationPeriodType, "0")
                    Case "1"
                        cmbMonth.Properties.Items.Clear()
                        cmbMonth.Properties.Items.AddRange({ChargeCalculation.gstrBimonths(0), ChargeCalculation.gstrBimonths(2), ChargeCalculation.gstrBimonths(4), ChargeCalculation.gstrBimonths(6)})

                        Dim strMonth As String = strToday.Substring(5, 2)
                        Select Case strMonth
                            Case "01", "02", "03"
                                cmbMonth.SelectedIndex = 0
                            Case "04", "05", "06"
                                cmbMonth.SelectedIndex = 1
                            Case "07", "08", "09"
                                cmbMonth.SelectedIndex = 2
                            Case "10", "11", "12"
                                cmbMonth.SelectedIndex = 3
                        End Select
                        ' Only this period type relabels the layout item that holds the period
                        ' list.
                        lciMonthlyCharge.Text = "دوره محاسبه:"
                    Case Else 'Monthly CalculationPeriod
                        Dim intMonthStart, intMonthEnd As Integer
                        ' The month sits between the first and last '/': "1402/07/15" gives "07",
                        ' which is converted to 7 and becomes index 6.
                        intMonthEnd = strToday.LastIndexOf("/")
                        intMonthStart = strToday.IndexOf("/")
                        cmbMonth.SelectedIndex = strToday.Substring(intMonthStart + 1, intMonthEnd - intMonthStart - 1) - 1

                End Select
        End Select


        ' The group selector and the lookup repositories for groups, units and persons supply the
        ' display values for the grid's id columns.
        GroupSelector1.LoadData(True, True, 0, False)
        RepositoryItemSearchLookUpEditGroups.DataSource = Groups.List(gAccessConnection.ConnectionString)

        RepositoryItemSearchLookUpEditUnits.DataSource = Units.GetUnitsWithCommonFields(True, gAccessConnection.ConnectionString)
        RepositoryItemSearchLookUpEditPersons.DataSource = gPersons

        ' Only "1" checks auto-pay; a missing setting defaults to "0" and leaves it unchecked.
        Select Case ReadAppSettingValue(SoftSettings.OnlinePayment, "0")
            Case "1"
                chkAutoPay.Checked = True
            Case Else
                chkAutoPay.Checked = False
        End Select
        ' Any stored value other than the full-payment one maps to index 1. Save treats index 0 as
        ' "pay only when credit covers the whole due" and index 1 as "pay with whatever credit is
        ' available".
        Select Case ReadAppSettingValue(SoftSettings.AutoPayCondition, SoftSettings.AutoPayCondition_AutoPayInFullPayment)
            Case SoftSettings.AutoPayCondition_AutoPayInFullPayment
                cmbAutoPayCondition.SelectedIndex = 0
            Case Else
                cmbAutoPayCondition.SelectedIndex = 1
        End Select

        Select Case ReadAppSettingValue(SoftSettings.SendSmsAfterInsertNewItem, "0")
            Case "1"
                tsSendSMS.IsOn = True
            Case Else
                tsSendSMS.IsOn = False
        End Select

        blnLoad = False
        ' Runs when the recurring-accounts check setting is on (default "1") and
        ' RecurringCosts.List returns rows for today's Persian date. The user may then open the
        ' recurring-costs insert form.
        If ReadAppSettingValue(SoftSettings.CheckRecurringAccountsVersion, "1") = "1" Then

            If RecurringCosts.List(PersianTools.GetPersianDate(DateAndTime.Now), gAccessConnection.ConnectionString).Rows.Count > 0 Then
                If XtraMessageBox.Show(SoftSettings.RecurringMessageText, SoftSettings.RecurringMessageCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Dim ofrm As New optRecurringCostsInsert
                    Dim size As String
                    Using objKey As RegistryKey = Registry.CurrentUser.CreateSubKey(SoftSettings.RegistryKeyAddress)
                        size = objKey.GetValue("RecurringCostsInsertMaximized")
                    End Using
                    ' The saved value is split at its first comma into width and height, so
                    ' "900,600" gives 900 by 600. A missing value comes back as Nothing, which
                    ' VB's string comparison treats as equal to "". Both that case and the
                    ' maximized marker leave the form at its default size.
                    If size <> SoftSettings.RegistryMaximizedValue And size <> "" Then
                        ofrm.WindowState = FormWindowState.Normal
                        ofrm.Width = CType(size.Substring(0, size.IndexOf(",")), Integer)
                        ofrm.Height = CType(size.Substring(size.IndexOf(",") + 1), Integer)
                    End If
                    ofrm.ShowDialog()
                End If
            End If
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub


    ''' <summary>
    ''' Calculation results go only into dtDues and the grid. Nothing is written to the database
    ''' until save.
    ''' </summary>
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Dim Wait As New DevExpress.Utils.WaitDialogForm(SoftSettings.PleaseWaitText, SoftSettings.ProgressFormCaption)
        Try
            Dim strMonth As String = ""
            ' Converts the selected index to a month number. Period type "1" gives the first month
            ' of the block (index 3 gives 10), and otherwise it is index+1 (index 3 gives 4). The
            ' number is kept as a string so it can be zero-padded later.
            Select Case ReadAppSettingValue(SoftSettings.CalculationPeriodType, "0")
                Case "1"
                    strMonth = cmbMonth.SelectedIndex * 3 + 1
                Case Else
                    strMonth = cmbMonth.SelectedIndex + 1
            End Select

            ' The month is passed as an integer, together with the year text and the selected
            ' group. The returned table replaces dtDues and becomes the working set for the
            ' filtering below and for the grid.
            dtDues = ChargeCalculation.Calculate(Convert.ToInt32(strMonth), txtYear.Text, GroupSelector1.EditValue, gintUserId, gAccessConnection.ConnectionString)

            Dim strError As String = ""

            If dtDues.Rows.Count > 0 Then
                ' Pad to two digits and build the "year/month" prefix, e.g. year 1402 with month
                ' 7 gives "1402/07". The helper's result for the configured day is appended to
                ' it, and that one date is used as both ends of the existing-dues filter.
                If strMonth.Length = 1 Then strMonth = "0" & strMonth
                strMonth = String.Format("{0}/{1}", txtYear.Text, strMonth)

                ' The setting defaults to "0". It is passed to GetMonthlyChargeRegisterDayOf
                ' together with the "year/month" text, and that helper decides the day suffix that
                ' is appended.
                Dim strChargeDay As String = ReadAppSettingValue(SoftSettings.MonthlyPaymentRegisterDay, "0")

                Dim strCompleteDate As String = strMonth & Functions.GetMonthlyChargeRegisterDayOf(strChargeDay, strMonth)
                ' With the Hijri calendar the built date is converted to a Persian date. Save does
                ' the same before inserting, so the filter compares against the same date that
                ' saved dues carry.
                If ReadAppSettingValue(SoftSettings.CalendarType, "0") = "1" Then 'HejriType
                    strCompleteDate = Core.PersianTools.GetPersianDateFromHijri(strCompleteDate)
                End If

                ' The lookup is limited to the monthly-charge due kind and takes paid and unpaid
                ' rows, so a due that is already fully paid still counts as existing. The
                ' department list is passed empty.
                Dim colDepartments As New List(Of Integer)
                Dim colDueTypes As New List(Of Integer)
                colDueTypes.Add(Dues.MonthlyChargeKindId)
                Dim dtChargeData As DataTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, strCompleteDate, strCompleteDate, colDepartments, colDueTypes, False, "", "", 0, 0), "", "", gAccessConnection.ConnectionString, False, False, False, 4, True, False, False, True, PayStatus.PaidAndUnpaidRows, "", "", ChequeStatus.All, 0, False)


                ' Walk backwards because RemoveAt shifts every later row down. A calculated row is
                ' dropped when its person already has a due of this type on the same register date
                ' for that unit, so recalculating a period that was already saved does not offer
                ' it again.
                For index As Int32 = dtDues.Rows.Count - 1 To 0 Step -1
                    dtChargeData.DefaultView.RowFilter = "PersonID = " & dtDues.Rows(index)(Constants.FildsName.GlobalsFieldsPersonID) & " AND UnitId = " & dtDues.Rows(index)("UnitID")
                    Dim dt = dtChargeData.DefaultView.ToTable
                    If dt.Rows.Count > 0 Then
                        dtDues.Rows.RemoveAt(index)
                    End If
                Next

                ' The current resident's period of each unit (the tenant, else the owner), used below to
                ' detect changes since the calculation.
                Dim dtPersonUnits As DataTable = PersonUnit.GetPersonUnits(OwnerStatus.LastOwner, ActiveStatus.LastResidence, gAccessConnection.ConnectionString, 0)

                ' Only units with exactly one remaining calculated row are checked, and units with
                ' zero or several rows are skipped. The row's person must equal the resident's
                ' PersonIdInList, and its person count must equal the resident's. If either
                ' differs, "group: unit" is added to strError, one unit per line.
                Dim nUnitID As Integer = 0
                For Each drUnits As DataRow In Units.GetUnitsAsDataTable(0, gAccessConnection.ConnectionString, False, EmptyStatus.All).Rows
                    nUnitID = drUnits(FildsName.GlobalsFieldsId)

                    dtDues.DefaultView.RowFilter = "UnitId = " & nUnitID
                    Dim dtDuesListOfUnit As DataTable = dtDues.DefaultView.ToTable
                    If dtDuesListOfUnit.Rows.Count = 1 Then

                        dtPersonUnits.DefaultView.RowFilter = "UnitId = " & nUnitID


                        Dim dt As DataTable = dtPersonUnits.DefaultView.ToTable
                        If dt.Rows.Count = 1 Then
                            If dtDuesListOfUnit.Rows(0)(FildsName.GlobalsFieldsPersonID) <> dt.Rows(0)(Constants.FildsName.GlobalsFieldsPersonIdInList) Then
                                If strError.Length > 0 Then strError &= ControlChars.CrLf
                                strError &= drUnits(Constants.FildsName.GlobalsFieldsGroupName) & ": " & drUnits(FildsName.GlobalsFieldsName)
                            Else
                                If dtDuesListOfUnit.Rows(0)(Constants.FildsName.GlobalsFieldsPersonCount) <> dt.Rows(0)(Constants.FildsName.GlobalsFieldsPersonCount) Then
                                    If strError.Length > 0 Then strError &= ControlChars.CrLf
                                    strError &= drUnits(Constants.FildsName.GlobalsFieldsGroupName) & ": " & drUnits(FildsName.GlobalsFieldsName)
                                End If
                            End If
                        Else
                            dtPersonUnits.DefaultView.RowFilter = "UnitId = " & nUnitID
                            dt = dtPersonUnits.DefaultView.ToTable
                            If dtDuesListOfUnit.Rows(0)(FildsName.GlobalsFieldsPersonID) <> dt.Rows(0)(Constants.FildsName.GlobalsFieldsPersonIdInList) Then
                                If strError.Length > 0 Then strError &= ControlChars.CrLf
                                strError &= drUnits(Constants.FildsName.GlobalsFieldsGroupName) & ": " & drUnits(FildsName.GlobalsFieldsName)
                            Else
                                If dtDuesListOfUnit.Rows(0)(Constants.FildsName.GlobalsFieldsPersonCount) <> dt.Rows(0)(Constants.FildsName.GlobalsFieldsPersonCount) Then
                                    If strError.Length > 0 Then strError &= ControlChars.CrLf
                                    strError &= drUnits(Constants.FildsName.GlobalsFieldsGroupName) & ": " & drUnits(FildsName.GlobalsFieldsName)
                                End If
                            End If
                        End If
                    End If
                Next

            End If

            ' The per-unit loop left a UnitId filter on dtDues' default view. Clearing it lets the
            ' grid show every row.
            dtDues.DefaultView.RowFilter = ""
            grdCharge.DataSource = dtDues

            ' At most one of the two messages appears. strError is only filled when some unit
            ' still has a calculated row, and in that case dtDues is not empty. The wait dialog is
            ' hidden first so the message box is not covered by it.
            If dtDues.Rows.Count = 0 Then
                Wait.Hide()
                XtraMessageBox.Show(SoftSettings.ChargeCalculation_NoAreasForCalculation, SoftSettings.PopUpTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

            If strError.Length > 0 Then
                Wait.Hide()
                XtraMessageBox.Show(SoftSettings.ChargeCalculation_UnitUnderCalculationChanged & strError, SoftSettings.PopUpTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            ' Any failure while calculating shows ex.Message, and dtDues keeps whatever state it
            ' reached. Wait.Close after the Try runs on both the success path and the failure
            ' path.
            Wait.Hide()
            XtraMessageBox.Show(String.Format(SoftSettings.Exception_Message, SoftSettings.ExceptionTitle, ex.Message), SoftSettings.ExceptionTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Wait.Close()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Save is refused once Dues.GetCount reaches 50 rows, and the free-trial message is shown
        ' instead.
        If Dues.GetCount(gAccessConnection.ConnectionString) >= 50 Then
            XtraMessageBox.Show(SoftSettings.ShowFreeTrialInsertLimit, SoftSettings.ShowFreeTrialInsertLimitCaption, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            ' An empty dtDues means nothing has been calculated since the last save or period
            ' change.
            If dtDues.Rows.Count = 0 Then
                XtraMessageBox.Show(SoftSettings.ChargeCalculation_NoRowsToCalculate, SoftSettings.MessageBoxTypeWarnings, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                ' Only Yes continues; No and Cancel both leave without saving, and No is the
                ' default button.
                If (XtraMessageBox.Show(SoftSettings.SaveCharge_AreYouSure, SoftSettings.SaveChargeCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)) = DialogResult.Yes Then
                    ' The month, the padding and the register date are derived exactly as in
                    ' calculate. That keeps the inserted date equal to the date the calculation
                    ' filtered on, as long as the month and year are unchanged, which the clearing
                    ' handlers ensure.
                    Dim strMonth As String = ""
                    Select Case ReadAppSettingValue(SoftSettings.CalculationPeriodType, "0")
                        Case "1"
                            strMonth = cmbMonth.SelectedIndex * 3 + 1
                        Case Else
                            strMonth = cmbMonth.SelectedIndex + 1
                    End Select

                    If strMonth.Length = 1 Then strMonth = "0" & strMonth

                    strMonth = String.Format("{0}/{1}", txtYear.Text, strMonth)
                    Dim Wait As New DevExpress.Utils.WaitDialogForm(SoftSettings.ProgressMessages_PleaseWaitForSubmitting, SoftSettings.ProgressFormCaption)
                    Try


                        Dim strChargeDay As String = ReadAppSettingValue(SoftSettings.MonthlyPaymentRegisterDay, "0")

                        Dim strCompleteDate As String = strMonth & Functions.GetMonthlyChargeRegisterDayOf(strChargeDay, strMonth)

                        ' A Hijri date is converted to a Persian date before inserting, as in
                        ' the calculation's existing-dues filter.
                        If ReadAppSettingValue(SoftSettings.CalendarType, "0") = "1" Then 'HejriType
                            strCompleteDate = Core.PersianTools.GetPersianDateFromHijri(strCompleteDate)
                        End If


                        ' The specific deadline text is used only when its checkbox is on;
                        ' otherwise an empty string is passed.
                        Dim strSpecAccountDeadline As String = ""
                        If chkSpecDeadline.Checked Then
                            strSpecAccountDeadline = PersianDatePickerSpecDeadline.PersianText.Text
                        End If

                        ' Inserts every row of dtDues with the register date, a title built from
                        ' the selected period text, the Monthes text and the year, and the
                        ' optional deadline. The returned Due objects drive the auto-pay loop.
                        Dim colDues As List(Of Due) = Dues.InsertMonthlyCharge(dtDues, strCompleteDate, cmbMonth.SelectedItem & SoftSettings.Monthes & txtYear.Text, strSpecAccountDeadline, gintUserId, gAccessConnection.ConnectionString)

                        lblMessage.Text = String.Format(SoftSettings.ChargeFormlySubmittedMessage, cmbMonth.SelectedItem, txtYear.Text)
                        FlyoutPanel1.ShowPopup()

                        Dim intCountOfAutoPayment As Integer = 0
                        ' For each inserted due, usable credit is the person's Credit minus the
                        ' credit locked for dues, floored at 0. Take amount 500, credit 300 and
                        ' 100 locked, which leaves 200 usable: condition 0 skips it, while
                        ' condition 1 pays 200 through Math.Min. With 700 credit and nothing
                        ' locked, both conditions pay 500.
                        If chkAutoPay.Checked Then

                            For index As Int32 = 0 To colDues.Count - 1
                                Dim objDue As Due = colDues(index)
                                Dim objPerson As Person = Persons.GetPerson(objDue.PersonId, gAccessConnection.ConnectionString)
                                Dim DuesLockAmount = CreditLockUnlock.GetLockedCreditAmountOf(objPerson.Id, -1, CreditLockType.DuesLock, gAccessConnection.ConnectionString, "")
                                Dim objUsableCreditAmount As Double = objPerson.Credit - DuesLockAmount
                                If objUsableCreditAmount < 0 Then objUsableCreditAmount = 0
                                If (cmbAutoPayCondition.SelectedIndex = 0 And objUsableCreditAmount >= objDue.Amount) Or (cmbAutoPayCondition.SelectedIndex = 1 And objUsableCreditAmount > 0) Then
                                    ' A separate payment is made for each due. It has Amount 0 and
                                    ' carries only this due, with PaidAmount set to the amount
                                    ' worked out above.
                                    Dim colDuesTmp As New List(Of Due)
                                    Dim objDueTmp As New Due

                                    objDueTmp.Id = objDue.Id
                                    objDueTmp.A_DuesType = 1 'normal Dues
                                    objDueTmp.PaidAmount = Math.Min(objDue.Amount, objUsableCreditAmount)
                                    colDuesTmp.Add(objDueTmp)
                                    Dim obj As New Payments
                                    obj.Amount = 0
                                    obj.Comments = SoftSettings.Online_AutoPay_Faktor_Charge
                                    obj.Date = PersianTools.GetPersianDate(DateAndTime.Now)
                                    obj.PersonID = objPerson.Id
                                    obj.AllDues = colDuesTmp
                                    Dim nRowAffected As String = obj.Pay(gintUserId, gAccessConnection.ConnectionString)
                                    ' After paying, the A_RemainingAmount values of the person's
                                    ' dues for this person-unit are added up. The total is passed
                                    ' back with Pay's return value to
                                    ' SetRemainingDuesAmountOfPayment.
                                    Dim Ds = Dues.GetPersonDues(obj.PersonID, gAccessConnection.ConnectionString, objDue.PersonUnitId, False, False, False, False, True)

                                    Dim objAllPayments As Double = 0
                                    For index1 As Int32 = 0 To Ds.Count - 1
                                        objAllPayments += Ds(index1).A_RemainingAmount
                                    Next


                                    obj.SetRemainingDuesAmountOfPayment(nRowAffected, objAllPayments, gintUserId, gAccessConnection.ConnectionString)

                                    intCountOfAutoPayment += 1
                                End If
                            Next
                        End If

                        ' Only dues that met the chosen condition are counted. The message text
                        ' depends on whether full-payment or partial auto-pay was active.
                        If intCountOfAutoPayment > 0 Then
                            Wait.Hide()
                            If cmbAutoPayCondition.SelectedIndex = 0 Then

                                XtraMessageBox.Show(String.Format(SoftSettings.ChargeQuestion_FormlySubmittedOnlinePayment_AndFamousOnlinePayment, intCountOfAutoPayment), SoftSettings.PopUpTitle, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            Else
                                XtraMessageBox.Show(String.Format(SoftSettings.ChargeQuestion_FormlySubmittedOnlinePayment_AndDefamousOnlinePayment, intCountOfAutoPayment), SoftSettings.PopUpTitle, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            End If
                        End If
                        ' Emptying dtDues stops the same rows from being saved twice. After an
                        ' exception this line is skipped, so the rows remain.
                        dtDues.Clear()
                    Catch ex As Exception
                        Wait.Hide()
                        XtraMessageBox.Show(String.Format(SoftSettings.Exception_Message, SoftSettings.ExceptionTitle, ex.Message), SoftSettings.ExceptionTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End Try
                    Wait.Close()
                    ' The recurring-dues prompt runs after the wait dialog closes, whether the
                    ' save succeeded or failed. It restores the insert form's saved size in the
                    ' same way as the recurring-costs prompt at load.
                    If ReadAppSettingValue(SoftSettings.CheckRecurringDuesVersion, "1") = "1" Then

                        If RecurringDues.List(PersianTools.GetPersianDate(DateAndTime.Now), gAccessConnection.ConnectionString).Rows.Count > 0 Then
                            If XtraMessageBox.Show(SoftSettings.RecurringMessageText, SoftSettings.RecurringMessageTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                                Dim ofrm As New optRecurringDuesInsert
                                Dim size As String
                                Using objKey As RegistryKey = Registry.CurrentUser.CreateSubKey(SoftSettings.RegistryKeyAddress)
                                    size = objKey.GetValue(SoftSettings.RegistryRecurringDuesInsert)
                                End Using
                                If size <> SoftSettings.RegistryMaximizedValue And size <> "" Then
                                    ofrm.WindowState = FormWindowState.Normal
                                    ofrm.Width = CType(size.Substring(0, size.IndexOf(",")), Integer)
                                    ofrm.Height = CType(size.Substring(size.IndexOf(",") + 1), Integer)
                                End If
                                ofrm.ShowDialog()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        ' Uses the header with the group name when the selector value is greater than 1, otherwise
        ' the all-groups header. Both headers include the selected period text and the year.
        If GroupSelector1.EditValue > 1 Then
            A.l.ShowPrintPreview(grdCharge, String.Format(SoftSettings.CalculateChargeReportHeader, GroupSelector1.GetSelectedGroupName, cmbMonth.SelectedItem, txtYear.Text), 100, False)
        Else
            A.l.ShowPrintPreview(grdCharge, String.Format(SoftSettings.CalculateChargeReportHeaderAllGroups, cmbMonth.SelectedItem, txtYear.Text), 100, False)
        End If

    End Sub

    ''' <summary>
    ''' Changing the month or year empties the calculated rows, so save cannot insert rows computed
    ''' for a different period.
    ''' </summary>
    Private Sub cmbMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMonth.SelectedIndexChanged
        dtDues.Clear()
    End Sub

    Private Sub txtYear_EditValueChanged(sender As Object, e As EventArgs) Handles txtYear.EditValueChanged
        dtDues.Clear()
    End Sub

    ''' <summary>
    ''' Outside Load, the OnlinePayment setting is written and gUserSettings is reloaded so later
    ''' reads see the change. The auto-pay condition item follows the checkbox even during Load.
    ''' </summary>
    Private Sub chkAutoPay_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoPay.CheckedChanged
        If blnLoad = False Then
            If chkAutoPay.Checked Then
                Settings.SetSettingValue(SoftSettings.OnlinePayment, "1", gintUserId, gAccessConnection.ConnectionString)
            Else
                Settings.SetSettingValue(SoftSettings.OnlinePayment, "0", gintUserId, gAccessConnection.ConnectionString)
            End If
            gUserSettings = Settings.GetAllSettingValues(gAccessConnection.ConnectionString)
        End If
        lciAutoPayCondition.Enabled = chkAutoPay.Checked
    End Sub

    ''' <summary>
    ''' Index 0 stores the full-payment condition and index 1 the credit-amount condition, then the
    ''' global settings are reloaded.
    ''' </summary>
    Private Sub cmbAutoPayCondition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAutoPayCondition.SelectedIndexChanged
        If blnLoad = False Then
            If cmbAutoPayCondition.SelectedIndex = 0 Then
                Settings.SetSettingValue(SoftSettings.AutoPayCondition, SoftSettings.AutoPayCondition_AutoPayInFullPayment, gintUserId, gAccessConnection.ConnectionString)
            Else
                Settings.SetSettingValue(SoftSettings.AutoPayCondition, SoftSettings.AutoPayCondition_AutoPayByUserCreditAmount, gintUserId, gAccessConnection.ConnectionString)
            End If
            gUserSettings = Settings.GetAllSettingValues(gAccessConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Save reads the deadline picker's text only while this checkbox is on.
    ''' </summary>
    Private Sub chkSpecDeadline_CheckedChanged(sender As Object, e As EventArgs) Handles chkSpecDeadline.CheckedChanged
        lciSpecDeadlineDate.Enabled = chkSpecDeadline.Checked
    End Sub

    Private Sub btnFormula_Click(sender As Object, e As EventArgs) Handles btnFormula.Click

        ' The formula dialog is shown modally and disposed by Using when it closes.
        Using ofrm As New mngFormula
            ofrm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Outside Load, the SMS setting is persisted and the settings are reloaded. The notice label's
    ''' visibility follows the toggle in every case.
    ''' </summary>
    Private Sub tsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If blnLoad = False Then
            If tsSendSMS.IsOn Then
                Settings.SetSettingValue(SoftSettings.SendSmsAfterInsertNewItem, "1", gintUserId, gAccessConnection.ConnectionString)
            Else
                Settings.SetSettingValue(SoftSettings.SendSmsAfterInsertNewItem, "0", gintUserId, gAccessConnection.ConnectionString)
            End If
            gUserSettings = Settings.GetAllSettingValues(gAccessConnection.ConnectionString)
        End If
        If tsSendSMS.IsOn Then
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
End Class
