' Loads one payment record, chosen by RecID, into editing controls and saves the edits back
' through Payments.EditPayment. On load it fills the account combo from Accounts.GetAccounts, then
' queries the payment with RecID as the only SQL condition value. It copies the date, account, pay
' method, reference and description from the first row into the controls. The edit button checks
' the input, saves and closes the form, and errors are shown in message boxes. RecID must be set
' before the form loads.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports System.Collections.Generic
Imports System.Linq



Public Class optEditPayment

    ''' <summary>
    ''' Stays -1 unless the caller sets it; if the query returns no rows, reading row 0 on load
    ''' throws and the outer Catch shows the message.
    ''' </summary>
    Public RecID As Integer = -1


    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click

        Try

            Dim Valid As Boolean = True

            ' The validation provider runs only when the branch DB level is "2"; at other levels
            ' Valid stays True.
            If mSession.SelectedBranchDBLevel() = "2" Then
                Valid = Me.DxValidationProvider1.Validate()
            End If

            ' The empty-date check runs at every level and stops the save before any validation
            ' result is used.
            If PersianDatePickerPayDate.PersianText.Text = "" Then
                XtraMessageBox.Show("«—Ê› »«Ìœ Ê—ÊœÌ ›Ì·œ—« Ê«—œ ‰„«ÌÌœ", "Œÿ«", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If Valid = True Then

                ' The radio group value is cast to PayMethods, and the account is passed as the
                ' combo's EditValue, which holds an account Id.
                Payments.EditPayment(RecID, CType(rdrgrpPayKind.EditValue, Zenrerix.Core.PayMethods), A.k.UserId, mSession.connection.ConnectionString, PersianDatePickerPayDate.PersianText.Text, cmbAccounts.EditValue, txtRefNo.Text, MemoExEdit1.Text)

                Me.Close()

            End If

        Catch ex As Exception
            ' One exact exception message gets its own fixed text; any other message is shown with
            ' a prefix.
            If ex.Message = "äÊÊäÓÊÐ ÞÓãÊ ÚÏÏí æÇÑÏ ßäíÏ  »œáíá ÏÓÊÑÓí ÍÓÇ» ÈÇäÌ ãæÌæÏÙ" Then
                XtraMessageBox.Show("ÞÓãÊ ÚÏÏí «‘ÊÈÇÙ ÇÓÊ", "Œÿ«", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format("{0}:{1}", "Œÿ«", ex.Message), "Œÿ«", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        End Try

    End Sub

    Private Sub optEditPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            cmbAccounts.Properties.Items.Clear()

            Dim Accounts As List(Of Account) = Core.Access.Accounts.GetAccounts(mSession.connection.ConnectionString, False)

            For i = 0 To Accounts.Count - 1
                ' Each item shows the account name but stores its Id, so EditValue and the row's
                ' AccountId can be compared directly.
                Dim NewItem As ImageComboBoxItem = New ImageComboBoxItem With {.Description = Accounts(i).Name, .Value = Accounts(i).Id}
                cmbAccounts.Properties.Items.Add(NewItem)
            Next

            ' Preselects the account only when exactly one exists and the level is "2".
            If Accounts.Count = 1 And mSession.SelectedBranchDBLevel() = "2" Then
                cmbAccounts.SelectedIndex = 0
            End If


            Dim dtSqlCondition As New ArrayList
            dtSqlCondition.Add(RecID)


            ' Only the first returned row is read below.
            Dim dt As DataTable = Payments.ListPayments("", "", "", "", "", "", "", True, "", "", Zenrerix.Core.ChequeStatus.All, True, "", dtSqlCondition, "ZenrerixCheque.PayDate", "ZenrerixCheque.ChequeNo", "ZenrerixChequeHistory .HistoryNumber", mSession.connection.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, Nothing, False, False)

            Me.PersianDatePickerPayDate.PersianText.Text = dt.Rows(0).Item("PayDateString")
            If Not IsDBNull(dt.Rows(0).Item("AccountId")) Then Me.cmbAccounts.EditValue = dt.Rows(0).Item("AccountId")

            Try
                ' Enum.Parse turns the stored pay method into PayMethods, which is stored as a
                ' Byte; a parse failure is swallowed so the remaining fields still load.
                Me.rdrgrpPayKind.EditValue = Convert.ToByte(DirectCast([Enum].Parse(GetType(Zenrerix.Core.PayMethods), dt.Rows(0).Item("paymethod")), Zenrerix.Core.PayMethods))
                ' For method values 3, 8 or 9, both the pay kind and the reference number are
                ' locked.
                If Me.rdrgrpPayKind.EditValue = 3 Or Me.rdrgrpPayKind.EditValue = 8 Or Me.rdrgrpPayKind.EditValue = 9 Then
                    Me.rdrgrpPayKind.Enabled = False
                    Me.txtRefNo.Enabled = False
                End If
            Catch ex As Exception

            End Try


            ' Null columns leave the control at its default.
            If Not IsDBNull(dt.Rows(0).Item("RefrenceNumber")) Then Me.txtRefNo.Text = dt.Rows(0).Item("RefrenceNumber")
            If Not IsDBNull(dt.Rows(0).Item("Description")) Then Me.MemoExEdit1.Text = dt.Rows(0).Item("Description")

        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}:{1}", "Œÿ«", ex.Message), "Œÿ«", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
