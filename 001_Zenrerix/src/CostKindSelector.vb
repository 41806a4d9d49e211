' Wraps a DevExpress SearchLookUpEdit that lists the cost kinds for one expense type and exposes
' the chosen key as an integer EditValue. LoadData must run first. It checks a permission, fills
' the lookup from CostKinds and reapplies any value set beforehand. Values flow both ways: setting
' EditValue pushes the value into the editor, and the editor's change handler copies it back and
' raises EditValueChanged. The ellipsis button opens the cost-kind manager and then reloads the
' list, while CustomDisplayText builds the shown text from the selected row's Kind, Title, Code
' and Comment columns.
Option Explicit On

Imports DevExpress.XtraEditors.Repository
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.Controls

Public Class CostKindSelector
    Public Event EditValueChanged()
    Dim _dtCostKinds As New DataTable
    ''' <summary>
    ''' Zero means no selection; LoadData and CustomDisplayText act only on values above zero.
    ''' </summary>
    Private _editValue As Integer = 0
    Private _read_only As Boolean = False 'sub set readonly
    Private _canClear As Boolean = True
    Private _canManage As Boolean = True
    ''' <summary>
    ''' Stored by LoadData so the ellipsis handler can reload the same list after the manager dialog
    ''' closes.
    ''' </summary>
    Private _expenseType As ExpenseType

    Public Property EditValue() As Integer
        Get
            Return _editValue
        End Get
        Set(ByVal value As Integer)
            ' The comparison stops a loop: writing the editor raises its EditValueChanged, whose
            ' handler sets this property again with the same value, so that second pass writes
            ' nothing back.
            Dim oldValue As Integer = _editValue
            _editValue = value
            If oldValue <> _editValue Then
                SearchLookUpEditCostKind.EditValue = _editValue
            End If
        End Set
    End Property

    Public Property CanClear As Boolean
        Get
            Return _canClear
        End Get
        Set(ByVal value As Boolean)

            Dim oldValue As Integer = _canClear
            _canClear = value

            If Not IsNothing(_canClear) Then
                SearchLookUpEditCostKind.Properties.ShowClearButton = _canClear
            End If
        End Set
    End Property

    Public Property CanManage As Boolean
        Get
            Return _canManage
        End Get
        Set(ByVal value As Boolean)

            Dim oldValue As Integer = _canManage
            _canManage = value

            If Not IsNothing(_canManage) Then
                ' Buttons(0) is the same button that ReadOnly and LoadData also toggle.
                SearchLookUpEditCostKind.Properties.Buttons(0).Visible = _canManage
            End If
        End Set
    End Property
    Public Property [ReadOnly]() As Boolean
        Get
            Return _read_only
        End Get
        Set(ByVal value As Boolean)
            Dim oldValue As Integer = _read_only
            _read_only = value
            If Not IsNothing(_read_only) Then
                SearchLookUpEditCostKind.ReadOnly = _read_only
                SearchLookUpEditCostKind.Properties.Buttons(1).Visible = Not _read_only
                ' Button 0 stays visible only when the control is editable and CanManage allows
                ' it; for example, ReadOnly False with CanManage False keeps it hidden.
                SearchLookUpEditCostKind.Properties.Buttons(0).Visible = Not _read_only And Me._canManage
            End If
        End Set
    End Property

    Public Function GetSelectedCostKindTitle()
        Return SearchLookUpEditCostKind.Text
    End Function

    Public Sub LoadData(ByVal type As ExpenseType)
        Try
            If Not DesignMode Then
                Me._expenseType = type
                ' Without the permission the button is disabled rather than hidden, so CanManage
                ' can still make it visible.
                If Not Security.GetAccess(A.k.UserId, 42, Connection.ConnectionString) Then
                    SearchLookUpEditCostKind.Properties.Buttons(0).Enabled = False
                End If
                ' The returned table replaces the data source on every call, including reloads
                ' after the manager dialog.
                _dtCostKinds = CostKinds.GetCostKindsAsDataTable("", "", type, Connection.ConnectionString)
                SearchLookUpEditCostKind.Properties.DataSource = _dtCostKinds
                GridViewDuesKinds.BestFitColumns()

                ' Reapplies a value set before the data existed so the editor can resolve it to a
                ' row; zero leaves the editor empty.
                If Not IsNothing(EditValue) Then
                    If EditValue > 0 Then
                        SearchLookUpEditCostKind.EditValue = EditValue
                    End If
                End If
            End If
        Catch ex As Exception
            ' Callers receive a plain Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SearchLookUpEditCostKind_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditCostKind.EditValueChanged
        ' The editor value is copied back before the event is raised, so listeners that read
        ' EditValue see the new value.
        Me.EditValue = SearchLookUpEditCostKind.EditValue
        RaiseEvent EditValueChanged()
    End Sub

    Private Sub SearchLookUpEditCostKind_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles SearchLookUpEditCostKind.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            Dim frm As New mngCostKinds
            frm.ShowDialog()
            frm.Dispose()
            ' Reloading picks up kinds that were added or edited in the dialog.
            LoadData(_expenseType)
        End If
    End Sub

    Private Sub SearchLookUpEditCostKind_CustomDisplayText(ByVal sender As Object, ByVal e As CustomDisplayTextEventArgs) Handles SearchLookUpEditCostKind.CustomDisplayText
        If Not DesignMode Then
            Dim selector As DevExpress.XtraEditors.SearchLookUpEdit = TryCast(sender, DevExpress.XtraEditors.SearchLookUpEdit)
            If selector.EditValue > 0 Then
                Dim dataRow As DataRow
                ' The key is mapped to a data source index and then to a grid row handle;
                ' filtering in the view can make that handle something other than a data row,
                ' hence the fallback below.
                Dim rowHandle As Integer = selector.Properties.View.GetRowHandle(selector.Properties.GetIndexByKeyValue(selector.EditValue))
                If selector.Properties.View.IsDataRow(rowHandle) Then
                    dataRow = selector.Properties.View.GetDataRow(rowHandle)
                Else
                    ' Falls back to a lookup in the data source; if the key is not found there,
                    ' the display text is left untouched.
                    Dim row As DataRowView = DirectCast(selector.Properties.GetRowByKeyValue(selector.EditValue), DataRowView)
                    If row Is Nothing Then
                        Exit Sub
                    End If
                    dataRow = row.Row
                End If
                Dim tmpDisplayText As String = ""
                ' Kind 1, 2 or 3 selects a prefix; any other Kind leaves the text as the bare
                ' title.
                Select Case dataRow("Kind")
                    Case 1
                        tmpDisplayText = "ضمیمه ندارد: "
                    Case 2
                        tmpDisplayText = "ضمیمه دارد: "
                    Case 3
                        tmpDisplayText = "آماده بکارگیری از طریق نقاشی یک خط: "
                End Select
                tmpDisplayText &= dataRow("Title")
                ' Code and Comment are joined with an Arabic comma, so Code A1 and Comment rent
                ' give Title (A1،rent); either one alone appears without the comma.
                Dim strComment = ""
                If Not IsNothing(dataRow("Code")) Then
                    If dataRow("Code").ToString.Length > 0 Then
                        strComment = dataRow("Code")
                    End If
                End If
                If Not IsNothing(dataRow("Comment")) Then
                    If dataRow("Comment").ToString.Length > 0 Then
                        If strComment.Length > 0 Then
                            strComment &= "،"
                        End If
                        strComment &= dataRow("Comment")
                    End If
                End If

                If strComment.Length > 0 Then
                    tmpDisplayText &= " (" & strComment & ")"
                End If

                e.DisplayText = tmpDisplayText
            Else
                ' A zero or negative key shows an empty box.
                e.DisplayText = ""
            End If

        Else
            e.DisplayText = ""
        End If
    End Sub

End Class
