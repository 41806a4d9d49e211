Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core.DB
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Win32

''' <summary>
''' Main stock screen: the upper grid lists assets, the lower grid shows the focused asset's change
''' history, and every action dialog reloads the list when it returns OK.
''' </summary>
Public Class optAssets
    Private asstable As DataTable = New DataTable
    Private loading As Boolean = True

    ''' <summary>
    ''' Called after every change that returns OK. On failure the error is shown and the grid keeps
    ''' whatever data it had before.
    ''' </summary>
    Public Sub LoadData()
        Dim so As Integer
        Try
            ' The focus is saved as a row handle, which is a position rather than an asset Id.
            ' After reload it points at whatever row now sits in that position under the current
            ' sort.
            so = grdviewAssets.FocusedRowHandle
            asstable = GroupAssets.List(0, A.l.Connection.ConnectionString)
            grdAssets.DataSource = asstable

            grdviewAssets.BestFitColumns()
            ' Restoring the handle is what lets callers read the focused row right after LoadData,
            ' as the low-stock checks do.
            grdviewAssets.FocusedRowHandle = so
        Catch ex As Exception
            Dim i As DialogResult
            i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Dim i As DialogResult, itemResponse As DialogResult, AssetId As Integer

        If Not IsNothing(grdviewAssets.GetFocusedRow) Then
            ' Yes is the default button here. History deletion uses Cancel as its default instead.
            itemResponse = XtraMessageBox.Show(areyousure, areyousurehead, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            If itemResponse = DialogResult.Yes Then
                AssetId = grdviewAssets.GetFocusedRowCellValue(colId)
                Try
                    GroupAssets.DeleteAsset(AssetId, CurrentUser, A.l.Connection.ConnectionString)

                    ' The same flyout shows both success and low-stock notices. Green marks
                    ' success; the low-stock notice uses OrangeRed.
                    LabelControl1.Text = rowdeletedmessage
                    LabelControl1.ForeColor = Color.Green
                    FlyoutPanel1.ShowPopup()

                    LoadData()
                Catch ex As Exception
                    i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub btnPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        ' Description is switched to far alignment only for the export and is put back to near
        ' alignment afterward. Both lines must stay around the call.
        colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        A.l.ShowPrintPreview(grdAssets, assetreporttitle, 100, True)
        colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub optAssets_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' When the registry value equals enable, the auto-filter row is shown.
        If A.l.SettingValue(CompanyRegName, AutoCollapseGroup) = A.i.hh(14471) Then
            Me.grdviewAssets.OptionsView.ShowAutoFilterRow = True
        Else
            Me.grdviewAssets.OptionsView.ShowAutoFilterRow = False
        End If


        Dim srcg As List(Of Group)
        ' The list is cleared first so a repeated Load does not add each group twice.
        RepositoryItemImageComboBoxGroups.Items.Clear()
        srcg = Groups.GetGroups(A.l.Connection.ConnectionString, 0)
        For i As Integer = 0 To srcg.Count - 1
            Dim item As ImageComboBoxItem
            item = New ImageComboBoxItem
            item.Description = srcg(i).Name
            item.Value = srcg(i).Id

            Me.RepositoryItemImageComboBoxGroups.Items.Add(item)
        Next
        ' With exactly one group the warehouse column adds nothing, so it is hidden. With zero or
        ' several groups it stays visible.
        If srcg.Count = 1 Then
            colGroupId.Visible = False
        End If

        loading = False

        ' The group combo must be filled before data binds, or GroupId cells show raw numbers.
        LoadData()
    End Sub


    Private Sub optAssets_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            ' The state is saved under the value name "optAssets" in the current user's hive.
            ' CreateSubKey opens the key if it already exists.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegCompany)
                key.SetValue("optAssets", FormMax)
            End Using
        Else
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegCompany)
                key.SetValue("optAssets", String.Format(NormalSizeVal, Me.Width, Me.Height))
            End Using
        End If
    End Sub

    Private Sub grdviewAssets_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewAssets.FocusedRowObjectChanged
        ' Negative handles, such as group rows or no row, are skipped. In that case the history
        ' grid keeps the previous asset's rows.
        If e.FocusedRowHandle > -1 Then
            grdAssetHistory.DataSource = Zenrerix.Core.Access.GroupAssets.AssetHistory(grdviewAssets.GetFocusedRowCellValue("Id"), A.l.Connection.ConnectionString)
            grdviewAssetHistory.BestFitColumns()
        End If
    End Sub

    Private Sub btnAddAsset_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddAsset.ItemClick
        Dim asa As optAssetsAdd, i As DialogResult
        Try
            asa = New optAssetsAdd
            i = asa.ShowDialog()
            If i = DialogResult.OK Then
                LoadData()
            End If
        Catch ex As Exception
            i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPrintAssetAndHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintAssetAndHistory.Click
        If Not IsNothing(grdviewAssets.GetFocusedRow) Then
            Dim body As String
            body = String.Format(printbodyassetandhistory, grdviewAssets.GetFocusedRowCellValue(colId), grdviewAssets.GetFocusedRowCellDisplayText(colAssetTypeTitle), grdviewAssets.GetFocusedRowCellValue(colCountAmount))

            ' The body is built from the asset Id, its title as displayed, and its current count.
            A.l.ShowPrintPreview(grdAssetHistory, [String].Format(printassethead, msgerror, body), 100, False)
        End If
    End Sub

    Private Sub btnDeleteHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteHistory.Click
        Dim i As DialogResult
        Dim itemResponse As DialogResult, AssetHistoryId As Integer

        If IsNothing(grdviewAssetHistory.GetFocusedRow) Then Exit Sub
        ' Cancel is the default button, so pressing Enter does not delete.
        itemResponse = XtraMessageBox.Show(areyousuredelete, deleteheader, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
        If itemResponse = DialogResult.Yes Then
            Try
                AssetHistoryId = grdviewAssetHistory.GetFocusedRowCellValue(colAssetHistoryID)
                ' The history stores the action as the enum name text, so the comparison uses
                ' ToString.
                If grdviewAssetHistory.GetFocusedRowCellValue(colAction) = AssetActions.Add.ToString Then
                    ' Only an Add entry with a bound serial asks a second time. Any answer other
                    ' than Yes aborts the deletion.
                    If Not IsDBNull(grdviewAssetHistory.GetFocusedRowCellValue(colAssetserialID)) Then
                        itemResponse = XtraMessageBox.Show(aredeleteserialsboundtothathistory, areyousuredeleteserials, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                        If itemResponse = DialogResult.Yes Then
                        Else
                            Exit Sub
                        End If
                    End If
                End If

                GroupAssets.DeleteAssetHistory(AssetHistoryId, CurrentUser, A.l.Connection.ConnectionString)
                LoadData()

            Catch ex As Exception
                ' Matching is by exact message text. If either string is changed, the dedicated
                ' message stops appearing.
                If ex.Message = GroupAssets.StockIsSmall Then
                    XtraMessageBox.Show(dontdeleteconsumehistory, msgerror, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    i = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End Try

        End If
    End Sub

    Private Sub btnAdd_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdd.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim addfrm As optAssetsAdd, i As DialogResult
            addfrm = New optAssetsAdd
            ' The asset type is preselected here. btnAddAsset opens the same dialog without it.
            addfrm.assettypeid = grdviewAssets.GetFocusedRowCellValue(colAssetTypeID)
            i = addfrm.ShowDialog()
            If i = DialogResult.OK Then
                LoadData()
            End If
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnConsum_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsum.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            ' selectedAsset and thisAction must be set before ShowDialog. Consume, lend, return,
            ' waste, sell and repair all share this dialog.
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            f.thisAction = AssetActions.Consume
            d = f.ShowDialog()
            If d = DialogResult.OK Then
                LoadData()
                ' The check reads the focused row after reload. A threshold of 0 disables the
                ' alert. Example: with threshold 5, a count of 5 alerts and a count of 6 does not.
                If grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) > 0 And grdviewAssets.GetFocusedRowCellValue(colCountAmount) <= grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) Then
                    LabelControl1.Text = lowstockalert
                    LabelControl1.ForeColor = Color.OrangeRed
                    FlyoutPanel1.ShowPopup()
                End If
            End If
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnLend_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLend.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            f.thisAction = AssetActions.Lend
            d = f.ShowDialog()
            If d = DialogResult.OK Then LoadData()
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReturn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            ' Return is recorded as AssetActions.Get.
            f.thisAction = AssetActions.[Get]
            d = f.ShowDialog()
            If d = DialogResult.OK Then LoadData()
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnThrowAway_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnThrowAway.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            f.thisAction = AssetActions.Waste
            d = f.ShowDialog()
            If d = DialogResult.OK Then
                LoadData()
                ' This is the same low-stock rule as in consumption, applied after disposal.
                If grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) > 0 And grdviewAssets.GetFocusedRowCellValue(colCountAmount) <= grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) Then
                    LabelControl1.Text = lowstockalert
                    LabelControl1.ForeColor = Color.OrangeRed
                    FlyoutPanel1.ShowPopup()
                End If
            End If
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSell_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSell.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            f.thisAction = AssetActions.Sell
            d = f.ShowDialog()
            If d = DialogResult.OK Then
                LoadData()
                ' This is the same low-stock rule, applied after a sale.
                If grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) > 0 And grdviewAssets.GetFocusedRowCellValue(colCountAmount) <= grdviewAssets.GetFocusedRowCellValue(colStockThresholdAlarm) Then
                    LabelControl1.Text = lowstockalert
                    LabelControl1.ForeColor = Color.OrangeRed
                    FlyoutPanel1.ShowPopup()
                End If
            End If
        Catch ex As Exception
            Dim i As DialogResult = XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRepair_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRepair.ItemClick
        Try
            If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
            Dim f As optAssetsChanges, d As DialogResult
            f = New optAssetsChanges
            f.selectedAsset = grdviewAssets.GetFocusedRowCellValue(colId)
            f.thisAction = AssetActions.Repair
            d = f.ShowDialog()
            If d = DialogResult.OK Then LoadData()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub grdviewAssetHistory_CustomColumnDisplayText(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles grdviewAssetHistory.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "Action" Then
                ' Values that match no case keep their raw text.
                Select Case e.Value
                    Case AssetActions.Add.ToString : e.DisplayText = addtext
                    Case AssetActions.Lend.ToString : e.DisplayText = givetext
                    Case AssetActions.[Get].ToString : e.DisplayText = rerturntext
                    Case AssetActions.Consume.ToString : e.DisplayText = lendtext
                    Case AssetActions.Sell.ToString : e.DisplayText = solden
                    Case AssetActions.Repair.ToString : e.DisplayText = repairtext
                    Case AssetActions.Waste.ToString : e.DisplayText = throwawaytext
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdviewAssets_DoubleClick(sender As Object, e As System.EventArgs) Handles grdviewAssets.DoubleClick
        ' Routing through PerformClick keeps the empty-focus guard in btnEdit_Click.
        Me.btnEdit.PerformClick()
    End Sub

    Private Sub grdviewAssetHistory_DoubleClick(sender As Object, e As System.EventArgs) Handles grdviewAssetHistory.DoubleClick
        ' Routing through PerformClick keeps the empty-focus guard in btnEditHistory_Click.
        Me.btnEditHistory.PerformClick()
    End Sub

    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
        Dim i As DialogResult, id As Integer
        Dim nowasset As Zenrerix.Core.Access.GroupAsset
        Try
            id = grdviewAssets.GetFocusedRowCellValue(colId)
            ' The edit dialog receives a freshly loaded asset rather than the grid row.
            nowasset = GroupAssets.Get(id, A.l.Connection.ConnectionString)
            Dim eadar As optAssetsEdit
            eadar = New optAssetsEdit
            eadar.selectedAsset = nowasset
            i = eadar.ShowDialog()
            If i = DialogResult.OK Then LoadData()
        Catch ex As Exception
            i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnEditHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnEditHistory.Click
        If IsNothing(grdviewAssetHistory.GetFocusedRow) Then Exit Sub
        Dim assethistoryid As Integer

        Dim i As DialogResult
        Try
            assethistoryid = grdviewAssetHistory.GetFocusedRowCellValue(colAssetHistoryID)

            Dim eadar As optAssetHistoryEdit
            eadar = New optAssetHistoryEdit
            eadar.AssetHistoryId = assethistoryid

            i = eadar.ShowDialog()
            If i = DialogResult.OK Then LoadData()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAssetSerials_Click(sender As System.Object, e As System.EventArgs) Handles btnAssetSerials.Click
        If IsNothing(grdviewAssets.GetFocusedRow) Then Exit Sub
        Dim i As DialogResult, id As Integer
        Try
            id = grdviewAssets.GetFocusedRowCellValue(colId)
            ' Using disposes the dialog once it closes.
            Using eadar As New optAssetsSerials
                eadar.AssetId = id
                i = eadar.ShowDialog()
            End Using
        Catch ex As Exception
            i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSerials_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerials.ItemClick
        Dim i As DialogResult
        Try
            ' AssetId is left unset here, unlike btnAssetSerials_Click. The list does not reload
            ' afterwards.
            Using eadar As New optAssetsSerials
                eadar.ShowDialog()
            End Using
        Catch ex As Exception
            i = XtraMessageBox.Show(String.Format(insertdatabasemessage, msgerror, ex.Message), msghead, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
