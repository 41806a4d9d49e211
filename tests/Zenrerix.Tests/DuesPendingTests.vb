Imports System.Windows.Forms
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The dues jobs of optDueAdd, which enters the build together with optDaryafteVajh (each opens the
''' other); this file is out of the build until then.
''' </summary>
Partial Public Class DuesTests

    <Fact>
    Public Sub DuesAreAddedToEveryUnitsOwner()
        Dim first = NewOwner("A1"), second = NewOwner("A2")
        Dim kind As Integer = NewKind()
        Using form As New optDueAdd()
            Answer(Sub() form.Show())
            Find(form, "DuesKindSelector1").EditValue = kind
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/01"
            Find(form, "rdgrpUnitSelection").SelectedIndex = 0
            Find(form, "chkConst").Checked = True
            Find(form, "CalcEditValueConst").EditValue = 500
            Answer(Sub() Find(form, "btnInsert").PerformClick(), DialogResult.Yes)
            form.Close()
            Assert.Equal(DialogResult.Yes, form.DialogResult)
        End Using
        Assert.Equal(2L, Database.Scalar("SELECT COUNT(*) FROM Dues WHERE DuesKindID = ? AND Amount = 500 AND DuesDate = '1402/05/01' AND PersonID IN (?, ?)", kind, first.Person, second.Person))
    End Sub

    <Fact>
    Public Sub DueIsAddedToOnePersonInHisUnit()
        Dim owner = NewOwner("A1")
        Dim kind As Integer = NewKind()
        Using form As New optDueAdd() With {.preSelectedPerson = owner.Person}
            Answer(Sub() form.Show())
            Find(form, "DuesKindSelector1").EditValue = kind
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/01"
            Find(form, "chkConst").Checked = True
            Find(form, "CalcEditValueConst").EditValue = 300
            Answer(Sub() Find(form, "btnInsert").PerformClick(), DialogResult.Yes)
        End Using
        Assert.Equal("300|" & owner.Period, Database.Scalar("SELECT CAST(Amount AS INT) || '|' || PersonUnitID FROM Dues WHERE PersonID = ? AND UnitIDNew IN (SELECT UnitIDNew FROM PersonUnit WHERE ID = ?)", owner.Person, owner.Period))
    End Sub

End Class
