''' <summary>
''' A dialog form that collects a new person's details, checks them, stores the record through
''' Core.Access.Persons and gives the new ID to its caller. Clicking save runs the validation
''' provider and asks for confirmation when the name already exists. It then builds a Person from
''' the editors, inserts it, reloads the cached AppEntity.Persons list and closes with DialogResult
''' OK. PersonID stays -1 unless an insert returns a value, so callers can read it after the dialog
''' closes.
''' </summary>
Public Class mngPeopleAdd
    ''' <summary>
    ''' -1 means no person has been saved from this dialog; it is replaced by the ID that
    ''' AddNewPerson returns.
    ''' </summary>
    Public PersonID As Integer = -1

    Private Sub btnSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveChanges.Click
        ' The whole save runs inside this check, so nothing is written when any validation rule
        ' fails.
        Dim validation? As Boolean = Me.DxValidationProvider1.Validate()
        If (validation = True) Then
            Try
                If (Core.Access.Persons.IsExistWithSameName(txtName.Text, CurrentDBSpecific.ConnectionString)) Then
                    ' Only a Yes answer continues. No, Cancel or closing the box exits without
                    ' saving, and the default button is Cancel.
                    If Not (DevExpress.XtraEditors.XtraMessageBox.Show("با این نام در سیستم شخصی موجود است! آیا مایلید با این نام، شخص جدیدی را ثبت نمائید؟", "مشتری تکراریست", _
                                                      MessageBoxButtons.YesNoCancel, _
                                                      MessageBoxIcon.Question, _
                                                      MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes) Then
                        Exit Sub
                    End If

                End If
                Dim person As New Core.Access.Person
                ' Credit starts at zero and is replaced only when a positive amount is entered
                ' below.
                person.Credit = 0
                person.Name = txtName.Text
                person.Mobile1 = txtMobile1.Text
                person.Email = txtEmail.Text
                person.Phone = txtPhone.Text
                person.Mobile2 = txtMobile2.Text
                person.EmergencyPhone = txtEmergencyPhone.Text
                person.EmergencyMobile = txtEmergencyMobile.Text
                person.EmergencyAddress = memoEmergencyAddress.Text
                person.CodeMelli = txtNationalityCode.Text
                person.BankAccount = txtBankAccount.Text
                person.Job = txtJob.Text

                ' Empty picker text leaves the contract dates unset instead of storing an empty
                ' string.
                If Not (PersianDatePicker1.PersianText.Text.Length = 0) Then
                    person.ContractStartDate = PersianDatePicker1.PersianText.Text
                End If
                If Not (PersianDatePicker2.PersianText.Text.Length = 0) Then
                    person.ContractEndDate = PersianDatePicker2.PersianText.Text
                End If
                person.Comment = MemoExEditComment.Text

                If Not IsNothing(CalcEditMoney.Value) Then
                    ' Zero or negative amounts are ignored. For example, 500 sets both
                    ' InitialCredit and Credit to 500.
                    If (CalcEditMoney.Value > 0) Then
                        person.InitialCredit = CDbl(CalcEditMoney.Value)
                        person.Credit = CDbl(CalcEditMoney.Value)
                    End If
                End If

                PersonID = Core.Access.Persons.AddNewPerson(person, A.k.UserId, CurrentDBSpecific.ConnectionString)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' The cached list is reloaded after the insert so it includes the new person.
                AppEntity.Persons = Core.Access.Persons.GetPersons(CurrentDBSpecific.ConnectionString)
                Me.Close()
            Catch ex As Exception
                ' An exception from the duplicate check or the insert is shown with its message,
                ' and the form stays open for another try.
                DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0} {1}", "خطایی در هنگام ثبت اطلاعات مشتری توسط نرم افزار رخ داده است :", ex.Message), "مدیریت اطلاعات مشتری", _
                                                      MessageBoxButtons.OK, _
                                                      MessageBoxIcon.Error, _
                                                      MessageBoxDefaultButton.Button1)

            End Try


        End If




    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Closes without saving, which leaves PersonID at -1.
        Me.Close()
    End Sub

End Class
