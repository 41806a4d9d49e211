Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' Picker of one dues kind over a SearchLookUpEdit keyed by the kind's ID. 0 means no kind is
''' selected; a cleared editor gives 0.
''' </summary>
Public Class DuesKindSelector
    Public Event EditValueChanged()
    Dim _dtDuesKinds As New DataTable
    Private _editValue As Integer = 0
    Private _readOnly As Boolean = False
    Private _canClear As Boolean = True
    Private _withSystemDuesTypes As Boolean = False

    Public Property EditValue() As Integer?
        Get
            Return _editValue
        End Get
        Set(ByVal value As Integer?)
            Dim oldValue As Integer = _editValue
            _editValue = If(value, 0)
            ' Only a changed value is pushed to the editor, so the editor's own change handler
            ' writing it back stops here.
            If oldValue <> _editValue Then
                SearchLookUpEditDuesKind.EditValue = _editValue
            End If
        End Set
    End Property

    Public Property CanClear As Boolean
        Get
            Return _canClear
        End Get
        Set(ByVal value As Boolean)
            _canClear = value
            SearchLookUpEditDuesKind.Properties.ShowClearButton = _canClear
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return _readOnly
        End Get
        Set(ByVal value As Boolean)
            _readOnly = value
            SearchLookUpEditDuesKind.ReadOnly = _readOnly
            SearchLookUpEditDuesKind.Properties.Buttons(0).Visible = Not _readOnly
        End Set
    End Property

    ''' <summary>
    ''' Also lists the kinds of the dues types the program issues itself. Read by the next LoadData.
    ''' </summary>
    Public Property WithSystemDuesTypes As Boolean
        Get
            Return _withSystemDuesTypes
        End Get
        Set(ByVal value As Boolean)
            _withSystemDuesTypes = value
        End Set
    End Property

    Public Sub LoadData()
        Try
            If Not DesignMode Then
                _dtDuesKinds = DuesKinds.GetDuesKindsAsDataTable(BaseDuesType.All, True, _withSystemDuesTypes, A.l.Connection.ConnectionString)
                SearchLookUpEditDuesKind.Properties.DataSource = _dtDuesKinds
                GridViewDuesKinds.BestFitColumns()

                ' A value set before the rows were loaded is applied again so the editor finds it.
                If _editValue > 0 Then
                    SearchLookUpEditDuesKind.EditValue = _editValue
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SearchLookUpEditDuesKind_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditDuesKind.EditValueChanged
        If IsNothing(SearchLookUpEditDuesKind.EditValue) OrElse IsDBNull(SearchLookUpEditDuesKind.EditValue) Then
            Me.EditValue = 0
        Else
            Me.EditValue = CInt(SearchLookUpEditDuesKind.EditValue)
        End If
        RaiseEvent EditValueChanged()
    End Sub

End Class
