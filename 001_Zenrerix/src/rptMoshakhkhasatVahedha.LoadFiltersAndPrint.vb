' Runs a unit report form. On load it fills the group lookup used by the grid, applies any preset
' unit status to the status combo and runs the first query. LoadData turns the status combo index
' into a UnitStatus for Reporting.PersonUnitReport, picks one of five grid views from the
' view-type combo, binds the returned table and sizes the columns. Changing the status, view type
' or group clears the grid, so the user must press the load button to see results for the new
' filters. Printing builds a title from the same three selections, and closing saves the window
' size in the current user's registry.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils

Partial Public Class rptMoshakhkhasatVahedha
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub rptMoshakhkhasatVahedha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GroupSelector1.LoadData(True, True, 0, False)
            Dim grps = Groups.GetGroups(CurrentSettings.ConnectionString, 0)
            ' Each group becomes an ImageComboBoxItem with its Id as the value and its Name as the
            ' text, so grid cells that hold a group id show the group name.
            For i = 0 To grps.Count - 1
                Dim item As New ImageComboBoxItem
                item.Description = grps.Item(i).Name
                item.Value = grps.Item(i).Id
                Dim RowIndex As Integer = RepositoryItemImageComboBoxGroups.Items.Add(item)
            Next
            ' The four columns are hidden only when exactly one group exists. With zero groups or
            ' with several groups, they stay visible.
            If grps.Count = 1 Then
                GridColumn67.Visible = False
                GridColumn73.Visible = False
                GridColumn132.Visible = False
                GridColumn2.Visible = False
            End If
            ' These indices must match the mapping in LoadData (5 Rented, 4 OtherType, 3 NonOccupied).
            ' Any other preset status leaves the designer's default selection.
            Select Case preSelectedType
                Case UnitStatus.Rented
                    cmbWhatUnits.SelectedIndex = 5
                Case UnitStatus.OtherType
                    cmbWhatUnits.SelectedIndex = 4
                Case UnitStatus.NonOccupied
                    cmbWhatUnits.SelectedIndex = 3
            End Select
            ' The query runs after the preset index is applied, so the first grid already reflects
            ' the preset status.
            LoadData()
        Catch ex As Exception
            Dim dialogres As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("خطا در سیستم.{0}{1}", vbCrLf, ex.Message), "احتیاط", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Each status case passes the same column and sort arguments; only the UnitStatus differs. If
    ''' the index is outside 0–7, no case matches and the empty DataTable created above is bound.
    ''' </summary>
    Private Sub LoadData()
        Dim WaitDialog As New DevExpress.Utils.WaitDialogForm("لطفا کمی صبر کنید...", "در حال اجرای کوئری")
        Try
            Dim result As New DataTable
            Select Case cmbWhatUnits.SelectedIndex
                Case 0
                    result = Reporting.PersonUnitReport(UnitStatus.All, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 1
                    result = Reporting.PersonUnitReport(UnitStatus.Residents, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 2
                    result = Reporting.PersonUnitReport(UnitStatus.OnSell, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 3
                    result = Reporting.PersonUnitReport(UnitStatus.NonOccupied, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 4
                    result = Reporting.PersonUnitReport(UnitStatus.OtherType, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 5
                    result = Reporting.PersonUnitReport(UnitStatus.Rented, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 6
                    result = Reporting.PersonUnitReport(UnitStatus.NonOccupiedRented, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
                Case 7
                    result = Reporting.PersonUnitReport(UnitStatus.OnBuy, "*", "b.rent_amount", "p.intfirstname + ' ' + p.intlastname as FullName", CurrentSettings.ConnectionString, GroupSelector1.EditValue)
            End Select
            ' The MainView is switched before DataSource is assigned, so the chosen view shows the
            ' new table. An index outside 0–4 keeps whatever view was active before.
            Select Case cmbViewType.SelectedIndex
                Case 0
                    grdResult.MainView = GridViewResidents
                Case 1
                    grdResult.MainView = GridViewOwnerTenantSimple
                Case 2
                    grdResult.MainView = LayoutView1
                    ' These layout groups are forced visible each time the card layout is chosen.
                    Group1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    Group2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    Group3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    Group5.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Case 3
                    grdResult.MainView = GridViewOwners
                Case 4
                    grdResult.MainView = GridViewTenants
            End Select
            grdResult.DataSource = result


            ' The layout view (index 2) is skipped here because only the grid views are
            ' best-fitted after binding.
            Select Case cmbViewType.SelectedIndex
                Case 0
                    GridViewResidents.BestFitColumns()
                Case 1
                    GridViewOwnerTenantSimple.BestFitColumns()
                Case 3
                    GridViewOwners.BestFitColumns()
                Case 4
                    GridViewTenants.BestFitColumns()
            End Select


        Catch ex As Exception
            ' The wait dialog is hidden before the message box so the message is not covered.
            ' Close below still runs on both the success and the error path.
            WaitDialog.Hide()
            Dim dialogres As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("خطا در سیستم.{0}{1}", vbCrLf, ex.Message), "احتیاط", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        WaitDialog.Close()
    End Sub

    Private Sub btnLoadData_Click(sender As Object, e As EventArgs) Handles btnLoadData.Click
        LoadData()
    End Sub


    ''' <summary>
    ''' The tenants view (index 4) forces status index 1, which LoadData maps to Residents, and
    ''' locks that combo. Setting the index also raises cmbWhatUnits_SelectedIndexChanged, so the
    ''' grid gets cleared.
    ''' </summary>
    Private Sub cmbViewType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbViewType.SelectedIndexChanged
        If cmbViewType.SelectedIndex = 4 Then
            cmbWhatUnits.SelectedIndex = 1
            cmbWhatUnits.Enabled = False
        Else
            cmbWhatUnits.Enabled = True
        End If
        ClearGridResult()
    End Sub

    ''' <summary>
    ''' Stale results are dropped instead of being reloaded, so a change of filter never shows a
    ''' table that does not match the current selections.
    ''' </summary>
    Private Sub ClearGridResult()
        grdResult.DataSource = Nothing
    End Sub

    Private Sub rptMoshakhkhasatVahedha_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the "zenrerix" key under HKEY_CURRENT_USER, creating it if needed.
        ' The value is either "max" or "width,height", for example "1024,768" for a 1024×768
        ' window.
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("zenrerix")
            If WindowState = FormWindowState.Maximized Then
                key.SetValue("rptMoshakhkhasatVahedha", "max")
            Else
                key.SetValue("rptMoshakhkhasatVahedha", String.Format("{0},{1}", Width, Height))
            End If
        End Using
    End Sub


    Private Sub cmbWhatUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWhatUnits.SelectedIndexChanged
        ClearGridResult()
    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ClearGridResult()
    End Sub

    ''' <summary>
    ''' The title comes from the view type; the status text and the group name are appended after
    ''' it.
    ''' </summary>
    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        Dim s As String = ""
        Select Case cmbViewType.SelectedIndex

            Case 0
                s = "لیست افراد"
            Case 1, 2
                s = "لیست واحدها"
            Case 3
                s = "لیست مالکین"
            Case 4
                s = "لیست مستاجرین"
        End Select

        ' Index 0 (All) adds nothing; any other status appends the combo item's text.
        If cmbWhatUnits.SelectedIndex > 0 Then
            s &= " " & cmbWhatUnits.SelectedItem
        End If
        ' The group name is appended only when the selector's value is greater than 1.
        If GroupSelector1.EditValue > 1 Then
            s &= " گروه" & GroupSelector1.GetSelectedGroupName()
        End If
        ' The card layout (index 2) passes False as the last argument, while every grid view
        ' passes True.
        Select Case cmbViewType.SelectedIndex
            Case 2
                PrintGridControl(grdResult, s, 100, False)
            Case Else
                PrintGridControl(grdResult, s, 100, True)
        End Select
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' The export happens only when the user confirms the save dialog, and it writes the
        ' currently bound view to the chosen xlsx file.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
