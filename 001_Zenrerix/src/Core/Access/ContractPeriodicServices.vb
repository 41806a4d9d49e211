Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The services done under the contracts.
    ''' </summary>
    Public Class ContractPeriodicServices

        ''' <summary>
        ''' ServiceDate is a string, so the order is textual. It matches the calendar only because
        ''' dates share the zero-padded year/month/day form the charge code reads. Equal dates fall
        ''' back to Id order.
        ''' </summary>
        Public Shared Function List(ByVal contractId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, ContractID, ServiceDate, Description FROM ContractPeriodicServices WHERE ContractID = ? ORDER BY ServiceDate, Id", contractId)
        End Function

        ''' <summary>
        ''' Records the service and gives its id.
        ''' </summary>
        Public Shared Function Add(ByVal service As ContractPeriodicService, ByVal userId As Integer, ByVal connectionString As String) As Integer
            ' All fields, including the audit fields, are filled before the adapter is opened.
            ' InsertDate comes from Ledger.Today, the same source as Edit's UpdateDate.
            Dim entity As New ContractPeriodicServiceEntity()
            entity.ContractId = service.ContractID
            entity.ServiceDate = service.ServiceDate
            entity.Description = service.Description
            entity.InsertDate = Ledger.Today()
            entity.InsertPersonId = userId
            Using adapter As New DataAccessAdapter(connectionString)
                ' True asks the adapter to refetch the saved entity. That refetch is why entity.Id
                ' holds the new key that Add returns after the adapter is disposed.
                adapter.SaveEntity(entity, True)
            End Using
            Return entity.Id
        End Function

        ''' <summary>
        ''' Stores the service's date and description.
        ''' </summary>
        Public Shared Function Edit(ByVal serviceId As Integer, ByVal service As ContractPeriodicService, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            ' Returns True only when a row with serviceId exists and was changed. ContractID is
            ' not in the SET list, so a service cannot move to another contract here.
            Return Sql.Execute(connectionString, "UPDATE ContractPeriodicServices SET ServiceDate = ?, Description = ?, UpdateDate = ?, UpdatePersonID = ? WHERE Id = ?",
                               service.ServiceDate, service.Description, Ledger.Today(), userId, serviceId) > 0
        End Function

        ''' <summary>
        ''' Deletes by id alone, whatever contract the service belongs to.
        ''' </summary>
        Public Shared Sub Delete(ByVal serviceId As Integer, ByVal userName As Object, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM ContractPeriodicServices WHERE Id = ?", serviceId)
        End Sub

    End Class

End Namespace
