' Shows residence record changes between two Persian-calendar dates, optionally narrowed by a
' status, in a grid that can be printed or exported to Excel. Load sets up the grid's filter row
' and the person and unit lookups. Search fills the grid from a query. Changing either date or the
' status clears the grid, so printed or exported rows always match the criteria shown in the print
' header. On closing, the window size or maximized state is saved to the current user's registry.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Utility

Public Class rptResidenceChanges

#Region " Members "

    ''' <summary>
    ''' Holds the latest search result, which each search replaces rather than merges.
    ''' </summary>
    Dim mDT As New DataTable
    Dim FirstLoad As Boolean = True

#End Region

#Region " Methods "

    ''' <summary>
    ''' Unbinding stops rows fetched under earlier criteria from staying on screen or reaching print
    ''' and export.
    ''' </summary>
    Private Sub InitResultGrid()
        grdResult.DataSource = Nothing
    End Sub

#End Region

#Region " Events & Handlers "

    Private Sub rptResidenceChanges_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The filter row is shown only when the stored setting equals Visible; any other value
        ' hides it.
        If (A.l.SettingValue(personRelationsFilterRow, cnFilterRowDefault) = AutoFilterRowVisiblity.Visible) Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        RepositoryItemSearchLookUpEditPersons.DataSource = DS_Settings.pSource_Persons
        RepositoryItemSearchLookUpEditUnits.DataSource = Units.GetUnitsWithCommonFields(True, A.l.Connection.ConnectionString)
        FirstLoad = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        Try
            ' Dates go to the query as their displayed text. Any failure here raises the error box
            ' below, and the grid keeps its previous binding.
            mDT = Reporting.ResidenceRecordChanges(PersianDatePickerStartDate.PersianText.Text, _
                                           PersianDatePickerEndDate.PersianText.Text, CInt(cmbStatus.EditValue), A.l.Connection.ConnectionString)
            grdResult.DataSource = mDT
            ' Runs after binding so column widths fit the new rows.
            GridView1.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgError, vbCrLf, ex.Message), cnCapErr, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub rptResidenceChanges_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey also opens an existing key, so each close overwrites the same value.
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(rptResidenceChangesKey)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("rptResidenceChanges", msgMaximized)
            Else
                key.SetValue("rptResidenceChanges", String.Format(msgWidthHeight, Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        InitResultGrid()
    End Sub

    Private Sub PersianDatePickerStartDate_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerStartDate.DateChanged
        InitResultGrid()
    End Sub

    Private Sub PersianDatePickerEndDate_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerEndDate.DateChanged
        InitResultGrid()
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles DropDownButtonPrint.Click
        Dim HeaderTitle As String = "گردش ساکنین  "
        HeaderTitle += String.Format("از {0} تا {1}", PersianDatePickerStartDate.PersianText.Text, _
                                     PersianDatePickerEndDate.PersianText.Text)
        ' A status value of zero or less adds no status phrase, so the title describes only the
        ' date range.
        If (cmbStatus.EditValue > 0) Then
            HeaderTitle += " با وضعیت " + cmbStatus.Text
        End If
        A.l.ShowPrintPreview(grdResult, HeaderTitle, 100, False)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The grid is exported only when the dialog is confirmed, and an empty grid exports no
            ' rows.
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

#End Region

End Class
