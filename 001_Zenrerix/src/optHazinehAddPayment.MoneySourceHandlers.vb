' Handles three events on a partial form. It replaces the display text of one grid column, mapping
' each matching cell value to a replacement text. It locks the account selector to a setting value
' while a checkbox is ticked. On a lookup's ellipsis button, it opens a transfer dialog and then
' reloads that lookup filtered by the selected account. cmbAccounts links the last two handlers:
' its EditValue, possibly set by the checkbox handler, becomes the reload's account filter.
Imports Zenrerix.Core.Access

Partial Public Class optHazinehAddPayment
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Events"
    Private Sub GridView5_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView5.CustomColumnDisplayText
        ' Any exception here leaves the cell's default text in place instead of reaching the grid.
        Try
            If e.Column.FieldName = A.i.hh(99729) Then
                ' Values matching none of the nine cases keep their default display text.
                Select Case e.Value
                    Case A.i.hh(101591)
                        e.DisplayText = A.i.hh(99779)
                    Case A.i.hh(101600)
                        e.DisplayText = A.i.hh(38196)
                    Case A.i.hh(101609)
                        e.DisplayText = A.i.hh(38221)
                    Case A.i.hh(4407)
                        e.DisplayText = A.i.hh(99744)
                    Case A.i.hh(101622)
                        e.DisplayText = A.i.hh(1689)
                    Case A.i.hh(101651)
                        e.DisplayText = A.i.hh(101678)
                    Case A.i.hh(101717)
                        e.DisplayText = A.i.hh(101730)
                    Case A.i.hh(69646)
                        e.DisplayText = A.i.hh(101757)
                    Case A.i.hh(101790)
                        e.DisplayText = A.i.hh(7156)
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkUseTahator_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseTahator.CheckedChanged
        If chkUseTahator.Checked Then
            ' The setting must convert to an integer, otherwise Convert.ToInt32 throws out of this
            ' handler.
            cmbAccounts.EditValue = Convert.ToInt32(A.l.SettingValue(A.i.hh(7182), A.i.hh(7209)))
            lciAccount.Enabled = False
        Else
            ' Unchecking re-enables the selector but keeps the account value set while it was
            ' checked.
            lciAccount.Enabled = True
        End If
    End Sub

    Private Sub slueAccTransfers_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueAccTransfers.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            Using dlg As New optAccountTransfer
                ' The result is not checked, so the list reloads however the dialog closes.
                Dim res As System.Windows.Forms.DialogResult = dlg.ShowDialog
            End Using
            Dim waitForm As New DevExpress.Utils.WaitDialogForm(A.i.hh(101466), A.i.hh(46922))
            Try
                ' The list is re-read after the dialog closes, so transfers added there appear in
                ' the lookup.
                slueAccTransfers.Properties.DataSource = AccountTransfer.List(A.l.Connection.ConnectionString, 0, CInt(cmbAccounts.EditValue))
            Finally
                ' Closing in Finally removes the wait form even when loading the list throws.
                waitForm.Close()
            End Try
        End If
    End Sub
#End Region

End Class
