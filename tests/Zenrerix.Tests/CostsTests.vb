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

End Class
