' A user control for picking several units from a grid inside a popup editor. LoadData fills the
' grid with units, either for one group or by passing 0, and hides the group column when fewer
' than two groups exist. Every grid selection change rebuilds the list of selected unit codes,
' writes their count into the popup text and raises EditValueChanged. EditValue exposes that list,
' so selections only mean something after LoadData has filled the grid.
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccessDBSpecific
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class MultiUnitSelector
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Raised after each selection change, once the new list of codes is in place.
    ''' </summary>
    Public Event EditValueChanged()
    Private uTable As DataTable = New DataTable()
    Private SelectedValue As List(Of Integer) = New List(Of Integer)
    Private SelectedGroupId As Integer = 0
    Private NumOfGroup As Integer = 0

    ''' <summary>
    ''' يک ليست از کد واحد های انتخابی توسط کاربر
    ''' </summary>
    Public ReadOnly Property EditValue As List(Of Integer)
        Get
            ' Returns the current list object; the selection handler swaps in a new list, so a
            ' reference kept by a caller does not follow later changes.
            Return SelectedValue
        End Get
    End Property

    Public Sub LoadData(ByVal GroupId As Integer)
        Try
            If DesignMode = False Then
                '-------------------------------------------------------------------------------------------------
                SelectedGroupId = GroupId
                ' The group count is only used below to decide whether the group column is worth
                ' showing.
                NumOfGroup = Groups.GetGroups(AppSettings.ConnectionString, 0).Count

                If GroupId > 0 Then
                    uTable = Units.GetUnitsAsDataTable(GroupId, AppSettings.ConnectionString, True, EmptyStatus.All)
                Else
                    ' Any GroupId of zero or below is passed on as 0.
                    uTable = Units.GetUnitsAsDataTable(0, AppSettings.ConnectionString, True, EmptyStatus.All)
                End If

                '-------------------------------------------------------------------------------------------------
                grdUnits.DataSource = uTable
                If NumOfGroup < 2 Then colGroup.Visible = False
                grdviewUnit.BestFitColumns()

                '-------------------------------------------------------------------------------------------------
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub PopupContainerEditSelectedUnits_ClosedPopup(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopupContainerEditSelectedUnits.Closed
        Try
            If DesignMode = False Then
                ' Shows the count followed by the word for unit, e.g. three selected rows give "3
                ' واحد ".
                PopupContainerEditSelectedUnits.Text = Me.SelectedValue.Count & " واحد "
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub btnSelectAllDues_Click(sender As Object, e As EventArgs) Handles btnSelectAllUnits.Click
        ' Selecting or clearing all rows fires SelectionChanged, which rebuilds EditValue.
        grdviewUnit.SelectAll()
    End Sub

    Private Sub btnDeSelectAllDues_Click(sender As Object, e As EventArgs) Handles btnDeSelectAllUnits.Click
        grdviewUnit.ClearSelection()
    End Sub

    Private Sub grdviewSelectedDues_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles grdviewUnit.SelectionChanged
        Try
            ' A fresh list is built from the grid's selected rows each time rather than updated
            ' incrementally.
            Me.SelectedValue = New List(Of Integer)
            Dim selectedRowIndex() As Integer = grdviewUnit.GetSelectedRows()
            For Each rowIndex As Integer In selectedRowIndex
                ' The unit code is read from the "کد واحد" column and converted with CInt.
                Me.SelectedValue.Add(CInt(grdviewUnit.GetRowCellValue(rowIndex, "کد واحد")))
            Next
            PopupContainerEditSelectedUnits.Text = Me.SelectedValue.Count & " واحد "
            RaiseEvent EditValueChanged()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class
