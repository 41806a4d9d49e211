' Lets the user record a manual discount against one due. The caller sets DueId before showing the
' form. On load the due is fetched and its unpaid remainder is displayed. On confirmation a
' non-systematic, uncanceled discount is saved and the dialog returns Yes.
Imports DevExpress.XtraEditors

Public Class optDueAddDiscount
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must be set before Load runs, because Load fetches the due by this id.
    ''' </summary>
    Public DueId As Integer = 0
    Private DueEntity As Zenrerix.DALAccess.EntityClasses.DueEntity


    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' No tells the caller nothing was added; Yes is returned only after a saved discount.
        DialogResult = Windows.Forms.DialogResult.No
        Close()
    End Sub


    Private Sub optDueAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DueEntity = Zenrerix.Core.Access.Dues.GetDueEntity(DueId, A.l.Connection.ConnectionString)

            ' Unpaid remainder, e.g. Amount 1000 and PaidAmount 400 shows 600; it is the cap
            ' checked when adding.
            CalcEditNotPaidAmount.EditValue = DueEntity.Amount - DueEntity.PaidAmount


        Catch ex As Exception
            ' Load errors are only shown, so DueEntity may stay Nothing while the form remains
            ' open.
            XtraMessageBox.Show(String.Format(ErrorMessageBase, "بارگزاری اطلاعات مربوط به پیش فاکتور", ex.Message), ErrorMessageBaseCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnAddDiscount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddDiscount.Click
        Try
            If DxValidationProvider1.Validate Then
                ' A discount equal to the remainder passes: with 600 left, 600 is accepted and 601
                ' rejected.
                If CalcEditDiscountAmount.EditValue > CalcEditNotPaidAmount.EditValue Then
                    XtraMessageBox.Show("مقدار تخفیف نمی تواند از مبلغ باقی مانده بیشتر باشد", MessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    ' Cancel is the default button, so only an explicit Yes saves.
                    If XtraMessageBox.Show("آیا برای تایید عملیات اطمینان دارید؟", MessageBoxCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                        Dim Discount As New Zenrerix.Core.Access.Discount
                        Discount.Amount = CalcEditDiscountAmount.EditValue
                        Discount.Canceled = False
                        Discount.Comment = MemoExEditComment.Text
                        Discount.DuesID = DueId
                        Discount.IsSystematic = False
                        ' If Add throws, the catch shows the error and the dialog stays open.
                        Zenrerix.Core.Access.Discounts.Add(Discount, A.k.UserId, A.l.Connection.ConnectionString)
                        DialogResult = Windows.Forms.DialogResult.Yes
                        Close()
                    End If
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(ErrorMessageBase, "افزودن پرداخت", ex.Message), ErrorMessageBaseCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
