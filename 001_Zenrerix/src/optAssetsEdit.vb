' Edits one existing group asset in a dialog. The caller sets selectedAsset before the form loads,
' and the load handler fills the editors from it. Saving validates the inputs, refuses a type
' already used by another asset, copies the editor values back into the same selectedAsset object,
' stores it through GroupAssets.Update and closes with OK. The ellipsis button on the type lookup
' opens a type dialog and then reloads the type list.
Imports DevExpress.XtraEditors

Public Class optAssetsEdit

  ''' <summary>
  ''' The save handler changes this object in place, so a caller holding the same reference sees the
  ''' edits once the dialog returns OK.
  ''' </summary>
  Public selectedAsset As New Core.Access.GroupAsset

  Private Sub LoadAssetTypeData()
    Try
      ' Each call queries the database again, so new types appear after the list is reloaded.
      Me.SearchLookUpEditAssetType.Properties.DataSource =
        Core.Access.GroupAssetTypes.List(CoreAppConfig.coreAccessDBConnectionString.ConnectionString)
    Catch ex As Exception
      Throw New Exception(ex.Message)
    End Try
  End Sub

  Private Sub SearchLookUpEditAssetType_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchLookUpEditAssetType.ButtonClick

    If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
      Try
        Using frm As New AssestType
          Dim dr As DialogResult =
          frm.ShowDialog

        End Using
        ' The reload runs whatever the dialog returned, so any type added there shows up in the
        ' lookup.
        LoadAssetTypeData()

      Catch ex As Exception
        Dim dr As DialogResult =
          XtraMessageBox.Show(String.Format(MsgStrTry, MsgTitleError, ex.Message),
                              MsgTitleError, MessageBoxButtons.OK,
                              MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try
    End If
  End Sub

  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Close()
  End Sub

  Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
    Try
      If Me.DxValidationProvider1.Validate Then
        ' The save is refused only when another asset already has the chosen type: keeping the
        ' record's own type, or moving to a type no asset has, passes the check.
        If Core.Access.GroupAssets.ExistAssetForType(SearchLookUpEditAssetType.EditValue,
                                                     CoreAppConfig.coreAccessDBConnectionString.ConnectionString) > 0 AndAlso SearchLookUpEditAssetType.EditValue <> selectedAsset.AssetTypeId Then
          Dim dr As DialogResult =
            XtraMessageBox.Show(MsgStrExistAsset,
                                MsgTitleInformation, MessageBoxButtons.OK,
                                MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
          Exit Sub
        End If

        ' Values are copied only after validation and the type check pass, so a refused save
        ' leaves selectedAsset unchanged.
        selectedAsset.GroupId = GroupSelector1.EditValue
        selectedAsset.AssetTypeId = SearchLookUpEditAssetType.EditValue
        selectedAsset.IsFund = chkIsFund.Checked
        selectedAsset.StockThresholdAlarm = spnThresholdCount.Value
        selectedAsset.Description = MemoExEditDescription.Text

        Dim stResult As Boolean =
          Core.Access.GroupAssets.Update(selectedAsset, A.k.UserId, CoreAppConfig.coreAccessDBConnectionString.ConnectionString)
        ' OK is set only if Update returns without throwing; on an exception the error box appears
        ' and the form stays open.
        Me.DialogResult = DialogResult.OK
        Me.Close()
      End If
    Catch ex As Exception
      Dim dr As DialogResult =
          XtraMessageBox.Show(String.Format(MsgStrTry, MsgTitleError, ex.Message),
                              MsgTitleError, MessageBoxButtons.OK,
                              MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Try
  End Sub

  Private Sub LoadData(sender As Object, e As EventArgs) Handles Me.Load
    Try
      ' Both lists are loaded before the values are assigned below, so each editor can show the
      ' asset's current item.
      LoadAssetTypeData()
      GroupSelector1.LoadData(False, False, 0, False)
      SearchLookUpEditAssetType.EditValue = selectedAsset.AssetTypeId
      GroupSelector1.EditValue = selectedAsset.GroupId
      chkIsFund.Checked = selectedAsset.IsFund
      spnThresholdCount.Value = selectedAsset.StockThresholdAlarm
      MemoExEditDescription.Text = selectedAsset.Description
    Catch ex As Exception
      Dim dr As DialogResult =
          XtraMessageBox.Show(String.Format(MsgStrTry, MsgTitleError, ex.Message),
                              MsgTitleError, MessageBoxButtons.OK,
                              MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Try
  End Sub
End Class
