' Shows the cost records of one cost kind that have been divided among units, one card per record,
' and lets the user edit each unit's counter value and usage for the focused card. Callers set
' CostKindId, GroupId and ExpDetailGroupId before the form loads, because Load and every later
' query read them. Load binds the cards, and each change of card focus reads the card's "شناسه"
' cell into fEntityID and rebinds the usage grid from fDTCounterValueOfUnit. Save and Delete both
' act on that fEntityID. Closing the form writes its window size to the registry.
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core
Imports DevExpress.XtraLayout

Public Class optUnitExpenseUsageHistory

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' گروه هزینه
    ''' </summary>
    Public CostKindId As Integer = -1

    ''' <summary>
    ''' شناسه گروه واحدها
    ''' </summary>
    Public GroupId As Integer = -1
    ''' <summary>
    ''' Passed to CostsAndPayments.GetCosts in Load to narrow the cost records that are listed.
    ''' </summary>
    Public ExpDetailGroupId As Integer = 0

    ''' <summary>
    ''' شمارنده موجودیت های که ردیف آن در گرید سند انتخاب شده
    ''' </summary>
    Private fEntityID As Integer = 0

    ''' <summary>
    ''' Holds the table for the focused card. It is replaced, not merged, on each focus change and
    ''' after a delete.
    ''' </summary>
    Private fDTCounterValueOfUnit As DataTable

    Private Sub optUnitExpenseUsageHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The selector must be filled before its EditValue is set to GroupId on the next line.
            GroupSelector1.LoadData(False, False, 0, False)
            'تعیین گروه
            GroupSelector1.EditValue = GroupId

            'نمایش نوع گروه هزینه
            txtExpType.Text = CostKinds.GetCostKindFullTitle(CostKindId, AppMainForm.ApplicationConnection.ConnectionString)


            'ارسال گروه های منبع
            Dim GroupIds As New List(Of Integer)

            'ارسال نوع منبع (گروه هزینه)
            Dim ExpTypeIds As New List(Of Integer)
            ' The cost-kind filter holds just CostKindId, while the group list above stays empty.
            ExpTypeIds.Add(CostKindId)


            ' Only records with DivisionStatus.DividedToUnits are requested, so every card has
            ' per-unit rows to show.
            Dim DTExpenseDetails As DataTable = CostsAndPayments.GetCosts(GroupIds, ExpTypeIds, AppMainForm.ApplicationConnection.ConnectionString, False, False, 0, "", "",
                                                                     ExpDetailGroupId, DivisionStatus.DividedToUnits)


            grdExpenseDetails.DataSource = DTExpenseDetails

            'مرتب نبودن ستون دوره 
            'جابجایی بین فرم 
            'و به آخر رفتن
            CardView1.MoveLast()

            ' Focus goes to the card view so that keyboard moves between cards start from the last
            ' card right away.
            CardView1.Focus()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(str_ErrorInLoadingX, str_MainData, ex.Message),
                                str_CostsAndPayments, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the per-unit counter values and usages whenever another card gets focus. This keeps
    ''' fEntityID in step with the card the user is looking at, and Save depends on that.
    ''' </summary>
    Private Sub CardView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) _
        Handles CardView1.FocusedRowChanged

        Try

            ' Stores the usage grid's focused row before rebinding, so the cursor stays at the
            ' same row position when moving between cards.
            Dim myGridFocusedRowHandle As Integer = GridViewUsages.FocusedRowHandle


            ' A DBNull or missing value here throws in CInt, and the catch below reports it as a
            ' load error.
            fEntityID = CInt(CardView1.GetFocusedRowCellValue("شناسه"))
            fDTCounterValueOfUnit = ExpenseUnitUsageHistory.GetCounterValueAndUsageOfUnits(fEntityID, GroupId,
                                                   AppMainForm.ApplicationConnection.ConnectionString)

            grdUsages.DataSource = fDTCounterValueOfUnit

            ' Setting the focused row again after the new DataSource puts the user back on the
            ' same row index, for example row 3 stays row 3 when the next card is shown.
            GridViewUsages.FocusedRowHandle = myGridFocusedRowHandle


        Catch ex As Exception
            XtraMessageBox.Show(String.Format(str_ErrorInLoadingX, str_MainData, ex.Message),
                               str_CostsAndPayments, MessageBoxButtons.OK, MessageBoxIcon.Error,
                               MessageBoxDefaultButton.Button1)
        End Try

    End Sub


    ''' <summary>
    ''' Builds one UnitUsageValue per visible grid row and saves them all in one call for the card
    ''' in fEntityID.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim ls As New List(Of UnitUsageValue)
            Dim UnitUsage As UnitUsageValue
            ' RowCount covers the rows the view shows, so rows that a filter hides are not sent.
            For ic As Integer = 0 To GridViewUsages.RowCount - 1
                UnitUsage = New UnitUsageValue
                UnitUsage.UnitID = CInt(GridViewUsages.GetRowCellValue(ic, colUnitId))

                ' An empty counter cell is saved as 0.
                If IsDBNull(GridViewUsages.GetRowCellValue(ic, colCounterNumber)) Then
                    UnitUsage.CounterValue = 0
                Else
                    UnitUsage.CounterValue = Convert.ToDouble(GridViewUsages.GetRowCellValue(ic, colCounterNumber))
                End If

                ' An empty usage cell leaves Usage as the new UnitUsageValue set it, so the saved
                ' usage is not forced to 0.
                If IsDBNull(GridViewUsages.GetRowCellValue(ic, colUsage)) Then
                Else
                    UnitUsage.Usage = Convert.ToDouble(GridViewUsages.GetRowCellValue(ic, colUsage))

                End If

                ls.Add(UnitUsage)
            Next

            'save and update counter value and usage of units 

            ExpenseUnitUsageHistory.SaveCounterValueOfUnits(ls, CostKindId, fEntityID, _
                                                            UserInfo.UserId, _
                                                            AppMainForm.ApplicationConnection.ConnectionString)

            XtraMessageBox.Show(str_SaveSuccessfuly, str_SaveAndAdd,
                                        MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(str_ErrorInLoadingX, str_MainData,
                                                                       ex.Message),
                                                       str_CostsAndPayments, MessageBoxButtons.OK, MessageBoxIcon.Error,
                                                       MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes the window state under a CurrentUser key named by CompanyName. It stores "max" when
    ''' maximized, or else width and height joined by "*", for example "900*600".
    ''' </summary>
    Private Sub optUnitExpenseUsageHistory_FormClosing(sender As Object, e As FormClosingEventArgs) _
        Handles MyBase.FormClosing
        ' CreateSubKey opens the key if it exists and creates it if not, and Using releases the
        ' handle.
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(CompanyName)
            If (Me.WindowState = FormWindowState.Maximized) Then
                regKey.SetValue("optUnitExpenseUsageHistory", "max")
            Else
                regKey.SetValue("optUnitExpenseUsageHistory", String.Format("{0}*{1}",
                                                                            Me.Width,
                                                                            Me.Height))
            End If
        End Using
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Dim answer As DialogResult = XtraMessageBox.Show(str_DoYouWantDeleteCounterAndUsageValue,
                                                       str_DeleteData,
                                                       (MessageBoxButtons.YesNoCancel), MessageBoxIcon.Question,
                                                       MessageBoxDefaultButton.Button3)

        ' Only Yes goes on. No, Cancel and closing the dialog all leave the data as it is, and
        ' Cancel is the default button.
        If Not (answer = DialogResult.Yes) Then

            Exit Sub
        End If

        Try

            ' The id is read again from the focused card instead of trusting fEntityID, so the
            ' delete acts on the card that is visible.
            fEntityID = CInt(CardView1.GetFocusedRowCellValue("شناسه"))
            ExpenseUnitUsageHistory.DeleteSavedCounterValueOfUnits(fEntityID,
                                                            UserInfo.UserId,
                                                            AppMainForm.ApplicationConnection.ConnectionString)
            ' Reloads after the delete so the grid shows what is now stored for this card and
            ' group.
            fDTCounterValueOfUnit = ExpenseUnitUsageHistory.GetCounterValueAndUsageOfUnits(fEntityID, GroupId,
                                                  AppMainForm.ApplicationConnection.ConnectionString)
            grdUsages.DataSource = fDTCounterValueOfUnit

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(str_ErrorInLoadingX, str_MainData,
                                                                       ex.Message),
                                                       str_CostsAndPayments, MessageBoxButtons.OK, MessageBoxIcon.Error,
                                                       MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub btnLoadCounterFromExcel_Click(sender As Object, e As EventArgs) Handles btnLoadCounterFromExcel.Click

        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub

    Private Sub btnLoadUsageFromExcel_Click(sender As Object, e As EventArgs) Handles btnLoadUsageFromExcel.Click

        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub

    Private Sub btnGetExcelFile_Click(sender As Object, e As EventArgs) Handles btnGetExcelFile.Click

        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub

End Class
