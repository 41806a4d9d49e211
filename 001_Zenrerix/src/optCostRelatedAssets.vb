' Shows one cost and its linked assets. Load reads the cost by CostId, fills the kind title, date
' and amount fields, and binds the linked-asset table to the grid. Print builds its preview title
' from those fields. Closing saves the window size or maximized state to the current user's
' registry.
Imports DevExpress.XtraLayout
Imports Microsoft.Win32
Imports Zenrerix.DALAccess.EntityClasses

Public Class optCostRelatedAssets

    Dim objCostEntity As CostEntity
    ''' <summary>
    ''' Set this before the form loads, because Load reads it once to fetch both the cost and its
    ''' assets.
    ''' </summary>
    Public CostId As Integer = 0

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Because of n0, the amount shows with digit grouping and no decimals, for example 1234567
        ' as 1,234,567 under a culture that groups with commas.
        A.l.ShowPrintPreview(grdAssets, "هزینه نوع: " & txtExpType.Text & " به تاریخ = " & txtCostDate.Text & " - مبلغ = " & CalcEditCostValue.Value.ToString("n0") & " ریال", 100, True)
    End Sub
    Private Sub optRequestedMaterialsByProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Any value other than the matched text turns the grid's filter row off.
            If A.l.SettingValue("ShowGridFilterRows", "") = "فعال" Then
                grdviewAssets.OptionsView.ShowAutoFilterRow = True
            Else
                grdviewAssets.OptionsView.ShowAutoFilterRow = False
            End If

            ' Any exception from here on skips the remaining steps and shows the error box, which
            ' can leave fields or the grid empty.
            objCostEntity = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(CostId, Zenrerix.XtraUtils.XtraUtils.connStringCORE.ConnectionString)
            txtExpType.Text = Zenrerix.Core.Access.CostKinds.GetCostKind(objCostEntity.CostKindId.Value, Zenrerix.XtraUtils.XtraUtils.connStringCORE.ConnectionString).Title

            txtCostDate.Text = objCostEntity.CostDate
            CalcEditCostValue.Value = New Decimal(objCostEntity.Amount.Value)

            Dim Tbl As DataTable = Zenrerix.Core.Access.GroupAssets.ListForCost(CostId, Zenrerix.XtraUtils.XtraUtils.connStringCORE.ConnectionString)
            grdAssets.DataSource = Tbl

            grdviewAssets.BestFitColumns()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(messages.msg_DBGeneralError, invalidConnection, ex.Message), ProgramName, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub optRequestedMaterialsByProject_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Dim regkey As Microsoft.Win32.RegistryKey
            ' CreateSubKey opens the key if it already exists, so each close overwrites this
            ' form's single value.
            regkey = Registry.CurrentUser.CreateSubKey(registrySubKey)
            regkey.SetValue("optCostRelatedAssets", WSMaximized)
            regkey.Close()
        Else
            Dim regkey As Microsoft.Win32.RegistryKey
            regkey = Registry.CurrentUser.CreateSubKey(registrySubKey)
            ' For example, at 800 by 600 the value is wsbase, then ",800,600", then wsbase_end.
            regkey.SetValue("optCostRelatedAssets", String.Format(wsbase & ",{0},{1}" & wsbase_end, Width, Height))
            regkey.Close()
        End If
    End Sub
End Class
