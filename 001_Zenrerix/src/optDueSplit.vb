' A dialog that splits one due record into two parts, each with its own person, amount and
' comment. On load it reads the due named by DueID and fills the form. The two part amounts come
' either from a ratio of two portion editors or from typing one amount and letting the other fill
' in with the remainder. The split button checks the input, looks up the person-unit ids, and
' calls Access.Dues.Split. The dialog closes with Yes after a split and No when closed.
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.DXErrorProvider
Public Class optDueSplit
    ''' <summary>
    ''' The caller must set this before the form loads. OnLoad reads the due with it, and
    ''' btnSplit_Click passes it to Access.Dues.Split.
    ''' </summary>
    Public DueID As Integer

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' No lets the caller tell a cancel from the Yes that btnSplit_Click returns after a split.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub


    ''' <summary>
    ''' Reloads all three person lists for the unit just chosen, with the same arguments in each
    ''' call. The due's person and both part selectors then list people from that unit.
    ''' </summary>
    Private Sub UnitSelector1_EditValueChanged() Handles UnitSelector1.EditValueChanged
        PersonSelector1.LoadData(PersonListScheme.CustomScheme, False, _
                     UnitSelector1.EditValue, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
        PersonSelectorPart1.LoadData(PersonListScheme.CustomScheme, False, _
                     UnitSelector1.EditValue, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
        PersonSelectorPart2.LoadData(PersonListScheme.CustomScheme, False, _
             UnitSelector1.EditValue, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
    End Sub

    ''' <summary>
    ''' The whole load runs in one Try. If any step fails, the fields after it stay unfilled and a
    ''' generic error box is shown.
    ''' </summary>
    Private Sub OnLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim duerow As DALAccess.EntityClasses.DueEntity
            duerow = Access.Dues.GetDueEntity(DueID, Common.DBSettings.ConnectionString)
            ' The main person list is loaded for the due's unit before its EditValue is assigned
            ' further down.
            PersonSelector1.LoadData(PersonListScheme.CustomScheme, False, _
                 duerow.UnitIdnew.Value, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
            DuesKindSelector1.LoadData()
            UnitSelector1.LoadData(0)

            CalcEditValue.EditValue = duerow.Amount
            DuesKindSelector1.EditValue = duerow.DuesKindId
            txtAdditionalTitle.Text = duerow.AdditionalTitle
            PersianDatePickerDate.PersianText.Text = duerow.DuesDate
            MemoExEditComment1.Text = duerow.Comments
            ' Both part comments start as a copy of the original due's comment.
            MemoExEditComment2.Text = duerow.Comments

            ' Assigning the unit here can raise EditValueChanged, which reloads the part selectors
            ' through UnitSelector1_EditValueChanged.
            UnitSelector1.EditValue = duerow.UnitIdnew.Value
            PersonSelector1.EditValue = duerow.PersonId.Value

            ' A due with unit 0 loads the part selectors with DefaultScheme and unit 0 instead of
            ' the custom scheme.
            If duerow.UnitIdnew = 0 Then
                PersonSelectorPart1.LoadData(PersonListScheme.DefaultScheme, False, _
               0, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
                PersonSelectorPart2.LoadData(PersonListScheme.DefaultScheme, False, _
               0, False, "همه", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
            End If
            ' Part 1 starts out as the due's current person.
            PersonSelectorPart1.EditValue = duerow.PersonId.Value
            ' Once anything has been paid on the due, the person for part 1 can no longer be
            ' changed.
            If duerow.PaidAmount > 0 Then
                PersonSelectorPart1.ReadOnly = True
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Common.CommonMessages.UnknownError, "تفکیک رکوردهای دریافتی", ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSplit_Click(sender As Object, e As EventArgs) Handles btnSplit.Click
        Try
            ' Nothing is saved unless every rule on DxValidationProvider1 passes.
            If DxValidationProvider1.Validate Then

                ' An EditValue of 0 means no person has been chosen, and both parts need one.
                If PersonSelectorPart1.EditValue = 0 Or PersonSelectorPart2.EditValue = 0 Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("لطفا قطعات را مشخص کنید", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                ' The person-unit ids stay 0 when no unit is selected. Otherwise each is the Id of
                ' the record that links the chosen unit to that part's person.
                Dim part1PersonUnit As Integer = 0, part2PersonUnit As Integer = 0
                If UnitSelector1.EditValue > 0 Then
                    part1PersonUnit = Access.PersonUnit.GetPersonUnit( _
                        UnitSelector1.EditValue, _
                        PersonSelectorPart1.EditValue, _
                        Common.DBSettings.ConnectionString).Id
                    part2PersonUnit = Access.PersonUnit.GetPersonUnit( _
                        UnitSelector1.EditValue, _
                        PersonSelectorPart2.EditValue, _
                        Common.DBSettings.ConnectionString).Id
                End If
                ' Passes the due id and, for each part, the person, person-unit id, amount and
                ' comment, plus the current user id. Only a call that returns without throwing
                ' leads on to the Yes result.
                Access.Dues.Split(DueID, PersonSelectorPart1.EditValue, part1PersonUnit, CalcEditValue1.EditValue, MemoExEditComment1.Text _
                                  , PersonSelectorPart2.EditValue, part2PersonUnit, CalcEditValue2.EditValue, MemoExEditComment2.Text _
                                  , A.k.UserId, Common.DBSettings.ConnectionString)
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            End If
        Catch ex As Exception
            ' Two specific exception texts from the split, one for each part, get a longer
            ' explanatory message. Every other failure gets the generic message.
            If ex.Message = "مبلغ قابل تفکیک قطعه 1، بیش از مقدار باقیمانده است" Then
                DevExpress.XtraEditors.XtraMessageBox.Show("لطفا مبلغ مورد نظر بر اساس درصد را چک و اصلاح کنید" & vbNewLine & "احتمال خطای روند گرد کردن مقادیر گزارش داده شده است" & vbNewLine & "مثلا مبلغ 120000 را به نسبت 1-4 به مبالغ 23000 و 9600 تقسیم خواهد کرد که مقدار 9600 کمتر از ورودی محاسبه شده است" & vbNewLine & "در این حالت نسبت مقدار ورودی را تغییر دهید. مثلا نسبت را 2-3 قرار دهید", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ElseIf ex.Message = "مبلغ قابل تفکیک قطعه 2، بیش از مقدار باقیمانده است" Then
                DevExpress.XtraEditors.XtraMessageBox.Show("لطفا مبلغ مورد نظر بر اساس درصد را چک و اصلاح کنید" & vbNewLine & "احتمال خطای روند گرد کردن مقادیر گزارش داده شده است" & vbNewLine & "مثلا مبلغ 120000 را به نسبت 1-4 به مبالغ 23000 و 9600 تقسیم خواهد کرد که مقدار 9600 کمتر از ورودی محاسبه شده است" & vbNewLine & "در این حالت نسبت مقدار ورودی را تغییر دهید. مثلا نسبت را 2-3 قرار دهید", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Common.CommonMessages.UnknownError, "تفکیک رکوردهای دریافتی", ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    Private Sub CalcEditValue2_Enter(sender As Object, e As EventArgs) Handles CalcEditValue2.Enter
        Try
            ' Fills part 2 on entry only when part 2 is empty or zero and part 1 is positive. It
            ' then writes the total minus part 1, if that remainder is positive. For example, with
            ' a total of 100000 and part 1 set to 30000, part 2 becomes 70000.
            If IsNothing(CalcEditValue2.EditValue) Or CalcEditValue2.Value = 0 Then
                If Not IsNothing(CalcEditValue1.EditValue) Then
                    If CalcEditValue1.EditValue > 0 Then
                        Dim dueRemain As Double = CalcEditValue.EditValue - CalcEditValue1.EditValue
                        If dueRemain > 0 Then
                            CalcEditValue2.EditValue = dueRemain
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Common.CommonMessages.UnknownError, "تفکیک رکوردهای دریافتی", ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub CalcEditValue1_Enter(sender As Object, e As EventArgs) Handles CalcEditValue1.Enter
        Try
            ' Mirrors CalcEditValue2_Enter: an empty or zero part 1 gets the total minus part 2
            ' when that remainder is positive.
            If IsNothing(CalcEditValue1.EditValue) Or CalcEditValue1.Value = 0 Then

                If Not IsNothing(CalcEditValue2.EditValue) Then
                    If CalcEditValue2.EditValue > 0 Then
                        Dim dueRemain As Double = CalcEditValue.EditValue - CalcEditValue2.EditValue
                        If dueRemain > 0 Then
                            CalcEditValue1.EditValue = dueRemain
                        End If

                    End If
                End If
            End If
        Catch ex As Exception

            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Common.CommonMessages.UnknownError, "تفکیک رکوردهای دریافتی", ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the two portion editors on or off and recomputes the amounts at once, whichever way
    ''' the box is set.
    ''' </summary>
    Private Sub chkCalcByRation_CheckedChanged(sender As Object, e As EventArgs) Handles chkCalcByRation.CheckedChanged
        lci1stDuePortion.Enabled = chkCalcByRation.Checked
        lci2ndDuePortion.Enabled = chkCalcByRation.Checked
        CalcNormsSplit()
    End Sub

    Private Sub spnedt1stDuePortion_EditValueChanged(sender As Object, e As EventArgs) Handles spnedt1stDuePortion.EditValueChanged
        ' The split is recomputed on every portion change, whether or not the ratio box is
        ' checked.
        CalcNormsSplit()
    End Sub

    Private Sub spnedt2ndDuePortion_EditValueChanged(sender As Object, e As EventArgs) Handles spnedt2ndDuePortion.EditValueChanged
        CalcNormsSplit()
    End Sub

    ''' <summary>
    ''' Part 1 is the total divided by the sum of the portions, times the first portion. Part 2 is
    ''' whatever remains, so the two always add up to the total. For example, a total of 120000 with
    ''' portions 1 and 4 gives qty 5, part 1 = 24000 and part 2 = 96000.
    ''' </summary>
    Private Sub CalcNormsSplit()
        Try
            Dim qty As Double = spnedt1stDuePortion.EditValue + spnedt2ndDuePortion.EditValue
            CalcEditValue1.EditValue = (CalcEditValue.EditValue / qty) * spnedt1stDuePortion.EditValue
            CalcEditValue2.EditValue = CalcEditValue.EditValue - CalcEditValue1.EditValue
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Common.CommonMessages.UnknownError, "تفکیک رکوردهای دریافتی", ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
