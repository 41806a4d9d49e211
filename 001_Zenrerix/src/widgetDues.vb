' Charts monthly counts of RECEIVE_CHEQUE records in a dashboard widget, as two series that share
' the same set of months. LoadDuesCharts builds one filter from the period, group and type
' controls, and runs two grouped queries with it. It pads each result with zero-count rows so both
' series cover the same periods, then binds them to ChartDues. InitializeChart restores the saved
' period and legend choices. The IsInitialize flag stops the change handlers from saving settings
' or reloading until that restore has finished. The remaining handlers save settings, print the
' chart or open a larger dialog.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports Zenrerix.Core.Access


Public Class widgetDues
    ''' <summary>
    ''' Stays True until InitializeChart finishes. While it is True, the period and legend handlers
    ''' skip saving settings, and the period handler also skips reloading.
    ''' </summary>
    Dim IsInitialize As Boolean = True
    ''' <summary>
    ''' Shared by every instance and applied on each crosshair draw, so it is created only once.
    ''' </summary>
    Private Shared ReadOnly crosshairFont As New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular)
    ''' <summary>
    ''' The ObjectSelected handler is attached after InitializeComponent, so ChartDues already
    ''' exists at that point.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler ChartDues.ObjectSelected, AddressOf ChartDues_ObjectSelected
    End Sub
    ''' <summary>
    ''' Defaults are period index 0 and legend shown when no setting is stored. Setting
    ''' SelectedIndex and Checked here can raise their change handlers, but IsInitialize keeps them
    ''' from saving or reloading. The group row is hidden when GetGroupsCount returns exactly 1.
    ''' </summary>
    Public Sub InitializeChart(ForPrint As Boolean)
        cmbPeriod.SelectedIndex = Convert.ToInt32(getSetting("TashscopeDuesChartFor", "0"))
        chkShowLegend.Checked = Convert.ToBoolean(getSetting(cst_ConfigKey_DashboardShowDuesChartLegend, "True"))
        If ForPrint Then
            lciPrint.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciExpand.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        GroupSelector1.LoadData(True, True, 0, False)
        If GroupSelector1.GetGroupsCount = 1 Then
            lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ' Cleared last so that later user changes are saved and trigger reloads.
        IsInitialize = False
    End Sub
    ''' <summary>
    ''' Pass Initialize = True on first load so that InitializeChart restores the controls before
    ''' the filter is read from them.
    ''' </summary>
    Public Sub LoadDuesCharts(Optional ByVal Initialize As Boolean = False, Optional ByVal ForPrint As Boolean = False)

        If Initialize Then
            InitializeChart(ForPrint)
        End If


        ' A new connection is opened for each call and closed in the Finally block, even when a
        ' query fails.
        Dim oConnection As New OleDbConnection(gConn.ConnectionString)
        Dim oCmd As New OleDbCommand
        oCmd.Connection = oConnection
        oCmd.CommandType = CommandType.Text
        Try
            If oConnection.State = ConnectionState.Closed Then
                oConnection.Open()
            End If
            Dim dtTemp As New DataTable
            Dim dtTemp2 As New DataTable

            Dim oReader As OleDbDataReader
            Dim queryFilter As String = ""
            Dim dtChart1 As New DataTable
            Dim dtChart2 As New DataTable
            ' Keeps only "yyyy/MM" of today's Persian-calendar date with Latin digits, for example
            ' "1402/07". Characters 0 to 3 give the year and 5 to 6 give the month.
            Dim CurrentDate As String = Persia.PersianWord.ConvertToLatinNumber(Persia.Calendar.ConvertToPersian(Date.Today).ToString("yyyy/MM/dd").Substring(0, 7))
            If CurrentDate.Substring(6) = "دی" Then
                CurrentDate = CurrentDate.Substring(0, 5) & "0" & CurrentDate.Substring(5, 1)
            End If

            ' Each period index becomes an SQL fragment that starts with AND and is spliced into
            ' both queries.
            Select Case cmbPeriod.SelectedIndex
                ' Index 0 keeps rows whose INSERT_YEAR equals the current Persian year.
                Case 0
                    Dim lastYear = CurrentDate.Substring(0, 4)
                    queryFilter = String.Format("AND (RECEIVE_CHEQUE.INSERT_YEAR = N'{0}')", lastYear)
                ' Index 1 uses a threshold month five before the current one, wrapping into the
                ' previous year. For "1402/03", "03" < "05", so the year is 1401 and the month is
                ' 3+12-5=10. That keeps 1401 rows due in month 10 or later, plus all later years.
                ' For "1402/07", it keeps 1402 rows from month "02".
                Case 1
                    Dim lastYear = ""
                    Dim currenMonth = ""
                    If CurrentDate.Substring(5, 2) >= "05" Then
                        lastYear = CurrentDate.Substring(0, 4)
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) - 5)
                        ' The month is padded to two digits because the SQL compares month text as
                        ' strings, where "9" would sort after "10".
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    Else
                        lastYear = Convert.ToInt16(CurrentDate.Substring(0, 4)) - 1
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) + 12 - 5)
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    End If
                    queryFilter = String.Format("AND ((RECEIVE_CHEQUE.INSERT_YEAR = N'{0}' AND SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,6,2) >= N'{1}') OR (RECEIVE_CHEQUE.INSERT_YEAR > N'{0}'))", lastYear, currenMonth)
                ' Index 2 uses the same scheme with an offset of 11. Month "12" gives the same
                ' year from "01". Month "07" gives the previous year from 7+12-11=8, that is "08".
                Case 2
                    Dim lastYear = ""
                    Dim currenMonth = ""
                    If CurrentDate.Substring(5, 2) >= "12" Then
                        lastYear = CurrentDate.Substring(0, 4)
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) - 11)
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    Else
                        lastYear = Convert.ToInt16(CurrentDate.Substring(0, 4)) - 1
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) + 12 - 11)
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    End If
                    queryFilter = String.Format("AND ((RECEIVE_CHEQUE.INSERT_YEAR = N'{0}' AND SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,6,2) >= N'{1}') OR (RECEIVE_CHEQUE.INSERT_YEAR > N'{0}'))", lastYear, currenMonth)

                ' Index 3 filters on PAID_DATE between the two picker texts. OleDb binds "?"
                ' placeholders by position, so From must be added before To.
                Case 3
                    Dim lastYear = ""
                    Dim currenMonth = ""
                    If CurrentDate.Substring(5, 2) >= "12" Then
                        lastYear = CurrentDate.Substring(0, 4)
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) - 11)
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    Else
                        lastYear = Convert.ToInt16(CurrentDate.Substring(0, 4)) - 1
                        currenMonth = (Convert.ToInt16(CurrentDate.Substring(5, 2)) + 12 - 11)
                        If currenMonth.Length = 1 Then
                            currenMonth = "0" & currenMonth
                        End If
                    End If
                    queryFilter = "AND ((RECEIVE_CHEQUE.PAID_DATE >= ?) AND (RECEIVE_CHEQUE.PAID_DATE <= ?))"
                    oCmd.Parameters.AddWithValue("@FromDate", PersianDatePickerFrom.PersianText.Text)
                    ' These parameters stay on oCmd and are reused by the second query. Its text
                    ' carries the same filter, so both placeholders are matched there too.
                    oCmd.Parameters.AddWithValue("@ToDate", PersianDatePickerTo.PersianText.Text)
            End Select


            ' A group value above zero limits rows to that group. Zero or less adds no group
            ' filter.
            If GroupSelector1.EditValue > 0 Then
                queryFilter = queryFilter & " AND RECEIVE_CHEQUE.GROUP_ID =" & GroupSelector1.EditValue
            End If
            ' A type above zero selects that type alone. Otherwise only types 0, 1 and 4 are
            ' counted.
            If cmbDuesType.EditValue > 0 Then
                queryFilter &= " AND RECEIVE_CHEQUE.TYPE = " & cmbDuesType.EditValue
            Else
                queryFilter = queryFilter & " AND (RECEIVE_CHEQUE.TYPE = 0 OR RECEIVE_CHEQUE.TYPE = 1 OR RECEIVE_CHEQUE.TYPE = 4)"
            End If

            ' Counts rows per "yyyy/MM" prefix of DUECHEQUE_DATE. Methods 2 and 5 need a non-empty
            ' PAID_DATE, and method 3 needs a non-empty DUECHEQUE_DATE. This first series counts
            ' only unarchived rows. ORDER BY is required because the merge below assumes ascending
            ' periods.
            oCmd.CommandText = String.Format("SELECT CAST (COUNT(RECEIVE_CHEQUE.DUECHEQUE_ID) AS [INT]) AS DuesCount ,SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7) AS Period " & _
                                             " FROM RECEIVE_CHEQUE INNER JOIN CONTRACT ON RECEIVE_CHEQUE.CONTRACT_ID = CONTRACT.CONTRACT_ID " & _
                                                                    "INNER JOIN AREAS ON RECEIVE_CHEQUE.COLL_ID = AREAS.CollID " & _
                                             " WHERE ((RECEIVE_CHEQUE.PAYMENT_METHOD = 2 AND RECEIVE_CHEQUE.PAID_DATE IS NOT NULL AND RECEIVE_CHEQUE.PAID_DATE <> '') " & _
                                             "        OR (RECEIVE_CHEQUE.PAYMENT_METHOD = 5 AND RECEIVE_CHEQUE.PAID_DATE IS NOT NULL AND RECEIVE_CHEQUE.PAID_DATE <> '') " & _
                                             "        OR (RECEIVE_CHEQUE.PAYMENT_METHOD = 3 AND RECEIVE_CHEQUE.DUECHEQUE_DATE IS NOT NULL AND RECEIVE_CHEQUE.DUECHEQUE_DATE <> ''))" & _
                                             " AND (RECEIVE_CHEQUE.IsArchived = 0)" & _
                                             "{0}" & _
                                             " GROUP BY SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7)" & _
                                             " ORDER BY SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7)", queryFilter)
            oReader = oCmd.ExecuteReader
            dtTemp.Load(oReader)
            ' Rows are padded in a copy, so dtTemp stays unchanged while the merge walks it.
            dtChart1 = dtTemp.Copy

            ' Same query as the first, except STATUS <> '1' replaces the IsArchived test, which
            ' gives the second series.
            oCmd.CommandText = String.Format("SELECT CAST (COUNT(RECEIVE_CHEQUE.DUECHEQUE_ID) AS [INT])  AS DuesCount ,SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7) AS Period " & _
                                             " FROM RECEIVE_CHEQUE INNER JOIN CONTRACT ON RECEIVE_CHEQUE.CONTRACT_ID = CONTRACT.CONTRACT_ID " & _
                                                                    "INNER JOIN AREAS ON RECEIVE_CHEQUE.COLL_ID = AREAS.CollID " & _
                                             " WHERE ((RECEIVE_CHEQUE.PAYMENT_METHOD = 2 AND RECEIVE_CHEQUE.PAID_DATE IS NOT NULL AND RECEIVE_CHEQUE.PAID_DATE <> '') " & _
                                             "        OR (RECEIVE_CHEQUE.PAYMENT_METHOD = 5 AND RECEIVE_CHEQUE.PAID_DATE IS NOT NULL AND RECEIVE_CHEQUE.PAID_DATE <> '') " & _
                                             "        OR (RECEIVE_CHEQUE.PAYMENT_METHOD = 3 AND RECEIVE_CHEQUE.DUECHEQUE_DATE IS NOT NULL AND RECEIVE_CHEQUE.DUECHEQUE_DATE <> ''))" & _
                                             " AND (RECEIVE_CHEQUE.STATUS <> '1')" & _
                                             "{0}" & _
                                             " GROUP BY SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7)" & _
                                             " ORDER BY SUBSTRING(RECEIVE_CHEQUE.DUECHEQUE_DATE,1,7)", queryFilter)
            oReader = oCmd.ExecuteReader
            dtTemp2.Load(oReader)
            dtChart2 = dtTemp2.Copy

            ' This is a two-pointer walk over both sorted period lists. A period missing from one
            ' side gets a zero-count row in that side's chart table. Example: periods A =
            ' [1402/01, 1402/02] and B = [1402/02, 1402/03]. First, 1402/01 is added to chart 2.
            ' Next, 1402/02 matches. After the loop, the tail adds 1402/03 to chart 1.
            Dim PointerA As Integer = 0
            Dim PointerB As Integer = 0
            While PointerA < dtTemp.Rows.Count And PointerB < dtTemp2.Rows.Count
                If dtTemp2.Rows(PointerB).Item(1) = dtTemp.Rows(PointerA).Item(1) Then
                    PointerA += 1
                    PointerB += 1
                Else
                    ' If B's period sorts later, A's current period is absent from B, so chart 2
                    ' receives the zero row.
                    If dtTemp2.Rows(PointerB).Item(1) > dtTemp.Rows(PointerA).Item(1) Then
                        Dim dr As DataRow = dtChart2.NewRow
                        dr(0) = 0
                        dr(1) = dtTemp.Rows(PointerA).Item(1)
                        dtChart2.Rows.Add(dr)
                        PointerA += 1
                    Else
                        Dim dr As DataRow = dtChart1.NewRow
                        dr(0) = 0
                        dr(1) = dtTemp2.Rows(PointerB).Item(1)
                        dtChart1.Rows.Add(dr)
                        PointerB += 1
                    End If

                End If
            End While
            ' Periods left over after either list runs out exist on one side only, so each one is
            ' padded into the other table.
            If PointerA < dtTemp.Rows.Count Then
                For index = PointerA To dtTemp.Rows.Count - 1
                    Dim dr As DataRow = dtChart2.NewRow
                    dr(0) = 0
                    dr(1) = dtTemp.Rows(index).Item(1)
                    dtChart2.Rows.Add(dr)
                Next
            End If
            If PointerB < dtTemp2.Rows.Count Then
                For index = PointerB To dtTemp2.Rows.Count - 1
                    Dim dr As DataRow = dtChart1.NewRow
                    dr(0) = 0
                    dr(1) = dtTemp2.Rows(index).Item(1)
                    dtChart1.Rows.Add(dr)
                Next
            End If

            ' Each chart update goes through RunOnUIThread on ChartDues. The data source is set
            ' before the argument and value members, and RefreshData runs last.
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(0).DataSource = dtChart1
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(0).ArgumentDataMember = "Period"
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(0).ValueDataMembers(0) = "DuesCount"
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(1).DataSource = dtChart2
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(1).ArgumentDataMember = "Period"
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.Series(1).ValueDataMembers(0) = "DuesCount"
                                     End Sub)
            RunOnUIThread(ChartDues, Sub()
                                         ChartDues.RefreshData()
                                     End Sub)

        Catch ex As Exception
            ' Any query or binding error is reported in a message box rather than raised to the
            ' caller.
            Dim result1 As System.Windows.Forms.DialogResult = XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در انجام عملیات", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            oConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the chart as a picture, with a title chosen by the period index. The custom range
    ''' (index 3) adds the from and to dates to the title.
    ''' </summary>
    Private Sub btnPrintChartMonthlySharzh_Click(sender As Object, e As EventArgs) Handles btnPrintChartMonthlySharzh.Click
        Select Case cmbPeriod.SelectedIndex
            Case 0
                SaveAsPicture(ChartDues, "ساخنه دى فلوچارت يک ساله", 100, True)
            Case 1
                SaveAsPicture(ChartDues, "ساخنه دى فلوچارت ده ماه اخير", 100, True)
            Case 2
                SaveAsPicture(ChartDues, "ساخنه دى فلوچارت شش ماه اخير", 100, True)
            Case 3
                SaveAsPicture(ChartDues, String.Format("ساخنه دى فلوچارت از {0} تا {1}", PersianDatePickerFrom.PersianText.Text, PersianDatePickerTo.PersianText.Text), 100, True)

        End Select


    End Sub

    ''' <summary>
    ''' Opens widgetDuesPrint modally and disposes it once the dialog closes.
    ''' </summary>
    Private Sub btnExpand_Click(sender As Object, e As EventArgs) Handles btnExpand.Click
        Dim widgetPrint As New widgetDuesPrint
        Dim getFrmDimension As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(gAppRegPath)
            getFrmDimension = key.GetValue(gRegKeyFrmDuesChartPrint)
        End Using
        ' A stored size restores the dialog unless the value is empty or equals
        ' gFrmDimensionState. The value is width, splitter, height, for example 800 then splitter
        ' then 600. The height is read from one character past the splitter, so a one-character
        ' splitter is assumed.
        If getFrmDimension <> gFrmDimensionState And getFrmDimension <> "" Then
            widgetPrint.WindowState = FormWindowState.Normal
            widgetPrint.Width = CInt(getFrmDimension.Substring(0, getFrmDimension.IndexOf(gFrmDimensionStateSplitter)))
            widgetPrint.Height = CInt(getFrmDimension.Substring(getFrmDimension.IndexOf(gFrmDimensionStateSplitter) + 1))
        End If


        Dim result As System.Windows.Forms.DialogResult = widgetPrint.ShowDialog()
        widgetPrint.Dispose()

    End Sub

    Private Sub btnRefreshChart_Click(sender As Object, e As EventArgs) Handles btnRefreshChart.Click
        LoadDuesCharts()
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs)
        LoadDuesCharts()
    End Sub
    ''' <summary>
    ''' Reloads with the current period, group and type on every type change.
    ''' </summary>
    Private Sub cmbDuesType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDuesType.SelectedIndexChanged
        LoadDuesCharts()
    End Sub
    Private Sub cmbPeriod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPeriod.SelectedIndexChanged
        ' Skipped during InitializeChart, so restoring the saved index neither saves it again nor
        ' loads the chart a second time.
        If IsInitialize Then Exit Sub
        ' Preset periods hide the date range, save the choice for this user, refresh the cached
        ' settings and reload. Index 3 only shows the date pickers, and the chart reloads when
        ' Refresh is clicked.
        If cmbPeriod.SelectedIndex < 3 Then
            lciFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Settings.SetSettingValue("TashscopeDuesChartFor", cmbPeriod.SelectedIndex, A.k.UserId, gConn.ConnectionString)
            A.l.LastReadSettings = Settings.GetAllSettingValues(gConn.ConnectionString)
            LoadDuesCharts()
        Else
            lciFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
    End Sub
    ''' <summary>
    ''' Applies the shared font to every crosshair header and label each time the crosshair is
    ''' drawn.
    ''' </summary>
    Private Sub ChartDues_CustomDrawCrosshair(ByVal sender As Object, ByVal e As CustomDrawCrosshairEventArgs) Handles ChartDues.CustomDrawCrosshair
        For Each element As CrosshairElementGroup In e.CrosshairElementGroups
            element.HeaderElement.Font = crosshairFont
            For Each element2 In element.CrosshairElements
                element2.LabelElement.Font = crosshairFont
            Next
        Next


    End Sub
    Private Sub chkShowLegend_CheckedChanged(ByVal sender As Object, e As EventArgs) Handles chkShowLegend.CheckedChanged
        Try
            ' The choice is saved only after initialisation. The legend visibility below is
            ' applied in every case, including during the restore.
            If Not IsInitialize Then
                Settings.SetSettingValue(cst_ConfigKey_DashboardShowDuesChartLegend, chkShowLegend.Checked, A.k.UserId, gConn.ConnectionString)
                A.l.LastReadSettings = Settings.GetAllSettingValues(gConn.ConnectionString)
            End If

            If chkShowLegend.Checked = True Then
                ChartDues.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            Else
                ChartDues.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            End If
        Catch ex As Exception
            Dim result1 As System.Windows.Forms.DialogResult = XtraMessageBox.Show(String.Format("{0}" & vbCrLf & "{1}", "خطا در انجام عملیات", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
