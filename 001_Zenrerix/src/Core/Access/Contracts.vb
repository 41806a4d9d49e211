Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The building's contracts with contractors. A contract is in force from its start to its
    ''' end date (open when empty); its services are to be done every PeriodicServicesDays days.
    ''' </summary>
    Public Class Contracts

        ''' <summary>
        ''' Id is aliased to ID for the grid. Rows are ordered by start date, then by Id.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT Id AS ID, ContractTypeID, Title, StartDate, EndDate, Amount, ContractorID, HaveReminder, ProjectID, PaymentsNumber, PaymentsAmount, PeriodicServicesDays FROM Contracts ORDER BY StartDate, Id")
        End Function

        ''' <summary>
        ''' As in ContractTypes.Get, an unknown id still gives a Contract, built from the unfetched
        ''' entity.
        ''' </summary>
        Public Shared Function [Get](ByVal contractId As Integer, ByVal connectionString As String) As Contract
            Dim entity As New ContractEntity(contractId)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(entity)
            End Using
            Return ToContract(entity)
        End Function

        ''' <summary>
        ''' Nullable amounts and counts become 0 through GetValueOrDefault, so a stored null and a
        ''' stored 0 read the same. The id fields stay nullable.
        ''' </summary>
        Private Shared Function ToContract(ByVal entity As ContractEntity) As Contract
            Dim contract As New Contract()
            contract.Id = entity.Id
            contract.Title = entity.Title
            contract.ContractTypeID = entity.ContractTypeId
            contract.ContractorID = entity.ContractorId
            contract.ProjectID = entity.ProjectId
            contract.StartDate = entity.StartDate
            contract.EndDate = entity.EndDate
            contract.HaveReminder = entity.HaveReminder
            contract.Amount = entity.Amount.GetValueOrDefault()
            contract.PaymentsNumber = entity.PaymentsNumber.GetValueOrDefault()
            contract.PaymentsAmount = entity.PaymentsAmount.GetValueOrDefault()
            contract.PeriodicServicesDays = entity.PeriodicServicesDays.GetValueOrDefault()
            contract.InsertDate = entity.InsertDate
            contract.InsertPersonID = entity.InsertPersonId
            contract.UpdateDate = entity.UpdateDate
            contract.UpdatePersonID = entity.UpdatePersonId
            Return contract
        End Function

        Private Shared Sub Fill(ByVal entity As ContractEntity, ByVal contract As Contract)
            entity.Title = contract.Title
            entity.ContractTypeId = contract.ContractTypeID
            entity.ContractorId = contract.ContractorID
            entity.ProjectId = contract.ProjectID
            entity.StartDate = contract.StartDate
            entity.EndDate = contract.EndDate
            entity.HaveReminder = contract.HaveReminder
            entity.Amount = contract.Amount
            ' PaymentsNumber and PeriodicServicesDays are narrowed to Short. CShort throws
            ' OverflowException for values beyond −32768 to 32767.
            entity.PaymentsNumber = CShort(contract.PaymentsNumber)
            entity.PaymentsAmount = contract.PaymentsAmount
            entity.PeriodicServicesDays = CShort(contract.PeriodicServicesDays)
        End Sub

        ''' <summary>
        ''' Records the contract and, for a cost amount, its cost of the contract type's cost kind,
        ''' due to the contractor.
        ''' </summary>
        Public Shared Sub Add(ByVal contract As Contract, ByVal costAmount As Double, ByVal userId As Integer, ByVal connectionString As String)
            ' With no contract type, the cost is recorded with no cost kind.
            Dim costKind As Integer? = Nothing
            If contract.ContractTypeID.HasValue Then costKind = ContractTypes.Get(contract.ContractTypeID.Value, connectionString).CostKindId
            ' The contract and its cost share this adapter and are committed together at the end.
            ' If anything throws before Commit, nothing is committed.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ContractEntity()
                Fill(entity, contract)
                entity.InsertDate = Ledger.Today()
                entity.InsertPersonId = userId
                ' Refetching gives entity.Id, which the cost needs to link to the contract.
                adapter.SaveEntity(entity, True)
                If costAmount > 0 Then
                    ' The cost is dated at the contract's start, titled with the contract's title
                    ' and tied to the contractor. The fields set next are persisted by the second
                    ' SaveEntity on the same adapter.
                    Dim cost As CostEntity = Ledger.AddCost(adapter, costKind, costAmount, contract.StartDate, contract.Title, contract.ContractorID, userId)
                    cost.ContractId = entity.Id
                    cost.ProjectId = contract.ProjectID
                    cost.StartDate = contract.StartDate
                    cost.FinishDate = contract.EndDate
                    adapter.SaveEntity(cost)
                End If
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Unlike the other Edit methods, this one takes the user as an object and turns it into a
        ''' person id through Ledger.PersonId.
        ''' </summary>
        Public Shared Function Edit(ByVal contractId As Integer, ByVal contract As Contract, ByVal user As Object, ByVal connectionString As String) As Boolean
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New ContractEntity(contractId)
                If Not adapter.FetchEntity(entity) Then Return False
                Fill(entity, contract)
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = Ledger.PersonId(user)
                Return adapter.SaveEntity(entity)
            End Using
        End Function

        ''' <summary>
        ''' Deletes the contract with its services; its costs stay, of no contract.
        ''' </summary>
        Public Shared Sub Delete(ByVal contractId As Integer, ByVal hostName As Object, ByVal sessionId As Object, ByVal connectionString As String)
            ' Three separate statements with no shared transaction. Services go first and costs
            ' are unlinked before the contract row is removed, so nothing is left pointing at a
            ' deleted contract.
            Sql.Execute(connectionString, "DELETE FROM ContractPeriodicServices WHERE ContractID = ?", contractId)
            Sql.Execute(connectionString, "UPDATE Cost SET ContractID = NULL WHERE ContractID = ?", contractId)
            Sql.Execute(connectionString, "DELETE FROM Contracts WHERE Id = ?", contractId)
        End Sub

        ''' <summary>
        ''' The contracts in force with a reminder whose last service (or their start, before the
        ''' first) is more than PeriodicServicesDays days ago.
        ''' </summary>
        Public Shared Function ListOfContractsWithDelayInService(ByVal connectionString As String) As List(Of Contract)
            ' Only contracts in force today with a reminder and a positive period are read.
            ' LastService falls back to StartDate when the contract has no service yet.
            Dim today As String = Ledger.Today()
            Dim delayed As New List(Of Contract)
            For Each row As DataRow In Sql.Table(connectionString,
                    "SELECT c.Id, IFNULL((SELECT MAX(ServiceDate) FROM ContractPeriodicServices s WHERE s.ContractID = c.Id), c.StartDate) AS LastService, c.PeriodicServicesDays FROM Contracts c " &
                    "WHERE c.HaveReminder = 1 AND c.PeriodicServicesDays > 0 AND c.StartDate <= ? AND (IFNULL(c.EndDate, '') = '' OR c.EndDate >= ?) ORDER BY c.StartDate, c.Id", today, today).Rows
                ' The test is strictly greater. With a 30-day period, a last service 31 days ago
                ' is delayed, but one 30 days ago is not.
                If PersianTools.GetDaysNumberBetweenTwoDate(CStr(row("LastService")), today) > CInt(row("PeriodicServicesDays")) Then
                    ' Each delayed contract is loaded again through Get, one fetch per row.
                    delayed.Add([Get](CInt(row("Id")), connectionString))
                End If
            Next
            Return delayed
        End Function

    End Class

End Namespace
