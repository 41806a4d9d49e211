Imports Zenrerix.Core.Access

''' <summary>
''' Picker of one of a person's periods in a unit (a PersonUnit row) over a SearchLookUpEdit keyed
''' by the period's ID. 0 means none is selected; a cleared editor gives 0.
''' </summary>
Public Class PersonUnitSelector
    Public Event EditValueChanged()
    Dim _dtPersonUnits As New DataTable
    Private _editValue As Integer = 0
    Private _readOnly As Boolean = False
    Private _canClear As Boolean = True

    Public Property EditValue As Integer
        Get
            Return _editValue
        End Get
        Set(ByVal value As Integer)
            Dim oldValue As Integer = _editValue
            _editValue = value
            ' Only a changed value is pushed to the editor, so the editor's own change handler
            ' writing it back stops here.
            If oldValue <> _editValue Then
                SearchLookUpEditPersonUnit.EditValue = _editValue
            End If
        End Set
    End Property

    Public Property CanClear As Boolean
        Get
            Return _canClear
        End Get
        Set(ByVal value As Boolean)
            _canClear = value
            SearchLookUpEditPersonUnit.Properties.ShowClearButton = _canClear
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return _readOnly
        End Get
        Set(ByVal value As Boolean)
            _readOnly = value
            SearchLookUpEditPersonUnit.ReadOnly = _readOnly
            SearchLookUpEditPersonUnit.Properties.Buttons(0).Visible = Not _readOnly
        End Set
    End Property

    ''' <summary>
    ''' Lists the person's periods in units, ended ones too; person 0 lists none.
    ''' </summary>
    Public Sub LoadData(ByVal PersonId As Integer)
        Try
            If Not DesignMode Then
                _dtPersonUnits = PersonUnit.GetUnitsOfPerson(PersonId, A.l.Connection.ConnectionString, 0, False)
                SearchLookUpEditPersonUnit.Properties.DataSource = _dtPersonUnits
                GridViewPersonUnits.BestFitColumns()

                ' A value set before the rows were loaded is applied again so the editor finds it.
                If _editValue > 0 Then
                    SearchLookUpEditPersonUnit.EditValue = _editValue
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SearchLookUpEditPersonUnit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditPersonUnit.EditValueChanged
        If IsNothing(SearchLookUpEditPersonUnit.EditValue) OrElse IsDBNull(SearchLookUpEditPersonUnit.EditValue) Then
            Me.EditValue = 0
        Else
            Me.EditValue = CInt(SearchLookUpEditPersonUnit.EditValue)
        End If
        RaiseEvent EditValueChanged()
    End Sub

End Class
