' Handles the main form's menu and button events for contracts, assets, reports and warning
' letters, and fills a few summary labels. Most handlers follow one pattern. Each creates a dialog
' form and reads that form's saved size string from a per-user registry key under the shared path
' A.i.hh(15712). It applies the size when one is present, shows the form modally and then disposes
' it. The two warning-letter handlers build a one-row EkhtariehDataSet from settings, the person
' or unit selectors and dues totals, then bind it to a built-in or file-loaded Ekhtarieh report
' and open a print preview. Several handlers refresh charts or the person view after their dialog
' closes, which relies on ShowDialog blocking until the form is closed.
Imports Microsoft.Win32
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.Reports
Imports Zenrerix.DALAccess.EntityClasses

Partial Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens rptTarakonesh preset to the account in cmbAccounts and to a cheque status chosen from
    ''' a setting; any exception is caught and discarded, so a failure here shows no message.
    ''' </summary>
    Private Sub btnViewAccountTransactions_Click(sender As Object, e As EventArgs) Handles btnViewAccountTransactions.Click
        Try
            Using frm As New rptTarakonesh()
                Dim size As String
                ' CreateSubKey opens the key and creates it if it is missing, so on a first run
                ' GetValue returns Nothing instead of failing.
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                    size = CStr(key.GetValue(A.i.hh(211054)))
                End Using
                ' VB string comparison treats Nothing like "", so a missing value skips this block
                ' and the form keeps its designer size. Otherwise the value is split at the
                ' separator: if it sits at index 3, Substring(0, 3) gives the width and
                ' Substring(4) the height. A value without the separator makes IndexOf return -1,
                ' and Substring(0, -1) throws.
                If size <> A.i.hh(15789) And size <> "" Then
                    frm.WindowState = FormWindowState.Normal
                    frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
                    frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
                End If
                frm.preSelectedAccount = CInt(cmbAccounts.EditValue)
                ' The setting's default equals the Pending case, so an unset setting selects
                ' Pending; a value matching none of the three cases leaves preChequeStatus as the
                ' form initialises it.
                Select Case A.l.SettingValue(A.i.hh(259100), A.i.hh(259137))
                    Case A.i.hh(259137)
                        frm.preChequeStatus = ChequeStatus.Pending
                    Case A.i.hh(30648)
                        frm.preChequeStatus = ChequeStatus.Passed
                    Case A.i.hh(127421)
                        frm.preChequeStatus = ChequeStatus.Returned
                End Select
                frm.ShowDialog()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub QucikAccessPanel_SizeChanged(sender As Object, e As EventArgs) Handles QucikAccessPanel.SizeChanged
        ' The width is written only when that condition matches; it is stored as a plain integer
        ' under its own value name, unlike the width and height strings kept for dialogs.
        If A.l.QuickAccessPanelWidthCondition = A.i.hh(220840) Then
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                key.SetValue(A.i.hh(258908), QucikAccessPanel.Width)
            End Using
        End If
    End Sub

    Private Sub btnContracts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnContracts.ItemClick
        Try
            Dim frm As New optContracts()
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                size = CStr(key.GetValue(A.i.hh(35642)))
            End Using
            ' Unlike the transactions handler, a missing or empty saved size opens this dialog
            ' maximized instead of at its designer size.
            If size <> A.i.hh(15789) And size <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
                frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
            Else
                frm.WindowState = FormWindowState.Maximized
            End If
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            ' Errors, including a saved size without the separator, are reported in a message box
            ' built from a format string and the exception message.
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSupRemo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSupRemo.ItemClick
        Try
            ' First starts the target directly; if that throws, it starts a program whose path is
            ' an environment variable plus a fixed suffix and passes it the same target as an
            ' argument.
            Process.Start(A.i.hh(262345))
        Catch ex As Exception
            Process.Start(Environment.GetEnvironmentVariable(A.i.hh(149236)) & A.i.hh(149261), A.i.hh(262345))
        End Try
    End Sub

    Private Sub btnGoodDealers_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGoodDealers.ItemClick
        Try
            Dim frm As New rptGoodDealers()
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                size = CStr(key.GetValue(A.i.hh(76247)))
            End Using
            If size <> A.i.hh(15789) And size <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
                frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
            Else
                frm.WindowState = FormWindowState.Maximized
            End If
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' The asset-type, asset and difference dialogs restore no saved size; Using disposes each one
    ''' once its modal dialog closes.
    ''' </summary>
    Private Sub btnAssetTypes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAssetTypes.ItemClick
        Using frm As New AssestType()
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnAssets_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAssets.ItemClick
        Using frm As New optAssets()
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnShowDifference_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowDifference.ItemClick
        Using frm As New coreShowDifference()
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnMychHelp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMychHelp.ItemClick
        Try
            Process.Start(A.i.hh(262408))
        Catch ex As Exception
            Process.Start(Environment.GetEnvironmentVariable(A.i.hh(149236)) & A.i.hh(149261), A.i.hh(262408))
        End Try
    End Sub

    Private Sub btnTarazMaliFromMenu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTarazMaliFromMenu.ItemClick
        ' Forwards to btnMaliMojtama so that the menu item and the button share one handler.
        btnMaliMojtama.PerformClick()
    End Sub

    Private Sub btnVirtualAccounts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVirtualAccounts.ItemClick
        Try
            Dim frm As New rptVirtualAccounts()
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                size = CStr(key.GetValue(A.i.hh(128145)))
            End Using
            If size <> A.i.hh(15789) And size <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
                frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
            Else
                frm.WindowState = FormWindowState.Maximized
            End If
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnCalls_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCalls.ItemClick
        ' These handlers only call AccessDBFunctions.ShowMessageOfDemoVersion and open no form.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnAddDuesFromExcel_Click(sender As Object, e As EventArgs) Handles btnAddDuesFromExcel.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Builds a warning letter for the person in PersonSelector1 within unit _unitid and previews
    ''' it.
    ''' </summary>
    Private Sub btnEkhtarieh_Click(sender As Object, e As EventArgs) Handles btnEkhtarieh.Click
        Try
            Dim ds As New EkhtariehDataSet()
            ' Rows are cleared first so that the report is bound to exactly one row.
            ds.Tables(0).Rows.Clear()
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(A.i.hh(27597)) = PersianTools.GetPersianDate(Now)
            row(A.i.hh(47252)) = PersianTools.GetPersianDateTime(Now)
            Try
                ' The image column is left Nothing when the file is missing or cannot be read, so
                ' a read failure never stops the letter.
                If File.Exists(A.k.ProgramFolder & A.i.hh(47181)) Then
                    row(A.i.hh(32092)) = File.ReadAllBytes(A.k.ProgramFolder & A.i.hh(47181))
                Else
                    row(A.i.hh(32092)) = Nothing
                End If
            Catch ex As Exception
                row(A.i.hh(32092)) = Nothing
            End Try
            row(A.i.hh(16665)) = A.l.SettingValue(A.i.hh(47108), "")
            row(A.i.hh(17020)) = Persons.GetNameOf(PersonSelector1.EditValue, A.l.Connection.ConnectionString)
            Dim selectedUnit As Zenrerix.Core.Access.Unit = Units.GetUnitById(_unitid, A.l.Connection.ConnectionString)
            ' The membership is read for the person in PersonSelector1 and the unit in _unitid. Both
            ' must match for the type text below.
            Dim membership As PersonUnitEntity = PersonUnit.GetPersonUnit(_unitid, PersonSelector1.EditValue, A.l.Connection.ConnectionString)
            ' The type text is one fixed text for owners and another otherwise, and an inactive
            ' membership appends a suffix, so an inactive owner gets the owner text followed by
            ' that suffix.
            If membership.IsOwner Then
                row(A.i.hh(36481)) = A.i.hh(4846)
            Else
                row(A.i.hh(36481)) = A.i.hh(47522)
            End If
            If Not membership.Active Then
                row(A.i.hh(36481)) &= A.i.hh(261886)
            End If
            Dim groupPrefix As String = ""
            ' The group name is prefixed only when more than one group exists; with a single group
            ' the unit name stands alone.
            If Groups.GetGroups(A.l.Connection.ConnectionString, 0).Count > 1 Then groupPrefix = groupPrefix & Groups.GetGroupName(selectedUnit.GroupId, A.l.Connection.ConnectionString) & A.i.hh(695)
            row(A.i.hh(5166)) = groupPrefix & selectedUnit.UnitName
            row(A.i.hh(5187)) = selectedUnit.Stage
            ' The person's dues total covers all dues types and is stored as returned, without
            ' formatting.
            row(A.i.hh(121923)) = Dues.GetPersonDuesAmount(PersonSelector1.EditValue, BaseDuesType.All, A.l.Connection.ConnectionString, 0)
            ds.Tables(0).Rows.Add(row)
            Dim report As New Ekhtarieh()
            ' When the setting equals A.i.hh(7209), the layout is loaded from the file path held
            ' in another setting and cast to Ekhtarieh. A missing file or a layout of another type
            ' throws and is reported by the Catch. Any other value uses the built-in layout.
            If A.l.SettingValueWithDefault(A.i.hh(138796), A.i.hh(25648)) = A.i.hh(7209) Then
                report = CType(XtraReport.FromFile(A.l.SettingValueWithDefault(A.i.hh(138839), ""), True), Ekhtarieh)
            Else
                report = New Ekhtarieh()
            End If
            report.DataSource = ds
            Dim printTool As New ReportPrintTool(report)
            ' CreateDocument(False) builds the pages in the foreground, so the document is
            ' complete before the preview dialog opens.
            printTool.Report.CreateDocument(False)
            printTool.ShowPreviewDialog()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub BarButtonItemExtendSupport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExtendSupport.ItemClick
        btnBuySupport.PerformClick()
    End Sub

    Private Sub btnSendOneSMS_Click(sender As Object, e As EventArgs) Handles btnSendOneSMS.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' This handler has no Try, so a saved size without the separator throws out of it. There is
    ''' also no maximize fallback when no size is saved.
    ''' </summary>
    Private Sub btnResidenceChanges_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResidenceChanges.ItemClick
        Dim frm As New rptResidenceChanges()
        Dim size As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            size = CStr(key.GetValue(A.i.hh(75055)))
        End Using
        If size <> A.i.hh(15789) And size <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
            frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnTransferCredit_Click(sender As Object, e As EventArgs) Handles btnTransferCredit.Click
        Try
            ' Runs only when a person is selected (EditValue above 0); if the credit label reads
            ' A.i.hh(7209), an information box is shown and no dialog opens.
            If PersonSelector1.EditValue > 0 Then
                If lblPersonCredit.Text = A.i.hh(7209) Then
                    XtraMessageBox.Show(A.i.hh(262475), A.i.hh(262578), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Return
                End If
                Dim personId As Integer = PersonSelector1.EditValue
                Dim frm As New optTransferCredit()
                frm.PreselectedPersonId = personId
                frm.ShowDialog()
                frm.Dispose()
                ' Calls the selector's change handler again after the dialog closes, so whatever
                ' it loads is read again after any transfer.
                PersonSelector1_EditValueChanged()
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnCostsFromMenu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCostsFromMenu.ItemClick
        Dim frm As New optHazineha()
        Dim size As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            size = CStr(key.GetValue(A.i.hh(260703)))
        End Using
        If size <> A.i.hh(15789) And size <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
            frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' ShowDialog blocks, so the charts are redrawn once, after editing in the dialog has
        ' finished.
        ShowCharts(True)
    End Sub

    Private Sub btnPrePayments_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrePayments.ItemClick
        Dim frm As New optPrePayments()
        Dim size As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            size = CStr(key.GetValue(A.i.hh(55470)))
        End Using
        If size <> A.i.hh(15789) And size <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
            frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
        Else
            frm.WindowState = FormWindowState.Maximized
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' Tenant charts are reloaded after the dialog closes, for the same reason as the
        ' ShowCharts call in the costs handler.
        LoadTenantCharts()
    End Sub

    Private Sub ChartControlSakenin_ObjectSelected(sender As Object, e As DevExpress.XtraCharts.HotTrackEventArgs) Handles ChartControlSakenin.ObjectSelected
        ' The drill-down opens only for roles that Security.GetAccess allows for permission number
        ' 14; other users get no response to the click.
        If Zenrerix.Core.Access.Security.GetAccess(A.k.UserRole, 14, A.l.Connection.ConnectionString) Then
            If TypeOf e.AdditionalObject Is DevExpress.XtraCharts.SeriesPoint Then
                Dim argument As String = CType(e.AdditionalObject, DevExpress.XtraCharts.SeriesPoint).Argument
                Dim frm As New rptMoshakhkhasatVahedha()
                ' Matching is by prefix (IndexOf = 0), using the same owner and tenant texts as
                ' the warning letter's type column. An argument starting with none of the three
                ' texts leaves preSelectedType unchanged.
                If argument.IndexOf(A.i.hh(4846)) = 0 Then
                    frm.preSelectedType = UnitStatus.OwnerResident
                ElseIf argument.IndexOf(A.i.hh(47522)) = 0 Then
                    frm.preSelectedType = UnitStatus.TenantResident
                ElseIf argument.IndexOf(A.i.hh(5774)) = 0 Then
                    frm.preSelectedType = UnitStatus.Empty
                End If
                Dim size As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                    size = CStr(key.GetValue(A.i.hh(191351)))
                End Using
                If size <> A.i.hh(15789) And size <> "" Then
                    frm.WindowState = FormWindowState.Normal
                    frm.Width = CInt(size.Substring(0, size.IndexOf(A.i.hh(35959))))
                    frm.Height = CInt(size.Substring(size.IndexOf(A.i.hh(35959)) + 1))
                End If
                frm.ShowDialog()
                frm.Dispose()
            End If
        End If
    End Sub

    Private Sub btnCalcAndInsertPenalty_Click(sender As Object, e As EventArgs) Handles btnCalcAndInsertPenalty.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnOpenMych_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOpenMych.ItemClick
        ' An empty setting selects a fixed target; otherwise the setting is wrapped between a
        ' prefix and a suffix. Launching then falls back the same way as the support handler.
        Dim url As String = A.l.SettingValue(A.i.hh(261093), "")
        If url = "" Then
            url = A.i.hh(262595)
        Else
            url = A.i.hh(262626) & url & A.i.hh(262643)
        End If
        Try
            Process.Start(url)
        Catch ex As Exception
            Process.Start(Environment.GetEnvironmentVariable(A.i.hh(149236)) & A.i.hh(149261), url)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a warning letter for the unit in UnitSelector1, addressed to that unit's owner, and
    ''' previews it.
    ''' </summary>
    Private Sub btnEkhtariehForUnit_Click(sender As Object, e As EventArgs) Handles btnEkhtariehForUnit.Click
        Try
            Dim ds As New EkhtariehDataSet()
            ds.Tables(0).Rows.Clear()
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(A.i.hh(27597)) = PersianTools.GetPersianDate(Now)
            row(A.i.hh(47252)) = PersianTools.GetPersianDateTime(Now)
            Try
                If File.Exists(A.k.ProgramFolder & A.i.hh(47181)) Then
                    row(A.i.hh(32092)) = File.ReadAllBytes(A.k.ProgramFolder & A.i.hh(47181))
                Else
                    row(A.i.hh(32092)) = Nothing
                End If
            Catch ex As Exception
                row(A.i.hh(32092)) = Nothing
            End Try
            row(A.i.hh(16665)) = A.l.SettingValue(A.i.hh(47108), "")
            Dim unitId As Integer = UnitSelector1.EditValue
            Dim ownerPersonUnitId As Integer = PersonUnit.GetOwner(unitId, A.l.Connection.ConnectionString)
            Dim activeCount As Integer = PersonUnit.ActivePersonCount(unitId, A.l.Connection.ConnectionString)
            Dim ownerId As Integer
            ' When GetOwner returns -1 or less, the name and type columns are never set, and the
            ' letter prints without them.
            If ownerPersonUnitId > -1 Then
                ' GetOwner yields a person-unit id, so GetPersonID turns it into a person id
                ' before the name lookup.
                ownerId = PersonUnit.GetPersonID(ownerPersonUnitId, A.l.Connection.ConnectionString)
                row(A.i.hh(17020)) = Persons.GetNameOf(ownerId, A.l.Connection.ConnectionString)
                row(A.i.hh(36481)) = A.i.hh(4846)
            End If
            Dim selectedUnit As Zenrerix.Core.Access.Unit = Units.GetUnitById(unitId, A.l.Connection.ConnectionString)
            Dim groupPrefix As String = ""
            If Groups.GetGroups(A.l.Connection.ConnectionString, 0).Count > 1 Then groupPrefix = groupPrefix & Groups.GetGroupName(selectedUnit.GroupId, A.l.Connection.ConnectionString) & A.i.hh(695)
            row(A.i.hh(5166)) = groupPrefix & selectedUnit.UnitName
            row(A.i.hh(5187)) = selectedUnit.Stage
            ' Unit dues are formatted with a format string before storage, unlike the person
            ' letter, which stores the raw amount.
            Dim duesAmount As Double = Dues.GetUnitDuesAmount(unitId, BaseDuesType.All, A.l.Connection.ConnectionString)
            row(A.i.hh(121923)) = duesAmount.ToString(A.i.hh(34689))
            ds.Tables(0).Rows.Add(row)
            Dim report As New Ekhtarieh()
            If A.l.SettingValueWithDefault(A.i.hh(138796), A.i.hh(25648)) = A.i.hh(7209) Then
                report = CType(XtraReport.FromFile(A.l.SettingValueWithDefault(A.i.hh(138839), ""), True), Ekhtarieh)
            Else
                report = New Ekhtarieh()
            End If
            report.DataSource = ds
            Dim printTool As New ReportPrintTool(report)
            printTool.Report.CreateDocument(False)
            printTool.ShowPreviewDialog()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Each Refresh method reads one figure from Statistics and writes it as text into its label;
    ''' nothing is cached, so every call queries again.
    ''' </summary>
    Private Sub RefreshSumOfMetrazh()
        lblAllMetrazh.Text = CStr(Statistics.GetSumOfMetrazh(A.l.Connection.ConnectionString))
    End Sub

    Private Sub RefreshUnitCount()
        lblUnitCount.Text = CStr(Statistics.GetCountOfUnits(A.l.Connection.ConnectionString))
    End Sub

    Private Sub RefreshPersonCount()
        lblAllPersonCount.Text = CStr(Statistics.GetCountOfPersons(A.l.Connection.ConnectionString))
    End Sub

    Private Sub RefreshGroupFunctionality()
        ' Uses the group selected in GroupSelector1 and inserts the result into a format string
        ' before showing it.
        txtAmalkard.Text = String.Format(A.i.hh(30877), Statistics.GroupFunctionality(A.l.Connection.ConnectionString, GroupSelector1.EditValue))
    End Sub
End Class
