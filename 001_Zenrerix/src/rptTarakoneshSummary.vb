' Builds a one-row-per-account summary from the transaction report and shows it in grdResult,
' which can be printed or exported to Excel. btnCalc_Click runs Reporting.TransactionsReport once
' for each account with the chosen date range, cheque-date mode and internal-transaction switch.
' From each resulting table it copies the first and last msgRemain values and the sums of the
' msgBed and msgBestan columns. The filter switches save their state as user settings and clear
' the grid. Load restores those settings while isFirstRun is True, so the change events it raises
' neither write settings back nor clear anything.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid

Public Class rptTarakoneshSummary

    ''' <summary>
    ''' Stays True until the end of Load, so the Toggled and SelectedIndexChanged handlers skip
    ''' saving settings and ClearGrid while Load sets the controls.
    ''' </summary>
    Private isFirstRun As Boolean = True

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub


#Region "Execution"


    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' The wait dialog is hidden in the Catch before the error box appears, and closed after
        ' the Try block on both the success and error paths.
        Dim tmpWaitForm As New DevExpress.Utils.WaitDialogForm("خواهشمند است کمی درنگ کنید ...", "در حال محاسبه")
        Try
            Dim thisChequeStatus As ChequeStatus
            ' Switch off gives None. Switch on gives DocumentDate for radio index 0 and ChequeDate
            ' for any other index.
            If tsCheckChequeDate.IsOn = False Then
                thisChequeStatus = ChequeStatus.None
            Else
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    thisChequeStatus = ChequeStatus.DocumentDate
                Else
                    thisChequeStatus = ChequeStatus.ChequeDate
                End If
            End If

            Dim ThisAccount As List(Of Account)
            ' The second argument is the negation of the switch: switch on passes False, switch
            ' off passes True.
            If tsWithDisabledAccounts.IsOn = True Then
                ThisAccount = Accounts.GetAccounts(cnn.ConnectionString, False)
            Else
                ThisAccount = Accounts.GetAccounts(cnn.ConnectionString, True)
            End If

            ' Clearing first keeps repeated clicks from adding a second set of rows for the same
            ' accounts.
            ClearGrid()

            For Each item As Account In ThisAccount
                ' The row stores the account Id, which matches the Value of the items Load adds to
                ' RepositoryItemImageComboBoxAccount.
                Dim prevDtr = thisDataSet.Tables(0).NewRow()
                prevDtr(grdcolAccount.FieldName) = item.Id
                Dim dt = Zenrerix.Core.Access.Reporting.TransactionsReport(lngPayDeduction, "تا تاریخ", msgTarikh, msgNumber, msgMowzooh, msgDescription, msgAmount,
                                     msgPayed, False, thisChequeStatus, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text,
                                     "موضوع", lngBed, lngBestan,
                                     msgAccount,
                                     cnn.ConnectionString, item.Id, tsWithInternalTransaction.IsOn, msgRemainTitle,
                                     True, False, True)
                ' If dt has no rows, Rows(0) throws. The Catch then reports the error, and rows
                ' added for earlier accounts stay in the grid.
                prevDtr(grdcolTitle.FieldName) = dt.Rows(0).Item(msgRemain)
                ' The expression is the aggregate name, then the column name in parentheses. The
                ' String.Empty filter includes every row of dt, and an aggregate over no non-null
                ' values returns DBNull.
                prevDtr(grdcolInc.FieldName) = dt.Compute(msgSum & "(" & msgBed & ")", String.Empty)
                prevDtr(grdcolDec.FieldName) = dt.Compute(msgSum & "(" & msgBestan & ")", String.Empty)
                ' Uses the last row, so with a single row both balance columns get the same value.
                prevDtr(grdcolMandeh.FieldName) = dt.Rows(dt.Rows.Count - 1).Item(msgRemain)
                thisDataSet.Tables(0).Rows.Add(prevDtr)
            Next

            GridView1.BestFitColumns()

            ' The start date is saved only when AutoSaveChoices equals msgTrue, and tmpSettingList
            ' is reloaded after the write.
            Dim varTmp As String = GetSettingValue("AutoSaveChoices", msgFalse)
            If varTmp = msgTrue Then
                Settings.SetSettingValue(msgLastSelectedDate, PersianDatePicker1.PersianText.Text, UserInfo.UserId, cnn.ConnectionString)
                tmpSettingList = Settings.GetAllSettingValues(cnn.ConnectionString)
            End If
        Catch ex As Exception
            tmpWaitForm.Hide()
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgErrorFormat, msgZenrerix, ex.Message), msgError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        tmpWaitForm.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Errors while closing the connection are swallowed, so Me.Close always runs.
            If cnn.State = ConnectionState.Open Then
                cnn.Close()
            End If
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

