' Lets the user build a list of new assets in the trlsNewAssets tree, toggle a stored preference,
' and pick an account transfer. Adding goes through a modal optAssetsAdd dialog whose
' selectedAsset becomes an unbound tree node. Removal is reached from the button panel and from a
' context-menu item, and both call RemoveFocusedAsset. A mouse-down handler first moves focus to
' the clicked node, so a right-click makes the node under the pointer the one that gets removed.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraTreeList
Imports Zenrerix.Core.Access

Partial Public Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnButtonPanelButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)
        Try
            ' Only a caption match opens the add dialog; any other panel button falls through to
            ' removing the focused asset.
            If e.Button.Properties.Caption = A.i.hh(27867) Then
                Dim assetForm As New optAssetsAdd
                assetForm.standalone = False
                If assetForm.ShowDialog = DialogResult.OK Then
                    Dim asset As GroupAsset = assetForm.selectedAsset
                    Me.trlsNewAssets.BeginUnboundLoad()
                    ' The values are positional and must follow the tree's column order: type id,
                    ' title, count, serial, number.
                    Me.trlsNewAssets.Nodes.Add(New Object() {asset.AssetTypeId, asset.AssetTypeTitle, asset.Count, asset.Serial, asset.Number})
                    Me.trlsNewAssets.EndUnboundLoad()
                    Me.trlsNewAssets.BestFitColumns()
                End If
            Else
                RemoveFocusedAsset()
            End If
        Catch exp As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), exp.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub OnAssetsPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim tree As TreeList = CType(sender, TreeList)
        Dim hitInfo As TreeListHitInfo = tree.CalcHitInfo(e.Point)
        ' The removal item is added only when the click lands on a cell, row or column; elsewhere
        ' the menu is left as it is.
        If hitInfo.HitInfoType = HitInfoType.Cell Or hitInfo.HitInfoType = HitInfoType.Row Or hitInfo.HitInfoType = HitInfoType.Column Then
            Dim removeItem As New DXMenuItem(A.i.hh(3236), AddressOf Me.RemoveFocusedAsset)
            Dim index As Integer = CType(e.Menu, DXSubMenuItem).Items.Add(removeItem)
        End If
    End Sub

    Private Sub RemoveFocusedAsset()
        Try
            ' With no focused node, nothing is removed and no error is shown.
            If Not IsNothing(trlsNewAssets.FocusedNode) Then
                trlsNewAssets.Nodes.Remove(trlsNewAssets.FocusedNode)
            End If
        Catch exp As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), exp.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub OnAssetsMouseDown(sender As Object, e As MouseEventArgs)
        Dim hitInfo As TreeListHitInfo = Me.trlsNewAssets.CalcHitInfo(New Point(e.X, e.Y))
        ' Clicks on empty space leave the current focus unchanged.
        If hitInfo IsNot Nothing AndAlso hitInfo.Node IsNot Nothing Then
            Me.trlsNewAssets.FocusedNode = hitInfo.Node
        End If
    End Sub

    Private Sub OnRemindingDevideToggled(sender As Object, e As EventArgs)
        ' The preference is stored only while SetDefaultState is False; toggles made while it is set
        ' change no
        ' saved value.
        If Not SetDefaultState Then
            If Me.tsRemindingDevide.IsOn Then
                Settings.SetSettingValue(A.i.hh(144628), A.i.hh(14471), A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(A.i.hh(144628), A.i.hh(14568), A.k.UserId, A.l.Connection.ConnectionString)
            End If
            ' LastReadSettings is re-read after the write so it includes the value just stored.
            A.l.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub slueAccTransfers_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueAccTransfers.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            Using transferForm As New optAccountTransfer
                transferForm.ShowDialog()
            End Using
            ' The list is reloaded after the transfer dialog closes, whatever its result, and is
            ' filtered by the account chosen in cmbAccounts.
            Dim waitForm As New DevExpress.Utils.WaitDialogForm(A.i.hh(101466), A.i.hh(46922))
            Try
                Me.slueAccTransfers.Properties.DataSource = AccountTransfer.List(A.l.Connection.ConnectionString, 0, CInt(Me.cmbAccounts.EditValue))
            Finally
                waitForm.Close()
            End Try
        End If
    End Sub
End Class
