' Implements the settlement letter, unit and side-bar actions of the main form. These actions
' build a one-row dataset and preview it as a report, open modal report and management dialogs,
' open web pages, and save a per-user history setting. Most dialog handlers follow one pattern:
' they read a stored "width, separator, height" string from a value under the current user's
' registry key, apply it only when it is neither the default marker nor empty, then show the
' dialog modally and refresh parts of the main form afterwards. The unit chosen in cmbPersonUnits
' is kept in _unitid, and its dues amount decides whether the settlement letter button is enabled,
' so the letter can only be built after that selection handler has run. Handlers wrapped in Try
' report failures in a message box built from the shared error format.
Imports System.IO
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports Microsoft.Win32

Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Unit id of the person-unit last chosen in cmbPersonUnits.
    ''' cmbPersonUnits_SelectedIndexChanged sets it and btnBargeTasvieh_Click reads it to look up
    ''' the unit and the person's link to it; it stays 0 until a unit is chosen.
    ''' </summary>
    Dim _unitid As Integer
    ''' <summary>
    ''' While True, tsWithHistory_Toggled skips writing the history setting but still reloads the
    ''' person selector.
    ''' </summary>
    Dim _enableevents As Boolean

    ''' <summary>
    ''' Builds the settlement letter for the person in PersonSelector1 and the unit in _unitid. It
    ''' fills one dataset row with dates, logo, manager name, person name, ownership level and unit
    ''' title, binds it to the built-in layout or a layout file, and opens a print preview; any
    ''' failure ends in the error box.
    ''' </summary>
    Private Sub btnBargeTasvieh_Click(sender As Object, e As EventArgs) Handles btnBargeTasvieh.Click
        Try
            Dim datasource As New Zenrerix.Reports.BargeTasviehDataSet
            ' The report dataset must hold exactly this one row, so any rows already in the table
            ' are cleared first.
            datasource.Tables(0).Rows.Clear()
            Dim row As System.Data.DataRow = datasource.Tables(0).NewRow
            row("Tarikh") = Core.PersianTools.GetPersianDate(Now)
            row("TarikhSaat") = Core.PersianTools.GetPersianDateTime(Now)
            ' A missing or unreadable logo leaves the Logo column empty instead of stopping the
            ' letter; this inner Catch keeps that failure away from the outer error box.
            Try
                Dim logo As String = IO.Path.Combine(A.k.ProgramFolder, "logo.jpg")

                If IO.File.Exists(logo) Then
                    row("Logo") = File.ReadAllBytes(logo)
                Else
                    row("Logo") = Nothing
                End If

            Catch ex As Exception
                row("Logo") = Nothing
            End Try
            row("Vahedname") = A.l.SettingValue(ReportRegistery.Keys.ManagerName, "")
            row("FullName") = Persons.GetNameOf(PersonSelector1.EditValue, DataBaseConection.ConnectionString)
            Dim unit = Units.GetUnitById(_unitid, DataBaseConection.ConnectionString)
            ' The person's link to the unit decides the level text: "Malek" when IsOwner is set,
            ' otherwise "Saken".
            Dim unitOfPerson = PersonUnit.GetPersonUnit(_unitid, PersonSelector1.EditValue, DataBaseConection.ConnectionString)
            If unitOfPerson.IsOwner Then
                row("Sath") = "Malek"
            Else
                row("Sath") = "Saken"
            End If
            ' An inactive link appends a space and a fixed Persian suffix, so "Saken" becomes
            ' "Saken " followed by that suffix.
            If Not unitOfPerson.Active Then
                row("Sath") &= " " & "پلمپ شده"
            End If
            ' The group name is prefixed only when more than one group exists. Example: with two
            ' groups, group "A" and unit "12" give "A   12"; with a single group the title is just
            ' "12".
            Dim unitTitle As String = ""
            If Groups.GetGroups(DataBaseConection.ConnectionString, 0).Count > 1 Then
                unitTitle &= Groups.GetGroupName(unit.GroupId, DataBaseConection.ConnectionString) & "   "
            End If
            unitTitle &= unit.UnitName
            row("Vahed") = unitTitle
            row("Tabaghe") = unit.Stage

            datasource.Tables(0).Rows.Add(row)
            Dim rpt As New Reports.BargeTasvieh

            ' Any setting other than "default" loads the layout from the file path stored under
            ' BargeTasviehPath; otherwise the built-in layout is used. A file that cannot be
            ' loaded ends in the error box.
            If A.l.SettingValue(ReportRegistery.Keys.BargeTasviehName, "default") <> "default" Then
                rpt = DevExpress.XtraReports.UI.XtraReport.FromFile(A.l.SettingValue(ReportRegistery.Keys.BargeTasviehPath, ""), True)
            Else
                rpt = New Reports.BargeTasvieh
            End If

            rpt.DataSource = datasource
            Dim prt As DevExpress.XtraReports.UI.ReportPrintTool
            prt = New DevExpress.XtraReports.UI.ReportPrintTool(rpt)
            ' CreateDocument(False) builds the pages before the preview opens, so the dialog shows
            ' the finished document.
            prt.Report.CreateDocument(False)
            prt.ShowPreviewDialog()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(LanguageMessageOperationError, LanguageMessageSorry, ex.Message), LanguageMessageOperationErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the unit dues report for the unit in UnitSelector1, sized from the stored
    ''' ReportSizeKeyName value.
    ''' </summary>
    Private Sub btnUnitDuesSideBar_Click(sender As Object, e As EventArgs) Handles btnUnitDuesSideBar.Click
        Using frm As New rptUnitDues
            frm.SelectedUnit = UnitSelector1.EditValue
            Dim size As String
            ' CreateSubKey opens the key or creates it when missing, so the read works on a fresh
            ' profile. An absent value gives Nothing, which VB string comparison treats as equal
            ' to "", so resizing is skipped.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.ReportSizeKeyName))
            End Using
            ' The stored size is width, separator, height; for example 900, the separator, then
            ' 600 gives Width 900 and Height 600. Normal is set first so the given size applies
            ' instead of a maximized state. A value with no separator makes IndexOf return -1 and
            ' Substring throw, and a non-numeric part makes CInt throw.
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Opens the charge bill dialog preset to the chosen unit, but only when UnitSelector1 holds a
    ''' positive id; otherwise the click does nothing.
    ''' </summary>
    Private Sub btnSodourGhabzVahedSideBar2_Click(sender As Object, e As EventArgs) Handles btnSodourGhabzVahedSideBar2.Click
        If UnitSelector1.EditValue > 0 Then
            Using frm As New optGhabzCharge
                frm.preselectedunit = UnitSelector1.EditValue
                Dim size As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                    size = CStr(key.GetValue(AccessDBSpecific.Registery.OptGhabzChargeKeyName))
                End Using
                If size <> DefaultValueInRegistery And size <> "" Then
                    frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                    frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                    frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
                End If
                frm.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Replaces the unit search box text with a label built from columns "év" and "c" of the
    ''' selected row. GetIndexByKeyValue finds the data-source index of the current key and
    ''' GetRowHandle turns it into a view handle. IsDataRow rejects handles that are not data rows,
    ''' for example when the key is not in the list, and in that case the default text is left
    ''' unchanged.
    ''' </summary>
    Private Sub UnitSelector1_CustomDisplayText(e As Object, o As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs)
        Dim selector As DevExpress.XtraEditors.SearchLookUpEdit = TryCast(e, DevExpress.XtraEditors.SearchLookUpEdit)
        Dim idx = selector.Properties.View.GetRowHandle(selector.Properties.GetIndexByKeyValue(selector.EditValue))
        If selector.Properties.View.IsDataRow(idx) Then
            Dim row As DataRow = CType(selector.Properties.View, ColumnView).GetDataRow(idx)
            o.DisplayText = String.Format("بلوک {0} واحد {1}", row.Item("év"), row.Item("c"))
        End If
    End Sub

    ''' <summary>
    ''' The owner-change and tenant-change buttons below only call ShowMessageOfDemoVersion.
    ''' </summary>
    Private Sub btnUnitChangeOwnerSideBar_Click(sender As Object, e As EventArgs) Handles btnUnitChangeOwnerSideBar.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnUnitChangeTenantSideBar_Click(sender As Object, e As EventArgs) Handles btnUnitChangeTenantSideBar.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Opens the unit information editor for the unit in UnitSelector1. After it closes, it reruns
    ''' PersonSelector1_EditValueChanged and reloads the person selector, so the main form is
    ''' rebuilt from current data.
    ''' </summary>
    Private Sub btnUnitChangeInfo_Click(sender As Object, e As EventArgs) Handles btnUnitChangeInfo.Click
        Try

            Dim frm As New mngUnitInfo
            frm.UnitId = UnitSelector1.EditValue
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.UnitesInformationKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
            ' Dispose is called explicitly instead of through Using, so it runs only when
            ' ShowDialog returns normally.
            frm.Dispose()
            PersonSelector1_EditValueChanged()
            loadPersonSelector()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(LanguageMessageOperationError, LanguageMessageSorry, ex.Message), LanguageMessageOperationErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Opens a web page through the shell. If that throws, it retries by starting explorer.exe from
    ''' the Windows folder with the address as its argument. The later link buttons repeat the same
    ''' two-step pattern.
    ''' </summary>
    Private Sub btnRobotDemo_ItemClick(e As Object, o As ItemClickEventArgs) Handles btnRobotDemo.ItemClick
        Try

            System.Diagnostics.Process.Start("http://vendor.example/dlrobo")
        Catch ex As Exception
            System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/dlrobo")
        End Try
    End Sub


    ''' <summary>
    ''' Opens the per-person financial report, sized from FinancialPersonKeyName.
    ''' </summary>
    Private Sub btnMaliShakhsFromMenu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMaliShakhsFromMenu.ItemClick
        Using frm As New rptPerson
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.FinancialPersonKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub


    ''' <summary>
    ''' Opens the persons summary report, sized from PersonsSummaryKeyName.
    ''' </summary>
    Private Sub btnMaliShakhsSummary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMaliShakhsSummary.ItemClick
        Using frm As New rptPersonsSummary
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.PersonsSummaryKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Reacts to choosing one of the person's units. With nothing selected, the letter and bill
    ''' buttons are both disabled. Otherwise the bill button gets the unit text and is enabled, the
    ''' letter button is enabled only for a zero Tarakonesh dues amount, and _unitid is updated for
    ''' the letter.
    ''' </summary>
    Private Sub cmbPersonUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPersonUnits.SelectedIndexChanged
        Try

            If cmbPersonUnits.EditValue = Nothing Then
                btnBargeTasvieh.Enabled = False
                btnSodourGhabzVahed.Enabled = False
            Else
                ' The test below is exact equality with 0, so a remaining amount of 0.5 keeps the
                ' settlement letter disabled.
                Dim d As Double = Convert.ToDouble(Dues.GetPersonDuesAmount(PersonSelector1.EditValue, Core.BaseDuesType.Tarakonesh, DataBaseConection.ConnectionString, cmbPersonUnits.EditValue))
                btnSodourGhabzVahed.Text = LanguageMessageButtonSodoureGhabz & cmbPersonUnits.Text
                btnSodourGhabzVahed.Enabled = True
                If d = 0 Then
                    btnBargeTasvieh.Enabled = True
                Else
                    btnBargeTasvieh.Enabled = False
                End If
                Dim p As PersonUnitEntity = PersonUnit.GetPersonUnitEntity(cmbPersonUnits.EditValue, DataBaseConection.ConnectionString)
                ' UnitIdnew is nullable, and Value throws when it is empty. That ends in the error
                ' box and leaves _unitid at its previous value.
                _unitid = p.UnitIdnew.Value
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(LanguageMessageOperationError, LanguageMessageSorry, ex.Message), LanguageMessageOperationErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the transactions report. It shares TarakoneshKeyName with the menu handler, so both
    ''' use one stored size.
    ''' </summary>
    Private Sub btnTrakoneshha_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTrakoneshha.ItemClick
        Using frm As New rptTarakonesh
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.TarakoneshKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the transactions summary report, sized from TarakoneshSummaryKeyName.
    ''' </summary>
    Private Sub btnAccountsStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAccountsStatus.ItemClick
        Using frm As New rptTarakoneshSummary()
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.TarakoneshSummaryKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Menu counterpart of btnTrakoneshha_ItemClick, with the same form and the same stored size.
    ''' </summary>
    Private Sub btnTrakoneshhaFromMenu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTrakoneshhaFromMenu.ItemClick
        Using frm As New rptTarakonesh
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.TarakoneshKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Only calls ShowMessageOfDemoVersion.
    ''' </summary>
    Private Sub btnBuySupport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBuySupport.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    ''' <summary>
    ''' The first Process.Start opens the page through the shell, and the Catch retries through
    ''' explorer.exe; the returned Process is not used afterwards.
    ''' </summary>
    Private Sub BtnAppGet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAppGet.ItemClick
        Try
            Dim prs As Process = System.Diagnostics.Process.Start("http://vendor.example/ar")
        Catch ex As Exception
            Dim prs As Process = System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/ar")
        End Try
    End Sub

    Private Sub btnAppHowTo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAppHowTo.ItemClick
        Try
            Dim prs As Process = System.Diagnostics.Process.Start("http://vendor.example/ar_hw")
        Catch ex As Exception
            Dim prs As Process = System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/ar_hw")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same page as btnAppHowTo_ItemClick, with the same fallback.
    ''' </summary>
    Private Sub btnRemoteAccessHowTo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRemoteAccessHowTo.ItemClick
        Try
            System.Diagnostics.Process.Start("http://vendor.example/ar_hw")
        Catch ex As Exception
            System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/ar_hw")
        End Try
    End Sub

    ''' <summary>
    ''' The two PDF buttons open different pages with the same shell-then-explorer fallback.
    ''' </summary>
    Private Sub btnPDFWithPayment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPDFWithPayment.ItemClick
        Try
            System.Diagnostics.Process.Start("http://vendor.example/pdf")
        Catch ex As Exception
            System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/pdf")
        End Try
    End Sub


    Private Sub btnPDFWithoutPayment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPDFWithoutPayment.ItemClick
        Try
            System.Diagnostics.Process.Start("http://vendor.example/pdf_d")
        Catch ex As Exception
            System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe  ", "http://vendor.example/pdf_d")
        End Try
    End Sub



    ''' <summary>
    ''' When _enableevents is False, the switch state is saved as a per-user setting, with one value
    ''' chosen from A.i.hh when the switch is on and another when it is off.
    ''' </summary>
    Private Sub tsWithHistory_Toggled(sender As Object, e As EventArgs) Handles tsWithHistory.Toggled
        If Not _enableevents Then
            If tsWithHistory.IsOn Then
                Settings.SetSettingValue(Consts.KeyShowHistoryOfPersonAccounting, A.i.hh(14471), A.k.UserId, DataBaseConection.ConnectionString)
            Else
                Settings.SetSettingValue(Consts.KeyShowHistoryOfPersonAccounting, A.i.hh(14568), A.k.UserId, DataBaseConection.ConnectionString)
            End If
            ' LastReadSettings is reloaded from the database right after the write, so it includes
            ' the new value.
            A.l.LastReadSettings = Settings.GetAllSettingValues(DataBaseConection.ConnectionString)
        End If
        ' Runs whether or not the setting was written, so the selector always follows the switch.
        loadPersonSelector()
    End Sub

    ''' <summary>
    ''' Opens the receive/pay settings dialog at its own size; no stored size is read.
    ''' </summary>
    Private Sub btnRecPaySettings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRecPaySettings.ItemClick
        Using frm As New mngRecPaySetting
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the credit lock/unlock dialog, sized from CreditLockKeyName.
    ''' </summary>
    Private Sub btnLockUnlockCredit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLockUnlockCredit.ItemClick
        Using frm As New optCreditLockUnlonk
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.CreditLockKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Runs only when a person is selected (id above 0) and that person has at least one unit in
    ''' cmbPersonUnits; otherwise the click does nothing.
    ''' </summary>
    Private Sub btnPersonAssets_Click(sender As Object, e As EventArgs) Handles btnPersonAssets.Click
        If PersonSelector1.EditValue > 0 And cmbPersonUnits.Properties.Items.Count > 0 Then
            Using frm As New mngPersonAssets
                Dim size As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                    size = CStr(key.GetValue(AccessDBSpecific.Registery.PersonAssetssKeyName))
                End Using
                If size <> DefaultValueInRegistery And size <> "" Then
                    frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                    frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                    frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
                End If
                ' PersonID is set before ShowDialog so the dialog opens on that person.
                frm.PersonID = PersonSelector1.EditValue
                frm.ShowDialog()
            End Using
            ' The assets grid is reloaded after the dialog closes, so changes made there show at
            ' once.
            ShowPersonsAssets()
        End If
    End Sub
    ''' <summary>
    ''' Rebinds grdPersonsAssets to a fresh table from PersonAssets.List called with 0, replacing
    ''' the previous data source each time.
    ''' </summary>
    Private Sub ShowPersonsAssets()
        Dim dt = Zenrerix.Core.Access.PersonAssets.List(0, DataBaseConection.ConnectionString)
        grdPersonsAssets.DataSource = dt
    End Sub
    ''' <summary>
    ''' The group's custom button works as a manual refresh of the assets grid.
    ''' </summary>
    Private Sub lcgPersonsAssets_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles lcgPersonsAssets.CustomButtonClick
        ShowPersonsAssets()
    End Sub


    ''' <summary>
    ''' Double-clicking a tile selects that tile's person in PersonSelector1 and shows the
    ''' quick-access panel for that person.
    ''' </summary>
    Private Sub TileViewPersonsAssets_ItemDoubleClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileViewPersonsAssets.ItemDoubleClick
        Try
            ' A double-click that reports no item is ignored.
            If Not IsNothing(e.Item) Then
                Dim RowIndex As Integer = e.Item.RowHandle
                ' The person id is read from TileViewColumnPersonId of the clicked tile's row. A value
                ' that cannot convert to Integer ends in the error box.
                Dim personid As Integer = CType(TileViewPersonsAssets.GetRowCellValue(RowIndex, TileViewColumnPersonId), Integer)
                PersonSelector1.EditValue = personid
                DockPanelQuickAccessToPerson.Show()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(LanguageMessageOperationError, LanguageMessageSorry, ex.Message), LanguageMessageOperationErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the extra transactions dialog, then calls ShowCharts(False) after it closes and before
    ''' the form is disposed.
    ''' </summary>
    Private Sub btnExtraTransactions_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExtraTransactions.ItemClick
        Using frm As New optExtraTransactions
            Dim size As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
                size = CStr(key.GetValue(AccessDBSpecific.Registery.ExtraTransactionsKeyName))
            End Using
            If size <> DefaultValueInRegistery And size <> "" Then
                frm.WindowState = System.Windows.Forms.FormWindowState.Normal
                frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
                frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
            End If
            frm.ShowDialog()
            ShowCharts(False)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the dues dialog without a Using block, disposes it after it closes, then calls
    ''' ShowCharts(True).
    ''' </summary>
    Private Sub btnAllDues_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAllDues.ItemClick
        Dim frm As New optDues
        Dim size As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DefaultPathInRegistery)
            size = CStr(key.GetValue(AccessDBSpecific.Registery.AllDuesKeyName))
        End Using
        If size <> DefaultValueInRegistery And size <> "" Then
            frm.WindowState = System.Windows.Forms.FormWindowState.Normal
            frm.Width = CInt(size.Substring(0, size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator)))
            frm.Height = CInt(size.Substring(size.IndexOf(AccessDBSpecific.Registery.GeneralKeyValueSeperator) + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ShowCharts(True)
    End Sub

    ''' <summary>
    ''' Opens the penalty profiles manager at its own size and disposes it after it closes.
    ''' </summary>
    Private Sub btnPenaltyProfiles_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPenaltyProfiles.ItemClick
        Dim frm As New mngPenaltyProfiles
        frm.ShowDialog()
        frm.Dispose()
    End Sub

End Class
