' Shows a debtor report in a grid, filled from Reporting.DebtorReport through CreateReport, which
' Load and the payment, print and detail actions build on. The detail toggle and the custom title
' are both saved as database settings, and the cached LastReadSettings is refreshed after each
' save. The formInitialized flag keeps the detail checkbox from writing its setting back while
' Load restores it. Window size or maximized state is saved to the registry on close.
Imports DevExpress.XtraEditors

Public Class rptBedehkaran

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves a value named rptBedehkaran under HKCU CurrentVersion\ApplicationSettings: "max" when
    ''' maximized, otherwise width and height, so an 800 by 600 window gives "800,600".
    ''' </summary>
    Private Sub rptBedehkaran_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("CurrentVersion\ApplicationSettings")
                key.SetValue("rptBedehkaran", "max")
            End Using
        Else
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("CurrentVersion\ApplicationSettings")
                key.SetValue("rptBedehkaran", String.Format("{0},{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Starts True so that restoring chkShowDetails in Load raises CheckedChanged without saving
    ''' the setting or building the report a second time.
    ''' </summary>
    Private formInitialized As Boolean = True
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private Sub rptBedehkaran_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If no setting is stored, A.i.hh(14568) is used, and the box is checked only when the
        ' value equals A.i.hh(14471).
        Dim detailView As String = A.l.SettingValue(constant.SETTING_DEBITOR_REPORT_SHOW_DETAIL_VIEW, A.i.hh(14568))
        If detailView = A.i.hh(14471) Then
            Me.chkShowDetails.Checked = True
        Else
            Me.chkShowDetails.Checked = False
        End If
        ' "*" is the fallback title when no title setting is stored.
        txtCustomTitle.Text = A.l.SettingValue(constant.SETTING_DEBITOR_REPORT_TITLE, "*")
        ' Cleared before the first build, so later user toggles of the checkbox are saved and
        ' rebuild the report.
        formInitialized = False
        CreateReport()
    End Sub
    ''' <summary>
    ''' Binds the DebtorReport table for the current database to the grid, passing the detail
    ''' checkbox state. On failure the wait dialog is hidden, an error box is shown and the grid
    ''' keeps its earlier data. The wait dialog is closed in both cases.
    ''' </summary>
    Public Sub CreateReport()
        Dim WaitFrm As New DevExpress.Utils.WaitDialogForm("در حال بارگذاری اطلاعات.....", "لطفا صبر کنید ...")
        Try
            Dim dtResult As DataTable = Zenrerix.Core.Access.Reporting.DebtorReport("", "", "0", contextLayer.contextCurrentDatabase.ConnectionString, chkShowDetails.Checked)
            Me.grdResult.DataSource = dtResult

        Catch ex As Exception
            WaitFrm.Hide()
            Dim ret As DialogResult = XtraMessageBox.Show(String.Format(constant.ERROR_DETAIL_TEXT, constant.ERROR_CORRUPT_OR_MISSING_DB, ex.Message), constant.COMMON_ERROR, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        WaitFrm.Close()
    End Sub

    Private Sub btnPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPay.Click
        Try
            ' The focused row's Col10 value is passed as the person ID. Any exception in this
            ' handler, including a failed conversion, is swallowed without a message.
            Dim currentID As Integer = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Col10")
            Dim optz As New optDaryafteVajh
            optz.preselectedPersonID = currentID
            Dim result As System.Windows.Forms.DialogResult = optz.ShowDialog()
            optz.Dispose()
            ' Rebuilds the report whatever the dialog result, so a recorded payment shows at once.
            CreateReport()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkShowDetails_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkShowDetails.CheckedChanged
        If Not formInitialized Then
            If chkShowDetails.Checked Then
                Zenrerix.Core.Access.Settings.SetSettingValue(constant.SETTING_DEBITOR_REPORT_SHOW_DETAIL_VIEW, A.i.hh(14471), globalLayer.currentPosition, contextLayer.contextCurrentDatabase.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(constant.SETTING_DEBITOR_REPORT_SHOW_DETAIL_VIEW, A.i.hh(14568), globalLayer.currentPosition, contextLayer.contextCurrentDatabase.ConnectionString)
            End If
            ' Refreshing the cache lets later SettingValue reads, such as the one in Load, see the
            ' new choice.
            A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(contextLayer.contextCurrentDatabase.ConnectionString)
            CreateReport()
        End If


        ' Runs during initialization too, so the debit list column matches the restored state and
        ' is placed at visible index 6 when shown.
        If Me.chkShowDetails.Checked Then
            Me.colDebitList.Visible = True
            Me.colDebitList.VisibleIndex = 6
        Else
            Me.colDebitList.Visible = False
        End If
    End Sub

    Private Sub btnSaveTitle_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveTitle.Click
        Try
            Zenrerix.Core.Access.Settings.SetSettingValue(constant.SETTING_DEBITOR_REPORT_TITLE, txtCustomTitle.Text, globalLayer.currentPosition, contextLayer.contextCurrentDatabase.ConnectionString)
            ' The cache is reloaded so the saved title is used the next time the form loads.
            A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(contextLayer.contextCurrentDatabase.ConnectionString)
            Dim ret As DialogResult = XtraMessageBox.Show(constant.INFO_SAVE_SETTING, constant.COMMON_INFO, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(constant.ERROR_DETAIL_TEXT, constant.ERROR_CORRUPT_OR_MISSING_DB, ex.Message), constant.COMMON_ERROR, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles DropDownButtonPrint.Click
        Call PrintGrid(Me.grdResult, Me.txtCustomTitle.Text, 100, Me.chkShowDetails.Checked)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Exports only when the user confirms a file name in the save dialog.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Me.grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
