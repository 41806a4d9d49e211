' Shows and edits the assets recorded for one person's units in a DevExpress grid, and writes the
' edits back through Core.Access.PersonAssets. On load, the combo lists and the unit lookup are
' filled. Choosing a unit raises EditValueChanged, which calls DesignInformation to reload the
' grid. Grid edits set valChanged, which decides whether changing the unit or closing the form
' saves first, asks the user, or does neither. SaveInformation sends each row to the database
' according to its DataRowState, then marks the table as accepted.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Public Class mngPersonAssets
    ''' <summary>
    ''' Holds the rows shown in grdAsset. DesignInformation replaces it on every unit change, and
    ''' SaveInformation reads its row states.
    ''' </summary>
    Dim dtPersonAssets As New DataTable
    Dim NewPersonAssetId As Integer = -1
    ''' <summary>
    ''' Id of the person whose units are listed. The caller must set it before the form loads,
    ''' because Load uses it to fetch the name and units.
    ''' </summary>
    Public PersonID As Integer = -1
    ''' <summary>
    ''' Set by the grid's RowUpdated and RowDeleted handlers and cleared only after a save
    ''' completes. The unit-change and closing paths check it to decide whether to save or prompt.
    ''' </summary>
    Dim valChanged As Boolean = False
    ''' <summary>
    ''' Edit value of the unit whose assets are currently in the grid. It lets a cancelled unit
    ''' change put the lookup back to that unit.
    ''' </summary>
    Dim LoadedUnitId As Object = Nothing
