Imports System.Reflection
Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The dues jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class DuesTests
    Implements IDisposable

    Private ReadOnly Database As New TestDatabase()
    Private ReadOnly StartConnection As String = A.l.lvq.ConnectionString

    Public Sub New()
        A.l.lvq.ConnectionString = Database.ConnectionString
        A.k.lho = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        A.l.lvq.ConnectionString = StartConnection
        Database.Dispose()
    End Sub

    Private Shared Function Find(ByVal form As Control, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' A part of the form that is no control of it (a grid's view), by its name.
    ''' </summary>
    Private Shared Function Part(ByVal form As Object, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>
    ''' A person who owns a new unit: the person's id and his period's id.
    ''' </summary>
    Private Function NewOwner(ByVal name As String) As (Person As Integer, Period As Integer)
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID, Metraj, stage) VALUES (?, 1, 100, 1)", name)
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES (?)", name)
        Return (person, Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) VALUES (?, ?, 1, 1, 2)", person, unit))
    End Function

    <Fact>
    Public Sub RecurringDuesAreDefinedThenIssuedAsDuesOfTheDate()
        Dim owner = NewOwner("A1")
        Using manager As New mngRecurringDues()
            manager.Show()
            Dim rows As DataTable = Find(manager, "GridControl1").DataSource
            Dim row As DataRow = rows.NewRow()
            row("DuesKindID") = 1 : row("Amount") = 700.0 : row("PersonID") = owner.Person : row("PersonUnitID") = owner.Period
            row("FromDate") = "1402/01/01" : row("ToDate") = "1402/12/29" : row("AdditionalTitle") = "Parking"
            rows.Rows.Add(row)
            Find(manager, "btnSaveChanges").PerformClick()
        End Using
        Assert.Equal("700|Parking", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || AdditionalTitle FROM RecurringDues WHERE PersonID = ?", owner.Person))

        Using insert As New optRecurringDuesInsert()
            insert.Show()
            Find(insert, "PersianDatePickerInsertDate").PersianText.Text = "1402/05/01"
            Dialogs.Answer(Sub() Find(insert, "btnInsert").PerformClick())
            Assert.Equal(DialogResult.Yes, insert.DialogResult)
        End Using
        Assert.Equal("700|1402/05/01|Parking", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || DuesDate || '|' || AdditionalTitle FROM Dues WHERE PersonID = ? AND UnitIDNew IS NOT NULL", owner.Person))
    End Sub

End Class
