Imports System.ComponentModel
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Zenrerix.Core
Imports Zenrerix.Core.Interfaces

''' <summary>
''' A user control that lets the user pick a person by integer ID from a search lookup editor bound
''' to AppEntity.Persons, and optionally add a new person through a dialog. LoadData must run before
''' the editor can list anyone. A change in the editor updates EditValue and PersonName and then
''' raises EditValueChanged. Setting EditValue from outside pushes the value into the editor only
''' when it differs. CanAdd, CanClear and ReadOnly reshape the editor's buttons.
''' </summary>
Public Class ContractorSelector
    Public Event EditValueChanged()
    Dim ContractorsDataTable As New DataTable
    ''' <summary>
    ''' Selected person ID, 0 before any selection is made.
    ''' </summary>
    Private m_EditValue As Integer = 0
    Private m_CanAdd As Boolean = True
    ''' <summary>
    ''' Holds the add button while CanAdd is False, so it can be put back at position 0 later.
    ''' </summary>
    Private m_AddButton As EditorButton = Nothing
    Private m_CanClear As Boolean = True
    Private m_ReadOnly As Boolean = False
    Public PersonName As String = ""
    Public Property EditValue() As Integer
        Get
            Return m_EditValue
        End Get
        Set(ByVal Value As Integer)
            m_EditValue = Value
            ' The comparison stops a loop: the editor's change handler calls this setter, and
            ' writing an equal value back is skipped.
            If SearchLookUpEditContractor.EditValue <> m_EditValue Then
                SearchLookUpEditContractor.EditValue = m_EditValue
            End If
        End Set
    End Property

    Public Property CanClear() As Boolean
        Get
            Return m_CanClear
        End Get
        Set(ByVal Value As Boolean)
            m_CanClear = Value
            If Not IsNothing(m_CanClear) Then
                SearchLookUpEditContractor.Properties.ShowClearButton = m_CanClear
            End If
        End Set
    End Property

    Public Property CanAdd() As Boolean
        Get
            Return m_CanAdd
        End Get
        Set(ByVal Value As Boolean)
            m_CanAdd = Value
            If Not IsNothing(m_CanAdd) Then
                If m_CanAdd = False Then
                    If m_AddButton Is Nothing Then
                        ' Takes the add button from index 0. Removing it shifts the remaining
                        ' buttons down, so the action index moves to the last one left; with two
                        ' buttons, it becomes 0.
                        m_AddButton = SearchLookUpEditContractor.Properties.Buttons(0)
                        SearchLookUpEditContractor.Properties.Buttons.RemoveAt(0)
                        SearchLookUpEditContractor.Properties.ActionButtonIndex = SearchLookUpEditContractor.Properties.Buttons.Count - 1
                    End If
                ElseIf m_AddButton IsNot Nothing Then
                    ' Reinserting at the front shifts every other button up by one, so the action
                    ' index is raised to keep pointing at the same button.
                    SearchLookUpEditContractor.Properties.Buttons.Insert(0, m_AddButton)
                    m_AddButton = Nothing
                    SearchLookUpEditContractor.Properties.ActionButtonIndex = SearchLookUpEditContractor.Properties.ActionButtonIndex + 1
                End If
            End If
        End Set
    End Property
    Public Property [ReadOnly]() As Boolean
        Get
            Return m_ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            m_ReadOnly = Value
            If Not IsNothing(m_ReadOnly) Then
                SearchLookUpEditContractor.ReadOnly = m_ReadOnly
                ' Hides every button currently in the editor when read-only and shows them again
                ' when it is not.
                For i = SearchLookUpEditContractor.Properties.Buttons.Count - 1 To 0 Step -1
                    SearchLookUpEditContractor.Properties.Buttons(i).Visible = Not m_ReadOnly
                Next
            End If
        End Set
    End Property
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Also called after a person is added, so the new entry is in the list before it is selected.
    ''' </summary>
    Public Sub LoadData()
        SearchLookUpEditContractor.Properties.DataSource = AppEntity.Persons
    End Sub
    Private Sub SearchLookUpEditContractor_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles SearchLookUpEditContractor.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Using personForm As New mngPeopleAdd
                If personForm.ShowDialog() = DialogResult.OK Then
                    LoadData()
                    ' Setting the editor value fires its change handler, which updates EditValue
                    ' and PersonName and raises this control's event.
                    SearchLookUpEditContractor.EditValue = personForm.PersonID
                End If
            End Using
        End If
    End Sub

    Private Sub SearchLookUpEditContractor_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditContractor.EditValueChanged
        EditValue = CInt(SearchLookUpEditContractor.EditValue)
        PersonName = SearchLookUpEditContractor.Text
        RaiseEvent EditValueChanged()
    End Sub
End Class
