' Persists and deletes a property unit's data from a grid-based form: its residence records, owner
' and tenant links, the assets of those owners and tenants, and the unit's own assets. Grid edits
' build up as DataRow states in the shared tables (dtResidence, dtOwners, dtTenants,
' dtPersonAssetsOwners, dtPersonAssetsTenant, dtUnitAsset), and xSaveChanges turns each changed
' row into one data-access call. xFillAllGrids then reloads and resets the tables so that the next
' save sees only newer edits. Owner and tenant deletes go straight to the database and are
' followed by a reload. Closing the form ties this to the dataChanged flag, either saving
' automatically or asking first, and then stores the window size in the registry.
Imports Zenrerix.Core.Access
Imports Persia
Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports Zenrerix.DALAccess.ElementValueAttributes

Partial Public Class mngUnitInfo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Save Changes"
    ''' <summary>
    ''' Returns True only when every write has been issued. Each Exit Function and the Catch path
    ''' fall out with the Boolean default of False. Writes go one row per call with no enclosing
    ''' transaction, and AcceptChanges is never called here. If a call throws partway through, rows
    ''' already written stay in the database and keep their row state until the tables are reloaded,
    ''' so a repeated save sends them again.
    ''' </summary>
    Private Function xSaveChanges() As Boolean
        Try
            Dim OwnerCount As Integer = 0
            ' Walks the owners view by visible index, mapping each index to a row handle. The
            ' count therefore follows the rows as the view presents them rather than every row in
            ' dtOwners.
            For i As Integer = 0 To GridViewOwners.RowCount - 1
                ' A row whose active cell is null is treated as inactive and is not counted.
                If Not IsDBNull(GridViewOwners.GetRowCellValue(GridViewOwners.GetRowHandle(i), colOwnerActive)) Then
                    If GridViewOwners.GetRowCellValue(GridViewOwners.GetRowHandle(i), colOwnerActive) = True Then
                        OwnerCount = OwnerCount + 1
                    End If
                End If
            Next

            ' Tenants are counted the same way. Zero active tenants is allowed and only more than
            ' one blocks the save.
            Dim TenantCount As Integer = 0
            For i As Integer = 0 To GridViewTenants.RowCount - 1

                If Not IsDBNull(GridViewTenants.GetRowCellValue(GridViewTenants.GetRowHandle(i), colTenantActive)) Then
                    If GridViewTenants.GetRowCellValue(GridViewTenants.GetRowHandle(i), colTenantActive) = True Then
                        TenantCount = TenantCount + 1
                    End If
                End If
            Next

            ' Validation runs before any write, so a rejected save changes nothing. For example,
            ' two owners ticked active give OwnerCount = 2, this message appears, and the function
            ' returns False with all edits still pending.
            If OwnerCount > 1 Or TenantCount > 1 Then

                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Enter_OnlyOneOwner_Tenant_Active_InUnit, R.i.str_4_GeoUnitGouper, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Function
            End If
            ' This check is reached only when neither count exceeds one. With OwnerCount = 0 and
            ' TenantCount = 1, the first test passes and this one stops the save.
            If OwnerCount = 0 Then

                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Enter_One_Active_Owner_For_Unit, R.i.str_4_GeoUnitGouper, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Function
            End If
            ' The writes run in a fixed sequence: residence rows, owners, owner assets, tenants,
            ' then UpdateOwnerofTenant, tenant assets and unit assets. UpdateOwnerofTenant
            ' therefore sees the owner and tenant rows just written.
            Dim RowState As DataRowState
            ' Only Modified residence rows are sent. Added, Deleted and Unchanged rows in
            ' dtResidence cause no call here.
            For k = 0 To dtResidence.Rows.Count - 1

                RowState = dtResidence.Rows(k).RowState

                If RowState = DataRowState.Modified Then

                    ' CByte limits the person count to 0 through 255. A value such as 300 raises
                    ' an overflow, and a null date or count fails its conversion. In both cases
                    ' the Catch below reports the error, and the rows earlier in this sequence
                    ' remain saved.
                    Zenrerix.Core.Access.ResidenceRecords.Update(CInt(dtResidence.Rows(k).Item(GridColumn7.FieldName)), CStr(dtResidence.Rows(k).Item(colChangeDate.FieldName)), CByte(dtResidence.Rows(k).Item(colPersonCount.FieldName)), AccessSettings.UserId, AccessSettings.ConnectionString)

                End If

            Next

            For k = 0 To dtOwners.Rows.Count - 1

                RowState = dtOwners.Rows(k).RowState

                If RowState = DataRowState.Modified Then

                    ' Builds a new entity from the row's current values instead of reusing a
                    ' loaded one. Nullable columns left as DBNull are skipped, so those properties
                    ' keep the entity's defaults.
                    Dim objPersonUnit As New Zenrerix.DALAccess.EntityClasses.PersonUnitEntity
                    objPersonUnit.Active = CBool(dtOwners.Rows(k).Item(colOwnerActive.FieldName))
                    If Not IsDBNull(dtOwners.Rows(k).Item(PersonUnitColumns.EndDate)) Then
                        objPersonUnit.EndDate = CType(dtOwners.Rows(k).Item(PersonUnitColumns.EndDate), String)
                    End If
                    If Not IsDBNull(dtOwners.Rows(k).Item(colOwnerEntryDate.FieldName)) Then
                        objPersonUnit.EntryDate = CType(dtOwners.Rows(k).Item(colOwnerEntryDate.FieldName), String)
                    End If
                    objPersonUnit.Id = CInt(dtOwners.Rows(k).Item(PersonUnitColumns.PersonUnitId))
                    ' Marks the record as an owner link. The tenant loop below sets this to False
                    ' and additionally copies OwnerId.
                    objPersonUnit.IsOwner = True
                    objPersonUnit.PersonCount = CType(dtOwners.Rows(k).Item(colOwnerCountPerson.FieldName), Integer?)
                    objPersonUnit.PersonId = CType(dtOwners.Rows(k).Item(PersonUnitTenantColumns.PersonId), Integer?)
                    If Not IsDBNull(dtOwners.Rows(k).Item(colOwnerRealState.FieldName)) Then
                        objPersonUnit.RealState = CType(dtOwners.Rows(k).Item(colOwnerRealState.FieldName), String)
                    End If
                    objPersonUnit.UnitIdnew = CType(dtOwners.Rows(k).Item(PersonUnitColumns.UnitIdnew), Integer?)
                    Zenrerix.Core.Access.PersonUnit.Update(objPersonUnit, AccessSettings.UserId, AccessSettings.ConnectionString)
                End If
            Next

            Dim objPersonAsset As Zenrerix.DALAccess.EntityClasses.PersonAssetEntity

            ' Added rows are inserted, Deleted rows are removed by id, and Modified rows are
            ' rewritten in full. Unchanged rows fall through the Select with no call.
            For k = 0 To dtPersonAssetsOwners.Rows.Count - 1

                RowState = dtPersonAssetsOwners.Rows(k).RowState

                Select Case RowState
                    Case DataRowState.Added
                        objPersonAsset = New Zenrerix.DALAccess.EntityClasses.PersonAssetEntity
                        objPersonAsset.AssetTypeId = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.AssetTypeID), Integer?)
                        If Not IsDBNull(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Comment)) Then
                            objPersonAsset.Comment = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Comment), String)
                        End If
                        objPersonAsset.Number = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Number), String)
                        objPersonAsset.PersonUnitId = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.PersonUnitID), Integer)
                        Zenrerix.Core.Access.PersonAssets.Insert(objPersonAsset, AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Deleted
                        ' A deleted DataRow throws when its current version is read, so the asset
                        ' id has to come from DataRowVersion.Original.
                        Zenrerix.Core.Access.PersonAssets.Delete(CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.PersonAssetID, DataRowVersion.Original), Integer), AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Modified

                        Dim objPersonAssetEntity As New Zenrerix.DALAccess.EntityClasses.PersonAssetEntity
                        objPersonAssetEntity.AssetTypeId = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.AssetTypeID), Integer?)
                        If Not IsDBNull(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Comment)) Then
                            objPersonAssetEntity.Comment = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Comment), String)
                        End If
                        objPersonAssetEntity.Id = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.PersonAssetID), Integer)
                        objPersonAssetEntity.Number = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.Number), String)
                        objPersonAssetEntity.PersonUnitId = CType(dtPersonAssetsOwners.Rows(k).Item(PersonUnitAssets.PersonUnitID), Integer)

                        Zenrerix.Core.Access.PersonAssets.Update(objPersonAssetEntity, AccessSettings.UserId, AccessSettings.ConnectionString)
                End Select
            Next



            ' Tenant rows are saved only when Modified, and are mapped the same way as owners
            ' except for IsOwner and OwnerId.
            For k = 0 To dtTenants.Rows.Count - 1

                RowState = dtTenants.Rows(k).RowState

                If RowState = DataRowState.Modified Then

                    Dim objPersonUnit As New Zenrerix.DALAccess.EntityClasses.PersonUnitEntity
                    objPersonUnit.Active = CBool(dtTenants.Rows(k).Item(colOwnerActive.FieldName))
                    If Not IsDBNull(dtTenants.Rows(k).Item(PersonUnitColumns.EndDate)) Then
                        objPersonUnit.EndDate = CType(dtTenants.Rows(k).Item(PersonUnitColumns.EndDate), String)
                    End If
                    If Not IsDBNull(dtTenants.Rows(k).Item(colOwnerEntryDate.FieldName)) Then
                        objPersonUnit.EntryDate = CType(dtTenants.Rows(k).Item(colOwnerEntryDate.FieldName), String)
                    End If
                    objPersonUnit.Id = CInt(dtTenants.Rows(k).Item(PersonUnitColumns.PersonUnitId))
                    objPersonUnit.IsOwner = False
                    objPersonUnit.OwnerId = CType(dtTenants.Rows(k).Item(PersonUnitColumns.PersonUnit_OwnerId), Integer?)
                    objPersonUnit.PersonCount = CType(dtTenants.Rows(k).Item(colOwnerCountPerson.FieldName), Integer?)
                    objPersonUnit.PersonId = CType(dtTenants.Rows(k).Item(PersonUnitTenantColumns.PersonId), Integer?)
                    If Not IsDBNull(dtTenants.Rows(k).Item(colOwnerRealState.FieldName)) Then
                        objPersonUnit.RealState = CType(dtTenants.Rows(k).Item(colOwnerRealState.FieldName), String)
                    End If
                    objPersonUnit.UnitIdnew = CType(dtTenants.Rows(k).Item(PersonUnitColumns.UnitIdnew), Integer?)

                    Zenrerix.Core.Access.PersonUnit.Update(objPersonUnit, AccessSettings.UserId, AccessSettings.ConnectionString)
                End If
            Next


            ' Runs once for the unit on every save that passes validation, whether or not any
            ' owner or tenant row changed.
            Zenrerix.Core.Access.PersonUnit.UpdateOwnerofTenant(UnitId, AccessSettings.UserId, AccessSettings.ConnectionString)

            ' Handles tenant assets with the same Added, Deleted and Modified mapping used for
            ' owner assets.
            For k = 0 To dtPersonAssetsTenant.Rows.Count - 1

                RowState = dtPersonAssetsTenant.Rows(k).RowState

                Select Case RowState
                    Case DataRowState.Added
                        objPersonAsset = New Zenrerix.DALAccess.EntityClasses.PersonAssetEntity
                        objPersonAsset.AssetTypeId = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.AssetTypeID), Integer?)
                        If Not IsDBNull(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Comment)) Then
                            objPersonAsset.Comment = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Comment), String)
                        End If
                        objPersonAsset.Number = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Number), String)
                        objPersonAsset.PersonUnitId = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.PersonUnitID), Integer)
                        Zenrerix.Core.Access.PersonAssets.Insert(objPersonAsset, AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Deleted
                        Zenrerix.Core.Access.PersonAssets.Delete(CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.PersonAssetID, DataRowVersion.Original), Integer), AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Modified
                        Dim objPersonAssetEntity As New Zenrerix.DALAccess.EntityClasses.PersonAssetEntity
                        objPersonAssetEntity.AssetTypeId = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.AssetTypeID), Integer?)
                        If Not IsDBNull(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Comment)) Then
                            objPersonAssetEntity.Comment = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Comment), String)
                        End If
                        objPersonAssetEntity.Id = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.PersonAssetID), Integer)
                        objPersonAssetEntity.Number = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.Number), String)
                        objPersonAssetEntity.PersonUnitId = CType(dtPersonAssetsTenant.Rows(k).Item(PersonUnitAssets.PersonUnitID), Integer)

                        Zenrerix.Core.Access.PersonAssets.Update(objPersonAssetEntity, AccessSettings.UserId, AccessSettings.ConnectionString)
                End Select
            Next
            ' Unit assets carry an Amount, and an inserted row takes its unit id from the row's
            ' UnitID column. The Modified case identifies the record only by UnitAssetID.
            For k = 0 To dtUnitAsset.Rows.Count - 1

                RowState = dtUnitAsset.Rows(k).RowState

                Dim objUnitAsset As Zenrerix.DALAccess.EntityClasses.UnitAssetEntity

                Select Case RowState
                    Case DataRowState.Added
                        objUnitAsset = New Zenrerix.DALAccess.EntityClasses.UnitAssetEntity
                        objUnitAsset.AssetTypeId = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.AssetTypeID), Integer?)
                        If Not IsDBNull(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Comment)) Then
                            objUnitAsset.Comment = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Comment), String)
                        End If
                        objUnitAsset.Number = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Number), String)
                        objUnitAsset.Amount = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Amount), Double?)
                        objUnitAsset.UnitIdnew = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.UnitID), Integer?)
                        Zenrerix.Core.Access.UnitAssets.Insert(objUnitAsset, AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Deleted
                        ' Reads the id from the Original version for the same reason as the
                        ' person-asset deletes.
                        Zenrerix.Core.Access.UnitAssets.Delete(CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.UnitAssetID, DataRowVersion.Original), Integer), AccessSettings.UserId, AccessSettings.ConnectionString)
                    Case DataRowState.Modified
                        Dim objUnitAssetEntity As New Zenrerix.DALAccess.EntityClasses.UnitAssetEntity
                        objUnitAssetEntity.AssetTypeId = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.AssetTypeID), Integer?)
                        If Not IsDBNull(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Comment)) Then
                            objUnitAssetEntity.Comment = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Comment), String)
                        End If
                        objUnitAssetEntity.Id = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.UnitAssetID), Integer)
                        objUnitAssetEntity.Number = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Number), String)
                        objUnitAssetEntity.Amount = CType(dtUnitAsset.Rows(k).Item(UnitAssetColumns.Amount), Double?)

                        Zenrerix.Core.Access.UnitAssets.Update(objUnitAssetEntity, AccessSettings.UserId, AccessSettings.ConnectionString)
                End Select
            Next

            ' The flag is cleared only after every write has returned. Any exception leaves it
            ' set, so closing the form still asks about unsaved changes.
            dataChanged = False
            Return True

        Catch ex As Exception
            ' The Catch shows the message and lets the function end, which returns False to the
            ' caller.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(R.i.str_4_Error_In_Save_Changes, R.i.str_4_Error_On_Save, ex.Message), R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Function
    ''' <summary>
    ''' Saves first and reloads only on success. The flyout panel therefore opens only after a save
    ''' has completed.
    ''' </summary>
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            ' xSaveChanges handles its own errors and gives False after a validation stop or a
            ' failed save, which keep the grids and their edits as they are.
            If xSaveChanges() Then
                FlyoutPanel1.ShowPopup()

                ' The reload replaces every table with fresh data, as saved.
                xFillAllGrids()
            End If

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(R.i.str_4_Error_In_Save_Changes, R.i.str_4_Error_On_Save, ex.Message), R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Reassigns and rebinds dtResidence, dtOwners, dtTenants and dtUnitAsset from the database for
    ''' the current UnitId. dtPersonAssetsOwners and dtPersonAssetsTenant are not reassigned by this
    ''' method.
    ''' </summary>
    Private Sub xFillAllGrids()

        Try

            ' The residence list is requested with True, an empty string and 0 as its extra
            ' arguments. That call's results alone fill the residence grid.
            dtResidence = Zenrerix.Core.Access.ResidenceRecords.GetList(UnitId, AccessSettings.ConnectionString, True, "", 0)
            grdResidenceRecords.DataSource = dtResidence
            grdviewResidenceRecords.BestFitColumns()


            ' ActiveStatus.All loads both active and inactive links, which the save-time
            ' validation needs in order to count active rows among them.
            dtOwners = Zenrerix.Core.Access.PersonUnit.GetPersonUnits(OwnerStatus.Owner, Zenrerix.Core.ActiveStatus.All, AccessSettings.ConnectionString, UnitId)
            grdOwners.DataSource = dtOwners
            ' Resets row states right after loading so the next save writes only edits made
            ' afterwards. RejectChanges removes rows in the Added state, so the loaders are
            ' expected to return rows that are already accepted.
            dtOwners.RejectChanges()
            dtTenants = Zenrerix.Core.Access.PersonUnit.GetPersonUnits(OwnerStatus.Tenant, Zenrerix.Core.ActiveStatus.All, AccessSettings.ConnectionString, UnitId)
            grdTenants.DataSource = dtTenants
            dtTenants.RejectChanges()
            dtUnitAsset = Zenrerix.Core.Access.UnitAssets.List(UnitId, AccessSettings.ConnectionString)
            grdUnitAsset.DataSource = dtUnitAsset
            dtUnitAsset.RejectChanges()
            ' dtResidence is bound earlier but reset here, and before the user can edit, so the
            ' outcome is the same as for the other tables.
            dtResidence.RejectChanges()
            GridViewTenants.BestFitColumns()
            GridViewOwners.BestFitColumns()
            GridViewUnitAssets.BestFitColumns()

        Catch ex As Exception
            ' Rethrows carrying only the message. The original exception type and stack trace are
            ' lost, but callers that match on message text still see the same text.
            Throw New Exception(ex.Message)

        End Try

    End Sub

