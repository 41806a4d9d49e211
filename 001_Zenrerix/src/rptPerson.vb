' Builds a financial statement for one person over the chosen date range. btnCalc_Click asks
' Access.Reporting.PersonFinancialReport for the person's rows, binds them to grdResult and writes
' the closing running balance, plus any locked payment amount, into the balance column's summary.
' The single-person print copies that grid and its summary text. The multi-print path reruns the
' same query for every row selected in grdviewMultiPrint and fills one GozareshShakhsDataSet with
' a header row and detail rows per person. The option switches and the cheque-date choice are read
' from stored settings on load, written back on change once firstload is False, and most changes
' clear the grid so results computed under old options are dropped.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Public Class rptPerson
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' True while rptPerson_Load assigns the toggles and the radio group from settings. The change
    ''' handlers test it so these load-time assignments are neither written back to the settings
    ''' store nor clear the grid.
    ''' </summary>
    Dim firstload As Boolean = True
    ''' <summary>
    ''' Set by the caller before the form loads. A value above zero makes Load select that person
    ''' and run the calculation at once; zero leaves the selector empty.
    ''' </summary>
    Public preselectedPersonID As Int32 = 0
    ''' <summary>
    ''' Person list behind the multi-print grid. It is replaced whenever cmbNameOf changes and stays
    ''' Nothing until a category matching a Case is chosen.
    ''' </summary>
    Dim dtMultiPrint As DataTable

    Private Sub SetPersons()

        ' Called from Load before preselectedPersonID is assigned to EditValue, so the list
        ' already exists when the preselection happens.
        PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, Global.Localization.PersonText, 0, 0, 0, False, PersonType.AllPerson, True, PersonType.AllPerson, True, False)

    End Sub

    ''' <summary>
    ''' Computes the statement for the selected person. The single-person print depends on this
    ''' step, because it copies grdResult's rows and the balance summary text set here.
    ''' </summary>
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

        ' An EditValue of zero means no person is chosen; the handler returns before the wait
        ' dialog is created.
        If PersonSelector1.EditValue = 0 Then
            XtraMessageBox.Show(".لطفا یک شخص را انتخاب کنید", Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim wait As New DevExpress.Utils.WaitDialogForm("در حال آماده سازی", "")
        Try
            Dim chstat As ChequeStatus

            ' Maps the two cheque controls to one ChequeStatus. Switch off gives Unknown, switch
            ' on with the first radio item gives HasBeenPassed, and switch on with the second item
            ' gives PayInSlipDate. btnPrintMulti_Click repeats the same mapping.
            If tsCheckChequeDate.IsOn = False Then
                chstat = ChequeStatus.Unknown
            Else
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    chstat = ChequeStatus.HasBeenPassed
                Else
                    chstat = ChequeStatus.PayInSlipDate
                End If
            End If

            ' Returns the statement lines with a running balance column. The last argument passes
            ' tsBalanceCreditLockUnlock here, while the multi-print call always passes False.
            Dim dt As DataTable = Access.Reporting.PersonFinancialReport(Global.Localization.Document,
                                                                         "از تاریخ", Global.Localization.Tenant, Global.Localization.SelectLimit, Global.Localization.Owner, Global.Localization.Legal, "مالک", "مشتری",
                                                                         PersianDatePicker1.PersianText.Text,
                                                                         PersianDatePicker2.PersianText.Text,
                                                                         chstat, PersonSelector1.EditValue, Global.Localization.Reference, Global.Localization.PersonText, _LocalSettings.ConnectionString, Global.Localization.Unknown, Global.Localization.Non,
                                                                         Global.Localization.Legal, "از شخص", "به شخص",
                                                                         tsWithRecMoneyDetails.IsOn, Global.Localization.Comment, "مانده قبل", tsBalanceBeforeInSummary.IsOn, tsBalanceCreditLockUnlock.IsOn)

            grdResult.DataSource = dt

            ' The summary collection is cleared first because an earlier run may have added a
            ' second, locked-amount item; without clearing, such items would pile up on repeated
            ' calculations.
            colBalanceAmount.Summary.Clear()
            colBalanceAmount.Summary.Add(SummaryItemType.Custom, "مانده", Global.Localization.Balance)

            Dim paymentAmount As Double = Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonSelector1.EditValue, 0, CreditLockType.LockPayment, _LocalSettings.ConnectionString, PersianDatePicker2.PersianText.Text)
            ' The balance cell of the last row is taken as the closing balance. An empty result
            ' makes the index -1; that throws and is reported by the Catch below, with the grid
            ' already bound.
            Dim _RealBalance As Double = dt.Rows(dt.Rows.Count - 1)("مانده")

            ' A zero or negative closing balance is shown as debt using its absolute value, so
            ' -1500 gives the debt label followed by 1500 in ReportNumberFormat. A positive
            ' balance is shown as credit. DisplayFormat becomes this fixed text, so the summary
            ' shows the closing balance rather than an aggregate over the rows.
            If _RealBalance <= 0 Then
                colBalanceAmount.SummaryItem.DisplayFormat = Global.Localization.BalanceTotalDebt & Math.Abs(_RealBalance).ToString(Global.Localization.ReportNumberFormat)
            Else
                colBalanceAmount.SummaryItem.DisplayFormat = Global.Localization.BalanceTotalCredit & _RealBalance.ToString(Global.Localization.ReportNumberFormat)
            End If

            ' A second summary item is added only when a locked payment exists for this person up
            ' to the end date. The single-person print reads it back as Summary(1).
            If paymentAmount > 0 Then
                colBalanceAmount.Summary.Add(SummaryItemType.Custom, "مانده", Global.Localization.LockedAmount & paymentAmount.ToString(Global.Localization.ReportNumberFormat))
            End If

            GridView1.BestFitColumns()

            ' When the remember-start-date setting is Yes, the start date just used is saved so
            ' Load can restore it. _AllSettings is then reloaded from the database so the
            ' in-memory copy matches what was stored.
            If GetSettingValue(Global.Localization.Search_StartDate, Global.Localization.No) = Global.Localization.Yes Then
                Access.Settings.SetSettingValue(Global.Localization.PersonReport_StartDate, PersianDatePicker1.PersianText.Text, _UserIDType, _LocalSettings.ConnectionString)
                _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            End If

        Catch ex As Exception
            ' The dialog is hidden before the message box so it does not cover it. The Close after
            ' End Try runs on both the success and the failure path.
            wait.Hide()
            XtraMessageBox.Show(String.Format(Global.Localization.ExceptionMessage, Global.Localization.DisplayErrorMessage, ex.Message), Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wait.Close()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order matters. Settings are applied while firstload is still True, then the person list
    ''' is loaded and the start date set, and only after that is firstload cleared and a preselected
    ''' person calculated.
    ''' </summary>
    Private Sub rptPerson_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If GetSettingValue(Global.Localization.Enable_Auto_Filter, Global.Localization.No) = Global.Localization.Yes Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        ' Each stored Yes/No value is mapped onto a switch. The second argument of GetSettingValue
        ' is the value used when the key is absent, so receipt and person details start on and the
        ' other switches start off.
        Dim itemval As String = GetSettingValue(Global.Localization.PersonReport_WithReceiptDetails, Global.Localization.Yes)
        If itemval = Global.Localization.Yes Then tsWithRecMoneyDetails.IsOn = True Else tsWithRecMoneyDetails.IsOn = False

        itemval = GetSettingValue(Global.Localization.PersonReport_WithPersonDetails, Global.Localization.Yes)
        If itemval = Global.Localization.Yes Then tsWithPersonDetails.IsOn = True Else tsWithPersonDetails.IsOn = False

        itemval = GetSettingValue(Global.Localization.PersonFinancialReport_ShowBalanceBeforeInSummarySheet, Global.Localization.No)
        If itemval = Global.Localization.Yes Then tsBalanceBeforeInSummary.IsOn = True Else tsBalanceBeforeInSummary.IsOn = False

        itemval = GetSettingValue(Global.Localization.PersonFinancialReport_IncludeLockedCreditBalance, Global.Localization.No)
        If itemval = Global.Localization.Yes Then tsBalanceCreditLockUnlock.IsOn = True Else tsBalanceCreditLockUnlock.IsOn = False

        itemval = GetSettingValue(Global.Localization.FinancialReport_WithChequeDate, Global.Localization.No)
        If itemval = Global.Localization.Yes Then tsCheckChequeDate.IsOn = True Else tsCheckChequeDate.IsOn = False

        itemval = GetSettingValue(Global.Localization.FinancialReport_ChequeDateType, Global.Localization.DocumentDate)
        ' Any stored value other than DocumentDate selects the second radio item; this includes
        ' the PayInSlipDate value written by rdgrpChequeDateType_SelectedIndexChanged.
        If itemval = Global.Localization.DocumentDate Then rdgrpChequeDateType.SelectedIndex = 0 Else rdgrpChequeDateType.SelectedIndex = 1

        SetPersons()

        itemval = GetSettingValue(Global.Localization.Search_StartDate, Global.Localization.No)
        If itemval = Global.Localization.Yes Then
            ' With remembering on, the saved start date is used and the earliest transaction date
            ' is the fallback. GetMinimumTransactionDate runs even when a saved date exists,
            ' because it is evaluated as an argument.
            PersianDatePicker1.PersianText.Text = GetSettingValue(Global.Localization.PersonReport_StartDate, Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, _LocalSettings))
        Else
            PersianDatePicker1.PersianText.Text = Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, _LocalSettings)
            ' Without a saved date, the start moves to the first day of the earliest transaction's
            ' month. The first eight characters are kept and 01 is appended, which gives that
            ' result when the text is in yyyy/mm/dd form; shorter text would make Substring throw.
            PersianDatePicker1.PersianText.Text = String.Format("{0}01", PersianDatePicker1.PersianText.Text.Substring(0, 8))
        End If

        ' Cleared from here on, so later toggle and radio changes are persisted and clear the
        ' grid.
        firstload = False
        If preselectedPersonID > 0 Then
            PersonSelector1.EditValue = preselectedPersonID
            ' PerformClick runs btnCalc_Click synchronously, so the form opens with the
            ' preselected person's statement already shown.
            btnCalc.PerformClick()
        End If

        ' No category is chosen at start, so the multi-print grid begins unbound; index -1 matches
        ' no Case in the change handler.
        cmbNameOf.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Saves the window size under the current user's registry key. The value is the text
    ''' Maximized, or the width and height joined by a dot, so a 1024 by 768 window stores 1024.768.
    ''' CreateSubKey opens the key if it exists and creates it otherwise.
    ''' </summary>
    Private Sub rptPerson_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Dim CurrKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
            Dim MyReg As Microsoft.Win32.RegistryKey
            MyReg = CurrKey.CreateSubKey("Software\Zenrerix\PersonFinancialReport")
            MyReg.SetValue("Size", "Maximized")
            MyReg.Close()
        Else
            Dim CurrKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
            Dim MyReg As Microsoft.Win32.RegistryKey
            MyReg = CurrKey.CreateSubKey("Software\Zenrerix\PersonFinancialReport")
            MyReg.SetValue("Size", String.Format("{0}.{1}", Me.Width, Me.Height))
            MyReg.Close()
        End If
    End Sub

    ''' <summary>
    ''' The setting is saved and the grid cleared only after load. Enabling of the cheque-type group
    ''' follows the switch every time, so the state assigned during load also applies to it.
    ''' </summary>
    Private Sub tsShowCheckChequeDate_Toggled(sender As System.Object, e As System.EventArgs) Handles tsCheckChequeDate.Toggled

        If firstload = False Then
            If tsCheckChequeDate.IsOn Then
                Access.Settings.SetSettingValue(Global.Localization.FinancialReport_WithChequeDate, Global.Localization.Yes, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.FinancialReport_WithChequeDate, Global.Localization.No, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            ClearGrid()
        End If
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn

    End Sub

    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click
        ' The selection made here decides which persons btnPrintMulti_Click includes.
        grdviewMultiPrint.SelectAll()
    End Sub

    Private Sub btnDeselectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnDeselectAll.Click
        grdviewMultiPrint.ClearSelection()
    End Sub


    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbNameOf.SelectedIndexChanged

        ' Reloads the multi-print list by category. Cases 1 and 2 narrow the first person type to
        ' Owner or Tenant. Case 4 changes the first, fourth and last Boolean arguments compared
        ' with case 0.
        Select Case cmbNameOf.SelectedIndex

            Case 0 'همه اشخاص
                dtMultiPrint = Access.PersonUnit.GetPersonsWithUnits(True, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, 0, 0, True, PersonType.AllPerson, True, PersonType.AllPerson, True, False, 0, False)
            Case 1 'همه مالکین
                dtMultiPrint = Access.PersonUnit.GetPersonsWithUnits(True, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, 0, 0, True, PersonType.Owner, True, PersonType.AllPerson, True, False, 0, False)
            Case 2 'همه مشتریان
                dtMultiPrint = Access.PersonUnit.GetPersonsWithUnits(True, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, 0, 0, True, PersonType.Tenant, True, PersonType.AllPerson, True, False, 0, False)
            Case 3 'همه کارکنان و پیمانکاران
                dtMultiPrint = Access.PersonUnit.GetPersonsWithUnits(True, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, 0, 0, True, PersonType.AllPerson, True, PersonType.AllPerson, True, False, 0, False)
            Case 4 'مشارکت کنندگان در اراضی
                dtMultiPrint = Access.PersonUnit.GetPersonsWithUnits(False, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, 0, 0, True, PersonType.AllPerson, True, PersonType.AllPerson, False, False, 0, True)
        End Select

        ' btnPrintMulti_Click later reads the name, ID, owner-unit and tenant-unit cells from
        ' these rows.
        GridControlMultiPrint.DataSource = dtMultiPrint
        grdviewMultiPrint.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Builds one report for all selected persons. For each person the statement query is rerun
    ''' with that ID, producing one header row in the Info table and one detail row per statement
    ''' line, and both tables carry the person's ID.
    ''' </summary>
    Private Sub btnPrintMulti_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintMulti.Click
        If grdviewMultiPrint.SelectedRowsCount = 0 Then
            XtraMessageBox.Show(Global.Localization.NoRowSelected, Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim wait As New DevExpress.Utils.WaitDialogForm("در حال آماده سازی", "لطفا منتظر بمانید")
        Try
            Dim chstat As ChequeStatus

            If tsCheckChequeDate.IsOn = False Then
                chstat = ChequeStatus.Unknown
            Else
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    chstat = ChequeStatus.HasBeenPassed
                Else
                    chstat = ChequeStatus.PayInSlipDate
                End If
            End If

            Dim dt As New Reports.GozareshShakhsDataSet
            dt.Tables(1).Rows.Clear()
            dt.Tables(0).Rows.Clear()
            Dim strPointers As String = ""
            ' The company text and the date-range caption are the same for every header row, so
            ' they are computed once before the loop.
            Dim intPersonIdentify As String = GetSettingValue(Global.Localization.Org, "")
            Dim strDate As String = String.Format(Global.Localization.FromDateToDate, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            Dim strBalance As String = ""
            Dim PersonIDRow As Int32 = 0
            Dim dtReport As DataTable
            Dim dr As DataRow
            Dim LogoImage As Byte() = Nothing
            ' The logo is read once for all persons. A failed read leaves it Nothing, and the logo
            ' column is then left unset.
            If System.IO.File.Exists(_LogoPath & Global.Localization.ReportBackImage) Then
                Try
                    LogoImage = IO.File.ReadAllBytes(_LogoPath & Global.Localization.ReportBackImage)
                Catch ex As Exception
                    LogoImage = Nothing
                End Try
            End If

            ' Walks the visible rows in display order through GetRowHandle, so filtering and
            ' sorting of the multi-print grid decide which selected rows are reached and in what
            ' order.
            For i As Int32 = 0 To grdviewMultiPrint.RowCount - 1
                Dim rowHandle As Int32 = grdviewMultiPrint.GetRowHandle(i)
                If grdviewMultiPrint.IsRowSelected(rowHandle) Then
                    wait.Caption = Global.Localization.PleaseWait & grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiName)
                    PersonIDRow = grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiPrintID)
                    strBalance = ""
                    dtReport = Access.Reporting.PersonFinancialReport(Global.Localization.Document,
                                                                        "از تاریخ", Global.Localization.Tenant, Global.Localization.SelectLimit, Global.Localization.Owner, Global.Localization.Legal, "مالک", "مشتری",
                                                                        PersianDatePicker1.PersianText.Text,
                                                                        PersianDatePicker2.PersianText.Text,
                                                                        chstat, PersonIDRow, Global.Localization.Reference, Global.Localization.PersonText, _LocalSettings.ConnectionString, Global.Localization.Unknown, Global.Localization.Non,
                                                                        Global.Localization.Legal, "از شخص", "به شخص", tsWithRecMoneyDetails.IsOn, Global.Localization.Comment, "مانده قبل", tsBalanceBeforeInSummary.IsOn, False)

                    Dim paymentAmount As Double = Access.CreditLockUnlock.GetLockedCreditAmountOf(PersonIDRow, 0, CreditLockType.LockPayment, _LocalSettings.ConnectionString, PersianDatePicker2.PersianText.Text)
                    ' Unlike btnCalc_Click, this path subtracts the locked payment amount from the
                    ' closing balance before the sign test. A closing balance of 2000 with 500
                    ' locked gives 1500, shown as credit, then the separator and the locked label
                    ' with 500. A closing balance of 300 with 500 locked gives -200, shown as debt
                    ' 200.
                    Dim _RealBalance As Double = dtReport.Rows(dtReport.Rows.Count - 1)("مانده") - paymentAmount


                    If _RealBalance <= 0 Then
                        strBalance = Global.Localization.BalanceTotalDebt & Math.Abs(_RealBalance).ToString(Global.Localization.ReportNumberFormat)
                    Else
                        strBalance = Global.Localization.BalanceTotalCredit & _RealBalance.ToString(Global.Localization.ReportNumberFormat)
                    End If

                    If paymentAmount > 0 Then
                        strBalance = strBalance & Global.Localization.SemiColon & Global.Localization.LockedAmount & paymentAmount.ToString(Global.Localization.ReportNumberFormat)
                    End If

                    ' Owner and tenant unit texts are appended to the SelectLimit prefix only when
                    ' person details are on. If nothing was appended, the bare prefix is dropped
                    ' so the name carries no empty suffix.
                    strPointers = Global.Localization.SelectLimit

                    If tsWithPersonDetails.IsOn Then
                        If grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiPrintOwner) <> "" Then
                            strPointers = strPointers & Global.Localization.Owner & grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiPrintOwner)
                        End If

                        If grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiPrintTenant) <> "" Then
                            ' The comma is inserted only when the text is already longer than
                            ' three characters, which separates the tenant part from an owner part
                            ' added just above.
                            If strPointers.Length > 3 Then
                                strPointers = strPointers & Global.Localization.CommaAndSpace
                            End If

                            strPointers = strPointers & Global.Localization.Client & grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiPrintTenant)
                        End If
                    End If

                    If strPointers = Global.Localization.SelectLimit Then
                        strPointers = ""
                    End If

                    dr = dt.Tables(Global.Localization.Info).NewRow
                    dr(Global.Localization.ID) = PersonIDRow
                    dr(Global.Localization.Company) = intPersonIdentify
                    dr(Global.Localization.Date) = strDate
                    dr(Global.Localization.ReportDate) = PersianTools.GetPersianDateTime(Date.Now)
                    ' The header name is made of the operation label, the person's name from the
                    ' grid and the optional unit text.
                    dr("نام") = Global.Localization.OperationForPerson & grdviewMultiPrint.GetRowCellValue(rowHandle, colMultiName) & strPointers
                    dr(Global.Localization.Total) = strBalance
                    If Not IsNothing(LogoImage) Then
                        dr(Global.Localization.LogoImageColumn) = LogoImage
                    End If

                    dt.Tables.Item(Global.Localization.Info).Rows.Add(dr)

                    ' Copies every statement line: document date, debit, credit, comment, and the
                    ' running balance, which goes into a detail column with a different name.
                    For y As Int32 = 0 To dtReport.Rows.Count - 1
                        dr = dt.Tables(Global.Localization.ReportDetail).NewRow()

                        dr(Global.Localization.ID) = PersonIDRow
                        dr(Global.Localization.Date) = dtReport.Rows(y)("تاریخ سند")
                        dr("بدهکار") = dtReport.Rows(y)("بدهکار")
                        dr("بستانکار") = dtReport.Rows(y)("بستانکار")
                        dr("سود/زیان") = dtReport.Rows(y)("مانده")
                        dr(Global.Localization.Comment) = dtReport.Rows(y)("توضیحات")

                        dt.Tables(Global.Localization.ReportDetail).Rows.Add(dr)
                    Next
                End If
            Next

            ' A Custom value in the ReportPath setting loads the layout file whose path is stored
            ' under ReportPath & DotREPX. Any other value, including the DefaultReport fallback,
            ' uses the built-in GozareshShakhs. The loaded layout is assigned to the typed
            ' variable, so a layout that does not convert to that class fails here and is reported
            ' by the Catch.
            Dim rpt As Reports.GozareshShakhs
            If GetSettingValue(Global.Localization.ReportPath, Global.Localization.DefaultReport) = Global.Localization.Custom Then
                rpt = XtraReport.FromFile(GetSettingValue(Global.Localization.ReportPath & Global.Localization.DotREPX, ""), True)
            Else
                rpt = New Reports.GozareshShakhs
            End If

            rpt.DataSource = dt
            ' CreateDocument(False) builds the pages before the preview opens. The wait dialog is
            ' hidden only after the document exists and before the modal preview appears.
            Dim pt As New ReportPrintTool(rpt)
            pt.Report.CreateDocument(False)
            wait.Hide()
            pt.ShowPreviewDialog()
        Catch ex As Exception
            wait.Hide()
            XtraMessageBox.Show(String.Format(Global.Localization.ExceptionMessage, Global.Localization.DisplayErrorMessage, ex.Message), Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wait.Close()
    End Sub

    ''' <summary>
    ''' Unbinds the result grid. The balance column's summary text from the last calculation is left
    ''' as it is.
    ''' </summary>
    Private Sub ClearGrid()
        grdResult.DataSource = Nothing
    End Sub
    Private Sub PersianDatePicker1_OnDateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        ClearGrid()

    End Sub

    Private Sub PersianDatePicker2_OnDateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        ClearGrid()

    End Sub


    ''' <summary>
    ''' Stores DocumentDate for the first item and PayInSlipDate for the second, the pair that Load
    ''' reads back. A selection made during load is not stored.
    ''' </summary>
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If firstload = False Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Access.Settings.SetSettingValue(Global.Localization.FinancialReport_ChequeDateType, Global.Localization.DocumentDate, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.FinancialReport_ChequeDateType, Global.Localization.PayInSlipDate, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            ClearGrid()
        End If
    End Sub

    ''' <summary>
    ''' The switch is passed to PersonFinancialReport, so results computed with the old value are
    ''' cleared.
    ''' </summary>
    Private Sub tsShowChequeDetail_Toggled(sender As System.Object, e As System.EventArgs) Handles tsWithRecMoneyDetails.Toggled
        If firstload = False Then
            If tsWithRecMoneyDetails.IsOn Then
                Access.Settings.SetSettingValue(Global.Localization.PersonReport_WithReceiptDetails, Global.Localization.Yes, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.PersonReport_WithReceiptDetails, Global.Localization.No, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            ClearGrid()
        End If
    End Sub

    ''' <summary>
    ''' Person details are only used when printing, so unlike the other switches this one leaves the
    ''' grid as it is.
    ''' </summary>
    Private Sub tsShowPersonDetail_Toggled(sender As System.Object, e As System.EventArgs) Handles tsWithPersonDetails.Toggled
        If firstload = False Then
            If tsWithPersonDetails.IsOn Then
                Access.Settings.SetSettingValue(Global.Localization.PersonReport_WithPersonDetails, Global.Localization.Yes, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.PersonReport_WithPersonDetails, Global.Localization.No, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Builds the display text for a person lookup row: owner units, then client units after a
    ''' comma, closed by ParanthesisClose, inserted with the full name into PersonIDCardID. Owner A1
    ''' with client B2 gives OwnerUnit A1, CommaAndSpace, ClientUnit B2 and the closing text. Client
    ''' B2 alone gives ClientUnits, ClientUnit B2 and the closing text. A DBNull cell passes the
    ''' IsNothing test, but its ToString is empty, so the length test skips it. Rows that are not
    ''' data rows keep their default text.
    ''' </summary>
    Private Sub SearchLookUpEdit1View_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs)
        Dim edit As SearchLookUpEdit = TryCast(sender, SearchLookUpEdit)
        Dim dr As Integer = edit.Properties.View.GetRowHandle(edit.Properties.GetIndexByKeyValue(edit.EditValue))
        If (edit.Properties.View.IsDataRow(dr)) Then
            Dim row As DataRow = edit.Properties.View.GetDataRow(dr)
            Dim PersonUnit As String = ""
            If Not IsNothing(row("املاک مالک")) Then
                If row("املاک مالک").ToString.Length > 0 Then
                    PersonUnit = Global.Localization.OwnerUnit & row("املاک مالک")
                End If
            End If
            If Not IsNothing(row("املاک مشتری")) Then
                If row("املاک مشتری").ToString.Length > 0 Then
                    If PersonUnit.Length = 0 Then
                        PersonUnit = PersonUnit & Global.Localization.ClientUnits
                    Else
                        PersonUnit = PersonUnit & Global.Localization.CommaAndSpace
                    End If
                    PersonUnit = PersonUnit & Global.Localization.ClientUnit & row("املاک مشتری")
                End If
            End If
            If PersonUnit.Length > 0 Then
                PersonUnit = PersonUnit & Global.Localization.ParanthesisClose
            End If

            e.DisplayText = String.Format(Global.Localization.PersonIDCardID, row("نام کامل"), PersonUnit)
        End If
    End Sub

    Private Sub tsBalanceBeforeInSummary_Toggled(sender As System.Object, e As System.EventArgs) Handles tsBalanceBeforeInSummary.Toggled
        If firstload = False Then
            If (tsBalanceBeforeInSummary.IsOn) Then
                Access.Settings.SetSettingValue(Global.Localization.PersonFinancialReport_ShowBalanceBeforeInSummarySheet, Global.Localization.Yes, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.PersonFinancialReport_ShowBalanceBeforeInSummarySheet, Global.Localization.No, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            ClearGrid()
        End If
    End Sub

    ''' <summary>
    ''' Any change of person drops the old statement.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        ClearGrid()
    End Sub

    ''' <summary>
    ''' This switch feeds the last PersonFinancialReport argument, and only in btnCalc_Click.
    ''' </summary>
    Private Sub tsBalanceCreditLockUnlock_Toggled(sender As Object, e As EventArgs) Handles tsBalanceCreditLockUnlock.Toggled
        If firstload = False Then
            If (tsBalanceCreditLockUnlock.IsOn) Then
                Access.Settings.SetSettingValue(Global.Localization.PersonFinancialReport_IncludeLockedCreditBalance, Global.Localization.Yes, _UserIDType, _LocalSettings.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Global.Localization.PersonFinancialReport_IncludeLockedCreditBalance, Global.Localization.No, _UserIDType, _LocalSettings.ConnectionString)
            End If
            _AllSettings = Access.Settings.GetAllSettingValues(_LocalSettings.ConnectionString)
            ClearGrid()
        End If
    End Sub

    ''' <summary>
    ''' Prints the single-person statement from what is on screen. Detail rows come from GridView1
    ''' and the total from the balance column's summary texts set by btnCalc_Click, so the print
    ''' reflects the last calculation, not a fresh query.
    ''' </summary>
    Private Sub PrintReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        If PersonSelector1.EditValue = 0 Then
            XtraMessageBox.Show(".لطفا یک شخص را انتخاب کنید", Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim wait As New DevExpress.Utils.WaitDialogForm("در حال آماده سازی", "لطفا منتظر بمانید")
        Try
            Dim LogoImage As Byte() = Nothing
            If System.IO.File.Exists(_LogoPath & Global.Localization.ReportBackImage) Then
                Try
                    LogoImage = IO.File.ReadAllBytes(_LogoPath & Global.Localization.ReportBackImage)
                Catch ex As Exception
                    LogoImage = Nothing
                End Try
            End If

            Dim dt As New Reports.GozareshShakhsDataSet
            dt.Tables(1).Rows.Clear()
            dt.Tables(0).Rows.Clear()

            Dim dr As DataRow = dt.Tables(Global.Localization.Info).NewRow
            dr(Global.Localization.ID) = PersonSelector1.EditValue
            dr(Global.Localization.Company) = GetSettingValue(Global.Localization.Org, "")
            dr(Global.Localization.Date) = String.Format(Global.Localization.FromDateToDate, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            dr(Global.Localization.ReportDate) = PersianTools.GetPersianDateTime(Date.Now)

            If tsWithPersonDetails.IsOn Then
                Dim strPointers As String = Global.Localization.SelectLimit

                ' The person's unit row is fetched only when details are on, and its text is used
                ' only when exactly one row comes back.
                If tsWithPersonDetails.IsOn Then
                    Dim PD As DataTable = Access.PersonUnit.GetPersonsWithUnits(False, Global.Localization.PersonText, _LocalSettings.ConnectionString, 0, PersonSelector1.EditValue, 0, False, PersonType.AllPerson, True, PersonType.AllPerson, False, True, 0, True)
                    If PD.Rows.Count = 1 Then
                        If PD.Rows(0)("املاک مالک") <> "" Then
                            strPointers = strPointers & Global.Localization.Owner & PD.Rows(0)("املاک مالک")
                        End If

                        If PD.Rows(0)("املاک مشتری") <> "" Then
                            ' As in the multi-print path, the comma separates the client part only
                            ' when text has already been added past three characters.
                            If strPointers.Length > 3 Then
                                strPointers = strPointers & Global.Localization.CommaAndSpace
                            End If

                            strPointers = strPointers & Global.Localization.Client & PD.Rows(0)("املاک مشتری")
                        End If
                    End If
                End If

                If strPointers = Global.Localization.SelectLimit Then
                    strPointers = ""
                End If

                dr("نام") = Global.Localization.OperationForPerson & Access.Persons.GetNameOf(PersonSelector1.EditValue, _LocalSettings.ConnectionString) & strPointers
            Else
                dr("نام") = Global.Localization.OperationForPerson & Access.Persons.GetNameOf(PersonSelector1.EditValue, _LocalSettings.ConnectionString)
            End If
            dr(Global.Localization.Total) = colBalanceAmount.SummaryItem.DisplayFormat
            ' Summary(1) exists only when btnCalc_Click added the locked-amount item; its text is
            ' joined to the balance text with SemiColon.
            If colBalanceAmount.Summary.Count > 1 Then
                dr(Global.Localization.Total) = dr(Global.Localization.Total) & Global.Localization.SemiColon & CType(colBalanceAmount.Summary(1), GridSummaryItem).DisplayFormat
            End If

            If Not IsNothing(LogoImage) Then
                dr(Global.Localization.LogoImageColumn) = LogoImage
            End If

            dt.Tables(Global.Localization.Info).Rows.Add(dr)

            Dim rowindex As Int32 = -1
            ' Row handles come from visible indexes, so an active filter or sort in GridView1
            ' shapes the printed rows. Each detail row carries the selected person's ID, matching
            ' the header row.
            For i As Int32 = 0 To GridView1.RowCount - 1
                wait.Caption = "در حال آماده سازی"
                dr = dt.Tables(Global.Localization.ReportDetail).NewRow()

                dr(Global.Localization.ID) = PersonSelector1.EditValue
                rowindex = GridView1.GetRowHandle(i)
                dr(Global.Localization.Date) = GridView1.GetRowCellValue(rowindex, colDate)
                dr("بدهکار") = GridView1.GetRowCellValue(rowindex, colDebitAmount)
                dr("بستانکار") = GridView1.GetRowCellValue(rowindex, colCreditAmount)
                dr("سود/زیان") = GridView1.GetRowCellValue(rowindex, colBalanceAmount)
                dr(Global.Localization.Comment) = GridView1.GetRowCellValue(rowindex, colComment)

                dt.Tables(Global.Localization.ReportDetail).Rows.Add(dr)
            Next

            Dim rpt As Reports.GozareshShakhs
            ' Here the ReportPath fallback is an empty string, so without the setting the built-in
            ' layout is used, as in the multi-print path.
            If GetSettingValue(Global.Localization.ReportPath, "") = Global.Localization.Custom Then
                rpt = XtraReport.FromFile(GetSettingValue(Global.Localization.ReportPath & Global.Localization.DotREPX, ""), True)
            Else
                rpt = New Reports.GozareshShakhs
            End If

            rpt.DataSource = dt

            ' Here the wait dialog is hidden before CreateDocument, so page generation runs with
            ' the dialog already hidden.
            wait.Hide()
            Dim pt As New ReportPrintTool(rpt)
            pt.Report.CreateDocument(False)
            pt.ShowPreviewDialog()
        Catch ex As Exception
            wait.Hide()
            XtraMessageBox.Show(String.Format(Global.Localization.ExceptionMessage, Global.Localization.DisplayErrorMessage, ex.Message), Global.Localization.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wait.Close()

    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Writes grdResult to the chosen xlsx path; cancelling the dialog does nothing.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
