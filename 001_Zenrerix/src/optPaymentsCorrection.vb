' Finds dues whose recorded partial payment disagrees with their amount, and settles them in one
' database transaction on a background thread. The check button loads dues for the picked date,
' keeps the inconsistent ones in the shared table dtbDues and shows them. The correct button then
' runs StartWorking on a worker thread. That thread reads the same table, writes a zero-amount
' receipt and a detail row for each due, and marks each due paid. Close is refused while that
' thread runs, and the progress bar is reset through an invoked delegate when it ends.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Zenrerix.Core.Access
Imports Zenrerix.Core.Access.Logs
Imports Zenrerix.Core.Access.Units
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports DevExpress.XtraPrinting
Imports Zenrerix.Core
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.Data
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports Zenrerix.Core.Access.Persons
Imports Zenrerix.Core.Access.PostalCodes
Imports Zenrerix.Core.Access.SMSs
Imports Zenrerix.Core.Access.Dues
Imports Zenrerix.Core.Access.TenantIndividualComissions
Public Class optPaymentsCorrection
    ''' <summary>
    ''' Nothing until the first correction starts; btnClose_Click reads its state to decide whether
    ''' the form may close.
    ''' </summary>
    Private thrWorkingThread As Thread
    ''' <summary>
    ''' btnCheck_Click fills this and StartWorking reads it; it starts empty, so correcting before a
    ''' check writes nothing.
    ''' </summary>
    Private dtbDues As DataTable = New DataTable()
    Public Sub New()
        Call InitializeComponent()
    End Sub
    ''' <summary>
    ''' The form closes if the thread was never started or has finished; only a running thread
    ''' blocks it. An exception here is swallowed and leaves the form open.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            If IsNothing(thrWorkingThread) Then
                Close()
                Exit Sub
            End If
            If thrWorkingThread.ThreadState = ThreadState.Running Then
                XtraMessageBox.Show(" عملیات تصحیح در حالت اجرایی است لطفاً تا پایان عملیات منتظر بمانید", ClassData.rsCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only Yes starts the work; No and Cancel, which is the default, do nothing. The button stays
    ''' disabled until StopProgress, so a second thread cannot start over the same rows.
    ''' </summary>
    Private Sub btnCorrect_Click(sender As Object, e As EventArgs) Handles btnCorrect.Click
        If XtraMessageBox.Show("آیا برای تصحیح اطمینان دارید؟" & Chr(10) & "این فرآیند ممکن است طولانی باشد.", ClassData.rsCaptionTahvil, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = DialogResult.Yes Then
            MarqueeProgressBarControl1.Properties.Stopped = False
            thrWorkingThread = New Thread(AddressOf StartWorking)
            thrWorkingThread.Start()
            btnCorrect.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This touches controls, so it must run on the UI thread; StartWorking reaches it through
    ''' Invoke.
    ''' </summary>
    Private Sub StopProgress()
        MarqueeProgressBarControl1.Properties.Stopped = True
        btnCorrect.Enabled = True
    End Sub
#Region "Progress Handling = Begin "
    Delegate Sub SetProgress()
    Public myDelegate As SetProgress
#End Region
    ''' <summary>
    ''' Runs on the worker thread. Every insert and update shares one transaction, so either all
    ''' listed dues are settled or none is.
    ''' </summary>
    Private Sub StartWorking()
        Dim da As DataAccessAdapter = Nothing
        Try
            da = New DataAccessAdapter(ClassData.cnString.ConnectionString)
            da.StartTransaction(IsolationLevel.ReadCommitted, "بازنگری سطر های ناصحیح")
            ' Receipt numbers go up by one per row. If LastResid holds 50, three rows get receipts
            ' 50, 51 and 52, and 53 is saved back after Commit.
            Dim intResidNo As Integer = Convert.ToInt32(A.l.SettingValue("LastResid", ""))
            ' The receipts are logged after Commit, on a connection of the log's own.
            Dim logged As New List(Of Integer)
            ' Works on the rows left by the last Show click. If Show was never clicked, or these
            ' rows were corrected already, the table is empty: nothing is written and the setting
            ' is saved back unchanged.
            For Each drDue As DataRow In dtbDues.Rows
                Dim entDue = New DueEntity(Convert.ToInt32(drDue("Id")))
                da.FetchEntity(entDue)
                Dim entRecMoney As RecMoneyEntity = New RecMoneyEntity
                ' When no paid date was recorded, the receipt takes the due's own date.
                If Not IsDBNull(drDue("PaidDate")) Then
                    entRecMoney.RecDate = CStr(drDue("PaidDate"))
                Else
                    entRecMoney.RecDate = CStr(drDue("Date"))
                End If
                ' The receipt carries no money and leaves credit unchanged; only the detail row
                ' records the settled difference.
                entRecMoney.Amount = 0
                entRecMoney.ResidNo = intResidNo
                entRecMoney.IsCancel = False
                entRecMoney.PayKind = "نقدی"
                entRecMoney.PayerId = Convert.ToInt32(drDue("PersonID"))
                entRecMoney.Comment = "تصحیح جهت بروزرسانی دوورقه"
                entRecMoney.OldCredit = 0
                entRecMoney.NewCredit = 0
                entRecMoney.ExtraPaid = 0
                entRecMoney.InsertDate = PersianTools.GetPersianDate(Date.Now)
                entRecMoney.InsertPersonId = AuthorizedPerson.Id
                ' True refetches the saved receipt, so its generated Id is ready for the detail
                ' row and the log list.
                da.SaveEntity(entRecMoney, True)
                Dim entRecMoneyDetails As RecMoneyDetailEntity = New RecMoneyDetailEntity
                entRecMoneyDetails.IsCanceled = False
                ' The detail amount is what remains unpaid: Money 1000 with PartialPaidAmount 600
                ' gives 400. Rows from btnCheck_Click never have a null here; a null would count
                ' the whole Money.
                If IsDBNull(drDue("PartialPaidAmount")) Then
                    entRecMoneyDetails.PartialAmount = drDue("Money")
                Else
                    entRecMoneyDetails.PartialAmount = drDue("Money") - drDue("PartialPaidAmount")
                End If
                entRecMoneyDetails.PayDate = entRecMoney.RecDate
                entRecMoneyDetails.RecMoneyId = entRecMoney.Id
                entRecMoneyDetails.DuesId = drDue("Id")
                entRecMoneyDetails.InsertDate = PersianTools.GetPersianDate(Date.Now)
                entRecMoneyDetails.InsertPersonId = AuthorizedPerson.Id
                da.SaveEntity(entRecMoneyDetails)
                ' The due is recorded as paid in full on the receipt's date, in the same
                ' transaction as its detail row.
                entDue.PaidAmount = entDue.Amount
                entDue.Paid = True
                entDue.PaidDate = entRecMoney.RecDate
                entDue.UpdateDate = PersianTools.GetPersianDate(Date.Now)
                entDue.UpdatePersonId = AuthorizedPerson.Id
                da.SaveEntity(entDue)
                intResidNo += 1
                logged.Add(entRecMoney.Id)
            Next
            ' Nothing reaches the database before this point; an exception in any row skips
            ' Commit.
            da.Commit()
            ' The committed rows are done: a second Correct without Show finds none to settle again.
            dtbDues = New DataTable()
            For Each id As Integer In logged
                Logs.Insert(LogSections.RecMoney, LogActions.Insert, id, AuthorizedPerson.Id, "", ClassData.cnString.ConnectionString)
            Next
            ' Saves the next free receipt number and refreshes the cached settings, so later
            ' receipts continue the sequence.
            Settings.SetSettingValue("LastResid", intResidNo.ToString, AuthorizedPerson.Id, ClassData.cnString.ConnectionString)
            A.l.LastReadSettings = Settings.GetAllSettingValues(ClassData.cnString.ConnectionString)
            XtraMessageBox.Show("فرآیند تصحیح سطر های نا هماهنگ با موفقیت به انجام رسید", "اتمام تصحیح", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        Catch thr As Exception
            XtraMessageBox.Show(String.Format(PersianTools.ersLoadingError, ersError, thr.Message), ErorrCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Disposing rolls back the transaction that a failing row left open, and closes the
            ' connection.
            If da IsNot Nothing Then da.Dispose()
            ' This is the worker thread, so InvokeRequired is true and the reset runs on the UI
            ' thread, whether the work succeeded or failed.
            myDelegate = New SetProgress(AddressOf Me.StopProgress)
            If Me.InvokeRequired Then
                Me.Invoke(myDelegate)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Fills the grid shown at load; it leaves dtbDues alone, so it does not change what Correct
    ''' processes.
    ''' </summary>
    Private Sub LoadUnitsFactors()
        Dim sfShowProgress As DevExpress.Utils.WaitDialogForm = New DevExpress.Utils.WaitDialogForm("لطفاً مدتی صبر کنید...", "درحال بارگزاری اطلاعات")
        Try
            ' Same query as btnCheck_Click, but with no date, so dues of every date are returned.
            Dim dtblDues As DataTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, "", "", New List(Of Integer), New List(Of Integer), False, "", "", 0, 0), "", "", ClassData.cnString.ConnectionString, False, True, False, GroupByType.PersonUnitKind, True, False, False, True, PayStatus.All, "", "", ChequeStatus.All, 0, True)
            ' ToTable copies only the rows that pass this filter, so the grid lists dues with a
            ' nonzero partial payment.
            dtblDues.DefaultView.RowFilter = "PartialPaidAmount<>0 "
            dtblDues = dtblDues.DefaultView.ToTable
            grdDuesWithOverPauments.DataSource = dtblDues
            grdviewDuesWithOverPauments.BestFitColumns()
            ' On success the wait dialog is hidden; after the Try it is closed in every case,
            ' including after an error.
            sfShowProgress.Hide()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(PersianTools.ersLoadingError, ersError, ex.Message), ersLoadingErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        sfShowProgress.Close()
    End Sub
    Private Sub optPaymentsCorrection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadUnitsFactors()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(PersianTools.ersLoadingError, ersError, ex.Message), ErorrCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtbDues with the dues for the picked date, then drops rows until only inconsistent
    ''' paid dues are left for StartWorking.
    ''' </summary>
    Private Sub btnCheck_Click(sender As Object, e As EventArgs) Handles btnCheck.Click
        Try

            dtbDues = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, "", PersianDatePickerDate.PersianText.Text, New List(Of Integer), New List(Of Integer), False, "", "", 0, 0), "", "", ClassData.cnString.ConnectionString, False, True, False, GroupByType.PersonUnitKind, True, False, False, True, PayStatus.All, "", "", ChequeStatus.All, 0, True)
            ' Goes backwards so that RemoveAt does not shift the indices of rows not yet checked.
            For I = dtbDues.Rows.Count - 1 To 0 Step -1
                ' Rows missing either value cannot be compared, so they are dropped first.
                If IsDBNull(dtbDues.Rows(I)("PartialPaidAmount")) Or IsNothing(dtbDues.Rows(I)("PartialPaidAmount")) Or IsDBNull(dtbDues.Rows(I)("Paid")) Or IsNothing(dtbDues.Rows(I)("Paid")) Then
                    dtbDues.Rows.RemoveAt(I)
                    Continue For
                End If
                If Not IsDBNull(dtbDues.Rows(I)("PartialPaidAmount")) Or Not IsNothing(dtbDues.Rows(I)("PartialPaidAmount")) Then
                    ' Money 1000 with PartialPaidAmount 1000 is already consistent and is dropped;
                    ' Money 1000 with 600 and Paid True is kept. Unpaid rows are dropped too.
                    If dtbDues.Rows(I)("Money") = dtbDues.Rows(I)("PartialPaidAmount") Or dtbDues.Rows(I)("Paid") = False Then
                        dtbDues.Rows.RemoveAt(I)
                    End If
                End If
            Next
            ' The count shown is the number of rows Correct will settle.
            SimpleLabelItem1.Text = dtbDues.Rows.Count & " ردیف نا هماهنگ یافته شده است"
            grdDues.DataSource = dtbDues
            grdviewDues.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(PersianTools.ersLoadingError, ersError, ex.Message), ErorrCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
