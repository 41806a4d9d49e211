' A user control that wraps a DevExpress SearchLookUpEdit for picking one unit by its integer id.
' LoadData binds a units table for a group to the editor, and the EditValue property and the
' editor's change handler keep the id and the editor in step. CustomDisplayText builds the shown
' caption, adding the group name only when two or more groups exist, and copies the matched row's
' names, empty flag and caption into public fields. CountGroup starts at zero, so captions show
' unit names alone until LoadData has run.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports System.Windows.Forms

Public Class UnitSelector
#Region " Details "

#End Region

    ''' <summary>
    ''' Holds the units table that LoadData binds as the editor's data source.
    ''' </summary>
    Dim dtUnit As New DataTable

    Private _editValue As Integer = 0
    Event EditValueChanged()
    Property EditValue As Integer
        Get
            Return _editValue
        End Get
        Set(value As Integer)
            Dim OldValue = _editValue
            _editValue = value
            ' The comparison stops a loop: the editor's change handler writes the id back here,
            ' finds it unchanged and so does not push it to the editor again.
            If OldValue <> _editValue Then SearchLookUpEditUnits.EditValue = _editValue
        End Set
    End Property
    Property CanClear As Boolean
        Get
            Return _canClear
        End Get
        Set(value As Boolean)
            Dim OldValue = _canClear
            _canClear = value
            If Not IsNothing(_canClear) Then
                SearchLookUpEditUnits.Properties.ShowClearButton = _canClear
            End If
        End Set
    End Property
    Private _readOnly As Boolean = False
    Private _canClear As Boolean = True
    Property [ReadOnly] As Boolean
        Get
            Return _readOnly
        End Get
        Set(value As Boolean)
            Dim OldValue = _readOnly
            _readOnly = value
            If Not IsNothing(_readOnly) Then
                SearchLookUpEditUnits.ReadOnly = _readOnly
                ' Hides the editor's first button while read-only and shows it again otherwise.
                SearchLookUpEditUnits.Properties.Buttons(0).Visible = Not _readOnly
            End If
        End Set
    End Property
    Private GroupId As Integer = 0
    Public Sub LoadData(GroupId As Integer)
        Try
            If Not DesignMode Then

                Me.GroupId = GroupId
                ' The group count decides whether the group column and the group prefix in the
                ' caption are shown.
                CountGroup = Zenrerix.Core.Access.Groups.GetGroups(clsMain.ConnectionString, 0).Count

                dtUnit = Zenrerix.Core.Access.Units.GetUnitsAsDataTable(Me.GroupId, clsMain.ConnectionString, True, Zenrerix.Core.EmptyStatus.All)
                SearchLookUpEditUnits.Properties.DataSource = dtUnit
                If CountGroup < 2 Then
                    grdcolGroup.Visible = False

                End If
                GridViewUnitsSideBar.BestFitColumns()

                ' An id set before any data was bound is applied again here so the editor can
                ' resolve it against the new rows.
                If EditValue > 0 Then
                    SearchLookUpEditUnits.EditValue = EditValue
                End If
            End If
        Catch ex As Exception
            ' Rethrows as a plain Exception that carries only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SearchLookUpEditUnits_EditValueChanged(sender As Object, e As EventArgs) Handles SearchLookUpEditUnits.EditValueChanged
        ' CInt turns a cleared (Nothing) value into 0, which the caption code treats as
        ' unselected; listeners are notified on every editor change.
        EditValue = CInt(SearchLookUpEditUnits.EditValue)

        RaiseEvent EditValueChanged()
    End Sub

    Private Sub SearchLookUpEditUnits_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles SearchLookUpEditUnits.CustomDisplayText
        Try
            If DesignMode Then
                Return
            End If
            Dim selector As SearchLookUpEdit = TryCast(sender, SearchLookUpEdit)
            If IsNothing(selector.EditValue) Then
                e.DisplayText = My.Resources.Caption.str077_unselected
            Else
                ' Ids of zero or below show the unselected caption.
                If selector.EditValue > 0 Then
                    Dim index As Integer = selector.Properties.GetIndexByKeyValue(selector.EditValue)
                    If index > -1 Then
                        Dim view As GridView = TryCast(selector.Properties.View, GridView)
                        Dim dr As DataRow

                        ' The data-source index is mapped to a grid row handle; if that handle is
                        ' not a data row, the row is fetched by its key value.
                        Dim rowHandle As Integer = view.GetRowHandle(index)
                        If view.IsDataRow(rowHandle) Then
                            dr = view.GetDataRow(rowHandle)
                        Else
                            Dim obj As DataRowView = DirectCast(selector.Properties.GetRowByKeyValue(selector.EditValue), DataRowView)
                            dr = obj.Row
                        End If

                        ' With one group the caption is just the unit name; with three groups it
                        ' reads as the group name, a dash, then the unit name.
                        If CountGroup < 2 Then
                            e.DisplayText = CStr(dr(My.Resources.DbColumns.Unit.UnitName))
                        Else
                            e.DisplayText = String.Format("{0} - {1}", dr(My.Resources.DbColumns.Group.GroupName), _
                                        dr(My.Resources.DbColumns.Unit.UnitName))

                        End If

                        ' Rows flagged as empty get a tag added to the caption, and IsEmpty
                        ' records it.
                        If dr(My.Resources.DbColumns.Unit.IsEmpty) = True Then
                            e.DisplayText &= My.Resources.Caption.str214_EmptyTag
                            IsEmpty = True
                        Else
                            IsEmpty = False
                        End If

                        UnitName = dr(My.Resources.DbColumns.Unit.UnitName)
                        GroupName = dr(My.Resources.DbColumns.Group.GroupName)
                    End If
                Else
                    e.DisplayText = My.Resources.Caption.str077_unselected
                End If
            End If


            ' When no row matches the id, the editor's default text is kept and recorded.
            DisplayText = e.DisplayText
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' UnitName, GroupName and IsEmpty are only set when a matching row is found, so otherwise they
    ''' keep the last matched row's values.
    ''' </summary>
    Public UnitName As String = ""
    Public GroupName As String = ""
    Private CountGroup As Integer = 0
    Public IsEmpty As Boolean = False
    Public DisplayText As String = ""
End Class
