Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The forms and controls the program opens that the first commit lacked, on a fresh database.
''' </summary>
Public Class FormsTests
    Inherits FormTest

    ' The help buttons open these forms, which show their text from their own resources.
    <Fact>
    Public Sub HelpFormsShowTheirText()
        Using help As New Zenrerix.hlpHelp(), law As New Zenrerix.hlpLaw()
            Assert.Equal("راهنمای گام به گام", help.Controls("Label1").Text)
            Assert.Equal("قانون هزینه های ساختمان", law.Controls("Label1").Text)
        End Using
    End Sub

    ' The dues forms pick a kind here; the kinds of the program's own dues types come only when
    ' asked for, and a cleared pick is 0, which their checks refuse.
    <Fact>
    Public Sub DuesKindSelectorGivesTheKindChosen()
        Dim water As Integer = Database.Insert("INSERT INTO DuesKind (Title, [Group], DuesTypeID) VALUES ('آب', 'قبوض', 1)")
        Dim other As Integer = Database.Insert("INSERT INTO DuesKind (Title, DuesTypeID) VALUES ('سایر', 6)")
        Using selector As New Zenrerix.DuesKindSelector()
            Dim editor As SearchLookUpEdit = Find(selector, "SearchLookUpEditDuesKind")
            selector.LoadData()
            Assert.Equal(-1, editor.Properties.GetIndexByKeyValue(other))
            selector.EditValue = water
            Assert.Equal("قبوض:آب", editor.Text)
            editor.EditValue = Nothing
            Assert.Equal(0, selector.EditValue)
            selector.WithSystemDuesTypes = True
            selector.LoadData()
            editor.EditValue = other
            Assert.Equal(other, selector.EditValue)
        End Using
    End Sub

    ' The due and credit-lock forms pick one of the person's periods in a unit.
    <Fact>
    Public Sub PersonUnitSelectorListsThePersonsPeriods()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('علی')")
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('۱۲', 1)")
        Dim period As Integer = Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) VALUES (?, ?, 1, 1)", person, unit)
        Using selector As New Zenrerix.PersonUnitSelector()
            Dim editor As SearchLookUpEdit = Find(selector, "SearchLookUpEditPersonUnit")
            selector.LoadData(person)
            selector.EditValue = period
            Assert.Equal("مجتمع / ۱۲", editor.Text)
            selector.LoadData(0)
            Assert.Equal(-1, editor.Properties.GetIndexByKeyValue(period))
        End Using
    End Sub

    ' The division method form stores each share of the kind's cost in the group, which dividing
    ' a cost then reads.
    <Fact>
    Public Sub DivisionMethodIsSavedForTheKindInTheGroup()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('آسانسور', 1)")
        Using form As New Zenrerix.mngExpenseTypeDivisionMethod()
            form.CostKindId = kind
            form.selectedgroup = 1
            form.Show()
            Dim view As GridView = Find(form, "grdMethod").MainView
            view.SetRowCellValue(0, "Metrazh", 60)
            view.SetRowCellValue(1, "Person", 40)
            Find(form, "btnSave").PerformClick()
        End Using
        Assert.Equal("60|40", Database.Scalar("SELECT ByMetrazhForAllUnit || '|' || ByPersonForNonemptyUnit FROM ExpenseTypeDivisionMethod WHERE CostKindID = ? AND GroupID = 1", kind))
        Assert.Equal("60% بر اساس متراژ همه واحدها، 40% بر اساس تعداد نفرات واحدهای پر", Zenrerix.Core.Access.CostKinds.GetCostKindDivisionMethodAsText(kind, 1, Database.ConnectionString))
    End Sub

    ' The unit characteristics report lists the units with their people, in the view and state
    ' chosen.
    <Fact>
    Public Sub UnitCharacteristicsListTheUnitsInTheViewChosen()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('علی')")
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID) VALUES ('۱۲', 1)")
        Database.Insert("INSERT INTO Unit (UnitName, GroupID, IsEmpty) VALUES ('۱۳', 1, 1)")
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) VALUES (?, ?, 1, 1)", person, unit)
        Using form As New Zenrerix.rptMoshakhkhasatVahedha()
            form.Show()
            Dim grid = Find(form, "grdResult")
            Assert.Equal(2, grid.MainView.RowCount)
            Find(form, "cmbViewType").SelectedIndex = 3
            Find(form, "cmbWhatUnits").SelectedIndex = 3
            Find(form, "btnLoadData").PerformClick()
            Dim owners As GridView = grid.MainView
            Assert.Equal(1, owners.RowCount)
            Assert.Equal("۱۳", owners.GetRowCellValue(0, "UnitName"))
            Find(form, "cmbWhatUnits").SelectedIndex = 0
            Find(form, "btnLoadData").PerformClick()
            Assert.Equal("علی", owners.GetRowCellValue(0, "OwnerName"))
        End Using
    End Sub

    ' The costs list's edit button opens this form on a cost: a new amount is stored, and a cost
    ' whose payments no longer cover it is no longer paid.
    <Fact>
    Public Sub CostEditStoresTheNewAmount()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('آسانسور', 1)")
        Dim cost As Integer = Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate, Paid, MoneyT) VALUES (?, 1, 100, '1402/05/01', 1, 100)", kind)
        Using form As New Zenrerix.optHazinehEdit() With {.CostId = cost}
            form.Show()
            Find(form, "CalcEditCostValue").EditValue = 150D
            Find(form, "btnSave").PerformClick()
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        Assert.Equal(150.0, Database.Scalar("SELECT Amount FROM Cost WHERE id = ?", cost))
        Assert.False(CBool(Database.Scalar("SELECT Paid FROM Cost WHERE id = ?", cost)))
        ' A cost with no contractor keeps none (0 would be a person no one is).
        Assert.IsType(Of DBNull)(Database.Scalar("SELECT Contractor FROM Cost WHERE id = ?", cost))
    End Sub

End Class
