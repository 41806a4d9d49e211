' Adds an asset record for a group, or collects asset details for a caller, depending on two
' public fields that the caller sets before showing the form, since Load reads them once. Load
' fills the asset-type lookup, group selector and person selector, and when a type id is preset it
' locks the type and group and takes the group from the existing asset of that type. Save
' validates first, then in standalone mode checks for an existing asset of the chosen type and
' inserts a new record. Otherwise it copies the entered values onto selectedAsset, which the
' caller reads after DialogResult OK.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls

Public Class optAssetsAdd
    ''' <summary>
    ''' Filled only when standalone is False; no database write happens for it here.
    ''' </summary>
    Public selectedAsset As New Zenrerix.Core.Access.GroupAsset
    ''' <summary>
    ''' When False, Load hides the date, group and description items and save only fills
    ''' selectedAsset.
    ''' </summary>
    Public standalone As Boolean = True
    ''' <summary>
    ''' Zero or less leaves the type free to choose; a positive id locks the type and group fields
    ''' on load.
    ''' </summary>
    Public assettypeid As Integer = 0
    Private Sub optAssetsAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If standalone = False Then
                lciDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lcgGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciDescription.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            ' A failure here is rethrown by the loader and caught below, so the selectors after it
            ' are not loaded.
            LoadSearchLookupEditAssetType()
            GroupSelector1.LoadData(False, False, 0, False)
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, Core.PersonType.UnKnown, True, Core.PersonType.UnKnown, True, False)
            If assettypeid > 0 Then
                SearchLookUpEditAssetType.EditValue = assettypeid
                SearchLookUpEditAssetType.Properties.ReadOnly = True
                ' Removing the buttons also removes the ellipsis, so the type editor dialog cannot
                ' be opened while the type is locked.
                SearchLookUpEditAssetType.Properties.Buttons.Clear()
                lciDescription.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                GroupSelector1.ReadOnly = True
                ' When the returned id is positive, the group comes from that existing record;
                ' otherwise the group stays empty but read-only.
                Dim listGAssetId As Integer = Core.Access.GroupAssets.GetAssetForType(assettypeid, DAO.ConnectionString)
                If listGAssetId > 0 Then
                    GroupSelector1.EditValue = Core.Access.GroupAssets.Get(listGAssetId, DAO.ConnectionString).GroupId
                End If
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(PublicMessageFormat, Messageboxes.MessageTitle, ex.Message), Messageboxes.MessageTitle, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub LoadSearchLookupEditAssetType()
        Try
            SearchLookUpEditAssetType.Properties.DataSource = Core.Access.GroupAssetTypes.List(DAO.ConnectionString)
        Catch ex As Exception
            ' Only the message is carried on, and the caller's catch displays it.
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Private Sub SearchLookUpEditAssetType_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles SearchLookUpEditAssetType.ButtonClick
        If (e.Button.Kind = ButtonPredefines.Ellipsis) Then
            Try
                Using frm As New AssestType
                    frm.ShowDialog()
                End Using
                ' Reloads after the dialog closes so types added or changed there appear in the
                ' lookup.
                LoadSearchLookupEditAssetType()
            Catch ex As Exception
                Dim Warning1 As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(PublicMessageFormat, Messageboxes.MessageTitle, ex.Message), Messageboxes.MessageTitle, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub chkWithSerialNumber_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkWithSerialNumber.CheckedChanged
        ' Serial mode forces a count of 1 and shows number and serial; unchecking hides those
        ' items but keeps their text, which save still reads.
        If chkWithSerialNumber.Checked = True Then
            spnCount.Value = 1
            lciCount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciNumber.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciCount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciNumber.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub
    Private Sub btnSaveChanges_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            ' If any validation rule fails nothing is saved and the form stays open.
            If DxValidationProvider1.Validate Then
                If standalone = True Then
                    If assettypeid > 0 Then
                        ' With a preset type, saving continues only when the check returns the
                        ' selected type id itself; for type 5, a result of 5 continues, while 0 or
                        ' any other value shows the message and stops.
                        If Core.Access.GroupAssets.ExistAssetForType(SearchLookUpEditAssetType.EditValue, DAO.ConnectionString) <> SearchLookUpEditAssetType.EditValue Then
                            Dim Warning1 As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("برای نوع دارایی مشخص شده یک دارایی دیگر در دسترس قرار گرفته است ، لطفا از بخش ویرایش به تکمیل این دارایی بپردازید", Messageboxes.miscapp, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    Else
                        ' With a free type, any positive result blocks the insert, so this path
                        ' adds no second asset of a type that already has one.
                        If Core.Access.GroupAssets.ExistAssetForType(SearchLookUpEditAssetType.EditValue, DAO.ConnectionString) > 0 Then
                            Dim Warning1 As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("برای نوع دارایی مشخص شده یک دارایی دیگر در دسترس قرار گرفته است ، لطفا از بخش ویرایش به تکمیل این دارایی بپردازید", Messageboxes.miscapp, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If

                    End If
                    Dim newGroupAsset As New Core.Access.GroupAsset
                    ' The date is stored as the picker's displayed text.
                    newGroupAsset.ActionDate = PersianDatePickerDate.PersianText.Text
                    newGroupAsset.AssetTypeId = SearchLookUpEditAssetType.EditValue
                    newGroupAsset.Count = spnCount.Value
                    newGroupAsset.GroupId = GroupSelector1.EditValue
                    newGroupAsset.Number = txtNumber.Text
                    newGroupAsset.Serial = txtSerial.Text
                    newGroupAsset.Description = MemoExEditDescription.Text
                    ' No selected person is stored as PersonId 0.
                    If Not IsNothing(Me.PersonSelector1.EditValue) Then
                        newGroupAsset.PersonId = Me.PersonSelector1.EditValue
                    Else
                        newGroupAsset.PersonId = 0
                    End If
                    ' DialogResult is set to OK only after the insert returns; an exception leaves
                    ' the form open and shows the error below.
                    Core.Access.GroupAssets.Insert(newGroupAsset, currentUser, DAO.ConnectionString)
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                Else
                    ' GroupId and ActionDate are not copied in this mode, matching the items Load
                    ' hides.
                    selectedAsset.AssetTypeId = SearchLookUpEditAssetType.EditValue
                    selectedAsset.AssetTypeTitle = SearchLookUpEditAssetType.Text
                    selectedAsset.Count = spnCount.Value
                    selectedAsset.Serial = txtSerial.Text
                    selectedAsset.Number = txtNumber.Text
                    selectedAsset.Description = MemoExEditDescription.Text
                    If Not IsNothing(Me.PersonSelector1.EditValue) Then
                        selectedAsset.PersonId = Me.PersonSelector1.EditValue
                    Else
                        selectedAsset.PersonId = 0
                    End If
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Errors from validation, the existence check or the insert are reported here and the
            ' form stays open for another attempt.
            Dim Warning1 As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(PublicMessageFormat, Messageboxes.MessageTitle, ex.Message), Messageboxes.MessageTitle, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
