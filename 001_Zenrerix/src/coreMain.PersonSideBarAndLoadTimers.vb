' Handles the main form's ribbon and side-bar commands that open report, charge and receipt
' dialogs, plus two one-shot startup timers. Most dialog handlers follow one pattern: read a saved
' size for that dialog from a per-user registry value, apply it unless the value is empty or the
' default marker, show the dialog modally, then dispose it. Side-bar buttons act on the person
' selected in PersonSelector1, and some refresh the charts and the person panel once their dialog
' closes. Startup runs in two stages: TimerLoad1 fills selectors, the account combo and the
' dashboard, then enables TimerLoad2, which loads skins and may offer to issue the current month's
' charges.
Imports Zenrerix.Core
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.Reports
Imports Zenrerix.DALAccess
Imports Zenrerix.Core.Reports

Imports Zenrerix.DB
Imports SD.LLBLGen.Pro.ORMSupportClasses

Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

    Private mna As Integer
    ''' <summary>
    ''' Set False at the end of TimerLoad1_Tick, marking the first startup stage as finished.
    ''' </summary>
    Private mIsLoading As Boolean
    ''' <summary>
    ''' Set from the defaultGroupDues setting in TimerLoad1_Tick: True only when that setting equals
    ''' frmConfigs.DefaultYes, which is also the fallback when the setting is absent.
    ''' </summary>
    Private mShowDashboardCharts As Boolean

#End Region

#Region "Interface"
    ''' <summary>
    ''' Opens rptSavabeghDaryaft at its saved size. The registry value holds "width;height". For
    ''' "800;600", IndexOf(";") is 3, so Width gets "800" and Height gets "600", each converted to
    ''' an integer on assignment. A missing value comes back as Nothing, which VB compares equal to
    ''' "", so a missing value, an empty value and DefaultOpenForm all leave the form's designer
    ''' size.
    ''' </summary>
    Private Sub btnSavabegh_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSavabegh.ItemClick
        Using obj As New rptSavabeghDaryaft
            Dim opt As String

            ' CreateSubKey opens the key under HKEY_CURRENT_USER, or creates it if it is absent,
            ' so GetValue always has a key to read from.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinDABA)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                ' Normal state is set so that the explicit Width and Height are not overridden by
                ' a maximized window.
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            obj.ShowDialog()
        End Using
        ' ShowCharts(True) runs after the dialog has closed and been disposed, so it sees whatever the
        ' dialog saved.
        ShowCharts(True)
    End Sub

    ''' <summary>
    ''' Same sizing pattern for rptPerson, keyed by CodeAkharinMalP. Try/Finally disposes the dialog
    ''' even if ShowDialog throws, the same guarantee a Using block gives.
    ''' </summary>
    Private Sub btnMaliShakhs_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaliShakhs.ItemClick
        Dim obj As New rptPerson
        Dim opt As String
        Dim r As DialogResult

        Try
            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinMalP)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            r = obj.ShowDialog
        Finally
            If obj IsNot Nothing Then obj.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the debtors report, sized from the CodeAkharinB registry value.
    ''' </summary>
    Private Sub btnBedehkaran_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBedehkaran.ItemClick
        Using obj As New rptBedehkaran
            Dim opt As String
            Dim r As DialogResult

            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinB)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            r = obj.ShowDialog
        End Using
    End Sub

    ''' <summary>
    ''' Opens the creditors report, sized from the CodeAkharinBest registry value.
    ''' </summary>
    Private Sub btnBestankaran_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBestankaran.ItemClick
        Using obj As New rptBestankaran
            Dim opt As String
            Dim r As DialogResult

            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinBest)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            r = obj.ShowDialog
        End Using
    End Sub

    ''' <summary>
    ''' Opens the monthly-charge calculation dialog, sized from CodeAkharinSharjMahane, then calls
    ''' ShowCharts(True) after it closes so the dashboard reflects any charges the dialog saved.
    ''' </summary>
    Private Sub btnAddMonthlyCharge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddMonthlyCharge.Click
        Using obj As New optMohasebeSharjMahane
            Dim opt As String
            Dim r As DialogResult

            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinSharjMahane)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            ' The popup is closed before the modal dialog opens, so it does not stay open behind
            ' the dialog.
            PopupControlContainer1.HidePopup()
            r = obj.ShowDialog
        End Using
        ShowCharts(True)
    End Sub

    ''' <summary>
    ''' Opens the expenses report. Unlike most handlers here, it shows the report maximized when no
    ''' custom size is stored.
    ''' </summary>
    Private Sub btnExpensesFromSubMenu_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpensesFromSubMenu.ItemClick
        Using obj As New rptHazineh
            Dim opt As String

            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeAkharinHazineh)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            Else
                obj.WindowState = FormWindowState.Maximized
            End If
            obj.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' This command only shows the demo-version message.
    ''' </summary>
    Private Sub btnExtendSupport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExtendSupport.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Opens the charge list, sized from CodeMahane, and disposes the form explicitly once the
    ''' dialog returns.
    ''' </summary>
    Private Sub btnListCharge_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListCharge.ItemClick
        Dim obj As New rptListCharge
        Dim opt As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
            opt = key.GetValue(frmFilters.CodeMahane)
        End Using
        If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
            obj.WindowState = FormWindowState.Normal
            obj.Width = opt.Substring(0, opt.IndexOf(";"))
            obj.Height = opt.Substring(opt.IndexOf(";") + 1)
        End If
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the unit dues report, sized from the CodeBedehiMahane registry value.
    ''' </summary>
    Private Sub btnUnitDues_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnitDues.ItemClick
        Using obj As New rptUnitDues
            Dim opt As String
            Dim r As DialogResult

            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                opt = key.GetValue(frmFilters.CodeBedehiMahane)
            End Using
            If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                obj.WindowState = FormWindowState.Normal
                obj.Width = opt.Substring(0, opt.IndexOf(";"))
                obj.Height = opt.Substring(opt.IndexOf(";") + 1)
            End If
            r = obj.ShowDialog
        End Using
    End Sub

    ''' <summary>
    ''' First startup stage. It configures the web buttons and input language, fills the group
    ''' selector and account combo, applies the dashboard and phone visibility settings, loads the
    ''' charts and the person selector, and then hands off to TimerLoad2.
    ''' </summary>
    Private Sub TimerLoad1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerLoad1.Tick
        ' Disabling the timer first makes this a one-shot stage; without it the next tick would
        ' rerun the whole load.
        TimerLoad1.Enabled = False
        Dim password As String = Functions.getSettingValue("", "")
        ' Both web-sync buttons stay disabled when the stored value is empty or equals
        ' AccessDBFunctions.DefaultPassword.
        If password = AccessDBFunctions.DefaultPassword Or password = "" Then
            btnSend2WebService.Enabled = False
            btnSyncOnlinePayments.Enabled = False
        End If
        Functions.StatusMessage = ""
        Dim Lang As InputLanguage
        Dim i As Integer = -1
        Dim lang_eng As InputLanguage = InputLanguage.CurrentInputLanguage
        Dim lang_ar As InputLanguage = InputLanguage.CurrentInputLanguage

        ' A later match overwrites an earlier one, so when both US and UK English are installed,
        ' the one listed last is chosen. When neither is installed, lang_eng keeps the current
        ' language and the assignment after the loop changes nothing.
        For Each Lang In InputLanguage.InstalledInputLanguages()
            i += 1
            If Lang.Culture.EnglishName = "English (United States)" Or Lang.Culture.EnglishName = "English (United Kingdom)" Then
                lang_eng = InputLanguage.InstalledInputLanguages(i)
            End If
            If Lang.Culture.EnglishName = "Arabic (Saudi Arabia)" Then
                lang_ar = InputLanguage.InstalledInputLanguages(i)
            End If
        Next
        InputLanguage.CurrentInputLanguage = lang_eng
        Functions.StatusMessage = ""

        GroupSelector1.LoadData(True, False, 0, False)

        ' The combo is cleared first so that a reload does not duplicate entries. The leading item
        ' has value 0 and is selected at the end; each account follows with its Id as its value.
        cmbAccounts.Properties.Items.Clear()
        Dim accs As List(Of Account) = Accounts.GetAccounts(A.l.Connection.ConnectionString, False)
        cmbAccounts.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem With {.Description = "همه حساب ها", .Value = 0})
        For ii As Integer = 0 To accs.Count - 1
            Dim accountItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem With {.Description = accs(ii).Name, .Value = accs(ii).Id}
            cmbAccounts.Properties.Items.Add(accountItem)
        Next
        cmbAccounts.EditValue = 0

        ' mShowDashboardCharts decides below whether the dashboard charts load or their layout groups are hidden.
        If Functions.getSettingValue("defaultGroupDues", frmConfigs.DefaultYes) = frmConfigs.DefaultYes Then
            mShowDashboardCharts = True
        Else
            mShowDashboardCharts = False
        End If

        ' The person and unit phone items are shown or hidden together, driven by the
        ' defaultMasterAccInfo setting.
        If Functions.getSettingValue("defaultMasterAccInfo", frmConfigs.DefaultYes) = frmConfigs.DefaultYes Then
            lciPersonPhones.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciUnitsPhones.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciPersonPhones.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciUnitsPhones.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        ' ShowStatisticCharts runs whatever the dashboard setting is; only the widget loads below
        ' depend on mShowDashboardCharts.
        ShowStatisticCharts()

        ' With mShowDashboardCharts False none of the chart widgets load, and every dashboard group, including the
        ' balance and debt groups, is hidden.
        If mShowDashboardCharts = True Then
            WidgetCostsAsPieChart1.LoadCostsCharts(False)
            WidgetDakhlKharj1.LoadIncomeCostCharts(False)
            WidgetMonthlyCharges1.LoadDuesCharts(True, False)
        Else
            lcgChargeChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lcgDakhlKharjChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lcgExpChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciCurrentUser.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            EmptySpaceItemSpaceUnderCurrentUser.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            EmptySpaceItemPictureAsMain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            lcgMojodiAmalkard.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lcgBedehi.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        ' Enabling the timer here does not run its handler at once. The second stage starts on a
        ' later tick, after this method has finished the history toggle, the person selector and
        ' the tenant charts.
        TimerLoad2.Enabled = True
        ' tsWithHistory must be set before loadPersonSelector, which passes tsWithHistory.IsOn to
        ' the selector. The toggle is on only when the stored setting equals A.i.hh(14471).
        Dim str1 As String = A.l.SettingValue(frmPreferences.cDefaultIsHistory, frmPreferences.DefaultNo)
        If str1 = A.i.hh(14471) Then
            tsWithHistory.IsOn = True
        Else
            tsWithHistory.IsOn = False
        End If
        loadPersonSelector()
        LoadTenantCharts()
        mIsLoading = False
    End Sub


    ''' <summary>
    ''' Reloads PersonSelector1 with PersonType.All and the custom list scheme, including or
    ''' excluding history according to the current state of tsWithHistory.
    ''' </summary>
    Private Sub loadPersonSelector()
        PersonSelector1.LoadData(PersonListScheme.CustomScheme, True, 0, False, frmConfigs.ttsPersons, 0, 0, 0, False, PersonType.All, True, PersonType.All, tsWithHistory.IsOn, False)
    End Sub

    ''' <summary>
    ''' Second startup stage. It loads the skins gallery, then, when the settings allow it, checks
    ''' whether the current Persian month's charges exist and offers to open the charge dialog.
    ''' </summary>
    Private Sub TimerLoad2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerLoad2.Tick
        Try
            ' One-shot, like TimerLoad1: the timer is disabled before any work so that a slow
            ' prompt cannot cause a rerun.
            TimerLoad2.Enabled = False

            LoadSkinsGallery()

            ' The charge check runs only when the first setting reads as DefaultNo and the
            ' bill-issuing setting (cSodoorGhabz) matches A.i.hh(14471), which is also its
            ' fallback value.
            If Functions.getSettingValue("", frmPreferences.DefaultNo) = frmPreferences.DefaultNo Then
                If Functions.getSettingValue(frmPreferences.cSodoorGhabz, A.i.hh(14471)) = A.i.hh(14471) Then
                    ' m is the day-of-month threshold. A non-numeric setting makes Convert.ToInt16
                    ' throw, and the Catch below reports it.
                    Dim m As Short = Convert.ToInt16(Functions.getSettingValue(frmConfigs.cShartTarikhSare_Mahane, frmConfigs.DefaultDay))
                    Dim dt As String = PersianTools.GetPersianDate(Now)
                    ' The first seven characters of the Persian date string are the month key
                    ' checked against the stored charges; the characters from index 8 onward are
                    ' the day.
                    If Not Dues.IsMonthlychargeInserted(dt.Substring(0, 7), A.l.Connection.ConnectionString) Then
                        ' The prompt appears only on or after day m. With m = 5, a day of "03"
                        ' gives 3 < 5, so nothing happens; from day 5 onward the user is asked.
                        If Not (Convert.ToInt16(dt.Substring(8)) < m) Then
                            ' Only Yes opens the charge dialog; No and Cancel both skip it, and
                            ' the check runs again at the next start.
                            If DevExpress.XtraEditors.XtraMessageBox.Show("ماه جاری درج نشده است، آیا می خواهید صحت صدور در صورتحساب های ماه جاری را بررسی فرمائید؟", "صدور صورتحساب", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                                Dim frm As New optMohasebeSharjMahane
                                Dim opt1 As String
                                Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                                    opt1 = key.GetValue(frmFilters.CodeAkharinSharjMahane)
                                End Using
                                If opt1 <> frmFilters.DefaultOpenForm And opt1 <> "" Then
                                    frm.WindowState = FormWindowState.Normal
                                    frm.Width = opt1.Substring(0, opt1.IndexOf(";"))
                                    frm.Height = opt1.Substring(opt1.IndexOf(";") + 1)
                                End If
                                frm.ShowDialog()
                                frm.Dispose()
                                ' ShowCharts(True) runs only when the charge form was actually opened.
                                ShowCharts(True)
                            End If
                        End If
                    End If
                End If
            End If
        Catch EX As Exception
            ' Any failure in this stage is reported in an error box instead of escaping the timer
            ' handler.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("", "", EX.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnCurrentVersion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentVersion.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Opens the versions page through the shell. If that fails, it runs explorer.exe from
    ''' SystemRoot with the address as its argument, and if that also fails it shows the exception
    ''' message.
    ''' </summary>
    Private Sub btnAllVersions_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAllVersions.ItemClick
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/versions.asp?s=00000&lk=LICENSE_KEY_PLACEHOLDER")
        Catch ee As Exception
            Try
                System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("SystemRoot") & "\explorer.exe", "http://www.vendor.example/versions.asp?s=00000&lk=LICENSE_KEY_PLACEHOLDER")
            Catch ew As Exception
                MessageBox.Show(ew.Message & "" & System.Environment.GetEnvironmentVariable("SystemRoot") & "")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same shell launch with an explorer.exe fallback, but without an inner handler.
    ''' </summary>
    Private Sub btnTelegram_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTelegram.ItemClick
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/telegram")
        Catch ee As Exception
            System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("SystemRoot") & "\explorer.exe", "http://www.vendor.example/telegram")
        End Try
    End Sub

    ''' <summary>
    ''' Online payment sync only shows the demo-version message.
    ''' </summary>
    Private Sub btnSyncOnlinePayments_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncOnlinePayments.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' The group's header button hides the group; this handler does not restore it.
    ''' </summary>
    Private Sub lcgMojodiAmalkard_CustomHeaderButtonClick(sender As Object, e As DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs) Handles lcgMojodiAmalkard.CustomHeaderButtonClick
        lcgMojodiAmalkard.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    ''' <summary>
    ''' Opens the receipt dialog for the selected person. EditValue must be above 0, so an empty or
    ''' unselected selector does nothing.
    ''' </summary>
    Private Sub btnQuickSideBar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuickSideBar.Click
        Try
            If PersonSelector1.EditValue > 0 Then
                Dim id As Integer = PersonSelector1.EditValue
                Dim frm As New optDaryafteVajh
                frm.preselectedPersonID = id
                ' ShowCharts(True) and PersonSelector1_EditValueChanged() run only after the receipt dialog closes. Any exception from
                ' the dialog or from those calls is discarded without a message.
                frm.ShowDialog()
                frm.Dispose()
                ShowCharts(True)
                PersonSelector1_EditValueChanged()
            End If
        Catch EX As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the person financial report filtered to the selected person, passed through
    ''' preselectedPersonID, at the size stored under CodeAkharinMalP.
    ''' </summary>
    Private Sub btnMaliShakhsSideBar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMaliShakhsSideBar.Click
        If PersonSelector1.EditValue > 0 Then
            Using obj As New rptPerson
                Dim opt As String

                Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                    opt = key.GetValue(frmFilters.CodeAkharinMalP)
                End Using
                If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                    obj.WindowState = FormWindowState.Normal
                    obj.Width = opt.Substring(0, opt.IndexOf(";"))
                    obj.Height = opt.Substring(opt.IndexOf(";") + 1)
                End If
                obj.preselectedPersonID = PersonSelector1.EditValue
                obj.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Opens the receipt history for the selected person, with SearchAtLoad set. After it closes,
    ''' the charts and the person panel are refreshed, as after a quick receipt.
    ''' </summary>
    Private Sub btnSavabeghSideBar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSavabeghSideBar.Click
        If PersonSelector1.EditValue > 0 Then
            Using obj As New rptSavabeghDaryaft
                obj.preselectedperson = PersonSelector1.EditValue
                obj.SearchAtLoad = True
                Dim opt As String

                Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                    opt = key.GetValue(frmFilters.CodeAkharinDABA)
                End Using
                If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                    obj.WindowState = FormWindowState.Normal
                    obj.Width = opt.Substring(0, opt.IndexOf(";"))
                    obj.Height = opt.Substring(opt.IndexOf(";") + 1)
                End If
                obj.ShowDialog()
            End Using
            ShowCharts(True)
            PersonSelector1_EditValueChanged()
        End If
    End Sub

    ''' <summary>
    ''' Opens bill issuing for the selected person, sized from CodeAkharinGhabzCharge.
    ''' </summary>
    Private Sub btnSodourGhabzShakhs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSodourGhabzShakhs.Click
        If PersonSelector1.EditValue > 0 Then
            Using obj As New optGhabzCharge
                obj.preselectedperson = PersonSelector1.EditValue
                Dim opt As String

                Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                    opt = key.GetValue(frmFilters.CodeAkharinGhabzCharge)
                End Using
                If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                    obj.WindowState = FormWindowState.Normal
                    obj.Width = opt.Substring(0, opt.IndexOf(";"))
                    obj.Height = opt.Substring(opt.IndexOf(";") + 1)
                End If
                obj.ShowDialog()
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Same bill dialog, but preselected with the unit held in _unitid. The guard still requires a
    ''' selected person in PersonSelector1.
    ''' </summary>
    Private Sub btnSodourGhabzVahed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSodourGhabzVahed.Click
        If PersonSelector1.EditValue > 0 Then
            Using obj As New optGhabzCharge
                obj.preselectedunit = _unitid
                Dim opt As String

                Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
                    opt = key.GetValue(frmFilters.CodeAkharinGhabzCharge)
                End Using
                If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
                    obj.WindowState = FormWindowState.Normal
                    obj.Width = opt.Substring(0, opt.IndexOf(";"))
                    obj.Height = opt.Substring(opt.IndexOf(";") + 1)
                End If
                obj.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Opens the remote-support download page, falling back to explorer.exe if the direct shell
    ''' launch fails.
    ''' </summary>
    Private Sub btnAnyDesk_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnyDesk.ItemClick
        Try
            System.Diagnostics.Process.Start("http://anydesk.com/download?dv=win&lang=fa")
        Catch ee As Exception
            System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("SystemRoot") & "\explorer.exe", "http://anydesk.com/download?dv=win&lang=fa")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the guarantee cheques dialog, sized from CodeAkharinGuaranteeCheque, and disposes the
    ''' form explicitly once the dialog returns.
    ''' </summary>
    Private Sub btnGuaranteeCheques_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuaranteeCheques.ItemClick
        Dim obj As New optGuaranteeCheques
        Dim opt As String
        Dim r As DialogResult

        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DBSettings.RegistryPath & frmFilters.CodePlace)
            opt = key.GetValue(frmFilters.CodeAkharinGuaranteeCheque)
        End Using
        If opt <> frmFilters.DefaultOpenForm And opt <> "" Then
            obj.WindowState = FormWindowState.Normal
            obj.Width = opt.Substring(0, opt.IndexOf(";"))
            obj.Height = opt.Substring(opt.IndexOf(";") + 1)
        End If
        r = obj.ShowDialog
        obj.Dispose()
    End Sub

#End Region

End Class
