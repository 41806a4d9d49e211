' Runs a transaction report over a date range and account choice, shows it in a grid, and sends
' the grid rows to a printed report or an Excel file. On load the form restores each option switch
' from stored settings while IsInitializing is True, then fills the account lists; once that flag
' is False, every option change writes its setting back, reloads CurrentSettings and mostly clears
' the grid so stale results are not kept. btnCalc_Click maps the switches to arguments of
' Reporting.TransactionsReport and binds the returned table. Printing reads display text from the
' grid, so it needs a calculation first and follows whatever the grid currently shows.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.Reports
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.IO

Public Class rptTarakonesh
    ''' <summary>
    ''' Stays True during Load so that setting the switches from stored settings does not fire
    ''' handlers that write the same values back. It becomes False before the pre-selection block,
    ''' so switches changed there do persist their settings.
    ''' </summary>
    Private IsInitializing As Boolean = True
    ''' <summary>
    ''' Defaults to 0. Load enters the pre-selection block for any nonzero value and ends by running
    ''' the calculation automatically.
    ''' </summary>
    Public preSelectedAccount As Integer = Nothing      'این خاصیت پیش انتخاب گر تراکنشهای یک حساب به صورت اولیه است. نگارنده این فیلد تنها فرم فرزند است.
    ''' <summary>
    ''' Only read when preSelectedAccount is nonzero; a value other than None turns the cheque-date
    ''' check on and picks the matching date type.
    ''' </summary>
    Public preChequeStatus As ChequeStatus = ChequeStatus.None

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' The wait dialog is hidden before any error box so it does not cover it, and closed after
        ' the Try in both paths.
        Dim frm As New DevExpress.Utils.WaitDialogForm("لطفا صبر کنید ...", "گزارش گیری")
        Try
            Dim chkst As ChequeStatus
            ' Cheque status comes from two controls: with the switch off it is None; with it on,
            ' index 0 gives Outbreak and any other index gives Inbreak.
            If Not tsCheckChequeDate.IsOn Then chkst = ChequeStatus.None Else _
                    If rdgrpChequeDateType.SelectedIndex = 0 Then chkst = ChequeStatus.Outbreak Else chkst = ChequeStatus.Inbreak
            ' The account id comes from the combo's EditValue. The second-to-last argument is True
            ' only when the Details order (index 1) is chosen, and the last passes the merge
            ' switch.
            Dim res As DataTable = Zenrerix.Core.Access.Reporting.TransactionsReport("Transactions", "سررسید از", "Account", "Desc", "Inc", "Dec", "Comment", "Kind", False, chkst, PersianDatePicker1.PersianText.Text, _
                                         PersianDatePicker2.PersianText.Text, "Saldo0", "ChequeAccountId", _
                                         "ChequeStatus", "ChequeId", ConnStr.ConnectionString, CInt(cmbAccounts.EditValue), tsWithInternalTransaction.IsOn, "Payer", tsWithPayerDetails.IsOn, _
                                         rdgrpResultOrder.SelectedIndex = 1, tsMergeTopIDs.IsOn)
            grdResult.DataSource = res
            ' When the GetLastReportFromDate setting is "True", the from-date just used is saved
            ' and CurrentSettings reloaded, so the next Load restores it as the starting date.
            Dim datevalue As String = Q_String("GetLastReportFromDate", "False")
            If datevalue = "True" Then
                Settings.SetSettingValue("ReportFromDate", PersianDatePicker1.PersianText.Text, NRMDCompanyId, ConnStr.ConnectionString)
                CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
            End If
        Catch ex As Exception
            frm.Hide()
            XtraMessageBox.Show(String.Format(resourceGeneral.MessageExceptionOKError, ProgramName, ex.Message), CaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        frm.Close()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Changes only what the grid shows for the Mandeh column; the bound value is untouched.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "Mandeh" Then
                ' A Mandeh value equal to 0.0001 is shown as an empty cell; every other value
                ' keeps its normal text. Any exception here is caught and ignored, so drawing the
                ' grid goes on.
                Select Case e.Value
                    Case 0.0001
                        e.DisplayText = ""
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rptTarakonesh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The auto-filter row is shown only when the stored look is exactly "Filter"; the default
        ' "Normal" or any other value hides it.
        If Q_String("rptTarakonehsLookOfGrid", "Normal") = "Filter" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        ' Each block compares the stored text to one literal and takes the other branch for every
        ' other value, so an unknown value falls back to the second choice.
        Dim setting_str As String = Q_String("CheckChequeDate", "False")
        If setting_str = "True" Then
            tsCheckChequeDate.IsOn = True
        Else
            tsCheckChequeDate.IsOn = False
        End If
        setting_str = Q_String("ChequeDateType", "Outbreak")
        If setting_str = "Outbreak" Then
            rdgrpChequeDateType.SelectedIndex = 0
        Else
            rdgrpChequeDateType.SelectedIndex = 1
        End If
        setting_str = Q_String("ReportResultOrder", "Overview")
        If setting_str = "Overview" Then
            rdgrpResultOrder.SelectedIndex = 0
        Else
            rdgrpResultOrder.SelectedIndex = 1
        End If
        setting_str = Q_String("WithByInternalTransaction", "True")
        If setting_str = "True" Then
            tsWithInternalTransaction.IsOn = True
        Else
            tsWithInternalTransaction.IsOn = False
        End If
        setting_str = Q_String("WithPayerDetails", "True")
        If setting_str = "True" Then
            tsWithPayerDetails.IsOn = True
        Else
            tsWithPayerDetails.IsOn = False
        End If
        setting_str = Q_String("ReportMergeTopIDs", "True")
        If setting_str = "True" Then
            tsMergeTopIDs.IsOn = True
        Else
            tsMergeTopIDs.IsOn = False
        End If
        setting_str = Q_String("GetLastReportFromDate", "False")
        If setting_str = "True" Then
            ' The default argument is computed before the lookup, so the minimum transaction date
            ' is queried even when a stored from-date exists. Its argument is the current end
            ' date.
            PersianDatePicker1.PersianText.Text = Q_String("ReportFromDate", Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, ConnStr))
        Else
            PersianDatePicker1.PersianText.Text = Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, ConnStr)
        End If
        setting_str = Q_String("PrintComments", "True")
        If setting_str = "True" Then
            tsPrintComments.IsOn = True
        Else
            tsPrintComments.IsOn = False
        End If
        'Fill Cmbs 
        Try
            cmbAccounts.Properties.Items.Clear()
            RepositoryItemImageComboBox1.Items.Clear()
            Dim accts As List(Of Account) = Accounts.GetAccounts(ConnStr.ConnectionString, False)
            cmbAccounts.Properties.Items.Add(New ImageComboBoxItem("", resourceTransactions.AllAccounts))
            For i As Integer = 0 To accts.Count - 1
                Dim obj As ImageComboBoxItem = New ImageComboBoxItem()
                obj.Description = accts(i).Name
                obj.Value = accts(i).Id
                Dim index As Integer = cmbAccounts.Properties.Items.Add(obj)
                ' The same item objects are added to both the combo and the repository item, so
                ' both show the same names for each account id.
                RepositoryItemImageComboBox1.Items.Add(obj)
            Next
        Catch ex As Exception
            Dim res As DialogResult
            res = XtraMessageBox.Show(String.Format(resourceGeneral.MessageExceptionOKError, ProgramName, ex.Message), CaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' The connection is closed whether or not the account load failed.
            ConnStr.Close()
        End Try

        IsInitializing = False
        ' A nonzero preSelectedAccount enters this block. A positive id selects that account and
        ' turns internal transactions on; a negative one turns them off and leaves the account
        ' unchanged.
        If preSelectedAccount Then
            If preSelectedAccount > 0 Then
                cmbAccounts.EditValue = preSelectedAccount
                tsWithInternalTransaction.IsOn = True
            Else
                tsWithInternalTransaction.IsOn = False
            End If
            If Not preChequeStatus = ChequeStatus.None Then
                tsCheckChequeDate.IsOn = True
                If preChequeStatus = ChequeStatus.Outbreak Then
                    rdgrpChequeDateType.SelectedIndex = 0
                Else
                    rdgrpChequeDateType.SelectedIndex = 1
                End If
            End If
            ' Runs the calculation as if the user pressed the button, so a form opened with a
            ' pre-selection shows results at once.
            btnCalc.PerformClick()
        End If
    End Sub
    Private Sub tsCheckChequeDate_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        ' Settings are written only after Load has finished. The grid is cleared because its rows
        ' were built under the old cheque-date option.
        If Not IsInitializing Then
            If tsCheckChequeDate.IsOn Then
                Settings.SetSettingValue("CheckChequeDate", "True", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("CheckChequeDate", "False", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
            ClearGridView()
        End If

        ' Runs even during Load, so the date-type choice is enabled exactly when the cheque-date
        ' check is on.
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub
    Private Sub tsWithInternalTransaction_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsWithInternalTransaction.Toggled
        If Not IsInitializing Then
            If tsWithInternalTransaction.IsOn Then
                Settings.SetSettingValue("WithByInternalTransaction", "True", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("WithByInternalTransaction", "False", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
            ClearGridView()
        End If
        ' The note item is visible only while internal transactions are left out of the report.
        If Not tsWithInternalTransaction.IsOn Then
            lciNote.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciNote.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If Not IsInitializing Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Settings.SetSettingValue("ChequeDateType", "Outbreak", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("ChequeDateType", "Inbreak", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
            ClearGridView()
        End If
    End Sub

    Private Sub PersianDatePicker1_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        ClearGridView()
    End Sub
    ''' <summary>
    ''' Unbinding the grid makes a new calculation necessary; printing reads its rows from the grid
    ''' and would otherwise use results built under the old options.
    ''' </summary>
    Private Sub ClearGridView()
        grdResult.DataSource = Nothing
    End Sub

    Private Sub PersianDatePicker2_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        ClearGridView()
    End Sub

    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
        ClearGridView()
    End Sub

    Private Sub rptTarakonesh_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The size is stored per user under HKEY_CURRENT_USER as "Maximized" or as "width,height",
        ' for example "1024,768".
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("rptTarakonehFormSize", "Maximized")
            Else
                regKey.SetValue("rptTarakonehFormSize", String.Format("{0},{1}", Me.Width, Me.Height))
            End If
        End Using

    End Sub

    Private Sub tsWithPayerDetails_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsWithPayerDetails.Toggled
        If Not IsInitializing Then
            If tsWithPayerDetails.IsOn Then
                Settings.SetSettingValue("WithPayerDetails", "True", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("WithPayerDetails", "False", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
        End If
        ' Unlike most option handlers, this clear runs even while IsInitializing is True.
        ClearGridView()
    End Sub
    Private Sub tsShowCheckBox_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsShowCheckBox.Toggled
        ' Multi-select decides how printing works: with it on, only the selected rows are printed
        ' and the balance columns are skipped.
        If tsShowCheckBox.IsOn Then
            GridView1.OptionsSelection.MultiSelect = True
        Else
            GridView1.OptionsSelection.MultiSelect = False
        End If

    End Sub
    ''' <summary>
    ''' This option only affects printing, where it is read again; so the grid is not cleared and
    ''' the results stay valid.
    ''' </summary>
    Private Sub tsPrintComments_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsPrintComments.Toggled
        If Not IsInitializing Then
            If tsPrintComments.IsOn Then
                Settings.SetSettingValue("PrintComments", "True", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("PrintComments", "False", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
        End If
    End Sub

    Private Sub rdgrpResultOrder_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgrpResultOrder.SelectedIndexChanged
        If Not IsInitializing Then
            If rdgrpResultOrder.SelectedIndex = 0 Then
                Settings.SetSettingValue("ReportResultOrder", "Overview", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("ReportResultOrder", "Details", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
            ClearGridView()
        End If
    End Sub

    ''' <summary>
    ''' Like tsWithPayerDetails_Toggled, the grid is cleared even during Load; only the settings
    ''' write is skipped then.
    ''' </summary>
    Private Sub tsMergeTopIDs_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMergeTopIDs.Toggled
        If Not IsInitializing Then
            If tsMergeTopIDs.IsOn Then
                Settings.SetSettingValue("ReportMergeTopIDs", "True", NRMDCompanyId, ConnStr.ConnectionString)
            Else
                Settings.SetSettingValue("ReportMergeTopIDs", "False", NRMDCompanyId, ConnStr.ConnectionString)
            End If

            'Update to CurrentSettings
            CurrentSettings = Settings.GetAllSettingValues(ConnStr.ConnectionString)
        End If
        ClearGridView()
    End Sub

    Private Sub DropDownButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButtonPrint.Click
        Dim frm1 As New DevExpress.Utils.WaitDialogForm("لطفا صبر کنید...", "گزارش گیری")
        ' The switch is read once so every printed row uses the same choice.
        Dim PrintComments As Boolean = tsPrintComments.IsOn
        Try
            Dim ds As New GozareshTarakoneshhaDataSet()
            Dim dr1 As DataRow = ds.Tables("Report").NewRow()
            ' The logo is optional; when the file is missing or cannot be read, the Image column
            ' stays empty and the report is still built.
            If File.Exists(NRMDCompanyHomeFolder & "report\logo.png") Then
                Try
                    dr1.Item("Image") = File.ReadAllBytes(NRMDCompanyHomeFolder & "report\logo.png")
                Catch
                    dr1.Item("Image") = Nothing
                End Try
            End If
            dr1.Item("company") = Q_String("CompanyFarsiName", "")
            ' selacctstr stays empty, so Title is empty and the first placeholder of TimeSpan adds
            ' nothing.
            Dim selacctstr As String = ""
            dr1.Item("Title") = selacctstr
            Dim str_acc As String = ""
            ' Index 0 is the "all accounts" item, so the account name is added to the heading only
            ' when a real account is selected.
            If cmbAccounts.SelectedIndex > 0 Then
                Dim selitem As ImageComboBoxItem = cmbAccounts.SelectedItem
                str_acc = ", و در رابطه با حساب " & selitem.Description & ","
                dr1.Item("حساب") = selitem.Description
            Else
                dr1.Item("حساب") = ""
            End If
            dr1("TimeSpan") = String.Format("گزارش فهرست تراکنشهای {0} {1} {2} از تاریخ {3} تا تاریخ {4}", selacctstr, str_acc, ProgramName, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            dr1("Title2") = String.Format("گزارش فهرست تراکنشهای از تاریخ {0} تا تاریخ {1}", PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            dr1.Item("PrintDate") = PersianTools.GetPersianDateTime(System.DateTime.Now)

            If Not tsShowCheckBox.IsOn Then 'If is not Multiselected mode
                ' In normal mode the starting and ending balances are the Mandeh display text of
                ' the first and last visible rows, so filtering or sorting the grid changes them.
                dr1.Item("Saldo0") = resourceTarakonesh.StartingRecord & GridView1.GetRowCellDisplayText(GridView1.GetRowHandle(0), grdcolMandeh)
                dr1.Item("SaldoN") = resourceTarakonesh.FinishingRecord & GridView1.GetRowCellDisplayText(GridView1.GetRowHandle(GridView1.RowCount - 1), grdcolMandeh)
            End If
            ds.Tables("Report").Rows.Add(dr1)
            ' rown holds a grid row handle; in the loop below it is rebuilt from each visible
            ' index through GetRowHandle.
            Dim rown As Integer = -1
            Dim mandeh As String = ""
            If Not tsShowCheckBox.IsOn Then 'If is not Multiselected mode
                For i As Integer = 0 To GridView1.RowCount - 1
                    frm1.Caption = "لطفا صبر کنید..."
                    dr1 = ds.Tables("Result").NewRow
                    rown = GridView1.GetRowHandle(i)
                    dr1.Item("عنوان") = GridView1.GetRowCellDisplayText(rown, grdcolTitle)
                    dr1.Item("طرف حساب") = GridView1.GetRowCellDisplayText(rown, grdcolPayer)
                    dr1.Item("Date") = GridView1.GetRowCellDisplayText(rown, grdcolDate)
                    dr1.Item("Debit") = GridView1.GetRowCellDisplayText(rown, grdcolInc)
                    dr1.Item("Credit") = GridView1.GetRowCellDisplayText(rown, grdcolDec)
                    mandeh = GridView1.GetRowCellDisplayText(rown, grdcolMandeh)
                    ' When the unit text appears after some other text, it is moved to the front
                    ' and anything after it is dropped, so "1,250 هزار ریال " becomes "هزار ریال
                    ' 1,250". A value that starts with the unit text, or does not contain it, is
                    ' copied unchanged.
                    If mandeh.IndexOf("هزار ریال ") > 0 Then
                        dr1.Item("مانده") = "هزار ریال " & mandeh.Substring(0, mandeh.IndexOf("هزار ریال "))
                    Else
                        dr1.Item("مانده") = mandeh
                    End If
                    dr1.Item("حساب") = GridView1.GetRowCellDisplayText(rown, grdcolAccount)
                    If PrintComments Then
                        dr1.Item("Comments") = GridView1.GetRowCellDisplayText(rown, grdcolComment)
                    End If
                    ds.Tables("Result").Rows.Add(dr1)
                Next
            Else
                ' GetSelectedRows already returns row handles. This path fills no Mandeh column,
                ' because a balance from non-adjacent selected rows would not follow on.
                For Each rown In GridView1.GetSelectedRows()
                    frm1.Caption = "لطفا صبر کنید..."
                    dr1 = ds.Tables("Result").NewRow
                    dr1.Item("عنوان") = GridView1.GetRowCellDisplayText(rown, grdcolTitle)
                    dr1.Item("طرف حساب") = GridView1.GetRowCellDisplayText(rown, grdcolPayer)
                    dr1.Item("Date") = GridView1.GetRowCellDisplayText(rown, grdcolDate)
                    dr1.Item("Debit") = GridView1.GetRowCellDisplayText(rown, grdcolInc)
                    dr1.Item("Credit") = GridView1.GetRowCellDisplayText(rown, grdcolDec)
                    dr1.Item("حساب") = GridView1.GetRowCellDisplayText(rown, grdcolAccount)
                    If PrintComments Then
                        dr1.Item("Comments") = GridView1.GetRowCellDisplayText(rown, grdcolComment)
                    End If
                    ds.Tables("Result").Rows.Add(dr1)
                Next
            End If

            'Call up Report
            Dim _report As GozareshTarakoneshha
            ' With LogoPosition at "Left" (also the default), the layout is loaded from the file
            ' named by the ReportPath setting and cast to GozareshTarakoneshha; any other value
            ' uses the built-in layout.
            If A.l.SettingValue("LogoPosition", "Left") = "Left" Then
                _report = CType(XtraReport.FromFile(A.l.SettingValue("ReportPath", ""), True), GozareshTarakoneshha)
            Else
                _report = New GozareshTarakoneshha()
            End If
            _report.DataSource = ds
            Dim printTool As ReportPrintTool = New ReportPrintTool(_report)
            ' Passing False builds all pages before returning, so the wait dialog stays up during
            ' the build and is hidden just before the preview opens.
            printTool.Report.CreateDocument(False)
            frm1.Hide()
            printTool.ShowPreviewDialog()
        Catch ex As Exception
            frm1.Hide()
            XtraMessageBox.Show(String.Format(resourceGeneral.MessageExceptionOKError, ProgramName, ex.Message), CaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        frm1.Close()
    End Sub

    ''' <summary>
    ''' Exports what the grid shows, with its current filters and column layout, to the chosen .xlsx
    ''' file; cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub BarButtonItemExport2Excel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
