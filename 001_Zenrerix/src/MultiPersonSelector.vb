' A user control for picking several persons from a grid shown in a popup editor, exposing the
' chosen IDs. LoadData must run first to bind the person table. Each grid selection change,
' including those from the select-all and clear buttons, rebuilds EditValue from the selected
' rows. It then rewrites the popup text with the count and raises EditValueChanged.
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data

Public Class MultiPersonSelector

#Region "Declarations"

    Private tblPersons As New DataTable
    ''' <summary>
    ''' Replaced by a new list on every selection change, so a reference obtained earlier keeps the
    ''' old selection.
    ''' </summary>
    Private _EditValue As New List(Of Integer)


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
#End Region


#Region "Properties"

    Public Event EditValueChanged()

    ''' <summary>
    ''' Returns the current list itself, not a copy.
    ''' </summary>
    Public ReadOnly Property EditValue As List(Of Integer)
        Get
            Return Me._EditValue
        End Get
    End Property

#End Region


#Region "Public Methods"
    Public Sub LoadData()
        Try
            If Me.DesignMode = False Then
                ' The shared table is fetched only while the cache is empty, so later loads in any
                ' instance reuse it.
                If IsNothing(ApplicationStartUp.GlobalPersonsWithUnits) Then ApplicationStartUp.GlobalPersonsWithUnits = Global.Zenrerix.Core.Access.PersonUnit.GetPersonsWithUnits(False, "", A.l.Connection.ConnectionString, 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False, 0, False)
                ' A copy is bound so this grid's changes do not alter the shared cached table.
                tblPersons = ApplicationStartUp.GlobalPersonsWithUnits.Copy
                grdPersons.DataSource = tblPersons
                grdviewPersons.BestFitColumns()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region


#Region "Events"
    Private Sub btnSelectAllPersons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectAllPersons.Click
        grdviewPersons.SelectAll()
    End Sub

    Private Sub btnDeSelectAllPersons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeSelectAllPersons.Click
        Me.grdviewPersons.ClearSelection()
    End Sub

    Private Sub PopupContainerEditSelectedPersons_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopupContainerEditSelectedPersons.Closed
        Try
            ' Recomputes the caption from the current count.
            If Me.DesignMode = False Then Me.PopupContainerEditSelectedPersons.Text = _EditValue.Count & " شخص انتخاب شده است"
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub grdviewPersons_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grdviewPersons.SelectionChanged
        Try
            _EditValue = New List(Of Integer)
            ' For example, three selected rows give three IDs and a caption starting with 3.
            Dim selectedrows As Integer() = grdviewPersons.GetSelectedRows()
            For Each selectedrow As Integer In selectedrows
                _EditValue.Add(CInt(grdviewPersons.GetRowCellValue(selectedrow, "شناسه")))
            Next
            Me.PopupContainerEditSelectedPersons.Text = _EditValue.Count & " شخص انتخاب شده است"

            RaiseEvent EditValueChanged()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

End Class