''' <summary>
''' Fills the asset-type and group combo items with each entity's Name as text and Id as value, then
''' binds the person's units to the lookup.
''' </summary>
Private Sub mngPersonAssets_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim assetTypes As DALAccess.HelperClasses.EntityCollection(Of DALAccess.EntityClasses.PersonAssetTypeEntity) = Core.Access.PersonAssetTypes.GetPersonAssetTypes(DBSpecify.ConnectionString)

            'Fill Asset Types
            For y As Integer = 0 To assetTypes.Count - 1
                Dim assetTypeItem As New ImageComboBoxItem
                assetTypeItem.Description = assetTypes.Items(y).Name
                assetTypeItem.Value = assetTypes.Items(y).Id
                Me.RepositoryItemImageComboBoxOwnerAssetTypes.Items.Add(assetTypeItem)
            Next

            Dim lstGroups As List(Of Core.Access.Group) = Core.Access.Groups.GetGroups(DBSpecify.ConnectionString, 0)

            For i As Integer = 0 To lstGroups.Count - 1
                Dim groupItem As New ImageComboBoxItem
                groupItem.Description = lstGroups(i).Name
                groupItem.Value = lstGroups(i).Id
                Me.RepositoryItemImageComboBoxGroup.Items.Add(groupItem)
            Next

            'Shows the Information Of Person Who Its ID Is 'PersonID' Variable 
            txtPersonName.Text = Core.Access.Persons.GetNameOf(PersonID, DBSpecify.ConnectionString)

            'FillSearchLookUp With Persons units information
            Dim DTPersonInvolvedUnits As DataTable = Core.Access.PersonUnit.GetUnitsOfPerson(PersonID, DBSpecify.ConnectionString, 0, False)

            Me.SearchLookUpEditPersonUnits.Properties.DataSource = DTPersonInvolvedUnits

            'if PersonAssetId is set then auto selects the corresponding unit in the find unit part and set Enable of LCIPersonUnits to False
            If NewPersonAssetId > -1 Then
                Me.SearchLookUpEditPersonUnits.EditValue = NewPersonAssetId
                Me.lciPersonUnits.Enabled = False
            Else
                ' With exactly one unit, it is selected automatically. Setting EditValue raises
                ' EditValueChanged, so the grid loads its assets without user action.
                If DTPersonInvolvedUnits.Rows.Count = 1 Then Me.SearchLookUpEditPersonUnits.EditValue = DTPersonInvolvedUnits.Rows(0)("Id")
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs on each unit change. Pending edits of the previous unit are saved, asked about, or
    ''' dropped before its rows are replaced. Cancel restores the previous unit in the lookup and
    ''' returns early, so the grid keeps the previous unit's rows and valChanged stays set.
    ''' </summary>
    Private Sub DesignInformation()

        Try

            If valChanged And Me.chkAutoSaveChanges.Checked Then
                SaveInformation()
            ElseIf valChanged Then
                Select Case XtraMessageBox.Show("اطلاعات ذخیره نشده است ذخیر میشود ؟", "&ثبت", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                    Case DialogResult.Yes
                        SaveInformation()
                    Case DialogResult.Cancel
                        ' The handler is detached while the old value is restored, so the restore
                        ' does not re-enter DesignInformation and show the prompt again.
                        RemoveHandler SearchLookUpEditPersonUnits.EditValueChanged, AddressOf SearchLookUpEditPersonUnits_EditValueChanged
                        Me.SearchLookUpEditPersonUnits.EditValue = LoadedUnitId
                        AddHandler SearchLookUpEditPersonUnits.EditValueChanged, AddressOf SearchLookUpEditPersonUnits_EditValueChanged
                        Exit Sub
                    Case DialogResult.No
                End Select
            End If

            'Load the assets of the selected unit and set them as the grid's data source
            dtPersonAssets = Core.Access.PersonAssets.List(CInt(Me.SearchLookUpEditPersonUnits.EditValue), DBSpecify.ConnectionString)
            ' Recorded only after List returns, so if the load throws, LoadedUnitId still points
            ' to the unit whose rows are shown.
            LoadedUnitId = Me.SearchLookUpEditPersonUnits.EditValue
            Me.grdAsset.DataSource = dtPersonAssets

            'Reject pending changes
            dtPersonAssets.RejectChanges()

        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Sends each row of dtPersonAssets to the database by its row state: Added rows become
    ''' inserts, Deleted rows become deletes by Id, Modified rows become updates. Unchanged rows are
    ''' skipped.
    ''' </summary>
    Private Sub SaveInformation()

        Try

            Dim dtrow As Int32
            For dtrow = 0 To dtPersonAssets.Rows.Count - 1
                Select Case dtPersonAssets.Rows(dtrow).RowState
                    Case DataRowState.Added

                        'Create Assets Entite 
                        Dim newAssets As New DALAccess.EntityClasses.PersonAssetEntity
                        newAssets.AssetTypeId = dtPersonAssets.Rows(dtrow)("AssetTypeId")
                        ' A DBNull Comment is not copied, so the entity's Comment keeps its
                        ' default value. Insert and update both follow this rule.
                        If Not IsDBNull(dtPersonAssets.Rows(dtrow)("Comment")) Then newAssets.Comment = dtPersonAssets.Rows(dtrow)("Comment")
                        newAssets.Number = dtPersonAssets.Rows(dtrow)("Number")
                        newAssets.PersonUnitId = dtPersonAssets.Rows(dtrow)("PersonUnitID")


                        'Insert 
                        Core.Access.PersonAssets.Insert(newAssets, PresnetUser.Id, DBSpecify.ConnectionString)

                    Case DataRowState.Deleted

                        'Delete 
                        Core.Access.PersonAssets.Delete(dtPersonAssets.Rows(dtrow)("Id", DataRowVersion.Original), PresnetUser.Id, DBSpecify.ConnectionString)

                    Case DataRowState.Modified

                        'Create Assets Entite 
                        Dim newPA As New DALAccess.EntityClasses.PersonAssetEntity
                        newPA.AssetTypeId = dtPersonAssets.Rows(dtrow)("AssetTypeId")
                        If Not IsDBNull(dtPersonAssets.Rows(dtrow)("Comment")) Then newPA.Comment = dtPersonAssets.Rows(dtrow)("Comment")
                        newPA.Id = dtPersonAssets.Rows(dtrow)("Id")
                        newPA.Number = dtPersonAssets.Rows(dtrow)("Number")
                        newPA.PersonUnitId = dtPersonAssets.Rows(dtrow)("PersonUnitID")

                        'Update 
                        Core.Access.PersonAssets.Update(newPA, PresnetUser.Id, DBSpecify.ConnectionString)

                End Select
            Next
            ' Runs only after every row has been sent. It removes Deleted rows and marks Added and
            ' Modified rows as Unchanged, so the next save does not send them again. If any call
            ' throws first, this step and the valChanged reset are skipped, and every row keeps
            ' its state.
            dtPersonAssets.AcceptChanges()
            ' The flyout popup is shown only after a save that reached this point.
            Me.FlyoutPanel1.ShowPopup()
            valChanged = False

        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub
