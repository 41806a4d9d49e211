' A dashboard widget charts monthly expense totals against net payment totals over a period chosen
' in a combo box, and opens detail reports when a bar is clicked. LoadIncomeCostCharts restores
' the saved period and legend choice on its first call, runs two grouped OleDb queries, subtracts
' per-month dues from the payment sums and binds both tables to the chart's two series. The
' firstLoad flag is shared by the event handlers so that restoring saved values does not write
' them back or trigger an early reload. Period and legend choices are saved through Settings and
' then re-read into A.l.LastReadSettings.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports System.Data.OleDb
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SD.LLBLGen.Pro.QuerySpec
Imports SD.LLBLGen.Pro.QuerySpec.Adapter
Imports SD.LLBLGen.Pro.ORMSupportClasses.HelperClasses
Imports System.Data.SqlClient
Imports System.Globalization
Imports Zenrerix.Core.PersianTools
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Microsoft.Win32
Imports DevExpress.XtraPrinting
Imports Zenrerix.Core.RTLTools

Public Class widgetDakhlKharj
    ''' <summary>
    ''' Stays True until the first LoadIncomeCostCharts call has restored saved values; while True,
    ''' the combo handler exits at once and the legend handler skips saving.
    ''' </summary>
    Dim firstLoad As Boolean = True

    ''' <summary>
    ''' One shared font is reused by every crosshair draw event instead of creating a font each
    ''' time.
    ''' </summary>
    Private Shared ReadOnly crosshairFont As New Font("Tahoma", 9.75, FontStyle.Regular)

    Private Sub cmbIncomeCost_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbIncomeCost.SelectedIndexChanged
        If firstLoad Then Exit Sub
        ' Indices 0 to 4 are preset ranges that are saved and reloaded at once; index 5 is the
        ' custom range, which only shows the date pickers, is not saved, and waits for the refresh
        ' button.
        If cmbIncomeCost.SelectedIndex < 5 Then
            lciDakhlKharjChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciDakhlKharjChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Settings.SetSettingValue("dakhlkharjchartindex", cmbIncomeCost.SelectedIndex, A.k.UserId, myConnection.ConnectionString)
            ' Re-reads all settings so later GetSetting calls see the value just written.
            A.l.LastReadSettings = Settings.GetAllSettingValues(myConnection.ConnectionString)
            LoadIncomeCostCharts()
        Else
            lciDakhlKharjChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciDakhlKharjChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
    End Sub

    Private Sub btnRefreshChartIncomeCost_Click(sender As Object, e As EventArgs) Handles btnRefreshChartIncomeCost.Click
        LoadIncomeCostCharts()
    End Sub

    Private Sub btnPrintChartIncomeCost_Click(sender As Object, e As EventArgs) Handles btnPrintChartIncomeCost.Click
        A.l.ShowPrintPreview(ChartIncomeCost, "نمودار هزینه و درآمد - " & cmbIncomeCost.SelectedItem.ToString, 100, True)
    End Sub

    ''' <summary>
    ''' Builds and binds the chart data; ForPrint only switches the print item on and the expand
    ''' item off, and never switches them back.
    ''' </summary>
    Public Sub LoadIncomeCostCharts(Optional ByVal ForPrint As Boolean = False)

        If firstLoad Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which returns early because
            ' firstLoad is still True here; the default "1" selects the current-year range.
            cmbIncomeCost.SelectedIndex = Convert.ToInt32(GetSetting("dakhlkharjchartindex", "1"))
            chkShowLegend.Checked = Convert.ToBoolean(GetSetting("showlegendchartincomecost", "True"))

            ' Cleared only after both controls are restored, so the restores cause no settings
            ' write and no nested reload.
            firstLoad = False
        End If

        If ForPrint Then
            lciPrint.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciExpand.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        Dim cnF As New OleDbConnection(myConnection.ConnectionString)
        Dim cmF As New OleDbCommand
        cmF.Connection = cnF
        cmF.CommandType = CommandType.Text


        Try
            If cnF.State = ConnectionState.Closed Then cnF.Open()

            Dim dtsumall As New DataTable
            Dim dtsumjari As New DataTable
            Dim dr As OleDbDataReader

            Dim str As String = ""
            Dim str2 As String = ""
            Dim paidValues As New System.Collections.Generic.List(Of String)
            Dim expenseValues As New System.Collections.Generic.List(Of String)
            ' Keeps the first seven characters of today's Persian date, giving the year and month
            ' part used by every range below.
            Dim nowmonthpersian As String = Persia.PersianWord.ConvertToLatinNumber(Persia.Calendar.ConvertToPersian(Date.Today).ToString("yyyy/MM/dd").Substring(0, 7))
            ' When the month has one digit, the seventh character is the slash, so a zero is
            ' inserted, e.g. "1402/5/" becomes "1402/05".
            If nowmonthpersian.Substring(6) = "/" Then nowmonthpersian = nowmonthpersian.Substring(0, 5) & "0" & nowmonthpersian.Substring(5, 1)
            Select Case cmbIncomeCost.SelectedIndex
                Case 0 'from begin of month until this date
                    str = "PaidDate LIKE ?"
                    paidValues.Add(nowmonthpersian & "%")
                    str2 = "ExpenseDate LIKE ?"
                    expenseValues.Add(nowmonthpersian & "%")
                Case 1
                    str = "PaidDate LIKE ?"
                    paidValues.Add(nowmonthpersian.Substring(0, 4) & "%")
                    str2 = "ExpenseDate LIKE ?"
                    expenseValues.Add(nowmonthpersian.Substring(0, 4) & "%")
                Case 2
                    Dim smonth As String = ""
                    Dim fmonth As String = ""

                    ' Two-digit strings compare in month order. For month 05 the start is the same
                    ' year, month 05 - 2 = 03; for month 02 it moves to the year before, month 2 +
                    ' 12 - 2 = 12, giving "1401/12" from "1402/02".
                    If Not (nowmonthpersian.Substring(5, 2) < "03") Then
                        smonth = nowmonthpersian.Substring(0, 4)
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) - 2
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    Else
                        smonth = Convert.ToInt16(nowmonthpersian.Substring(0, 4)) - 1
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) + 12 - 2
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    End If
                    str = "PaidDate >= ?"
                    paidValues.Add(smonth & "/" & fmonth)
                    str2 = "ExpenseDate >= ?"
                    expenseValues.Add(smonth & "/" & fmonth & "%")
                Case 3
                    Dim smonth As String = ""
                    Dim fmonth As String = ""

                    ' Same scheme with an offset of 5, e.g. "1402/08" gives "1402/03" and
                    ' "1402/04" gives "1401/11".
                    If Not (nowmonthpersian.Substring(5, 2) < "06") Then
                        smonth = nowmonthpersian.Substring(0, 4)
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) - 5
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    Else
                        smonth = Convert.ToInt16(nowmonthpersian.Substring(0, 4)) - 1
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) + 12 - 5
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    End If
                    str = "PaidDate >= ?"
                    paidValues.Add(smonth & "/" & fmonth)
                    str2 = "ExpenseDate >= ?"
                    expenseValues.Add(smonth & "/" & fmonth & "%")
                Case 4
                    Dim smonth As String = ""
                    Dim fmonth As String = ""

                    ' Same scheme with an offset of 11; only month 12 stays in the current year,
                    ' e.g. "1402/12" gives "1402/01" and "1402/03" gives "1401/04".
                    If Not (nowmonthpersian.Substring(5, 2) < "12") Then
                        smonth = nowmonthpersian.Substring(0, 4)
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) - 11
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    Else
                        smonth = Convert.ToInt16(nowmonthpersian.Substring(0, 4)) - 1
                        fmonth = Convert.ToInt16(nowmonthpersian.Substring(5, 2)) + 12 - 11
                        If fmonth.Length = 1 Then fmonth = "0" & fmonth
                    End If
                    str = "PaidDate >= ?"
                    paidValues.Add(smonth & "/" & fmonth)
                    str2 = "ExpenseDate >= ?"
                    expenseValues.Add(smonth & "/" & fmonth & "%")
                Case 5
                    ' Uses the date pickers' text as the range bounds.
                    str = "PaidDate BETWEEN ? AND ?"
                    paidValues.Add(PersianDatePickerDakhlKharjChartFrom.PersianText.Text)
                    paidValues.Add(PersianDatePickerDakhlKharjChartTo.PersianText.Text)
                    str2 = "ExpenseDate BETWEEN ? AND ?"
                    expenseValues.Add(PersianDatePickerDakhlKharjChartFrom.PersianText.Text)
                    expenseValues.Add(PersianDatePickerDakhlKharjChartTo.PersianText.Text & "%")
            End Select

            ' OleDb binds "?" placeholders by position, so values must be added to the list in the
            ' same order as their placeholders appear in the WHERE text.
            str2 = str2 & " AND TransactionParentId LIKE ?"
            expenseValues.Add(GetSetting("fundid", "") & "%")
            str2 = str2 & " AND TransactionParentId LIKE ?"
            expenseValues.Add(GetSetting("centerid", "") & "%")
            ' Groups expenses by the first seven characters of the date, i.e. one row per
            ' year/month, which is the key both tables are later matched on.
            cmF.CommandText = String.Format("SELECT Left(ExpenseDate, 7) AS TransactionDate, Sum(Amount) AS ExpenseIncome FROM Transactions WHERE {0} GROUP BY Left(ExpenseDate, 7)", str2)
            cmF.Parameters.Clear()
            For Each value As String In expenseValues
                cmF.Parameters.AddWithValue("?", value)
            Next
            dr = cmF.ExecuteReader
            dtsumall.Load(dr)

            ' Reuses the open command; clearing parameters first stops the expense values from
            ' being bound to the payment query.
            cmF.CommandText = String.Format("SELECT Left(PaidDate, 7) AS TransactionDate, Sum(PaidAmount) AS Amount FROM Payments WHERE {0} GROUP BY Left(PaidDate, 7)", str)
            cmF.Parameters.Clear()
            For Each value As String In paidValues
                cmF.Parameters.AddWithValue("?", value)
            Next
            dr = cmF.ExecuteReader
            dtsumjari.Load(dr)


            ' Due kind whose amounts are subtracted from each month's payment total.
            Dim nerkhcd As String = GetSetting("nerkhcode", "")

            Dim index As Integer
            Dim sum As Double
            ' For every payment month, fetches the dues of the configured kind dated in that month
            ' and subtracts their total from the month's Amount, e.g. payments 5000 and dues 1200
            ' leave 3800.
            For index = 0 To dtsumjari.Rows.Count - 1
                sum = 0

                Dim duestemp As New EntityCollection(Of DueEntity)
                Dim bucket As New RelationPredicateBucket()
                Dim pred As New PredicateExpression()
                pred.Add(DueFields.DuesKindId = nerkhcd)
                ' Matches due dates by the pattern month plus "/%", so "1402/03" matches every day
                ' of that month.
                pred.Add(DueFields.DuesDate Mod (dtsumjari.Rows(index).Item("TransactionDate") & "/%"))

                bucket.PredicateExpression.Add(pred)

                ' A new adapter is created for every month row.
                Dim adapter As DataAccessAdapter = New DataAccessAdapter(myConnection.ConnectionString)

                adapter.FetchEntityCollection(duestemp, bucket)

                For Each DueEntity As DueEntity In duestemp
                    sum += DueEntity.Amount
                Next

                dtsumjari.Rows(index).Item("Amount") -= sum


            Next

            Dim index2 As Integer
            ' Adds a zero payment row for every expense month missing from the payment table.
            For index2 = 0 To dtsumall.Rows.Count - 1
                ' Single quotes are doubled so the month text stays a valid string literal in the
                ' DataTable filter expression.
                Dim filteredRows As DataRow() = dtsumjari.Select("TransactionDate = " & "'" & dtsumall.Rows(index2).Item("TransactionDate").ToString().Replace("'", "''") & "'")

                ' Checking if any rows are found
                If filteredRows.Length = 0 Then
                    Dim row As DataRow = dtsumjari.NewRow()
                    row("Amount") = 0
                    row("TransactionDate") = dtsumall.Rows(index2).Item("TransactionDate")
                    dtsumjari.Rows.Add(row)
                End If

            Next

            ' The reverse pass adds a zero expense row for every payment month missing from the
            ' expense table, so both series end up with the same set of months; e.g. expenses for
            ' 01 and 02 and payments for 02 and 03 give both tables 01, 02 and 03.
            For index = 0 To dtsumjari.Rows.Count - 1
                Dim filteredRows As DataRow() = dtsumall.Select("TransactionDate = " & "'" & dtsumjari.Rows(index).Item("TransactionDate").ToString().Replace("'", "''") & "'")

                ' Checking if any rows are found
                If filteredRows.Length = 0 Then
                    Dim row As DataRow = dtsumall.NewRow()
                    row("ExpenseIncome") = 0
                    row("TransactionDate") = dtsumjari.Rows(index).Item("TransactionDate")
                    dtsumall.Rows.Add(row)
                End If

            Next


            ' Series 0 is bound to the expense table and series 1 to the net payment table, each
            ' with the year/month text as its argument.
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(0).DataSource = dtsumall)
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(0).ArgumentDataMember = "TransactionDate")
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(0).ValueDataMembers(0) = "ExpenseIncome")
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(1).DataSource = dtsumjari)
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(1).ArgumentDataMember = "TransactionDate")
            ExecuteAsync(ChartIncomeCost, Sub() ChartIncomeCost.Series(1).ValueDataMembers(0) = "Amount")
            With ChartIncomeCost
                .RefreshData()
            End With


        Catch ex As Exception
            Dim res As DialogResult
            res = XtraMessageBox.Show(String.Format("خطا در بارگذاری اطلاعات {0}: {1}", "نمودار", ex.Message), "بارگذاری اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally

            ' Runs after success and after a shown error alike, so the connection is always
            ' closed.
            cnF.Close()

        End Try


    End Sub

    ''' <summary>
    ''' Applies the shared font to every header and label element of each crosshair group before it
    ''' is drawn.
    ''' </summary>
    Private Sub ChartIncomeCost_CustomDrawCrosshair(sender As Object, e As CustomDrawCrosshairEventArgs) Handles ChartIncomeCost.CustomDrawCrosshair
        For Each element As CrosshairElementGroup In e.CrosshairElementGroups
            CType(element.HeaderElement, BaseCrosshairLabelElement).Font = crosshairFont
            For Each elementNormal As CrosshairElement In element.CrosshairElements
                CType(elementNormal.LabelElement, BaseCrosshairLabelElement).Font = crosshairFont
            Next
        Next
    End Sub

    Private Sub ChartIncomeCost_ObjectSelected(sender As Object, e As HotTrackEventArgs) Handles ChartIncomeCost.ObjectSelected
        ' Exits unless the user's role has access to both report controls; "Or" here evaluates
        ' both access checks every time.
        If Not Zenrerix.Core.Access.Security.GetAccess(A.k.UserRole, rptUserControls_payList, myConnection.ConnectionString) = True Or Not Zenrerix.Core.Access.Security.GetAccess(A.k.UserRole, rptUserControls_tashilList, myConnection.ConnectionString) = True Then Exit Sub

        If TypeOf e.AdditionalObject Is SeriesPoint Then

            ' The point's argument is the year/month text the series were bound to, e.g.
            ' "1402/03".
            Dim pointArgument As String = CType(e.AdditionalObject, SeriesPoint).Argument
            Dim bar As String = e.Object.ToString()

            ' The clicked series is told apart by the text of the clicked object, compared with
            ' the series names in these literals.
            If bar = "هزینه" Then
                Dim rh As New rptHazineh
                Dim size As String
                ' The stored size has the form width~height, e.g. "900~600"; a missing value
                ' yields Nothing, which VB treats as equal to "" and so leaves the form's default
                ' size.
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("AppSettings")
                    size = key.GetValue("sizeoflistform")
                End Using
                If Not size = "Maximum" And Not size = "" Then
                    rh.WindowState = FormWindowState.Normal
                    rh.Width = size.Substring(0, size.IndexOf("~"))
                    rh.Height = size.Substring(size.IndexOf("~") + 1)
                End If

                Dim m As String = pointArgument
                ' The two-digit month is compared as a number: months 1 to 6 end on day 31 and
                ' later months on day 30, so "1402/03" gives "1402/03/31" and "1402/08" gives
                ' "1402/08/30".
                If m.Substring(5, 2) < 7 Then
                    m = m & "/31"
                Else
                    m = m & "/30"
                End If

                rh.PaidDateFrom = pointArgument & "/01"
                rh.PaidDateTo = m
                rh.payStatus = Zenrerix.Core.PayStatus.Paid
                rh.SearchAtLoad = True
                ' Shown modally and disposed once it closes.
                rh.ShowDialog()
                rh.Dispose()
            ElseIf bar = "درآمد" Then
                Dim rh As New rptSavabeghDaryaft
                Dim size As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("AppSettings")
                    size = key.GetValue("sizeofsavabegh")
                End Using
                If Not size = "Maximum" And Not size = "" Then
                    rh.WindowState = FormWindowState.Normal
                    rh.Width = size.Substring(0, size.IndexOf("~"))
                    rh.Height = size.Substring(size.IndexOf("~") + 1)
                End If
                ' This report receives the month text itself instead of a day range.
                rh.month = pointArgument
                rh.SearchAtLoad = True
                Dim res As DialogResult = rh.ShowDialog()
                rh.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the larger chart form, sized from its own stored width~height value in the same way as
    ''' the report forms.
    ''' </summary>
    Private Sub btnExpand_Click(sender As Object, e As EventArgs) Handles btnExpand.Click
        Dim rh As New widgetDakhlKharjPrint
        Dim size As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("AppSettings")
            size = key.GetValue("sizeOfPrintPreviewDakhlKharjChart")
        End Using
        If Not size = "Maximum" And Not size = "" Then
            rh.WindowState = FormWindowState.Normal
            rh.Width = size.Substring(0, size.IndexOf("~"))
            rh.Height = size.Substring(size.IndexOf("~") + 1)
        End If
        rh.ShowDialog()
        rh.Dispose()
    End Sub

    Private Sub chkShowLegend_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowLegend.CheckedChanged
        Try
            ' Saving is skipped while LoadIncomeCostCharts restores the saved value, but the
            ' legend visibility below is still applied.
            If Not firstLoad Then
                ' The Boolean is saved as its string form, which the restore in
                ' LoadIncomeCostCharts reads back with Convert.ToBoolean.
                Settings.SetSettingValue("showlegendchartincomecost", CType(chkShowLegend.Checked, String), A.k.UserId, myConnection.ConnectionString)
                A.l.LastReadSettings = Settings.GetAllSettingValues(myConnection.ConnectionString)
            End If

            If chkShowLegend.Checked Then
                ChartIncomeCost.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[True]
            Else
                ChartIncomeCost.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
            End If

        Catch ex As Exception
            Dim res As DialogResult
            res = XtraMessageBox.Show(String.Format("خطا در بارگذاری اطلاعات {0}: {1}", "نمودار", ex.Message), "بارگذاری اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
