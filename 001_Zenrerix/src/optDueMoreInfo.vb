''' <summary>
''' Shows the details of one due, picked by DueID, which must be set before the form loads because
''' every query uses it. On Load the form fills the insert and update fields, fills or hides the
''' penalty tab, then loads payment history and discounts. All data comes through the
''' Zenrerix.Core.Access layer using the current connection string. Each loader catches its own
''' exceptions and shows the same load-error message box.
''' </summary>
Public Class optDueMoreInfo
    ''' <summary>
    ''' Stays 0 unless the caller assigns it, and 0 is then passed to every query.
    ''' </summary>
    Public DueID As Integer = 0

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LoadDiscounts()
        Try
            grdDiscounts.DataSource = Zenrerix.Core.Access.Discounts.GetDiscounts("", "", clsInfo.CurrentDbConnection.ConnectionString, DueID, 0, 0, False, True, "", "")
            ' Fitting columns after binding sizes them to the rows that were just loaded.
            grdviewDiscounts.BestFitColumns()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(clsInfo.MsgText.ERROR_Load, clsInfo.MsgText.TEXT_Data, ex.Message), clsInfo.MsgText.TEXT_Release_Problem, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


    End Sub

    Private Sub GetPaymentHistory()
        Try
            grdPaymentHistory.DataSource = Zenrerix.Core.Access.Dues.GetPaymentsHistory(DueID, clsInfo.CurrentDbConnection.ConnectionString)
            grdviewPaymentHistory.BestFitColumns()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(clsInfo.MsgText.ERROR_Load, clsInfo.MsgText.TEXT_Data, ex.Message), clsInfo.MsgText.TEXT_Release_Problem, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub optDueMoreInfo_Shown(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim dr = Zenrerix.Core.Access.Dues.GetDueEntity(DueID, clsInfo.CurrentDbConnection.ConnectionString)
            txtInsertDate.Text = dr.InsertDate
            ' A person's name is looked up only when an id is present; otherwise the text box
            ' keeps whatever it already shows.
            If Not IsNothing(dr.InsertPersonId) Then
                txtInsertPerson.Text = Zenrerix.Core.Access.Persons.GetNameOf(dr.InsertPersonId, clsInfo.CurrentDbConnection.ConnectionString)
            End If
            txtUpdateDate.Text = dr.UpdateDate
            If Not IsNothing(dr.UpdatePersonId) Then
                txtUpdatePerson.Text = Zenrerix.Core.Access.Persons.GetNameOf(dr.UpdatePersonId, clsInfo.CurrentDbConnection.ConnectionString)
            End If
            ' The penalty tab is filled only when the due's kind equals the value of setting 1006,
            ' and is hidden otherwise.
            If dr.DuesKindId = Convert.ToInt32(A.l.SettingValue("1006", "SettingValue")) Then
                Dim dt = Zenrerix.Core.Access.Penalty.GetDuesCausedPenalty(DueID, clsInfo.CurrentDbConnection.ConnectionString)
                grdDuesOfPenalty.DataSource = dt
            Else
                TabNavigationPage2.PageVisible = False
            End If

            ' These run inside this Try, so any earlier exception here skips both loaders.
            GetPaymentHistory()
            LoadDiscounts()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(clsInfo.MsgText.ERROR_Load, clsInfo.MsgText.TEXT_Data, ex.Message), clsInfo.MsgText.TEXT_Release_Problem, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub
End Class
