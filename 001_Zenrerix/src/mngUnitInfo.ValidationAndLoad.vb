' Validates the owner, tenant and unit-asset grids of one unit and loads the form. On load it sets
' each grid's auto filter row from a setting, shows the unit in the selector and the title, fills
' the asset-type lookups, then calls xLoadSepcials and xFillAllGrids. When the focused owner or
' tenant row changes, it may first call xSaveChanges, then rebinds that person's asset grid to a
' freshly listed table. The validation handlers reject rows or edits whose required values are
' empty.
Imports Zenrerix.Reports
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core.Access

Partial Public Class mngUnitInfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Gates the auto-save in both focus-changed handlers; as a Boolean field it is False until
    ''' set.
    ''' </summary>
    Dim _isChangeByUser As Boolean

#Region "Events"
    Private Sub GridViewTenants_ValidateRow(e As Object, o As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewTenants.ValidateRow
        ' A tenant row whose person count is DBNull cannot be committed, and SetColumnError marks
        ' that column with the message.
        If IsDBNull(GridViewTenants.GetRowCellValue(o.RowHandle, colTenantPersonsCount)) Then
            o.Valid = False
            GridViewTenants.SetColumnError(colTenantPersonsCount, strInvalidEntry)
        End If
    End Sub

    Private Sub GridViewOwners_ValidatingEditor(e As Object, o As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewOwners.ValidatingEditor
        ' A non-null value whose text is not empty passes at once. A DBNull or empty value falls
        ' through, and only the ID column then rejects it, so other columns accept empty input.
        If Not IsDBNull(o.Value) = True Then
            If o.Value.ToString.Length > 0 Then Exit Sub
        End If

        Select Case GridViewOwners.FocusedColumn.Name
            Case colPersonUnitOwnerID.Name
                o.Valid = False
                o.ErrorText = strInvalidEntry
        End Select

    End Sub

    Private Sub GridViewTenants_ValidatingEditor(e As Object, o As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewTenants.ValidatingEditor
        If Not IsDBNull(o.Value) = True Then
            If o.Value.ToString.Length > 0 Then Exit Sub
        End If
        Select Case GridViewTenants.FocusedColumn.Name
            Case colPersonUnitTenantID.Name
                o.Valid = False
                o.ErrorText = strInvalidEntry
        End Select
    End Sub

    Private Sub GridViewOwners_FocusedRowObjectChanged(e As Object, o As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewOwners.FocusedRowObjectChanged

        '-------------------------------------------------------------------------------------------------------------------
        If _isChangeByUser = True And chkAutoSaveChanges.Checked Then
            ' Saving runs before the asset table is replaced, so pending edits go through
            ' xSaveChanges first. VB's And evaluates both operands, which here are plain reads.
            Me.xSaveChanges()
        End If
        If GridViewOwners.RowCount > 0 Then
            ' A focused row with no owner ID shown, for example a new row, lists assets for id -1.
            ' Otherwise the owner ID cell value is used. RejectChanges runs after binding, so the
            ' bound table holds no pending row changes.
            If Not GridViewOwners.GetFocusedRowCellDisplayText(colPersonUnitOwnerID).Length > 0 Then
                dtPersonAssetsOwners = PersonAssets.List(-1, ActiveDatabase.ConnectionString)
                Me.grdOwnerAsset.DataSource = dtPersonAssetsOwners
                dtPersonAssetsOwners.RejectChanges()
            Else
                dtPersonAssetsOwners = PersonAssets.List(GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID), ActiveDatabase.ConnectionString)
                Me.grdOwnerAsset.DataSource = dtPersonAssetsOwners
                dtPersonAssetsOwners.RejectChanges()
            End If
        End If

    End Sub

    Private Sub GridViewTenants_FocusedRowObjectChanged(e As Object, o As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewTenants.FocusedRowObjectChanged
        '-------------------------------------------------------------------------------------------------------------------
        '-------------------------------------------------------------------------------------------------------------------
        If _isChangeByUser = True And chkAutoSaveChanges.Checked Then
            Me.xSaveChanges()
        End If

        '-------------------------------------------------------------------------------------------------------------------
        If GridViewTenants.RowCount > 0 Then
            ' The group is enabled only when tenant rows exist. With zero rows it keeps its
            ' earlier state and the tenant asset grid is not rebound.
            grpTenantAsset.Enabled = True
            If Not GridViewTenants.GetFocusedRowCellDisplayText(colPersonUnitTenantID).Length > 0 Then
                dtPersonAssetsTenant = PersonAssets.List(-1, ActiveDatabase.ConnectionString)
                Me.grdTenantAssets.DataSource = dtPersonAssetsTenant
                dtPersonAssetsTenant.RejectChanges()
            Else
                ' Here the tenant ID's display text, not the cell value, is passed as the id.
                dtPersonAssetsTenant = PersonAssets.List(GridViewTenants.GetFocusedRowCellDisplayText(colPersonUnitTenantID), ActiveDatabase.ConnectionString)
                Me.grdTenantAssets.DataSource = dtPersonAssetsTenant
                dtPersonAssetsTenant.RejectChanges()
            End If

        End If

    End Sub

    Private Sub btnDocumentsOwner_Click(sender As Object, e As EventArgs) Handles btnDocumentsOwner.Click
        ' Both document buttons only show the demo-version message.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnDocumentsTenant_Click(sender As Object, e As EventArgs) Handles btnDocumentsTenant.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub GridViewUnitAssets_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewUnitAssets.InitNewRow
        ' A new asset row is prefilled with this form's UnitId and an amount of 1, so the amount
        ' check in ValidateRow passes unless the user clears it.
        GridViewUnitAssets.SetRowCellValue(e.RowHandle, colUnitAssetUnitID, Me.UnitId)
        GridViewUnitAssets.SetRowCellValue(e.RowHandle, colUnitAssetAmount, 1)
    End Sub

    Private Sub GridViewUnitAssets_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewUnitAssets.ValidateRow
        ' The three checks run independently. A row missing both type and number gets both column
        ' errors, and any single failure makes the row invalid.
        If IsDBNull(GridViewUnitAssets.GetRowCellValue(e.RowHandle, colUnitAssetTypeID)) Then
            e.Valid = False
            GridViewUnitAssets.SetColumnError(colUnitAssetTypeID, strGlobalErrorInvalidEntry)
        End If
        If IsDBNull(GridViewUnitAssets.GetRowCellValue(e.RowHandle, colUnitAssetAmount)) Then
            e.Valid = False
            GridViewUnitAssets.SetColumnError(colUnitAssetAmount, strGlobalErrorAmountInvalidEntry)
        End If
        If IsDBNull(GridViewUnitAssets.GetRowCellValue(e.RowHandle, colUnitAssetNumber)) Then
            e.Valid = False
            GridViewUnitAssets.SetColumnError(colUnitAssetNumber, strGlobalErrorNumberInvalidEntry)
        End If
    End Sub

    Private Sub mngUnitInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the exact text "True" turns the filter rows on. Any other value, including the ""
        ' default passed here, turns them off on all three grids.
        If A.l.SettingValue("ShowGridviewAutoFilterRow", "") = "True" Then
            GridViewTenants.OptionsView.ShowAutoFilterRow = True
            GridViewOwners.OptionsView.ShowAutoFilterRow = True
            GridViewUnitAssets.OptionsView.ShowAutoFilterRow = True
        Else
            GridViewTenants.OptionsView.ShowAutoFilterRow = False
            GridViewOwners.OptionsView.ShowAutoFilterRow = False
            GridViewUnitAssets.OptionsView.ShowAutoFilterRow = False
        End If

        '----------------------------------------------------------------
        UnitSelector1.LoadData(0)
        ' EditValue is set after LoadData and before DisplayText is read, so the title gets the
        ' text the selector shows for UnitId.
        UnitSelector1.EditValue = UnitId
        Me.Text &= " " & UnitSelector1.DisplayText

        '---------------------------------------------------------------
        Dim personAssetTypeList = PersonAssetTypes.GetPersonAssetTypes(ActiveDatabase.ConnectionString)
        Dim assetTypeItem As ImageComboBoxItem
        ' Each person asset type becomes an item with Name as its description and Id as its value.
        ' The same item object is added to both the owner and the tenant combo repositories.
        For index = 0 To personAssetTypeList.Count - 1
            assetTypeItem = New ImageComboBoxItem
            assetTypeItem.Description = personAssetTypeList.Items(index).Name
            assetTypeItem.Value = personAssetTypeList.Items(index).Id
            RepositoryItemImageComboBoxOwnerAssetTypes.Items.Add(assetTypeItem)
            RepositoryItemImageComboBoxTenantAssetTypes.Items.Add(assetTypeItem)
        Next
        Dim unitAssetTypeList = UnitAssetTypes.GetUnitAssetTypes(ActiveDatabase.ConnectionString)
        ' Unit asset types fill only the unit-asset combo, the same way.
        For index = 0 To unitAssetTypeList.Count - 1
            assetTypeItem = New ImageComboBoxItem
            assetTypeItem.Description = unitAssetTypeList.Items(index).Name
            assetTypeItem.Value = unitAssetTypeList.Items(index).Id
            RepositoryItemImageComboBoxUnitAssetTypes.Items.Add(assetTypeItem)
        Next


        '--------------------------------------------------------------------------------------
        xLoadSepcials()
        xFillAllGrids()

    End Sub

    Private Sub btnAddResidenceRecord_Click(sender As Object, e As EventArgs) Handles btnAddResidenceRecord.Click
        Try
            ' Using disposes the dialog once it closes. The grids are then refilled whatever the
            ' dialog's result was.
            Using fAdd As New optUnitChangeAddEvent
                fAdd.UnitId = UnitId
                fAdd.ShowDialog()
            End Using
            xFillAllGrids()

        Catch ex As Exception
            ' An exception from the dialog or the refill is shown as a formatted error message
            ' instead of being raised.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(strGlobalErrorInErrorHandling, strResidenceRecordDidntSaved, ex.Message), strGlobalServerErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

#End Region

End Class
