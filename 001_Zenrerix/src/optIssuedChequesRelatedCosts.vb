' Displays one issued cheque, chosen by IssuedChequeID, together with the expense rows recorded
' against it in a grid. The Load handler fills the account, group and cost-kind lookups first,
' then reads the cheque's header fields and binds its expenses. The print button builds a header
' from the cheque fields shown on the form, and closing the form saves its window state in the
' current user's registry.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports Microsoft.Win32
Imports Zenrerix.DALAccess.EntityClasses

Public Class optIssuedChequesRelatedCosts
    ''' <summary>
    ''' Load reads this once and passes it unchanged to both the cheque query and the expense query,
    ''' so it must be assigned before the form is shown.
    ''' </summary>
    Public IssuedChequeID As Integer = 0

    Private Sub btnPrintChequeExpenses_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintChequeExpenses.Click
        ' The header uses the values currently on the form, not the stored record, so any edits
        ' made after loading appear in the printout.
        Dim headerText As String = String.Format("خرج(های) مرتبط با چک {0}، تاریخ {1}، به مبلغ {2} تومان، حساب {3}", _
                                                 txtChequeNo.Text, PersianDatePickerChequeDate.PersianText.Text, _
                                                 Convert.ToDouble(CalcEditChequeValue.Value), cmbAccounts.Text)
        ' The {0}{1}{0} format puts a line break before and after the header text.
        A.l.ShowPrintPreview(grdExpenses, String.Format("{0}{1}{0}", vbCrLf, headerText), 100, True)
    End Sub

    Private Sub optIssuedChequesRelatedCosts_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim accountList As List(Of Account) = Accounts.GetAccounts(cls_utility.Connection.ConnectionString, True)
            For accountCounter As Integer = 0 To accountList.Count - 1
                Dim item As New ImageComboBoxItem()
                item.Description = accountList(accountCounter).Name
                item.Value = accountList(accountCounter).Id
                cmbAccounts.Properties.Items.Add(item)
                ' The same item object goes into both the header combo and the grid's account
                ' editor, so both show the same name for a given Id.
                RepositoryItemImageComboBoxAccounts.Items.Add(item)
            Next
            Dim groupList As List(Of Group) = Groups.GetGroups(cls_utility.Connection.ConnectionString, 0)
            For groupCounter As Integer = 0 To groupList.Count - 1
                Dim item As New ImageComboBoxItem()
                item.Description = groupList(groupCounter).Name
                item.Value = groupList(groupCounter).Id
                RepositoryItemImageComboBoxGroups.Items.Add(item)
            Next
            ' Only cost kinds of the issued-cheque expense type are offered in the grid's lookup
            ' editor.
            Dim costKindTable As DataTable = CostKinds.GetCostKindsAsDataTable("", "", ExpenseType.IssuedCheque, _
                                                                      cls_utility.Connection.ConnectionString)
            RepositoryItemSearchLookUpEdit1.DataSource = costKindTable
            Dim dt As IssuedChequeEntity = IssuedCheques.GetIssuedCheque(IssuedChequeID, cls_utility.Connection.ConnectionString)
            ' The account items are filled before this line, so this Id can match an existing item
            ' and show its name.
            cmbAccounts.EditValue = dt.AccountId
            txtChequeNo.Text = dt.Number
            PersianDatePickerChequeDate.PersianText.Text = dt.ChequeDate
            CalcEditChequeValue.Value = dt.Amount
            grdExpenses.DataSource = IssuedCheques.LoadExpenseOf(IssuedChequeID, cls_utility.Connection.ConnectionString)
            ' Column widths are fitted only after binding, once the rows are present.
            grdviewExpense.BestFitColumns()

        Catch excep As Exception
            ' A failure at any step stops loading there, so the form can stay open with the
            ' lookups filled but the cheque fields or the grid empty.
            XtraMessageBox.Show(String.Format("کاربر گرامی در خواندن اطلاعات خرج‌های مرتبط با چک مشکلی به وجود آمده است.{0}{1}", vbCrLf, excep.Message), "پیام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    Private Sub optIssuedChequesRelatedCosts_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            ' CreateSubKey opens the shared settings key, or creates it if missing. The value is
            ' named after the form and holds either the word maximized or the size, for example
            ' width=800, height=600.
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ZenrerixRegistrySettings")
            key.SetValue("optIssuedChequesRelatedCosts", "maximized")
            key.Close()
        Else
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ZenrerixRegistrySettings")
            key.SetValue("optIssuedChequesRelatedCosts", [String].Format("width={0}, height={1}", Me.Width, Me.Height))
            key.Close()
        End If
    End Sub
End Class
