' A form for entering recurring costs. Picking a date loads that date's recurring-cost rows into
' an editable grid, and Insert turns every row into a cost record dated with the picked date,
' saved in one batch. The lookup editors for the grid columns are filled on load. The form records
' its window size on closing. The manage button opens a second form and then reloads the grid.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccess.ConcreteTypes
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class optRecurringCostsInsert
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub optRecurringCostsInsert_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The auto-filter row is shown only when the stored grid filter setting equals the active
        ' mode.
        If A.l.SettingValue(My.Language.GridFilterMode, My.Language.DefaultFilterMode) = My.Language.ActiveFilterMode Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        Dim dtCostKinds As DataTable = CostKinds.GetCostKindsAsDataTable("", "", ExpenseType.Cost, ConnectionInfo.ConnectionString)
        RepositoryItemSearchLookUpEditExp.DataSource = dtCostKinds
        RepositoryItemSearchLookUpEditContractor.DataSource = Contractors
        'Projects Load
        Dim dtProject As DataTable = Projects.LoadProjects(ConnectionInfo.ConnectionString)
        RepositoryItemSearchLookUpEditProject.DataSource = dtProject
        'Groups Load
        Dim groupList As List(Of Group) = Groups.GetGroups(ConnectionInfo.ConnectionString, 0)
        ' Each group becomes a combo item whose value is its Id and whose description is its Name,
        ' so the grid shows names while the cells hold ids.
        For i As Integer = 0 To groupList.Count - 1
            Dim cmbGroups As New ImageComboBoxItem
            cmbGroups.Description = groupList(i).Name
            cmbGroups.Value = groupList(i).Id
            RepositoryItemImageComboBoxGroup.Items.Add(cmbGroups)
        Next
    End Sub
    ''' <summary>
    ''' Starts empty and is replaced by each LoadCosts call. It is the grid's data source, so edits
    ''' made in the grid land in its rows, which Insert then reads.
    ''' </summary>
    Private Dt As New DataTable
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' Inserting is refused once the stored count reaches 30, before any row is examined.
        If CostsAndPayments.GetCount(ConnectionInfo.ConnectionString) >= 30 Then
            Dim dialog As DialogResult = XtraMessageBox.Show(My.Language.MaxRow, My.Language.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return
        End If
        ' Until a date has been picked, Dt is still the empty initial table, so this message
        ' appears.
        If Dt.Rows.Count = 0 Then
            Dim dialog As DialogResult = XtraMessageBox.Show(My.Language.NotEnteredValue, My.Language.NoValue, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        End If
        Try
            Dim Lst As New ArrayList
            ' The whole list is built before BatchInsert is called. If a cell fails to convert,
            ' for example a DBNull Amount, the Catch runs and this click saves nothing.
            For i As Integer = 0 To (Dt.Rows.Count - 1)
                Dim CostKindID As Integer = Dt.Rows(i).Item("CostKindId")
                Dim Amount As Double = Dt.Rows(i).Item("Amount")
                Dim obj As New CostEntity
                obj.GroupId = CInt(Dt.Rows(i).Item("GroupId"))
                ' Every row gets the same date, the text shown in the date picker at the moment
                ' Insert is clicked.
                obj.CostDate = PersianDatePickerInsertDate.PersianText.Text
                obj.CostKindId = CostKindID
                ' CLng rounds half to even, so 12.5 is stored as 12 and 13.5 as 14.
                obj.Amount = CLng(Amount)
                obj.MoneyT = CLng(0)
                ' Comment, Contractor and ProjectId are optional. A DBNull cell leaves that
                ' property unset on the entity.
                If Not IsDBNull(Dt.Rows(i).Item("Comment")) Then obj.Comment = CStr(Dt.Rows(i).Item("Comment"))
                If Not IsDBNull(Dt.Rows(i).Item("Contractor")) Then obj.Contractor = DirectCast(Dt.Rows(i).Item("Contractor"), Integer?)
                If Not IsDBNull(Dt.Rows(i).Item("ProjectId")) Then obj.ProjectId = DirectCast(Dt.Rows(i).Item("ProjectId"), Integer?)
                Lst.Add(obj)
            Next
            CostsAndPayments.BatchInsert(Lst, CurrentUserId, ConnectionInfo.ConnectionString)
            Dim dialog As DialogResult = XtraMessageBox.Show(My.Language.AddedToDataBase, My.Language.InsertOK, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Dim dialog As DialogResult = XtraMessageBox.Show(String.Format(My.Language.Message2, My.Language.Error1, ex.Message), My.Language.Error2, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub LoadCosts(ByVal FromDate As String)
        Try
            ' Any grid edits not yet inserted are discarded, because the table is replaced rather
            ' than merged.
            Dt = RecurringCosts.List(FromDate, ConnectionInfo.ConnectionString)
            GridControl1.DataSource = Dt
            GridView1.BestFitColumns()
        Catch ex As Exception
            Dim dialog As DialogResult = XtraMessageBox.Show(String.Format(My.Language.Message2, My.Language.Error1, ex.Message), My.Language.Error2, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Each change of the picked date reloads the grid for that date.
    ''' </summary>
    Private Sub PersianDatePickerInsertDate_DateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PersianDatePickerInsertDate.DateChanged
        LoadCosts(Me.PersianDatePickerInsertDate.PersianText.Text)
    End Sub

    Private Sub optRecurringCostsInsert_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A maximized window stores the Maximize marker instead of its size, so the normal-state
        ' width and height are not overwritten with maximized dimensions.
        If Me.WindowState = FormWindowState.Maximized Then
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(My.Language.CurrentUserRegPath)
            Dim WinSize As String = My.Language.Maximize
            regKey.SetValue(My.Language.optRecurringCostsInsertFormSize, WinSize)
            regKey.Close()
        Else
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(My.Language.CurrentUserRegPath)
            ' The size text is built from the SizeFormat pattern and saved under this form's own
            ' value name.
            Dim WinSize As String = String.Format(My.Language.SizeFormat, Me.Width, Me.Height)
            regKey.SetValue(My.Language.optRecurringCostsInsertFormSize, WinSize)
            regKey.Close()
        End If
    End Sub

    Private Sub btnManage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManage.Click
        Try
            Dim Frm As New mngRecurringCosts
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(My.Language.CurrentUserRegPath)
            ' Reads the value stored under optReccuringCostsFormSize. If it is absent, GetValue
            ' returns Nothing, which VB string comparison treats as equal to "", so the check
            ' below skips resizing.
            Dim WinSize As String = regKey.GetValue(My.Language.optReccuringCostsFormSize)
            regKey.Close()
            If WinSize <> My.Language.Maximize And WinSize <> "" Then
                Frm.WindowState = FormWindowState.Normal
                ' The text before the first splitter is the width and the text after it is the
                ' height. For example, for "800" plus the splitter plus "600", IndexOf gives 3,
                ' Substring(0, 3) yields 800 and Substring(4) yields 600.
                Frm.Width = CInt(WinSize.Substring(0, WinSize.IndexOf(My.Language.VirgoolSplitter)))
                Frm.Height = CInt(WinSize.Substring(WinSize.IndexOf(My.Language.VirgoolSplitter) + 1))
            End If
            Frm.ShowDialog()
            Frm.Dispose()
            ' Runs after the modal dialog closes, reloading the grid for the date still shown in
            ' the picker.
            Me.LoadCosts(Me.PersianDatePickerInsertDate.PersianText.Text)
        Catch ex As Exception
            Dim dialog As DialogResult = XtraMessageBox.Show(String.Format(My.Language.Message2, My.Language.Error1, ex.Message), My.Language.Error2, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
