''' <summary>
''' Shows a creditor report in a grid. LoadData runs the query and binds the result; it is called on
''' load, again whenever the contractors checkbox changes, and after the payment dialog closes. Pay
''' opens a payment dialog preset to the focused row's PersonID. Print and Excel export both use the
''' grid's current contents. On closing, the window state or size is saved to the current user's
''' registry under RegAppKey.
''' </summary>
Public Class rptBestankaran

    Dim isLoading As Boolean = False

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub rptBestankaran_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        isLoading = True
        LoadData()
        isLoading = False
    End Sub

    Private Sub rptBestankaran_Activated(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub LoadData()
        Dim wait As New DevExpress.Utils.WaitDialogForm(("در حال بارگزاری اطلاعات... "), "لطفا صبر کنید")
        Try
            ' Only the checkbox value changes between calls, so toggling it re-queries. Assigning
            ' DataSource rebinds the grid to the new table.
            Dim dt As DataTable = Core.Access.Reporting.CreditorReport(Int16.MinValue, 47522, True, chkOnlyContractors.Checked, 3919, A.l.Connection.ConnectionString)
            grdResult.DataSource = dt
        Catch ex As System.Exception

            ' The wait dialog is hidden before the error box so it does not cover it. The
            ' wait.Close below then runs on both the success and failure paths.
            wait.Hide()
            Dim DiagResult As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(lng.Error_ERR004, ("بارگزاری اطلاعات بدلیل خطای"), ex.Message), ("خطا"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wait.Close()
    End Sub

    Private Sub btnPay_Click(sender As System.Object, e As System.EventArgs) Handles btnPay.Click
        Try

            ' The cell value is converted implicitly to Integer. If the conversion fails, the
            ' Catch shows the message and the dialog never opens.
            Dim iPerson As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "PersonID")
            Dim pay As New optDaryafteVajh
            pay.preselectedPersonID = iPerson

            Dim result As DialogResult = pay.ShowDialog()
            ' The dialog is disposed explicitly because forms shown with ShowDialog are not
            ' disposed on close. The reload runs whatever the result was.
            pay.Dispose()
            LoadData()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, ("خطا"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub rptBestankaran_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' One registry value holds either the word Maximized or a size string such as
        ' Width=800&Height=600.
        If Me.WindowState = FormWindowState.Maximized Then
            Dim regKey As Microsoft.Win32.RegistryKey
            regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegAppKey)
            regKey.SetValue("rptBestankaran", "Maximized")
            regKey.Close()
        Else
            Dim regKey As Microsoft.Win32.RegistryKey
            regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegAppKey)
            regKey.SetValue("rptBestankaran", String.Format("Width={0}&Height={1}", Me.Width, Me.Height))
            regKey.Close()
        End If
    End Sub

    Private Sub chkOnlyContractors_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkOnlyContractors.CheckedChanged
        LoadData()
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles DropDownButtonPrint.Click
        If chkOnlyContractors.Checked Then
            A.l.ShowPrintPreview(grdResult, "چاپ لیست بستانکاران", 100, False)
        Else
            A.l.ShowPrintPreview(grdResult, "چاپ لیست طلبکاران", 100, False)
        End If
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Cancelling the save dialog skips the export, so no file is written.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
