' Lists the units of a chosen group in an editable DevExpress grid and, for the focused row, shows
' owner, tenant and asset details and fills a combo with the groups returned for that row's group
' id. Choosing a group in GroupSelector1 reloads the grid through LoadUnitData, and each change of
' the focused row rebuilds the details list and the combo. The unit detail dialog opens from a
' button or a double-click, sized from a width and height stored in the registry, and the form
' writes its own size under another registry name when it closes. Grid edits are checked per cell
' and per row, and a committed row sets needSave.
Imports System.ComponentModel
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Microsoft.Win32

Public Class mngUnit
    ''' <summary>
    ''' Set to True each time the grid commits an edited row.
    ''' </summary>
    Dim needSave As Boolean = False
    ''' <summary>
    ''' Holds the rows bound to grdUnits and is replaced by a new table on every load.
    ''' </summary>
    Private DataTable As New DataTable
    ''' <summary>
    ''' گزینش نمایه های گروه
    ''' </summary>
    Private Sub LoadUnitData()
        Try
            ' A group id above zero loads that group's units; zero or less passes 0 instead, so
            ' EditValue 3 gives group 3 and -1 gives 0.
            If Me.GroupSelector1.EditValue > 0 Then
                DataTable = Units.GetUnitsAsDataTable(Me.GroupSelector1.EditValue, ActiveDatabase.ConnectionString, True, EmptyStatus.All)
            Else
                DataTable = Units.GetUnitsAsDataTable(0, ActiveDatabase.ConnectionString, True, EmptyStatus.All)
            End If
            grdUnits.DataSource = DataTable
            grdviewUnit.BestFitColumns()
            ' Rolls every row back to its last accepted state, so the newly bound table starts
            ' with no pending edits.
            DataTable.RejectChanges()
        Catch ex As Exception
            ' On failure the grid keeps whatever source it had before.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(i.ErrorInDatabase, i.Reason, ex.Message), i.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub mngUnit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a setting equal to i.True turns the auto filter row on; any other text, including
        ' an empty value, hides it.
        Dim s As String = A.l.SettingValue(i.GetAutoFilter, i.Registery)
        If s = i.True Then
            grdviewUnit.OptionsView.ShowAutoFilterRow = True
        Else
            grdviewUnit.OptionsView.ShowAutoFilterRow = False
        End If
        Me.GroupSelector1.LoadData(True, True, 0, False)
        ' Called directly with Nothing arguments, which the handler never reads, so the details
        ' list and combo match the focused row, or are cleared if the grid is empty, when the form
        ' opens.
        grdviewUnit_FocusedRowObjectChanged(Nothing, Nothing)

    End Sub

    Private Sub grdviewUnit_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewUnit.FocusedRowObjectChanged
        If grdviewUnit.RowCount > 0 Then
            ' The focused row's group id is passed to Groups.GetGroups below to build the combo.
            Dim selectedGroupId As Integer = CInt(grdviewUnit.GetFocusedRowCellValue(colGroupId))
            lAddInfo(CInt(grdviewUnit.GetFocusedRowCellValue(colId)))
            txtNewNumber.Text = CStr(grdviewUnit.GetFocusedRowCellValue(colUnitName))
            Dim groupList As List(Of Group) = Groups.GetGroups(ActiveDatabase.ConnectionString, selectedGroupId)
            ' Items and text are cleared first so entries from the previous row do not pile up.
            cmbNewGroups.Properties.Items.Clear()
            cmbNewGroups.ResetText()
            For i As Integer = 0 To groupList.Count - 1
                Dim groupItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                groupItem.Description = groupList(i).Name
                groupItem.Value = groupList(i).Id
                Me.cmbNewGroups.Properties.Items.Add(groupItem)
            Next

        Else
            ListBoxControlUnitInfo.Items.Clear()
            cmbNewGroups.Properties.Items.Clear()

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the details list in three lines: owner, tenant and asset count. Exceptions are
    ''' swallowed, so the list may stay partly filled.
    ''' </summary>
    Private Sub lAddInfo(id As Integer)
        Try
            ListBoxControlUnitInfo.Items.Clear()
            Dim owner As List(Of Person) = Persons.GetPersonsOfUnit(id, ActiveStatus.Active, OwnerStatus.Owner, ActiveDatabase.ConnectionString)
            ' A name is shown only when exactly one active owner exists; with two owners the count
            ' is 2 and the not-defined text appears. Line breaks in the name become spaces to keep
            ' one line per entry.
            If owner.Count = 1 Then
                ListBoxControlUnitInfo.Items.Add(i.OwnerOfUnit & owner(0).Name.Replace(vbCrLf, " "))
            Else
                ListBoxControlUnitInfo.Items.Add(i.OwnerOfUnit_NotDefined)
            End If
            Dim tenants As List(Of Person) = Persons.GetPersonsOfUnit(id, ActiveStatus.Active, OwnerStatus.Tenant, ActiveDatabase.ConnectionString)
            If tenants.Count = 1 Then
                ListBoxControlUnitInfo.Items.Add(i.TORofUnit & tenants(0).Name.Replace(vbCrLf, " "))
            Else
                ListBoxControlUnitInfo.Items.Add(i.TORofUnit_NotDefined)
            End If
            ' The asset count is shown after fixed text, and an empty collection shows fixed text
            ' without a number.
            Dim assets As EntityCollection(Of UnitAssetEntity) = UnitAssets.GetUnitAssets(id, -1, ActiveDatabase.ConnectionString)
            If assets.Count > 0 Then
                ListBoxControlUnitInfo.Items.Add("دارایی ها: " & assets.Count)
            Else
                ListBoxControlUnitInfo.Items.Add("دارایی ها: ندارد")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This button and the other handlers that only call ShowMessageOfDemoVersion change no data in
    ''' this form.
    ''' </summary>
    Private Sub btnChangeGroup_Click(sender As Object, e As EventArgs) Handles btnChangeGroup.Click
        ShowMessageOfDemoVersion()

    End Sub

    Private Sub btnChangeUnitNo_Click(sender As Object, e As EventArgs) Handles btnChangeUnitNo.Click
        ShowMessageOfDemoVersion()

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The print title joins fixed text with the name of the selected group.
        PrintControl(grdUnits, "لیست نمایه های " & Me.GroupSelector1.GetSelectedGroupName, 100, True)
    End Sub

    Private Sub btnAddNewUnit_Click(sender As Object, e As EventArgs) Handles btnAddNewUnit.Click
        ShowMessageOfDemoVersion()

    End Sub

    Private Sub BtnDeleteUnit_Click(sender As Object, e As EventArgs) Handles BtnDeleteUnit.Click
        ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnViewEdit_Click(sender As Object, e As EventArgs) Handles btnViewEdit.Click
        Try
            ' With no focused row, the later CInt fails and the silent Catch ends the click.
            Dim uId As String = Me.grdviewUnit.GetFocusedRowCellDisplayText(Me.colId)
            Using dlg As New mngUnitInfo
            Dim sv As String = ""
            ' CreateSubKey opens the key under HKEY_CURRENT_USER, creating it if absent.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(i.SoftwareRegKey)
                sv = CStr(key.GetValue(i.mngUnitInfoSizeRegName))
            End Using

            ' A stored value of width, separator, height, e.g. 800, separator, 600, sets width 800
            ' and height 600. The maximize marker or an empty value leaves the dialog's own size.
            ' A value without the separator makes Substring throw, which the Catch absorbs.
            If Not sv = i.MaximizeRegval And Not sv = "" Then
                dlg.WindowState = FormWindowState.Normal
                dlg.Width = CInt(sv.Substring(0, sv.IndexOf(i.SVSeperator)))
                dlg.Height = CInt(sv.Substring(sv.IndexOf(i.SVSeperator) + 1))
            End If

            dlg.UnitId = CInt(uId)
            dlg.ShowDialog()
            ' Only the details list is refreshed after the dialog closes; the grid rows are not
            ' reloaded.
            lAddInfo(CInt(uId))
            End Using

        Catch ex As Exception

        End Try

    End Sub

    Private Sub grdviewUnit_DoubleClick(sender As Object, e As EventArgs) Handles grdviewUnit.DoubleClick
        ' A double-click takes the same path as the view/edit button, including its error
        ' handling.
        Me.btnViewEdit.PerformClick()
    End Sub

    Private Sub grdviewUnit_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdviewUnit.ValidateRow
        ' All four columns are checked, so one row can show several column errors at once.
        If IsDBNull(Me.grdviewUnit.GetRowCellValue(e.RowHandle, Me.colstage)) Then
            e.Valid = False
            Me.grdviewUnit.SetColumnError(Me.colstage, i.ErrorColumnCanNotEmpty)
        End If
        If IsDBNull(Me.grdviewUnit.GetRowCellValue(e.RowHandle, Me.colMetraj)) Then
            e.Valid = False
            Me.grdviewUnit.SetColumnError(Me.colMetraj, i.ErrorColumnCanNotEmpty)
        End If
        If IsDBNull(Me.grdviewUnit.GetRowCellValue(e.RowHandle, Me.colNoCharge)) Then
            e.Valid = False
            Me.grdviewUnit.SetColumnError(Me.colNoCharge, i.ErrorColumnCanNotEmpty)
        End If
        If IsDBNull(Me.grdviewUnit.GetRowCellValue(e.RowHandle, Me.colIsEmpty)) Then
            e.Valid = False
            Me.grdviewUnit.SetColumnError(Me.colIsEmpty, i.ErrorColumnCanNotEmpty)
        End If
    End Sub

    Private Sub grdviewUnit_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdviewUnit.ValidatingEditor
        ' Any non-empty value passes at once. Null, DBNull or empty text is refused only in the
        ' four columns below, and other columns accept it.
        If Not IsDBNull(e.Value) And Not IsNothing(e.Value) Then
            If (e.Value.ToString).Length > 0 Then
                Exit Sub
            End If
        End If


        ' Columns are matched by their Name text, so renaming one of these column objects silently
        ' drops its check.
        Select Case Me.grdviewUnit.FocusedColumn.Name
            Case "colstage"
                e.Valid = False
                e.ErrorText = i.ErrorColumnCanNotEmpty
            Case "colMetraj"
                e.Valid = False
                e.ErrorText = i.ErrorColumnCanNotEmpty
            Case "colNoCharge"
                e.Valid = False
                e.ErrorText = i.ErrorColumnCanNotEmpty
            Case "colIsEmpty"
                e.Valid = False
                e.ErrorText = i.ErrorColumnCanNotEmpty
        End Select
    End Sub

    Private Sub GridviewUnit_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdviewUnit.RowUpdated
        needSave = True
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        ShowMessageOfDemoVersion()
    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ' The grid is enabled before each reload so it can be used once a group is chosen.
        Me.grdUnits.Enabled = True
        LoadUnitData()
    End Sub

    Private Sub mngUnit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stores the maximize marker, or the width and height joined by the separator, e.g. 1024
        ' and 768 become 1024, separator, 768. This uses the same layout that btnViewEdit reads
        ' for the dialog.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(i.SoftwareRegKey)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue(i.mngUnitSizeRegName, i.MaximizeRegval)

            Else
                key.SetValue(i.mngUnitSizeRegName, Me.Width & i.SVSeperator & Me.Height)
            End If
        End Using
    End Sub
End Class
