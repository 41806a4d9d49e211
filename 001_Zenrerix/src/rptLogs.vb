' A log report form that lists log entries filtered by section, action, user and a Persian date
' range, and shows them in a grid. On load it fills the user filter and a repository combo from
' the users found in the logs. Changing either date empties the grid, so the List button must be
' pressed again to load matching rows. The grid can be printed with the current filters as its
' caption, or exported to Excel. On closing, the window size or maximized state is saved under the
' current user's registry key.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.Utils
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Public Class rptLogs
    Dim IsLoading As Boolean = True
    Public preselectedPersonID As Integer = 0
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub EmptyGrid()
        Me.grdResult.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Clearing here keeps rows from the previous date range from staying on screen under a new
    ''' range.
    ''' </summary>
    Private Sub PersianDatePicker1_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        EmptyGrid()
    End Sub

    Private Sub PersianDatePicker2_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        EmptyGrid()
    End Sub
    Private Sub SavePersonInput()
        EmptyGrid()
    End Sub
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        ' The wait dialog is hidden before any error box so it does not cover it. It is closed
        ' after the Try on both the success and the error path.
        Dim wd As New DevExpress.Utils.WaitDialogForm("Wait while loading data", "Please wait")
        Try

            ' The dates are passed as the pickers' displayed Persian text, not as DateTime values,
            ' and the third filter is fixed at 0.
            Dim dt As DataTable = Logs.List(CInt(cmbSection.EditValue), CInt(cmbAction.EditValue), 0, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, CInt(cmbUserId.EditValue), CentericConfig.ConnectionString)
            Me.grdResult.DataSource = dt
            grdviewLogs.BestFitColumns()
        Catch ex As Exception
            wd.Hide()
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("Error while getting list of {0}: {1}", "Logs", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wd.Close()
    End Sub

    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A normal window stores its size as "WidthxHeight", for example "800x600". A maximized
        ' one stores the word "Maximized". CreateSubKey opens the key if it already exists.
        If Me.WindowState <> FormWindowState.Maximized Then
            Dim regkey As RegistryKey
            regkey = Registry.CurrentUser.CreateSubKey("Software\PelviRel")
            regkey.SetValue("rptLogs", String.Format("{0}x{1}", Me.Width, Me.Height))
            regkey.Close()
        Else
            Dim regkey As RegistryKey
            regkey = Registry.CurrentUser.CreateSubKey("Software\PelviRel")
            regkey.SetValue("rptLogs", "Maximized")
            regkey.Close()

        End If
    End Sub

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim dt As DataTable = Logs.GetUsers(CentericConfig.ConnectionString)
            For Each dr As DataRow In dt.Rows
                ' User id 0 gets the label "System" without a lookup. Every other id costs one
                ' Persons.GetNameOf call per row. The same item goes into both the filter combo
                ' and the repository combo.
                If dr("شناسه کاربر") = 0 Then
                    Dim item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    item.Description = "System"
                    item.Value = dr("شناسه کاربر")
                    cmbUserId.Properties.Items.Add(item)
                    RepositoryItemImageComboBoxUsers.Items.Add(item)
                Else
                    Dim item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    item.Description = Persons.GetNameOf(CInt(dr("شناسه کاربر")), CentericConfig.ConnectionString)
                    item.Value = dr("شناسه کاربر")
                    cmbUserId.Properties.Items.Add(item)
                    RepositoryItemImageComboBoxUsers.Items.Add(item)
                End If
            Next

        Catch ex As Exception
            Dim r As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("Error while getting list of {0}: {1}", "Logs", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        ' The preview caption records the current selections so the printout shows which filters
        ' produced it.
        Dim strparams As String = "User: " & cmbUserId.SelectedItem.ToString & " Section: " & cmbSection.SelectedItem.ToString & " Action: " & cmbAction.SelectedItem.ToString & " Date: " & PersianDatePicker1.PersianText.Text & " To: " & PersianDatePicker2.PersianText.Text
        A.l.ShowPrintPreview(Me.grdResult, "List of logs" & Environment.NewLine & strparams, 100, False)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Nothing is written unless the save dialog is confirmed.
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            Me.grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
