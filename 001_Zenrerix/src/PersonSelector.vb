' A user control that wraps a DevExpress SearchLookUpEdit so a user can pick a person by integer
' ID from a grid list. LoadData fills the list from one of three schemes. Two schemes reuse tables
' cached on the shared Variables module and bind a copy, while the custom scheme queries every
' time. A selection flows from the editor's change event into the EditValue property and out
' through this control's EditValueChanged event. The setup properties change the editor's buttons
' and columns, and CustomDisplayText builds the shown text and stores it in PersonName.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Public Class PersonSelector

#Region "Public Events"
    ''' <summary>
    ''' Raised for every change the inner editor reports, including changes caused by setting
    ''' EditValue, by LoadData reapplying a selection, or by the add and share-holder buttons.
    ''' </summary>
    Public Event EditValueChanged()
    ''' <summary>
    ''' Raised only after the add dialog returns OK, the list has been reloaded and the new person's
    ''' ID has been selected.
    ''' </summary>
    Public Event PersonAdded()
#End Region

#Region "Private Varaibles"
    ''' <summary>
    ''' Zero means no person is chosen; LoadData only reapplies a value above zero after rebinding.
    ''' </summary>
    Private _EditValue As Integer = 0
    Private _CanAdd As Boolean = True
    Private _CanClear As Boolean = True
    Private _WithUnknown As Boolean = True
    Private _ShowBankAccountColumn As Boolean = True
    Private _ShowUnitCodeColumn As Boolean = True
    ''' <summary>
    ''' The table bound as the editor's DataSource. For the cached schemes it is a Copy of the
    ''' shared table, so the shared table is never the bound object.
    ''' </summary>
    Private _PersonsDataTable As New DataTable
    ''' <summary>
    ''' Set only by a CustomScheme load and passed back as UnitId when the list is reloaded after a
    ''' person is added.
    ''' </summary>
    Private _UnitID As Integer = 0
    Private _ReadOnly As Boolean = False


#End Region

    ''' <summary>
    ''' Overwritten each time the editor formats its text. It can therefore hold the phone lines as
    ''' well as the name, or be empty.
    ''' </summary>
    Public PersonName As String = ""

    Sub New()
        InitializeComponent()


    End Sub

#Region "Public Properties"
    ''' <summary>
    ''' the person id
    ''' </summary>
    Public Property EditValue As Integer
        Get
            Return _EditValue
        End Get
        Set(value As Integer)
            Dim oldVal As Integer = _EditValue
            _EditValue = value
            ' When the values differ, the assignment fires the editor's change handler, which
            ' calls this setter again with the same value; this comparison then stops the loop.
            If SearchLookUpEditPerson.EditValue <> _EditValue Then
                SearchLookUpEditPerson.EditValue = _EditValue
            End If
        End Set
    End Property
    ''' <summary>
    ''' Get Or Set that Can user clear the selected Person
    ''' </summary>
    Public Property CanClear() As Boolean
        Get
            Return _CanClear
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _CanClear
            _CanClear = value
            If Not IsNothing(_CanClear) Then
                SearchLookUpEditPerson.Properties.ShowClearButton = _CanClear
            End If
        End Set
    End Property

    ''' <summary>
    ''' Get Or Set that Can user add New Person
    ''' </summary>
    Public Property CanAdd() As Boolean
        Get
            Return _CanAdd
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _CanAdd
            _CanAdd = value
            If Not IsNothing(_CanAdd) Then
                If Not _CanAdd Then
                    ' The add button is taken to sit at index 1 when the unknown button comes
                    ' before it, and at index 0 otherwise. The order in which these two properties
                    ' are set therefore decides which button is removed.
                    If _WithUnknown Then
                        SearchLookUpEditPerson.Properties.Buttons.RemoveAt(1)
                    Else
                        SearchLookUpEditPerson.Properties.Buttons.RemoveAt(0)
                    End If
                    ' Points the action button at the last button left, so the index stays inside
                    ' the shrunken collection.
                    SearchLookUpEditPerson.Properties.ActionButtonIndex = SearchLookUpEditPerson.Properties.Buttons.Count - 1
                End If

            End If
        End Set
    End Property
    ''' <summary>
    ''' Get Or Set that show the share holder button
    ''' </summary>
    Public Property WithUnknown() As Boolean
        Get
            Return _WithUnknown
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _WithUnknown
            _WithUnknown = value
            If Not IsNothing(_WithUnknown) Then
                If Not _WithUnknown Then
                    ' Removes the first button, which is taken to be the share-holder button.
                    SearchLookUpEditPerson.Properties.Buttons.RemoveAt(0)
                End If
                SearchLookUpEditPerson.Properties.ActionButtonIndex = SearchLookUpEditPerson.Properties.Buttons.Count - 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Get Or Set that show bank account colum in listing
    ''' </summary>
    Public Property ShowBankAccountColumn() As Boolean
        Get
            Return _ShowBankAccountColumn
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _ShowBankAccountColumn
            _ShowBankAccountColumn = value
            If Not IsNothing(_ShowBankAccountColumn) Then
                If Not _ShowBankAccountColumn Then
                    colBankAccount.Visible = False
                Else
                    colBankAccount.Visible = True
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Get Or Set that show unit code column in listing
    ''' </summary>
    Public Property ShowUnitCodeColumn() As Boolean
        Get
            Return _ShowUnitCodeColumn
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _ShowUnitCodeColumn
            _ShowUnitCodeColumn = value
            If Not IsNothing(_ShowUnitCodeColumn) Then
                If Not _ShowUnitCodeColumn Then
                    colUnitCode.Visible = False
                Else
                    colUnitCode.Visible = True
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' گرفتن یا ست یک کردن عدم امکان ویرایش
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return _ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Dim oldVal As Integer = _ReadOnly
            _ReadOnly = value
            If Not IsNothing(_ReadOnly) Then
                SearchLookUpEditPerson.ReadOnly = _ReadOnly
                ' Buttons are hidden rather than removed, so setting ReadOnly back to False shows
                ' the same buttons again.
                Dim btnsCount As Integer = SearchLookUpEditPerson.Properties.Buttons.Count - 1
                For index As Integer = btnsCount To 0 Step -1
                    SearchLookUpEditPerson.Properties.Buttons.Item(index).Visible = Not _ReadOnly
                Next

            End If
        End Set
    End Property
#End Region


#Region "Public Functions"
    ''' <summary>
    ''' Loads Person Data
    ''' </summary>
    Public Sub LoadData(ByVal thisScheme As Zenrerix.PersonListScheme, ByVal ReloadData As Boolean, Optional ByVal UnitId As Integer = 0, Optional ByVal OnlyShowActiveOwnerTenant As Boolean = False, Optional ByVal txtformerly As String = "سابق", Optional ByVal ExceptThisUnitId As Integer = 0, Optional ByVal PersonID As Integer = 0, Optional ByVal OnlyThisGroup As Integer = 0, Optional ByVal OnlyWithUnits As Boolean = False, Optional ByVal persontype As PersonType = PersonType.RealSide, Optional ByVal ShowPersonsWithOnlyEmptyUnits As Boolean = True, Optional ByVal Exceptpersontype As PersonType = PersonType.RealSide, Optional ByVal WithHistory As Boolean = True, Optional ByVal WithSystemPersons As Boolean = False)
        Try
            ' Skips all data access in the designer, so placing the control on a form does not
            ' query the database.
            If Me.DesignMode Then Exit Sub
            Select Case thisScheme
                Case Zenrerix.PersonListScheme.DefaultScheme
                    ' ReloadData drops the cache, which forces the query below to run again.
                    If ReloadData Then Variables.PersonsWithUnitsTable = Nothing
                    If IsNothing(Variables.PersonsWithUnitsTable) Then
                        ' This scheme passes fixed arguments and ignores every filter parameter.
                        ' For example, LoadData(DefaultScheme, False, 5) binds the cached list and
                        ' does not filter by unit 5.
                        Variables.PersonsWithUnitsTable = PersonUnit.GetPersonsWithUnits(False, txtformerly, SystemData.ConnectionString, 0, 0, 0, False, Zenrerix.Core.PersonType.RealSide, True, Zenrerix.Core.PersonType.RealSide, True, False, 0, False)
                    End If
                    _PersonsDataTable = Variables.PersonsWithUnitsTable.Copy()
                    SearchLookUpEditPerson.Properties.DataSource = _PersonsDataTable
                Case Zenrerix.PersonListScheme.CustomScheme
                    If ReloadData Then
                        ' Both caches are cleared so that later default and RecMoney loads fetch
                        ' fresh data. This scheme itself never reads either cache.
                        Variables.PersonsWithUnitsTable = Nothing
                        Variables.RecMoneyPersonsTable = Nothing
                    End If
                    _UnitID = UnitId
                    _PersonsDataTable = PersonUnit.GetPersonsWithUnits(OnlyShowActiveOwnerTenant, txtformerly, SystemData.ConnectionString, ExceptThisUnitId, PersonID, 0, OnlyWithUnits, persontype, ShowPersonsWithOnlyEmptyUnits, Exceptpersontype, WithHistory, WithSystemPersons, UnitId, False)
                    SearchLookUpEditPerson.Properties.DataSource = _PersonsDataTable
                Case Zenrerix.PersonListScheme.RecMoneyScheme
                    If ReloadData Then Variables.RecMoneyPersonsTable = Nothing
                    If IsNothing(Variables.RecMoneyPersonsTable) Then
                        ' The filters apply only when the cache is empty. A later call with other
                        ' filters gets the earlier table back unless ReloadData is True.
                        Variables.RecMoneyPersonsTable = PersonUnit.GetPersonsWithUnits(OnlyShowActiveOwnerTenant, txtformerly, SystemData.ConnectionString, ExceptThisUnitId, PersonID, 0, OnlyWithUnits, persontype, ShowPersonsWithOnlyEmptyUnits, Exceptpersontype, WithHistory, WithSystemPersons, UnitId, False)
                    End If
                    _PersonsDataTable = Variables.RecMoneyPersonsTable.Copy()
                    SearchLookUpEditPerson.Properties.DataSource = _PersonsDataTable
            End Select
            ' Sizes the columns to the newly bound rows.
            GridViewPersons.BestFitColumns()
            ' Rebinding can change the editor's value, so a chosen ID above zero is set again to
            ' show it against the new rows.
            If EditValue > 0 Then
                SearchLookUpEditPerson.EditValue = EditValue
            End If
        Catch ex As Exception
            ' Only the message is carried into the new exception; the original exception type is
            ' lost.
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