#Region "Button Delete"


    ''' <summary>
    ''' Deletes the focused owner link immediately in the database, separate from the pending-edit
    ''' save path, and then reloads the grids.
    ''' </summary>
    Private Sub btnDeleteOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOwner.Click

        If GridViewOwners.RowCount > 0 Then

            ' An active owner cannot be deleted. The user has to deactivate it first, and that
            ' deactivation goes through a normal save.
            If GridViewOwners.GetFocusedRowCellValue(colOwnerActive) = True Then
                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Cannot_Delete_ActiveOwner, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' An empty id display text marks a row with no stored record, such as a new row, and
            ' for that row nothing is attempted.
            If GridViewOwners.GetFocusedRowCellDisplayText(colPersonUnitOwnerID).Length > 0 Then
                Dim PersonUnitID As Integer = CInt(GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID))
                ' Button3 makes Cancel the default. Only an explicit Yes goes on to delete, while
                ' No and Cancel both do nothing.
                Dim xRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Original_Delete_Owner, R.i.str_ZenrerixCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If xRes = DialogResult.Yes Then
                    Try

                        Zenrerix.Core.Access.PersonUnit.Delete(PersonUnitID, AccessSettings.UserId, AccessSettings.ConnectionString)
                        ' The success message appears before the reload. If the reload then fails,
                        ' its exception reaches the Catch below and is shown through Case Else.
                        DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Delete_Successful, R.i.str_4_Operation_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        xFillAllGrids()

                    Catch ex As Exception
                        ' Matches the exception text against resource strings, so the data layer
                        ' has to throw with exactly those texts for the specific messages to
                        ' appear. A Visual Basic Case never falls into the next one, so the case
                        ' without Exit Select behaves the same as the others.
                        Select Case ex.Message

                            Case R.i.str_4_CanNotDeleteThisOwner_HaveAsset
                                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_CanNotDeleteOwner_HaveAsset, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                Exit Select
                            Case R.i.str_4_CanNotDeleteThisPersonUnit_HaveSubTenants
                                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_CanNotDeleteOwner_HaveSubTenant, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                Exit Select
                            Case R.i.str_4_CanNotDeleteThisPersonUnit_OwnerHaveSubOwners
                                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_CanNotDeletePersonUnit_OwnerHaveSubOwners, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                            Case Else
                                DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                Exit Select
                        End Select

                    End Try
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Mirrors the owner delete for tenants. This Select has no case for assets, so such an error
    ''' is shown as raw text through Case Else.
    ''' </summary>
    Private Sub btnDeleteTenant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTenant.Click
        If GridViewTenants.RowCount > 0 Then
            If GridViewTenants.GetFocusedRowCellValue(colTenantActive) = True Then
                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Cannot_Delete_ActiveTenant, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If GridViewTenants.GetFocusedRowCellDisplayText(colPersonUnitTenantID).Length > 0 Then
                Dim PersonUnitID As Integer = CInt(GridViewTenants.GetFocusedRowCellValue(colPersonUnitTenantID))
                Dim xRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Original_Delete_Tenant, R.i.str_ZenrerixCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If xRes = DialogResult.Yes Then
                    Try

                        Zenrerix.Core.Access.PersonUnit.Delete(PersonUnitID, AccessSettings.UserId, AccessSettings.ConnectionString)
                        DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Delete_Successful, R.i.str_4_Operation_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        xFillAllGrids()


                    Catch ex As Exception
                        Select Case ex.Message
                            Case R.i.str_4_CanNotDeleteThisPersonUnit_HaveSubTenants
                                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_CanNotDeleteTenant_HaveSubTenant, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)


                            Case R.i.str_4_CanNotDeleteThisPersonUnit_OwnerHaveSubOwners
                                DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_CanNotDeletePersonUnit_OwnerHaveSubOwners, R.i.str_4_Error_On_Save, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                            Case Else
                                DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                Exit Select
                        End Select


                    End Try
                End If
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Closing with unsaved changes either saves automatically when the checkbox is ticked or asks
    ''' Yes, No or Cancel, with Cancel as the default.
    ''' </summary>
    Private Sub mngUnitInfo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If dataChanged And chkAutoSaveChanges.Checked Then
            ' A save stopped by validation or an error keeps the form open with its edits.
            e.Cancel = Not xSaveChanges()
        ElseIf dataChanged Then
            Select Case DevExpress.XtraEditors.XtraMessageBox.Show(R.i.str_4_Ask_Save_On_Close, R.i.str_4_Changes_Not_Saved, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes
                    ' A save stopped by validation or an error keeps the form open with its edits.
                    e.Cancel = Not xSaveChanges()
                ' No lets the form close and discards the pending edits.
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
        ' CreateSubKey opens the key under the current user, creating it if needed, and Using
        ' disposes it. This block runs even when the close was cancelled above, so the size is
        ' written on every closing attempt.
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(R.i.key_frm_GeoDivision_Registry)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue(R.i.str_4_MainFrmWindowState, R.i.str_4_WindowStateIsMaxsized)
            Else

                ' A form that is not maximized stores its width and height through the format
                ' string, for example 800 and 600.
                key.SetValue(R.i.str_4_MainFrmWindowState, String.Format(R.i.str_4_WindowStateDescribeWidthHeight, Me.Width, Me.Height))

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Fills the editors that the grids use for lookups. Both search lookups share one DataTable
    ''' instance, so changes made through one editor's source appear in the other.
    ''' </summary>
    Private Sub xLoadSepcials()

        ' Passes 0 as the unit argument, unlike the grids, which pass UnitId. This list comes from
        ' the OwnerInheritance status and feeds the person pickers.
        Dim dtOwnersRepositoryOfIMageCombo As DataTable = Zenrerix.Core.Access.PersonUnit.GetPersonUnits(OwnerStatus.OwnerInheritance, Zenrerix.Core.ActiveStatus.All, AccessSettings.ConnectionString, 0)

        Me.RepositoryItemSearchLookUpEditOwner.DataSource = dtOwnersRepositoryOfIMageCombo
        Me.RepositoryItemSearchLookUpEditPersons.DataSource = dtOwnersRepositoryOfIMageCombo
        ' Clearing the items first means a repeated call rebuilds the combo list without
        ' duplicating entries.
        Me.RepositoryItemImageComboBoxOwners.Items.Clear()

        Dim MyListOwner As List(Of Zenrerix.Core.Access.Person) = Persons.GetPersonsOfUnit(UnitId, Zenrerix.Core.ActiveStatus.All, OwnerStatus.Owner, AccessSettings.ConnectionString)
        ' Each owner of this unit becomes one combo item that shows the name and stores the person
        ' id as the cell value.
        For Each item In MyListOwner
            Dim xItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            xItem.Description = item.Name
            xItem.Value = item.Id
            RepositoryItemImageComboBoxOwners.Items.Add(xItem)
        Next

    End Sub

    ''' <summary>
    ''' Rejects an owner row whose person-count cell is null and marks that column with an error.
    ''' While e.Valid is False the grid keeps the row in edit, so the value reaches dtOwners only
    ''' once it is filled in.
    ''' </summary>
    Private Sub GridViewOwners_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewOwners.ValidateRow
        If IsDBNull(GridViewOwners.GetRowCellValue(e.RowHandle, colOwnerCountPerson)) Then
            e.Valid = False
            GridViewOwners.SetColumnError(colOwnerCountPerson, "کالبدی را وارد نمایید")
        End If
    End Sub
End Class
