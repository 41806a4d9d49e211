' Lists discounts in a grid, lets the user cancel a discount or edit comments, and reloads the
' grid from the database after each change. SetControlsValuesByDatabase is the single reload path,
' used by Load, the cancel button, the show-canceled toggle and the save button. The show-canceled
' toggle is stored as a per-user setting, so the toggle's value selects which rows are fetched. On
' closing, the form writes its window state or size to the current user's registry.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core.Access
Imports Microsoft.Win32

Public Class optDiscounts
    ''' <summary>
    ''' Starts True so the toggle's EditValueChanged handler ignores the change Load makes when
    ''' restoring the stored setting; Load clears it before the first reload.
    ''' </summary>
    Private _constructorLoadFinished As Boolean = True
    ''' <summary>
    ''' Table currently bound to the grid; btnSaveChanges reads row states from it, so it must be
    ''' the same table the user edited.
    ''' </summary>
    Private dtSource As DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Form Buttons"
    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        A.l.ShowPrintPreview(grdDiscounts, "لیست عوارض", 100, True)
    End Sub
#End Region

    Private Sub SetControlsValuesByDatabase()
        Try
            ' The focused row handle is saved and restored around rebinding so focus stays at the
            ' same grid position; if the row order changes, a different record may be focused.
            Dim selectedRowHandle As Integer = grdviewDiscounts.FocusedRowHandle

            ' Passes the show-canceled toggle's value as one of the arguments, so a reload follows
            ' the current switch position.
            dtSource = Discounts.GetDiscounts("", "", gcon.ConnectionString, 0, 0, 0, False, CBool(BarToggleSwitchItemShowCanceled.EditValue), "", "")
            grdDiscounts.DataSource = dtSource
            grdviewDiscounts.BestFitColumns()

            grdviewDiscounts.FocusedRowHandle = selectedRowHandle
        Catch exp As Exception
            XtraMessageBox.Show(String.Format(MessageErrorInUpdateputTemplate, vbCrLf, exp.Message), MessageErrorSaveChangesTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub optDiscounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The stored setting is compared with A.i.hh(14471), the same value the toggle handler
        ' writes when the switch is turned on.
        Dim showCanceled As String = A.l.SettingValue(Settings_User_Discounts.ShowCanceledDiscounts, A.i.hh(14568))
        If showCanceled = A.i.hh(14471) Then
            BarToggleSwitchItemShowCanceled.EditValue = True
        Else
            BarToggleSwitchItemShowCanceled.EditValue = False
        End If

        ' Cleared only after the toggle has been set, so later user changes are saved but the
        ' restore above is not written back.
        _constructorLoadFinished = False
        SetControlsValuesByDatabase()
    End Sub

    Private Sub optDiscounts_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it if absent; the value named optDiscounts holds
        ' either the maximized marker or the width and height formatted by FormNormalSizeFormat.
        Using formsSizeKey As RegistryKey = Registry.CurrentUser.CreateSubKey(Settings_User_FormsSizeKey)
            If Me.WindowState = FormWindowState.Maximized Then
                formsSizeKey.SetValue("optDiscounts", FormMaximizedWord)
            Else
                formsSizeKey.SetValue("optDiscounts", String.Format(FormNormalSizeFormat, Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            If Not IsNothing(grdviewDiscounts.GetFocusedRow()) Then

                ' The canceled cell is compared with the same A.i.hh(14471) value; a match stops
                ' here without asking.
                If grdviewDiscounts.GetRowCellValue(grdviewDiscounts.FocusedRowHandle, colCanceled) = A.i.hh(14471) Then
                    Dim Result As DialogResult = XtraMessageBox.Show("عارضه انتخابی قبلا ابطال شده است", MessageTitleConfirmationWord, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' The default button is the third (Cancel), so pressing Enter does nothing; only
                ' Yes cancels the discount.
                Dim Result2 = XtraMessageBox.Show("آیا عارضه ی انتخاب شده ابطال شود؟", "پیغام حذف", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If Result2 = DialogResult.Yes Then
                    Dim Id As Integer = grdviewDiscounts.GetFocusedRowCellValue(colId)
                    Discounts.Cancel(Id, LOUserId, gcon.ConnectionString)
                    SetControlsValuesByDatabase()
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MessageErrorInUpdateputTemplate, vbCrLf, ex.Message), MessageErrorSaveChangesTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub BarToggleSwitchItemShowCanceled_EditValueChanged(sender As Object, e As EventArgs) Handles BarToggleSwitchItemShowCanceled.EditValueChanged
        If _constructorLoadFinished Then Exit Sub

        If BarToggleSwitchItemShowCanceled.EditValue = True Then
            Settings.SetSettingValue(Settings_User_Discounts.ShowCanceledDiscounts, A.i.hh(14471), LOUserId, gcon.ConnectionString)
        Else
            Settings.SetSettingValue(Settings_User_Discounts.ShowCanceledDiscounts, A.i.hh(14568), LOUserId, gcon.ConnectionString)
        End If
        ' Refreshes LastReadSettings after the write, so later SettingValue reads see the new
        ' toggle state.
        A.l.LastReadSettings = Settings.GetAllSettingValues(gcon.ConnectionString)
        SetControlsValuesByDatabase()
    End Sub

    Private Sub btnSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveChanges.ItemClick
        Try
            ' Only rows in the Modified state with IsSystematic False are sent, and only their
            ' comment is saved; added, deleted or systematic rows are skipped.
            For i = 0 To dtSource.Rows.Count - 1
                Dim rowstate As DataRowState = dtSource.Rows(i).RowState
                Select Case rowstate
                    Case DataRowState.Modified
                        If dtSource.Rows(i)(Field_Discounts.IsSystematic) = False Then
                            Discounts.EditComment(dtSource.Rows(i)(Field_Discounts.Id), dtSource.Rows(i)(Field_Discounts.Comment), LOUserId, gcon.ConnectionString)
                        End If
                    Case Else

                End Select
            Next i

            ' Rebinding replaces dtSource with a fresh table, which drops any edits that were not
            ' sent above. If dtSource is Nothing because the first load failed, the loop throws
            ' and the catch reports it.
            SetControlsValuesByDatabase()

            FlyoutPanel1.ShowPopup()
        Catch exp As Exception
            Dim Result As DialogResult = XtraMessageBox.Show(String.Format(MessageErrorInUpdateputTemplate, vbCrLf, exp.Message), MessageErrorSaveChangesTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
