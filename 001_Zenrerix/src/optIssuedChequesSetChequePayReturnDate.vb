' Dialog that saves one date for an issued cheque, through either SetVosoolDate or
' SetReturnBackDate depending on the Vosool field. The caller must set Vosool and ChequeID before
' showing the form, because Load reads both. A successful save sets DialogResult to OK and Cancel
' sets it to Cancel. On an error the form stays open and shows a message.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.DALAccess.EntityClasses

Public Class optIssuedChequesSetChequePayReturnDate

    ''' <summary>
    ''' Chooses both what Load does and which Access method save calls; it defaults to True.
    ''' </summary>
    Public Vosool As Boolean = True
    ''' <summary>
    ''' Stays -1 until the caller assigns a cheque, and is passed unchanged to every Access call.
    ''' </summary>
    Public ChequeID As Int32 = -1

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Vosool Then
                Access.IssuedCheques.SetVosoolDate(ChequeID, PersianDatePicker1.PersianText.Text, A.k.UserId, DBConfiguration.ConnectionManager.ConnectionString)
            Else
                Access.IssuedCheques.SetReturnBackDate(ChequeID, PersianDatePicker1.PersianText.Text, A.k.UserId, DBConfiguration.ConnectionManager.ConnectionString)
            End If
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            ' Only this exact message gets the fixed support notice; any other exception shows its
            ' own text.
            If ex.Message = "خطلا در هیسيتعمزا لزيطارا" Then
                Dim result = XtraMessageBox.Show("در زمان تعیین تاریخ وصول و تاریخ برگشت خطایی رخ داده است." + vbNewLine _
                & "اطلاعات قادر به ذخیره سازی نیست" + vbNewLine _
                & "لطفا با واحد پشتیبانی در ارتباط بوده و خطا را گزارش نمایید." _
                                    , "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            End If

        End Try
    End Sub

    Private Sub optIssuedChequesSetChequePayReturnDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Vosool Then
            lciLabel.Text = "یئرثذ ضجاابذرضی"
            Me.Text = "تعیین علت برگشت"
        Else
            Dim cheque As IssuedChequeEntity = Access.IssuedCheques.GetIssuedCheque(ChequeID, DBConfiguration.ConnectionManager.ConnectionString)
            ' Fills the picker only when a date is already stored; otherwise the picker keeps its
            ' default.
            If cheque.VosoolDate.Length > 0 Then
                PersianDatePicker1.PersianText.Text = cheque.VosoolDate
            End If
        End If
    End Sub
End Class
