' A form that lists, adds, edits and deletes the periodic service records of one contract, chosen
' by setting ContractId before it is shown. The load handler fills in the contract's title and
' type, then GetPeriodicContractservices binds the service list to the grid through the shared
' table dt. Grid edits mark rows of dt as Modified, and SaveChanges walks dt, sending each
' modified row to ContractPeriodicServices.Edit. The save button, delete button and close prompt
' all use SaveChanges. IsNessecaryForSave links the grid's RowUpdated event to the save prompt in
' FormClosing.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Win32.Registry

Public Class optContractServices
    ''' <summary>
    ''' Must be set above zero before the form loads; at zero or below, the load handler closes the
    ''' form instead of reading a contract.
    ''' </summary>
    Public ContractId As Integer = 0
    ''' <summary>
    ''' Set by RowUpdated and cleared only after SaveChanges finishes its loop; FormClosing asks
    ''' about saving only while it is True.
    ''' </summary>
    Dim IsNessecaryForSave As Boolean = False
    ''' <summary>
    ''' Shared by the grid binding and SaveChanges; each reload replaces it, so SaveChanges always
    ''' reads the table the grid currently shows.
    ''' </summary>
    Dim dt As New DataTable

#Region "Private Methods"

    ''' <summary>
    ''' Reloads dt from the database and rebinds the grid; edits not yet saved are dropped because
    ''' the old table is replaced.
    ''' </summary>
    Private Sub GetPeriodicContractservices()
        Try
            dt = ContractPeriodicServices.List(ContractId, ConnectionStringAccessDB.ConnectionString)
            Me.grdServices.DataSource = dt
            Me.grdviewServices.BestFitColumns()
            ' Clears pending row states after binding, so only edits made after this reload count
            ' as Modified in SaveChanges.
            dt.RejectChanges()
        Catch ex As Exception
            ' Callers show ex.Message in a dialog, so only the message text is carried over.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SaveChanges()
        Try
            Dim Mytable As DataTable = dt
            ' Only Modified rows are sent, and others are skipped. Example: with three rows where
            ' only the second was edited, Edit is called once, with the second row's Id.
            For index = 0 To Mytable.Rows.Count - 1
                Select Case Mytable.Rows(index).RowState
                    Case DataRowState.Modified
                        Dim NService As New ContractPeriodicService
                        NService.Description = Mytable.Rows(index)("Description")
                        NService.ServiceDate = Mytable.Rows(index)("ServiceDate")
                        ' Edit receives the row's existing Id and a new entity that holds only
                        ' Description and ServiceDate; ContractID is not set on it here.
                        Dim s = ContractPeriodicServices.Edit(Mytable.Rows(index)("Id"), NService, UserId, ConnectionStringAccessDB.ConnectionString)
                End Select
            Next
            ' Reached only when every Edit call returned without throwing; if one fails, the flag
            ' stays set and the close prompt still appears.
            IsNessecaryForSave = False
            Me.LabelControl1.Text = "داده ها با موفقیت  ذخیره شد"
            Me.FlyoutPanel1.ShowPopup()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' A committed grid edit marks the form for the save prompt on close.
    ''' </summary>
    Private Sub grdviewServices_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdviewServices.RowUpdated
        IsNessecaryForSave = True
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' Both the date text and the comment must be non-empty before anything is inserted.
        If Me.PersianDatePickerServiceDate.PersianText.Text.Length = 0 Or Me.MemoEditComment.Text.Length = 0 Then
            Dim dr3 As DialogResult = XtraMessageBox.Show("لطفا اطلاعات لازم را در فیلد های مربوط به جزئیات وارد نمایید", "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Try
            Dim NService As New Zenrerix.Core.Access.ContractPeriodicService
            NService.Description = Me.MemoEditComment.Text
            ' ServiceDate takes the picker's Persian text exactly as shown.
            NService.ServiceDate = Me.PersianDatePickerServiceDate.PersianText.Text
            NService.ContractID = ContractId
            Dim ServiceId As Integer = Zenrerix.Core.Access.ContractPeriodicServices.Add(NService, UserId, ConnectionStringAccessDB.ConnectionString)
            Me.LabelControl1.Text = "عملیات درج با موفقیت انجام شد"
            Me.FlyoutPanel1.ShowPopup()
            ' Only the comment is cleared; the date stays in place for the next entry.
            Me.MemoEditComment.Text = ""
            ' Reloading replaces dt, so grid edits not yet saved are discarded along with the old
            ' table.
            GetPeriodicContractservices()
        Catch ex As Exception
            Dim dr3 As DialogResult = XtraMessageBox.Show(String.Format(msgError, "خطای سیستم", ex.Message), "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintGridControl(Me.grdServices, "خدمات دوره ای قرارداد " & Me.txtContractType.Text & " با عنوان " & Me.txtContractInfo.Text, 100, False)
    End Sub
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            SaveChanges()
            GetPeriodicContractservices()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgError, "خطای سیستم", ex.Message), "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dr As DialogResult = XtraMessageBox.Show("آیا از حذف دوره جاری مطمئن هستید ؟", "تایید پاک شدن", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If dr = DialogResult.Yes Then
            ' Runs only on Yes; No and Cancel both leave the data as it is. Reads the Id from the
            ' focused grid row.
            Dim ServiceId As Integer = Me.grdviewServices.GetFocusedRowCellValue(Me.colId)


            Try
                Zenrerix.Core.Access.ContractPeriodicServices.Delete(ServiceId, Persons.GetNameOf(A.k.UserId, ConnectionStringAccessDB.ConnectionString), UserId, ConnectionStringAccessDB.ConnectionString)

                Me.LabelControl1.Text = "عملیات حذف با موفقیت انجام شد"
                Me.FlyoutPanel1.ShowPopup()
                ' Sends any Modified rows still in dt before the reload replaces the table.
                SaveChanges()
                GetPeriodicContractservices()
            Catch ex As Exception
                Dim dr3 As DialogResult = XtraMessageBox.Show(String.Format(msgError, "خطای سیستم", ex.Message), "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                ' Runs whether the delete succeeded or failed.
                ConnectionStringAccessDB.Close()
            End Try

        End If
    End Sub
    Private Sub btnDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocuments.Click

        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub optContractServices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If ContractId > 0 Then
                Dim ContractEntity = Zenrerix.Core.Access.Contracts.Get(Me.ContractId, ConnectionStringAccessDB.ConnectionString)
                Me.txtContractInfo.Text = ContractEntity.Title
                ' ContractTypeID.Value needs the contract to have a type; a missing one throws,
                ' and the catch below shows it in the error dialog.
                Dim ContractType = Zenrerix.Core.Access.ContractTypes.Get(ContractEntity.ContractTypeID.Value, ConnectionStringAccessDB.ConnectionString)
                Me.txtContractType.Text = ContractType.Title
            Else : Me.Close()
            End If
            Me.GetPeriodicContractservices()
        Catch ex As Exception
            Dim dr As DialogResult = XtraMessageBox.Show(String.Format(msgError, "خطای سیستم", ex.Message), "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub optContractServices_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stored under HKCU\Zenrerix 10 as "Maximized" or "width,height", for example "1048,574".
        ' This runs before the save prompt, so the size is written even if closing is cancelled.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix 10")
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("optContractServices", "Maximized")
            Else
                key.SetValue("optContractServices", String.Format("{0},{1}", Me.Width, Me.Height))
            End If
        End Using
        If Not IsNessecaryForSave Then
            Exit Sub
        End If
        ' The default button is Cancel, so pressing Enter keeps the form open.
        Dim dr As DialogResult = XtraMessageBox.Show("اطلاعات تغییر یافته شما ذخیره نشده است        آیا مایلید اطلاعات تغییر یافته شما ذخیره شود ؟", "ذخیره", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
        Select Case dr
            Case Windows.Forms.DialogResult.Yes
                ' A failed save is shown as the save button shows it, and keeps the form open with
                ' its edits.
                Try
                    SaveChanges()
                Catch ex As Exception
                    XtraMessageBox.Show(String.Format(msgError, "خطای سیستم", ex.Message), "خطای سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    e.Cancel = True
                End Try
            Case Windows.Forms.DialogResult.No
                ' No lets the form close without saving, and the edits in dt are lost.
                Exit Select
            Case Windows.Forms.DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

End Class
