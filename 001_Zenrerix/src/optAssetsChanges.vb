' Records one stock action, such as consuming, selling or returning, against a group asset, either
' as a count or as a single serial-numbered item. The caller sets selectedAsset and thisAction
' before showing the form, because Form_Load reads both. Form_Load fetches the group asset into
' _groupAsset, fills the controls and caps the count, then binds the asset's serial list. On save
' the entries are checked against _groupAsset and passed to SetAssetAction. On success the form
' closes with DialogResult OK.
#Region "Imports Statements"
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

#End Region

Public Class optAssetsChanges
    ''' <summary>
    ''' Key of the group asset. Form_Load uses it to fetch the asset and its serials, and save
    ''' passes it to SetAssetAction.
    ''' </summary>
    Public selectedAsset As Integer
    ''' <summary>
    ''' Sets the action and person label texts in Form_Load and is passed through on save. A value
    ''' outside the six handled cases leaves both labels unchanged.
    ''' </summary>
    Public thisAction As Core.AssetActions
    ''' <summary>
    ''' Filled in Form_Load; save reads its Count for the stock check.
    ''' </summary>
    Dim _groupAsset As Core.Access.GroupAsset

#Region "Current Form Events"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Close the current form exit without saving the data...
        Me.Close()
    End Sub

    ''' <summary>
    ''' A serial-numbered action covers exactly one item, so the count is forced to 1 and hidden.
    ''' Unchecking shows the count again without resetting it.
    ''' </summary>
    Private Sub chkWithSerialNumber_CheckedChanged(sender As Object, e As EventArgs) Handles chkWithSerialNumber.CheckedChanged
        If chkWithSerialNumber.Checked Then
            spnCount.Value = 1
            lciCount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciCount.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            ' Rejects requests above the stock on hand. For example, Count 3 with 5 requested
            ' shows the error and saves nothing.
            If _groupAsset.Count < spnCount.EditValue Then
                Dim r = XtraMessageBox.Show("تعداد در وضعیت موجودی کمتر از تعداد درخواست شده می باشد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If
            ' A date is required; an empty date text skips saving and shows an error.
            If PersianDatePickerDate.PersianText.Text.Length > 0 Then
                Dim personId As Integer = 0
                ' The person is optional and is sent as 0 when none is selected.
                If Not IsNothing(PersonSelector1.EditValue) Then
                    personId = PersonSelector1.EditValue
                End If
                If chkWithSerialNumber.Checked Then
                    ' In serial mode a serial must be picked before anything is saved.
                    If IsNothing(SearchLookUpEditAssetSerial.EditValue) Then
                        Dim r = XtraMessageBox.Show("لطفا سریال دارایی را مشخص نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Return
                    End If
                    Core.Access.GroupAssets.SetAssetAction(selectedAsset, thisAction, PersianDatePickerDate.PersianText.Text, Convert.ToDouble(spnCount.Value), CInt(SearchLookUpEditAssetSerial.EditValue), personId, SessionInfo.CurrentUser, MainConnection.ConnectionString)
                    ' OK tells the caller an action was stored, whereas btnClose leaves the
                    ' default result.
                    DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    ' Counted mode sends 0 as the serial id.
                    Core.Access.GroupAssets.SetAssetAction(selectedAsset, thisAction, PersianDatePickerDate.PersianText.Text, Convert.ToDouble(spnCount.Value), 0, personId, SessionInfo.CurrentUser, MainConnection.ConnectionString)
                    DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            Else
                XtraMessageBox.Show("لطفا تاریخ را برای این عملیات مشخص کنید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch exp As Exception
            ' Any failure in the checks or in SetAssetAction is reported here, and the form stays
            ' open so the entry can be retried.
            Dim r = XtraMessageBox.Show(String.Format(Env.ErrorTemplate, A.i.hh(1922), exp.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both selectors are loaded first; the group selector's value is assigned only after
            ' its data is filled.
            GroupSelector1.LoadData(False, False, 0, False)
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, Core.PersonType.Unknown, True, Core.PersonType.Unknown, True, False)
            _groupAsset = Core.Access.GroupAssets.Get(selectedAsset, MainConnection.ConnectionString)
            ' Fill current form data to controls....
            txtAssetType.Text = _groupAsset.AssetTypeTitle
            GroupSelector1.EditValue = _groupAsset.GroupId
            txtCurrentCount.Text = CStr(_groupAsset.Count)
            ' Caps the spinner at the stock on hand, so with 4 in stock no more than 4 can be
            ' entered. Save repeats this check.
            spnCount.Properties.MaxValue = _groupAsset.Count

            ' Labels the action and the person field to match thisAction.
            Select Case thisAction
                Case Core.AssetActions.Adopted
                    txtAction.Text = "انتقال به کارگزینی"
                    lciPerson.Text = "کارگزینی"
                Case Core.AssetActions.Consumed
                    txtAction.Text = "مصرف کردن"
                    lciPerson.Text = "مصرف کننده"
                Case Core.AssetActions.Disqualified
                    txtAction.Text = "مستهلک کردن"
                    lciPerson.Text = "مسئول استهلاک"
                Case Core.AssetActions.Sale
                    txtAction.Text = "فروش اموال"
                    lciPerson.Text = "فروشنده"
                Case Core.AssetActions.Presentation
                    txtAction.Text = "اهدا کالا"
                    lciPerson.Text = "اهدا کننده"
                Case Core.AssetActions.Returned
                    txtAction.Text = "برگشت از مصرف"
                    lciPerson.Text = "تحویل گیرنده"
            End Select

            ' The lookup's ValueMember is the serial's Id, so its EditValue is the serial id that is
            ' converted with CInt on save.
            Dim dt As DataTable = Core.Access.GroupAssets.ListSerials(selectedAsset, MainConnection.ConnectionString)
            SearchLookUpEditAssetSerial.Properties.DataSource = dt
        Catch exp As Exception
            Dim r = XtraMessageBox.Show(String.Format(Env.ErrorTemplate, A.i.hh(1922), exp.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the chosen serial as code and serial number, so code A12 with serial S9 displays "A12
    ''' / S9".
    ''' </summary>
    Private Sub searchLookup1_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles SearchLookUpEditAssetSerial.CustomDisplayText
        Try
            Dim view As SearchLookUpEdit = TryCast(sender, SearchLookUpEdit)
            ' Maps the EditValue key to its index in the data source, then to the grid view's row
            ' handle.
            Dim rowIndex As Integer = view.Properties.View.GetRowHandle(view.Properties.GetIndexByKeyValue(view.EditValue))

            ' Verify the row index because the Focused Row changes to invalid handle (-2147483647),
            ' when the end-user clears the editor's text.
            If view.Properties.View.IsDataRow(rowIndex) Then
                Dim row As DataRow = view.Properties.View.GetDataRow(rowIndex)
                e.DisplayText = String.Format("{0} / {1}", row("AssetCode"), row("SerialNumber"))
            End If
        Catch exp As Exception
            Dim r = XtraMessageBox.Show(String.Format(Env.ErrorTemplate, A.i.hh(1922), exp.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

End Class