#Region "Event Methods"
    Private Sub EditValueChagned(sender As Object, e As EventArgs) Handles SearchLookUpEditPerson.EditValueChanged
        ' Passes through the setter, whose comparison finds the values equal and does not write
        ' back to the editor.
        EditValue = SearchLookUpEditPerson.EditValue
        RaiseEvent EditValueChanged()
    End Sub

    Private Sub SearchLookUpEdit_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles SearchLookUpEditPerson.CustomDisplayText
        Try
            If Me.DesignMode Then Exit Sub
            Dim selector As SearchLookUpEdit = TryCast(sender, SearchLookUpEdit)
            If Not IsNothing(selector.EditValue) Then
                ' The ID read from appSectionRow is a special value shown with a fixed caption
                ' instead of a person row. This check runs before the check for values above zero.
                If selector.EditValue = Convert.ToInt32(Variables.appSectionRow(SectionData.ID, "")) Then
                    e.DisplayText = "حامل سهام"
                Else
                    If selector.EditValue > 0 Then
                        ' GetIndexByKeyValue returns -1 when the ID is not in the bound list. In
                        ' that case DisplayText is left as the editor supplied it.
                        Dim rowIndex As Integer = selector.Properties.GetIndexByKeyValue(selector.EditValue)
                        If rowIndex > -1 Then
                            Dim i As DataRow
                            ' Converts the data-source index to a grid row handle. If that handle
                            ' is not a data row, the row is fetched from the data source by key
                            ' instead.
                            Dim rowHandle As Integer = selector.Properties.View.GetRowHandle(rowIndex)
                            If selector.Properties.View.IsDataRow(rowHandle) Then
                                i = selector.Properties.View.GetDataRow(rowHandle)
                            Else
                                Dim dv As DataRowView = selector.Properties.GetRowByKeyValue(selector.EditValue)
                                i = dv.Row
                            End If
                            Dim TempTelNo As String = ""
                            ' Bizcode and Tel are joined into one phone line. With Bizcode "12"
                            ' and Tel "34", the result is the labelled 12, a tab, then the
                            ' labelled 34. With only Tel, the line starts with a space.
                            If Not IsNothing(i.Item("Bizcode")) Then
                                If i.Item("Bizcode").ToString.Length > 0 Then
                                    TempTelNo = "تلفن ثابت : " & i.Item("Bizcode")
                                End If
                            End If
                            If Not IsNothing(i.Item("Tel")) Then
                                If i.Item("Tel").ToString.Length > 0 Then
                                    If TempTelNo.Length = 0 Then
                                        TempTelNo &= " "
                                    Else
                                        TempTelNo &= vbTab
                                    End If
                                    TempTelNo &= "همراه : " & i.Item("Tel")
                                End If
                            End If
                            ' The line break is added only when some phone text exists.
                            If TempTelNo.Length > 0 Then TempTelNo &= vbCrLf
                            ' The name goes on the first line and the phone line on the second.
                            e.DisplayText = String.Format("{0}" & vbCrLf & "{1}", i.Item("Name"), TempTelNo)
                        End If
                    Else
                        ' Zero and negative IDs show as blank.
                        e.DisplayText = ""
                    End If
                End If
            Else
                e.DisplayText = ""
            End If
            ' Keeps the last shown text for code that reads PersonName.
            PersonName = e.DisplayText

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub SearchLookUpEditPerson_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchLookUpEditPerson.Properties.ButtonClick
        ' The button whose Kind equals predefined value 4 opens mngPeopleAdd; any other button
        ' falls through to the caption check.
        If e.Button.Kind = CType(4, ButtonPredefines) Then
            Using frm As New mngPeopleAdd()
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    'We got new person
                    LoadData(Zenrerix.PersonListScheme.DefaultScheme, True, _UnitID)
                    ' Reloading with ReloadData True first drops the shared cache, so the new ID can
                    ' be found in the list. The form then rebuilds its own list.
                    Me.SearchLookUpEditPerson.EditValue = frm.PersonID
                    ' Raised after the new ID has been set, so handlers see it as the selection.
                    RaiseEvent PersonAdded()
                End If
            End Using
        ElseIf e.Button.Caption = "حامل سهام" Then
            ' Selects the special section ID, which the display handler then shows with the fixed
            ' caption.
            SearchLookUpEditPerson.EditValue = Convert.ToInt32(Variables.appSectionRow(SectionData.ID, ""))
        End If
    End Sub

#End Region


End Class
