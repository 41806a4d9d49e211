''' <summary>
''' Wraps the cmbGroups image combo box as a group picker that keeps its own integer value and
''' re-raises the combo's change events to the host.
''' </summary>
Public Class GroupSelector
    Public Event EditValueChanged()
    Public Event EditValueChanging()

    ''' <summary>
    ''' Holds the selected group id, starting at 0. EditValue and the combo's change handler keep it
    ''' in step with cmbGroups.
    ''' </summary>
    Private fEditValue As Integer = 0
    Private fReadOnly As Boolean = False
    ''' <summary>
    ''' Holds the number of groups the last LoadData call fetched, and is 1 until then.
    ''' </summary>
    Private fGroupsCount As Integer = 1

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub cmbGroups_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGroups.EditValueChanged
        ' Copies the combo value in before raising the event so handlers read the new id. The
        ' setter then sees no difference, so it does not write back to the combo.
        Me.EditValue = cmbGroups.EditValue
        RaiseEvent EditValueChanged()
    End Sub

    Private Sub cmbGroups_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles cmbGroups.EditValueChanging
        RaiseEvent EditValueChanging()
    End Sub

    ''' <summary>
    ''' The setter writes to cmbGroups only when the value differs, so setting 5 while it is already
    ''' 5 leaves the combo untouched.
    ''' </summary>
    Public Property EditValue() As Integer
        Get
            Return Me.fEditValue
        End Get
        Set(ByVal value As Integer)
            Dim fChanged As Integer = fEditValue
            Me.fEditValue = value

            If fChanged <> fEditValue Then
                cmbGroups.EditValue = fEditValue
            End If

        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return Me.fReadOnly
        End Get
        Set(ByVal value As Boolean)
            Dim fChanged As Integer = fReadOnly
            Me.fReadOnly = value

            If Not IsNothing(Me.fReadOnly) Then
                cmbGroups.ReadOnly = Me.fReadOnly
                ' Hides every editor button in read-only mode so the drop-down cannot be opened,
                ' and shows them again otherwise.
                For i As Integer = cmbGroups.Properties.Buttons.Count - 1 To 0 Step -1
                    cmbGroups.Properties.Buttons(i).Visible = Not Me.fReadOnly
                Next
            End If

        End Set
    End Property

    ''' <summary>
    ''' Appends items to whatever the combo already holds, so it expects an empty list.
    ''' </summary>
    Public Sub LoadData(ByVal WithAllGroupsItem As Boolean, ByVal WithoutComplexIfHasMoreGroup As Boolean, _
                        Optional ByVal ExcludedGroupID As Integer = 0, Optional ByVal WithBlankItem As Boolean = False)
        Try
            ' Skips fetching groups while the control is in the designer.
            If Not Me.DesignMode Then
                Dim Groups As List(Of Zenrerix.Core.Access.Group) = Zenrerix.Core.Access.Groups.GetGroups(A.l.Connection.ConnectionString, ExcludedGroupID)
                Me.fGroupsCount = Groups.Count

                If WithBlankItem Then
                    Dim _item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    _item.Description = ""
                    _item.Value = -1

                    Me.cmbGroups.Properties.Items.Add(_item)
                End If

                If Groups.Count > 1 And WithAllGroupsItem Then
                    Dim _item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    _item.Description = "کل گروه ها"
                    _item.Value = 0

                    Me.cmbGroups.Properties.Items.Add(_item)
                End If

                For i As Integer = 0 To Groups.Count - 1

                    ' With three groups and WithoutComplexIfHasMoreGroup set, group id 1 is left
                    ' out. With a single group it is always listed.
                    If Groups(i).Id > 1 Or Groups.Count = 1 Or Not WithoutComplexIfHasMoreGroup Then
                        Dim _item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                        _item.Description = Groups(i).Name
                        _item.Value = Groups(i).Id

                        Me.cmbGroups.Properties.Items.Add(_item)
                    End If
                Next

                If Groups.Count = 1 Then
                    cmbGroups.SelectedIndex = 0
                End If

                ' Later assignments override earlier ones. With two groups and both extra items
                ' requested, a prior EditValue of 4 is first restored, then replaced by 0 and
                ' finally by -1, so the blank item wins.
                If Me.EditValue > 0 Then
                    Me.cmbGroups.EditValue = EditValue
                ElseIf Not WithoutComplexIfHasMoreGroup Then
                    Me.cmbGroups.EditValue = 1
                End If

                If Groups.Count > 1 Then
                    If WithAllGroupsItem Then
                        Me.cmbGroups.EditValue = 0
                    End If

                    If WithBlankItem Then
                        Me.cmbGroups.EditValue = -1
                    End If
                End If

            End If
        Catch ex As Exception
            ' Callers receive a plain Exception that carries only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub


    Public Function GetSelectedGroupName()
        Return cmbGroups.Text
    End Function

    ''' <summary>
    ''' Counts every fetched group, including any left out of the list.
    ''' </summary>
    Public Function GetGroupsCount()

        Return Me.fGroupsCount
    End Function


    ''' <summary>
    ''' The index runs over all combo items, so the blank and all-groups entries come first when
    ''' present.
    ''' </summary>
    Public Sub SelectItem(ByVal Index As Integer)
        cmbGroups.SelectedIndex = Index
    End Sub
End Class
