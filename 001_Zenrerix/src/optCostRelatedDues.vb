' Lists the dues tied to one cost, chosen by the public CostId, which must be set before the form
' loads. On load the cost's kind title, date and amount are filled in, then the dues list is
' fetched through btnList; each pay-status change fetches it again. Group rows show the amount
' still unpaid. On close, the window's maximized state or size is saved to the current user's
' registry under ProjectName.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Win32
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.FactoryClasses

Imports DevExpress.XtraBars
Imports Zenrerix.Reports
Imports DevExpress.XtraPrinting


Public Class optCostRelatedDues
    Private _costEntity As CostEntity
    ''' <summary>
    ''' Stays 0 unless the caller sets it before showing the form, because Load reads it to fetch
    ''' the cost.
    ''' </summary>
    Public CostId As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnList_Click(sender As System.Object, e As System.EventArgs) Handles btnList.Click
        ' The filter is narrowed only by Me.CostId, passed as its last argument, with the other
        ' filter arguments left at zero, empty or False; the pay status comes from cmbPayStatus
        ' cast to PayStatus.
        Dim dt As DataTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, "", "",
                                                                         New List(Of Integer), New List(Of Integer),
                                                                         False, "", "", 0, Me.CostId),
                                                      "", "", clsMain.ConnectionString, False, True, False, GroupByType.None,
                                                      True, False, False, True,
                                                      CType(Me.cmbPayStatus.EditValue, PayStatus), "", "", ChequeStatus.All, 0, False)

        grdDues.DataSource = dt
        ' Column widths are refitted after each rebinding so they match the new rows.
        grdviewDues.BestFitColumns()
    End Sub

    Private Sub grdviewDues_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles grdviewDues.CustomSummaryCalculate
        If e.IsGroupSummary Then
            ' Depends on the group summary order: item 0 must hold the amount and item 1 the paid
            ' amount. For example, a group with 1,000 due and 400 paid shows 600.
            Dim amount As Decimal = CDec(grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary(0), DevExpress.XtraGrid.GridGroupSummaryItem)))
            Dim paidAmount As Decimal = CDec(grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary(1), DevExpress.XtraGrid.GridGroupSummaryItem)))
            e.TotalValue = (amount - paidAmount)
        End If

    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' When the first pay-status item is selected, the status is left out of the print title;
        ' otherwise it is appended after the cost's type, date and amount.
        If cmbPayStatus.SelectedIndex = 0 Then
            A.l.ShowPrintPreview(grdDues,
                               "مشخصات هزینه: " & txtExpType.Text & " مورخ" & txtCostDate.Text & " به مبلغ" & CalcEditCostValue.Value.ToString("n0"),
                               100, True)
        Else
            A.l.ShowPrintPreview(grdDues, "مشخصات هزینه: " & txtExpType.Text & " مورخ" & txtCostDate.Text & " به مبلغ" & CalcEditCostValue.Value.ToString("n0") & "   وضعیت: " & cmbPayStatus.SelectedItem.ToString(), 100, True)
        End If
    End Sub

    Private Sub optCostRelatedDues_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it. The value is stored as "Yes" when maximized,
        ' otherwise as "NO-width,height", for example "NO-800,600".
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(ProjectName)
            If (Me.WindowState = FormWindowState.Maximized) Then
                key.SetValue("MaximizeOptCostRelatedDuesAccForm", "Yes")
            Else
                key.SetValue("MaximizeOptCostRelatedDuesAccForm", String.Format("NO-{0},{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub optCostRelatedDues_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If A.l.SettingValue(ProjectName, "ShowAutoFilterRow") = A.i.hh(14471) Then
                Me.grdviewDues.OptionsView.ShowAutoFilterRow = True
            Else
                Me.grdviewDues.OptionsView.ShowAutoFilterRow = False
            End If
            ' If CostKindId or Amount has no value, .Value throws. The catch then shows the
            ' message, and the list is not loaded.
            _costEntity = CostsAndPayments.GetCostEntity(CostId, clsMain.ConnectionString)
            Me.txtExpType.Text = CostKinds.GetCostKind(_costEntity.CostKindId.Value, clsMain.ConnectionString).Title
            Me.txtCostDate.Text = _costEntity.CostDate
            Me.CalcEditCostValue.Value = CDec(_costEntity.Amount.Value)
            ' Reuses the list button's handler so the first load and later refreshes run the same
            ' query.
            btnList.PerformClick()
        Catch ex As Exception
            Dim dr As DialogResult = XtraMessageBox.Show(ex.Message, CaptionText,
                                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub cmbPayStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPayStatus.SelectedIndexChanged
        ' Every selection change queries the database again.
        btnList.PerformClick()
    End Sub
End Class
