' Runs the main form's startup, shutdown and dashboard. On load it opens the local database and
' checks the unit count against a limit. It then shows the password dialog, seeds the notification
' grid, sets the title and panels, and may open the mngAccountsSetTahator dialog. Last, it starts
' the load timer. ShowCharts drives the dashboard: ShowStatisticCharts fills unit figures and a
' three-slice chart, and LoadTenantCharts fills balance and dues labels. All of them read the same
' _CurrentDB connection string, which is built in Load. On closing, the user must confirm; then
' the window size is saved, the user is logged out and the database file is copied.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid
Imports System.Data.OleDb
Imports System.IO
imports Zenrerix.Core
Imports Zenrerix.Reports

Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub coreMain_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When _CloseAppInForce is set, none of the steps below run and the form closes without
        ' asking.
        If Not _CloseAppInForce Then
            ' Cancel is the default button, and any answer other than Yes keeps the form open.
            If DevExpress.XtraEditors.XtraMessageBox.Show(G("ForceExiteMessage"), G("MsgBox.Title.Confirm"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
                Exit Sub
            End If
            Using SettingsKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(G("res.registry.key.settings"))
                If WindowState = FormWindowState.Maximized Then
                    ' A maximized window is stored as a fixed marker value. Any other state stores
                    ' the current width and height through a format string.
                    SettingsKey.SetValue(G("res.registry.key.screenSize"), G("res.registry.value.screenSize.Max"))
                Else
                    SettingsKey.SetValue(G("res.registry.key.screenSize"), String.Format(G("res.formats.NormalScreenSize"), Me.Width, Me.Height))
                End If
            End Using
            ' Logout runs only after the user has confirmed the exit.
            Zenrerix.Core.Access.Security.LogOut(_CurrentUser.ID, _CurrentDB.ConnectionString)
            ' Passing True overwrites any existing file at the destination.
            System.IO.File.Copy(Application.StartupPath & G("res.db.local.path.filename"), Application.StartupPath & G("res.db.local.path.FinalFilename"), True)
        End If
    End Sub

    Private Sub coreMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not File.Exists(Application.StartupPath & G("res.db.local.path.filename")) Then
            ' Runs only when the local database file is missing.
            AccessDBFunctions.SettingReg2File()
        End If
        _DBLocalPath = New String(G("res.db.local.path") & Application.StartupPath & G("res.db.local.format.FinalFileName"))
        ' The connection string is the base string with the database path appended. Each later
        ' query on this form uses it.
        _CurrentDB = New OleDbConnection(G("res.db.local.BaseConnectionString") & _DBLocalPath)
        _LicenseUserCount = 10
        ' Settings are read once here into A.l.LastReadSettings before any _GetSetting call below.
        A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(_CurrentDB.ConnectionString)
        Dim CompName As String = _GetSetting(G("res.db.table.Setting.field.CompName"), PersianTools.GetPersianDate(DateTime.Now))
        ' If there are more than 10 units, the process ends before any form is shown.
        If Units.GetUnitsCount(_CurrentDB.ConnectionString) > _LicenseUserCount Then End
        AppEntity.Persons = Persons.GetPersons(_CurrentDB.ConnectionString)

        _sLoading = G("String.Starting")

        Try
            Dim PasswordForm As New corePassword()
            Dim PasswordReturn As DialogResult
            PasswordReturn = PasswordForm.ShowDialog()
            PasswordForm.Dispose()
        Catch ex As Exception
            ' A failure inside the dialog is only reported, so the user-ID check below still
            ' decides whether startup continues.
            XtraMessageBox.Show(String.Format(G("format.ErrorMessageInProgramming"), G("in.Setting.StatisticChart"), ex.Message), G("MsgBox.Title.OmidvaramEnExt"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' If the user ID is still 0 after the dialog, the program ends.
        If _CurrentUser.ID = 0 Then End

        txtUsername.Text = Persons.GetNameOf(_CurrentUser.ID, _CurrentDB.ConnectionString)

        _NotificationDT = New DataTable
        Dim NotificationNotSeen As DataRow
        _NotificationDT.Columns.Add(G("grdclm.Txt"))
        _NotificationDT.Columns.Add(G("grdclm.DateTime"))
        ' The grid is bound before the first row is added, so the row shows up through the
        ' binding.
        grdNotifications.DataSource = _NotificationDT

        NotificationNotSeen = _NotificationDT.NewRow()
        ' The welcome text uses only the first 16 characters of the date-time text, while the
        ' second column keeps the full value.
        NotificationNotSeen(G("grdclm.Txt")) = String.Concat(G("Text.Dear"), txtUsername.Text, G("Text.WelcomeToApp"), PersianTools.GetPersianDateTime(Now).Substring(0, 16))
        NotificationNotSeen(G("grdclm.DateTime")) = PersianTools.GetPersianDateTime(Now)

        _NotificationDT.Rows.Add(NotificationNotSeen)

        _sLoading = G("Text.AppLoad")

        Dim StringTitleBar As String = _GetSetting(G("res.db.table.Setting.field.ShowAppTitle"), "")
        ' A non-empty ShowAppTitle setting adds its text to the title through the second format.
        ' An empty one uses the plain format.
        If StringTitleBar <> "" Then
            ' The app name is converted to a Persian string, and one resource character is
            ' replaced by another before formatting.
            Me.Text &= String.Format(G("format.TitleWithUser"), G("Text.Bullet") & Persia.PersianWord.ToPersianString(_AppName).Replace(G("Text.PerstianK"), G("Text.PerstianY")), StringTitleBar)
        Else
            Me.Text &= String.Format(G("format.Title"), G("Text.Bullet") & Persia.PersianWord.ToPersianString(_AppName).Replace(G("Text.PerstianK"), G("Text.PerstianY")))
        End If


        ' If the setting is missing, it counts as No, so all four panels start auto-hidden. The
        ' settings form stores the hidden yes and no values.
        If _GetSetting(G("res.db.table.Setting.field.ShowQuickAccessDockPanels"), Globals.OtherSettings.No) = Globals.OtherSettings.No Then
            DockPanelQuickAccessToPerson.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
            DockPanelQuickAccessToUnit.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
            DockPanelQuickSearch.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
            DockPanelNotifications.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        End If

        WindowState = FormWindowState.Maximized

        BarHeaderItemToday.Caption = G("barhead.today") & PersianTools.GetPersianDate(Now)


        ' A missing setting defaults to Yes, so the dialog opens unless the setting holds another
        ' value.
        Dim WizardShow As String = _GetSetting(G("res.db.table.Setting.field.ShowTarazMali"), G("Text.Yes"))
        If WizardShow = G("Text.Yes") Then

            Dim TarazFrm As New mngAccountsSetTahator
            Dim TarazFrmDialog As DialogResult
            TarazFrmDialog = TarazFrm.ShowDialog()
            TarazFrm.Dispose()
        End If

        ' CreateSubKey opens the key or creates it. A missing value keeps the current width.
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(G("res.registry.key.settings"))
            ' The stored value comes back as an Object and is converted to the panel width when
            ' assigned.
            QucikAccessPanel.Width = key.GetValue(G("res.db.table.Setting.field.ShowQuickAccess"), QucikAccessPanel.Width)
        End Using


        _sLoading = G("Text.AppLoad.Wait")

        ShowReminders()

        ' The timer is enabled only after the reminders and the rest of the setup have run.
        TimerLoad1.Enabled = True


        _sLoading = G("Text.AppLoad.CreatingForms")


    End Sub

    Private Sub ShowCharts(ByVal ReloadFromDB As Boolean)
        ' Errors from any chart step go to one message box, and the remaining charts are skipped.
        Try
            If mShowDashboardCharts Then
                ' Pending window messages are processed so the form can repaint before the
                ' database queries.
                Application.DoEvents()

                ' With ReloadFromDB set to True, the unit statistics are skipped and only the
                ' widgets and balance labels reload.
                If Not ReloadFromDB Then
                    ShowStatisticCharts()
                End If

                WidgetCostsAsPieChart1.LoadCostsCharts(False)
                WidgetDakhlKharj1.LoadIncomeCostCharts(False)
                WidgetMonthlyCharges1.LoadDuesCharts(False, False)
                LoadTenantCharts()
            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(G("format.ErrorMessageInProgramming"), G("in.Setting.StatisticChart"), ex.Message), G("MsgBox.Title.OmidvaramEnExt"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub ShowStatisticCharts()
        Try

            ' The unit selector reloads even when the form is not ready. Only the figures and
            ' chart below depend on mShowDashboardCharts.
            UnitSelector1.LoadData(0)


            If mShowDashboardCharts Then

                ' Each label gets its text through AsyncDo, and the query runs inside the lambda.
                AsyncDo(lblAllMetrazh, Sub() SetTextToLabel(PersianTools.ToPersianNumber(Statistics.AllMetrazhSummery(_CurrentDB.ConnectionString)) & G("Text.M")))
                AsyncDo(lblUnitCount, Sub() SetTextToLabel(PersianTools.ToPersianNumber(Statistics.GetCountOfUnits(_CurrentDB.ConnectionString)) & G("Text.Item") & " - " & PersianTools.ToPersianNumber(Statistics.GetNoOfUnitsTenantResident(_CurrentDB.ConnectionString)) & G("Text.Person")))
                AsyncDo(lblAllPersonCount, Sub() SetTextToLabel(PersianTools.ToPersianNumber(Statistics.GetCountOfPersons(_CurrentDB.ConnectionString))))
                ChartControlSakenin.Series(0).Points.Clear()
                ' These counts are queried again synchronously for the chart, separate from the
                ' label lambdas.
                Dim GetNoOfUnitsTenantResident As Integer = Statistics.GetNoOfUnitsTenantResident(_CurrentDB.ConnectionString)
                Dim GetNoOfEmptyUnits As Integer = Statistics.GetNoOfEmptyUnits(_CurrentDB.ConnectionString)
                Dim CountOfUnits As Integer = Statistics.GetCountOfUnits(_CurrentDB.ConnectionString)
                Dim v1 As New SeriesPoint(G("Text.PersonInUnit") & GetNoOfUnitsTenantResident & G("Text.Unit"), GetNoOfUnitsTenantResident)
                ' The middle slice is the units left after the resident and empty counts. For
                ' example, 20 units with 12 resident and 3 empty give slices of 12, 5 and 3.
                Dim E1 As New SeriesPoint(G("Text.EmptyUnit") & CountOfUnits - GetNoOfUnitsTenantResident - GetNoOfEmptyUnits & G("Text.Unit"), CountOfUnits - GetNoOfUnitsTenantResident - GetNoOfEmptyUnits)
                Dim e2 As New SeriesPoint(String.Format(G("format.Text.EmptyUnits"), GetNoOfEmptyUnits), GetNoOfEmptyUnits)
                ChartControlSakenin.Series(0).Points.Add(v1)
                ChartControlSakenin.Series(0).Points.Add(E1)
                ChartControlSakenin.Series(0).Points.Add(e2)
                ' The legend shows each point's argument text, which already includes its count.
                ChartControlSakenin.Series(0).LegendPointOptions.PointView = PointView.Argument
                ChartControlSakenin.RefreshData()

            Else
                ' When dashboard charts are off, the whole units group is hidden.
                lcgUnits.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(G("format.ErrorMessageInProgramming"), G("in.Setting.StatisticChart"), ex.Message), G("MsgBox.Title.OmidvaramEnExt"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub LoadTenantCharts()
        Try

            Dim ChequeLoadBase As ChequeStatus = ChequeStatus.Vosool
            ' The setting defaults to the first case. A value that matches no case leaves the base
            ' as Vosool and the lcgMojodi tooltip unchanged.
            Select Case _GetSetting(G("res.db.table.Setting.field.Income"), G("Text.SharjDaftar"))
                Case G("Text.SharjDaftar")
                    ChequeLoadBase = ChequeStatus.Vosool
                    lcgMojodi.OptionsToolTip.ToolTip = G("ToolTip.Mojodi.Vasool")
                Case G("Text.HasrdRakat")
                    ChequeLoadBase = ChequeStatus.Sabtshod
                    lcgMojodi.OptionsToolTip.ToolTip = G("ToolTip.Mojodi.Sabt")
                Case G("Text.ZamaneTahvilLHV")
                    ChequeLoadBase = ChequeStatus.JariVaVosool
                    lcgMojodi.OptionsToolTip.ToolTip = G("ToolTip.MojodiJaryAndVasool")
            End Select

            ' The balance is computed for the selected account up to today's Persian date, using
            ' the chosen cheque base.
            AsyncDo(txtMojodi, Sub() SetTextToLabel(Statistics.LoadMojodi(cmbAccounts.EditValue, _CurrentDB.ConnectionString, ChequeLoadBase, PersianTools.GetPersianDate(Date.Now))))
            If ChequeLoadBase = ChequeStatus.Vosool Then
                ' Under the Vosool base, the tooltip also shows the balance computed with
                ' Sabtshod, queried synchronously here.
                txtMojodi.ToolTip = String.Format(G("format.ToolTip.MojodiSabt"), Statistics.LoadMojodi(cmbAccounts.EditValue, _CurrentDB.ConnectionString, ChequeStatus.Sabtshod, PersianTools.GetPersianDate(Date.Now)))
            Else
                txtMojodi.ToolTip = ""
            End If
            AsyncDo(txtAmalkard, Sub() SetTextToLabel(Statistics.LoadAmalKard(_CurrentDB.ConnectionString)))

            ' The unpaid dues total is queried here, before AsyncDo, so the lambda only passes
            ' along the stored number.
            Dim LoadAllDues As Long = Statistics.LoadNotPaidDues(cmbDuesType.EditValue, _CurrentDB.ConnectionString)
            AsyncDo(txtNotPaidDues, Sub() SetTextToLabel(LoadAllDues))

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(G("format.ErrorMessageInProgramming"), G("in.Setting.StatisticChart"), ex.Message), G("MsgBox.Title.OmidvaramEnExt"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub TimerLoad_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick rebuilds the today caption, so the shown date follows the system date while
        ' the program stays open.
        BarHeaderItemToday.Caption = G("barhead.today") & PersianTools.GetPersianDate(Now)
    End Sub


End Class
