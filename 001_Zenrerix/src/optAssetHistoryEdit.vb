' Edits one asset history record in a dialog. Load fetches the record by AssetHistoryId, binds the
' asset's serials, the group and person selectors, and fills the editors. Save builds a new
' history object that reuses the loaded record's identity fields with the edited date, cost,
' person and serial, then passes it to GroupAssets.UpdateHistory. AssetHistoryId must be set
' before the form loads, because both handlers depend on the record that Load stores. Each handler
' catches errors and shows them in a message box instead of throwing.
Imports DevExpress.XtraEditors.Controls

Public Class optAssetHistoryEdit
    ''' <summary>
    ''' Key of the history record to edit. Load reads it, so the caller sets it before showing the
    ''' form.
    ''' </summary>
    Public AssetHistoryId As Integer
    ''' <summary>
    ''' Set in Load; Save copies Action, AssetId, Count and Id from it. If Load failed, it stays
    ''' Nothing and Save's exception lands in its Catch.
    ''' </summary>
    Private mEditObject As Zenrerix.Core.Access.GroupAssetHistory

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            ' A new object is built rather than changing mEditObject. Only the date, cost, person
            ' and serial come from the editors, and the carried-over Id picks the row to update.
            Dim Hist As New Zenrerix.Core.Access.GroupAssetHistory
            Hist.Action = mEditObject.Action
            Hist.ActionDate = PersianDatePickerDate.PersianText.Text
            Hist.AssetId = mEditObject.AssetId
            ' An empty cost box stores 0. Non-numeric text makes CInt throw, which is caught below
            ' and leaves the dialog open.
            If txtCostId.Text.Length > 0 Then
                Hist.CostId = CInt(txtCostId.Text)
            Else
                Hist.CostId = 0
            End If
            Hist.Count = mEditObject.Count
            Hist.Id = mEditObject.Id
            ' An empty selector is stored as 0, matching how Load treats a missing person.
            If IsNothing(PersonSelector1.EditValue) Then
                Hist.PersonId = 0
            Else
                Hist.PersonId = PersonSelector1.EditValue
            End If

            If IsNothing(SearchLookUpEditAssetSerial.EditValue) Then
                Hist.SerialId = 0
            Else
                Hist.SerialId = SearchLookUpEditAssetSerial.EditValue
            End If
            Dim res As Boolean = Zenrerix.Core.Access.GroupAssets.UpdateHistory(Hist, CurrentUser, ProjectStartUp.ConnectionString)
            ' Reached only when UpdateHistory returns without throwing.
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("An error occurred in {0}: {1}", "Asset history", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub optAssetHistoryEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            mEditObject = Zenrerix.Core.Access.GroupAssets.GetHistory(AssetHistoryId, ProjectStartUp.ConnectionString)
            ' The serial list holds only this asset's serials. It is bound before the saved
            ' SerialId is assigned below, so that value can be found in the list.
            Dim tab As DataTable = Zenrerix.Core.Access.GroupAssets.ListSerials(mEditObject.AssetId, ProjectStartUp.ConnectionString)
            SearchLookUpEditAssetSerial.Properties.DataSource = tab
            ' The selectors load their lists before their EditValue is set further down.
            GroupSelector1.LoadData(False, False, 0, False)
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, Zenrerix.Core.PersonType.All, True, Zenrerix.Core.PersonType.All, True, False)
            Dim asset As Zenrerix.Core.Access.GroupAsset = Zenrerix.Core.Access.GroupAssets.Get(mEditObject.AssetId, ProjectStartUp.ConnectionString)
            txtAssetType.Text = asset.AssetTypeTitle
            GroupSelector1.EditValue = asset.GroupId
            PersianDatePickerDate.PersianText.Text = mEditObject.ActionDate
            If Not IsNothing(mEditObject.PersonId) Then PersonSelector1.EditValue = mEditObject.PersonId
            ' Cost shows only when it is positive, so 0 stays blank and is saved back as 0.
            If Not IsNothing(mEditObject.CostId) Then If mEditObject.CostId > 0 Then txtCostId.Text = mEditObject.CostId
            If Not IsNothing(mEditObject.SerialId) Then SearchLookUpEditAssetSerial.EditValue = mEditObject.SerialId
            ' Action sets a localized action title and the person label. Only Settle makes the
            ' cost field visible; unmatched actions keep the designer defaults.
            Select Case mEditObject.Action
                Case ("Settle")
                    txtAction.Text = "تخصیص"
                    lciCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    lciPerson.Text = "فرد/واحد سازمانی"
                Case ("Receive")
                    txtAction.Text = "رسید"
                    lciPerson.Text = "از فرد/واحد سازمانی"
                Case ("Send")
                    txtAction.Text = "ارسال"
                    lciPerson.Text = "به فرد/واحد سازمانی"
                Case ("Send for repair")
                    txtAction.Text = "ارسال برای تعمیر"
                    lciPerson.Text = "تعمیرگاه"
                Case ("Receive after repair")
                    txtAction.Text = "دریافت پس از تعمیر"
                    lciPerson.Text = "از تعمیرگاه"
                Case ("Receive for check")
                    txtAction.Text = "رسید برای چک"
                    lciPerson.Text = "از فرد/واحد سازمانی"
                Case ("Send after cartable")
                    txtAction.Text = "ارسال برای کارتابل"
                    lciPerson.Text = "به فرد"
            End Select
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("An error occurred in {0}: {1}", "Asset history", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected serial as SerialNo and ActiveSerialNo joined by a space, e.g. values 120
    ''' and 7 give "120 7".
    ''' </summary>
    Private Sub SearchLookUpEditAssetSerial_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles SearchLookUpEditAssetSerial.CustomDisplayText
        Try


            Dim se As DevExpress.XtraEditors.SearchLookUpEdit = sender
            If Not IsNothing(se.EditValue) Then
                Dim rowView As Object = se.Properties.GetRowByKeyValue(se.EditValue)
                ' If the key has no bound DataRowView, the default display text is left unchanged.
                If (rowView Is Nothing) OrElse (TypeOf rowView Is DataRowView = False) Then

                Else
                    Dim row = DirectCast(rowView, DataRowView).Row
                    e.DisplayText = String.Format("{0} {1}", row.Item("SerialNo"), row.Item("ActiveSerialNo"))
                End If
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("An error occurred in {0}: {1}", "Asset history", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
