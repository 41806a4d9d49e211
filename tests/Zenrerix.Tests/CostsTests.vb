Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The costs jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class CostsTests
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

    <Fact>
    Public Sub AddProjectStoresIt()
        Using form As New optProjectsAdd()
            form.Show()
            Find(form, "txtProjectName").EditValue = "Lobby"
            Find(form, "CalcEditBudget").EditValue = 5000
            Find(form, "PersianDatePickerStartDate").PersianText.Text = "1402/01/05"
            Find(form, "btnInsertIssuedCheque").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
            Assert.Equal("Lobby|5000|1402/01/05", Database.Scalar("SELECT ProjectName || '|' || CAST(Budget AS INT) || '|' || StartDate FROM Projects WHERE Id = ?", form.ProjectId))
        End Using
    End Sub

    <Fact>
    Public Sub RecurringCostsAreDefinedThenInsertedAsCostsOfTheDate()
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Cleaning', 1)")
        Using manager As New mngRecurringCosts()
            manager.Show()
            Dim rows As DataTable = Find(manager, "GridControl1").DataSource
            rows.Rows.Add(Nothing, kind, 1200.0, "1402/01/01", "1402/12/29", "Monthly", 1)
            Find(manager, "btnSaveChanges").PerformClick()
        End Using
        Assert.Equal("1200|1402/01/01", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || FromDate FROM RecurringCosts WHERE CostKindID = ?", kind))

        Using insert As New optRecurringCostsInsert()
            insert.Show()
            Find(insert, "PersianDatePickerInsertDate").PersianText.Text = "1402/05/01"
            Dialogs.Answer(Sub() Find(insert, "btnInsert").PerformClick())
        End Using
        Assert.Equal("1200|1402/05/01|1", Database.Scalar("SELECT CAST(Amount AS INT) || '|' || CostDate || '|' || GroupID FROM Cost WHERE CostKindID = ?", kind))
    End Sub

    <Fact>
    Public Sub ProjectsListShowsItsCostsAndStoresEdits()
        Dim project As Integer = Database.Insert("INSERT INTO Projects (ProjectName, ConfirmedDate, Budget) VALUES ('Roof', '1402/01/01', 100)")
        Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, ProjectID, MoneyT) VALUES (901, 70, '1402/02/01', ?, 20)", project)
        Using form As New optProjects()
            form.Show()
            Dim projects As DataTable = Find(form, "grdProjects").DataSource
            Assert.Equal(70.0, projects.Rows(0)("CostsAmount"))
            Assert.Equal(1, CType(Find(form, "grdExpenses").DataSource, DataTable).Rows.Count)
            projects.Rows(0)("Budget") = 250.0
            Find(form, "btnAcceptChanges").PerformClick()
        End Using
        Assert.Equal(250.0, Database.Scalar("SELECT Budget FROM Projects WHERE Id = ?", project))
    End Sub

End Class