#End Region

#Region "Unusable Events"

    ''' <summary>
    ''' When not in Load, the handler saves the switch state, reloads tmpSettingList and clears
    ''' stale results. The enabling of lciChequeDateType sits outside the check, so it also follows
    ''' the value Load restores.
    ''' </summary>
    Private Sub tsCheckChequeDate_Toggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        If isFirstRun = False Then
            If tsCheckChequeDate.IsOn Then
                Settings.SetSettingValue(msgLastSelectedChequeOrDocumentDateFilterEnabled, msgTrue, UserInfo.UserId, cnn.ConnectionString)
            Else
                Settings.SetSettingValue(msgLastSelectedChequeOrDocumentDateFilterEnabled, msgFalse, UserInfo.UserId, cnn.ConnectionString)
            End If

            tmpSettingList = Settings.GetAllSettingValues(cnn.ConnectionString)

            ClearGrid()
        End If
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub

    Private Sub tsWithInternalTransaction_Toggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsWithInternalTransaction.Toggled
        If isFirstRun = False Then
            If tsWithInternalTransaction.IsOn Then
                Settings.SetSettingValue(msgLastSelectedWithInternalTransactionSetting, msgTrue, UserInfo.UserId, cnn.ConnectionString)
            Else
                Settings.SetSettingValue(msgLastSelectedWithInternalTransactionSetting, msgFalse, UserInfo.UserId, cnn.ConnectionString)
            End If

            tmpSettingList = Settings.GetAllSettingValues(cnn.ConnectionString)

            ClearGrid()
        End If
        ' lciNote is shown only while internal transactions are excluded. This also runs during
        ' Load.
        If tsWithInternalTransaction.IsOn = False Then
            lciNote.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciNote.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is stored as msgDocumentDate and any other index as msgChequeDueDate. Load reads the
    ''' value back with the same mapping.
    ''' </summary>
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If isFirstRun = False Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Settings.SetSettingValue(msgLastSelectedChequeOrDocumentDateFilter, msgDocumentDate, UserInfo.UserId, cnn.ConnectionString)
            Else
                Settings.SetSettingValue(msgLastSelectedChequeOrDocumentDateFilter, msgChequeDueDate, UserInfo.UserId, cnn.ConnectionString)
            End If

            tmpSettingList = Settings.GetAllSettingValues(cnn.ConnectionString)

            ClearGrid()
        End If
    End Sub

#End Region

    Private Sub PersianDatePicker1_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        ' Any change to the start date clears the grid, so its rows always match the dates on
        ' screen.
        ClearGrid()
    End Sub

    Private Sub ClearGrid()
        ' Removes every row of the first table in thisDataSet. The columns stay in place for the
        ' next calculation.
        thisDataSet.Tables(0).Rows.Clear()
    End Sub

    Private Sub PersianDatePicker2_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        ClearGrid()
    End Sub

    Private Sub rptTarakoneshSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The auto-filter row is shown unless the setting is saved as something other than
        ' msgTrue.
        If GetSettingValue("ShowAutoFilterGridRow", msgTrue) = msgTrue Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        Dim varTmp As String
        varTmp = GetSettingValue(msgLastSelectedChequeOrDocumentDateFilterEnabled, msgFalse)
        If varTmp = msgTrue Then
            tsCheckChequeDate.IsOn = True
        Else
            tsCheckChequeDate.IsOn = False
        End If

        varTmp = GetSettingValue(msgLastSelectedChequeOrDocumentDateFilter, msgDocumentDate)
        If varTmp = msgDocumentDate Then
            rdgrpChequeDateType.SelectedIndex = 0
        Else
            rdgrpChequeDateType.SelectedIndex = 1
        End If

        ' With no saved value, the disabled-accounts switch starts on.
        varTmp = GetSettingValue(msgLastSelectedDisabledAccountSetting, msgTrue)
        If varTmp = msgTrue Then
            tsWithDisabledAccounts.IsOn = True
        Else
            tsWithDisabledAccounts.IsOn = False
        End If

        ' With no saved value, internal transactions are included, which also hides lciNote.
        varTmp = GetSettingValue(msgLastSelectedWithInternalTransactionSetting, msgTrue)
        If varTmp = msgTrue Then
            tsWithInternalTransaction.IsOn = True
        Else
            tsWithInternalTransaction.IsOn = False
        End If

        'START DEFAULT DATE
        varTmp = GetSettingValue("AutoSaveChoices", msgFalse)
        If varTmp = msgTrue Then
            ' The fallback value is computed before the lookup, so GetMinimumTransactionDate runs
            ' even when a saved date exists. It uses whatever end date PersianDatePicker2 holds at
            ' this point.
            PersianDatePicker1.PersianText.Text = GetSettingValue(msgLastSelectedDate, Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, cnn))
        Else
            PersianDatePicker1.PersianText.Text = Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, cnn)
        End If

        Try
            RepositoryItemImageComboBoxAccount.Items.Clear()

            ' The combo list is always filled with False as the second argument. This is the same
            ' list btnCalc_Click requests when tsWithDisabledAccounts is on.
            Dim ThisList As List(Of Account) = Accounts.GetAccounts(cnn.ConnectionString, False)
            For i As Integer = 0 To ThisList.Count - 1
                Dim itemComboBoxList As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                itemComboBoxList.Description = ThisList(i).Name
                itemComboBoxList.Value = ThisList(i).Id
                Dim itemIndex As Integer = RepositoryItemImageComboBoxAccount.Items.Add(itemComboBoxList)
            Next
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgErrorFormat, msgZenrerix, ex.Message), msgError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs whether or not the account loading fails, and also closes cnn after its direct
            ' use by GetMinimumTransactionDate above.
            cnn.Close()
        End Try

        ' Set only after every control has been restored, so later user changes are saved.
        isFirstRun = False

    End Sub

    Private Sub tsWithDisabledAccounts_Toggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsWithDisabledAccounts.Toggled
        If isFirstRun = False Then
            If tsWithDisabledAccounts.IsOn Then
                Settings.SetSettingValue(msgLastSelectedDisabledAccountSetting, msgTrue, UserInfo.UserId, cnn.ConnectionString)
            Else
                Settings.SetSettingValue(msgLastSelectedDisabledAccountSetting, msgFalse, UserInfo.UserId, cnn.ConnectionString)
            End If

            tmpSettingList = Settings.GetAllSettingValues(cnn.ConnectionString)

            ClearGrid()
        End If
    End Sub

    Private Sub rptTarakoneshSummary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A maximized window stores only the msgformSizeMaximized marker. Otherwise the current
        ' Width and Height are written through the msgformSizeidthHeigh format string under the
        ' same HKCU key.
        If Me.WindowState = FormWindowState.Maximized Then
            Using sizeKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(msgFormWidthHeigh)
                sizeKey.SetValue(msgformSize, msgformSizeMaximized)
            End Using
        Else
            Using sizeKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(msgFormWidthHeigh)
                sizeKey.SetValue(msgformSize, String.Format(msgformSizeidthHeigh, Me.Width, Me.Height))
            End Using
        End If
    End Sub

    Private Sub DropDownButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownButtonPrint.Click
        Try
            ' The header starts with the saved instance name, or an empty string, followed by
            ' msgZenrerix.
            Dim HeaderText As String = GetSettingValue(msgInstanceName, "") & msgZenrerix
            ' msgShowDisabledAccounts is appended only while the disabled-accounts switch is off.
            If tsWithDisabledAccounts.IsOn = False Then HeaderText &= msgShowDisabledAccounts
            HeaderText &= String.Format(msgReportDateInterval, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)

            ' Passes the grid, the composed header, 100 and False to A.l.ShowPrintPreview. Any
            ' exception it throws ends up in the error box below.
            A.l.ShowPrintPreview(grdResult, HeaderText, 100, False)

        Catch ex As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgErrorFormat, msgZenrerix, ex.Message), msgError, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Exports only when the dialog returns OK. A cancelled dialog writes nothing.
        If Me.SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