#Region "Event Buttons"
    Private Sub Item_Accept_Changes(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveChanges.Click
        SaveInformation()
    End Sub
    Private Sub SearchLookUpEditPersonUnits_EditValueChanged(sender As Object, e As EventArgs) Handles SearchLookUpEditPersonUnits.EditValueChanged
        DesignInformation()
    End Sub
    Private Sub grdviewAssets_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdviewAssets.RowUpdated
        ' Raised when a row's edits, including a new row's, are committed to the data source. This
        ' marks the unit as having unsaved changes.
        valChanged = True
    End Sub
    Private Sub grdviewAssets_RowDeleted(sender As Object, e As EventArgs) Handles grdviewAssets.RowDeleted
        valChanged = True
    End Sub
    ''' <summary>
    ''' Saves the changes as the form closes. A failed save is reported and keeps the form open.
    ''' </summary>
    Private Sub SaveOnClosing(ByVal e As FormClosingEventArgs)
        Try
            SaveInformation()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, My.Resources.cError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            e.Cancel = True
        End Try
    End Sub
    Private Sub mngPersonAssets_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Auto-save and the Yes answer both save through SaveOnClosing, where a failed save
        ' cancels the close. No closes without saving. Cancel keeps the form open.
        If valChanged And Me.chkAutoSaveChanges.Checked Then
            SaveOnClosing(e)
        ElseIf valChanged Then
            Select Case XtraMessageBox.Show("اطلاعات ذخیره نشده است ذخیر میشود ؟", "&ثبت", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes
                    SaveOnClosing(e)
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If

        ' Stored under HKCU\Zenrerix as "Maximized" or "width,height", for example "900,500".
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix")
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("mngPersonAssets", "Maximized")
            Else
                key.SetValue("mngPersonAssets", String.Format("{0},{1}", Me.Width, Me.Height))

            End If
        End Using

    End Sub
#End Region

#Region "Grid"
    ''' <summary>
    ''' Gives each new row the selected unit's Id in its PersonUnitID column, which SaveInformation
    ''' copies into PersonUnitId. With no unit selected, only a message is shown and the column is
    ''' left unset.
    ''' </summary>
    Private Sub grdviewAssets_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles grdviewAssets.InitNewRow
        If IsNothing(Me.SearchLookUpEditPersonUnits.EditValue) Then
            XtraMessageBox.Show("دارایی برای مالک امکان پذیر نمی باشد. لطفا ابتدا واحد مالکین را انتخاب کنید.",
                                     Form_NewInfo,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Information,
                                     MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Me.grdviewAssets.SetRowCellValue(e.RowHandle, colAssetPersonUnitID, Me.SearchLookUpEditPersonUnits.EditValue)

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Both checks run independently, so a row missing both the asset type and the number gets an
    ''' error on each column. Setting e.Valid to False keeps the row in edit until both values are
    ''' filled.
    ''' </summary>
    Private Sub grdviewAssets_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdviewAssets.ValidateRow
        Try

            If IsDBNull(Me.grdviewAssets.GetRowCellValue(e.RowHandle, colAssetTypeID)) Then
                e.Valid = False
                Me.grdviewAssets.SetColumnError(colAssetTypeID, "لطفا نوع دارایی را مشخص کنید")
            End If
            If IsDBNull(Me.grdviewAssets.GetRowCellValue(e.RowHandle, colAssetNumber)) Then
                e.Valid = False
                Me.grdviewAssets.SetColumnError(colAssetNumber, "لطفا شماره دارایی را مشخص کنید")
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region

End Class
