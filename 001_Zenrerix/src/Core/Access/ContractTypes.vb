Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The types of contract, and the reminders about the building's contracts of each type.
    ''' </summary>
    Public Class ContractTypes

        ''' <summary>
        ''' Days ahead within which a contract's end calls for a reminder.
        ''' </summary>
        Private Const ExpirationDays As Integer = 30

        ' Contracts of the type t in force on the day ?.
        Private Const InForce As String = "SELECT 1 FROM Contracts c WHERE c.ContractTypeID = t.Id AND c.StartDate <= ? AND (IFNULL(c.EndDate, '') = '' OR c.EndDate >= ?)"

        ''' <summary>
        ''' Ordered by title. CostKindID is aliased to CostKindId to match the ContractType
        ''' property.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, Title, Mandatory, HaveReminder, CostKindID AS CostKindId FROM ContractType ORDER BY Title")
        End Function

        ''' <summary>
        ''' Uses the entity adapter rather than SQL. Types calls this once for each id it finds.
        ''' </summary>
        Public Shared Function [Get](ByVal typeId As Integer, ByVal connectionString As String) As ContractType
            Dim entity As New ContractTypeEntity(typeId)
            Using adapter As New DataAccessAdapter(connectionString)
                ' FetchEntity's result is not checked. For an unknown id, the returned type holds
                ' whatever values a new, unfetched entity has.
                adapter.FetchEntity(entity)
            End Using
            Dim type As New ContractType()
            type.Id = entity.Id
            type.Title = entity.Title
            type.Mandatory = entity.Mandatory
            type.HaveReminder = entity.HaveReminder
            type.CostKindId = entity.CostKindId
            Return type
        End Function

        ''' <summary>
        ''' Saved without refetch, so the new type's id is not available to callers.
        ''' </summary>
        Public Shared Sub Add(ByVal type As ContractType, ByVal userId As Integer, ByVal connectionString As String)
            Dim entity As New ContractTypeEntity()
            Fill(entity, type)
            entity.InsertDate = Ledger.Today()
            entity.InsertPersonId = userId
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(entity)
            End Using
        End Sub

        ''' <summary>
        ''' Returns False when no type has the id; otherwise returns the adapter's save result.
        ''' </summary>
        Public Shared Function Edit(ByVal typeId As Integer, ByVal type As ContractType, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New ContractTypeEntity(typeId)
                If Not adapter.FetchEntity(entity) Then Return False
                Fill(entity, type)
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = userId
                Return adapter.SaveEntity(entity)
            End Using
        End Function

        Private Shared Sub Fill(ByVal entity As ContractTypeEntity, ByVal type As ContractType)
            entity.Title = type.Title
            entity.Mandatory = type.Mandatory
            entity.HaveReminder = type.HaveReminder
            entity.CostKindId = Ledger.Id(type.CostKindId)
        End Sub

        ''' <summary>
        ''' Does not check IsUsed, so contracts may still point at a deleted type.
        ''' </summary>
        Public Shared Sub Delete(ByVal typeId As Integer, ByVal userName As Object, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.DeleteEntity(New ContractTypeEntity(typeId))
            End Using
        End Sub

        ''' <summary>
        ''' Whether a contract is of the type.
        ''' </summary>
        Public Shared Function IsUsed(ByVal typeId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Contracts WHERE ContractTypeID = ?", typeId)) > 0
        End Function

        ''' <summary>
        ''' The mandatory types, and those with a reminder, that have no contract in force today.
        ''' </summary>
        Public Shared Function ListOfMandatoryOrNotExist(ByVal connectionString As String) As List(Of ContractType)
            ' Today is a Persian date string. It is given twice because InForce has two
            ' placeholders: the start on or before today and the end on or after today.
            Dim today As String = Ledger.Today()
            ' InForce's alias t refers to the outer ContractType t that Types selects from. The
            ' subquery therefore checks contracts of each candidate type.
            Return Types(connectionString, "(t.Mandatory = 1 OR t.HaveReminder = 1) AND NOT EXISTS (" & InForce & ")", today, today)
        End Function

        ''' <summary>
        ''' The types with a reminder whose contract in force ends within ExpirationDays days, with
        ''' none of the type in force after that.
        ''' </summary>
        Public Shared Function ListOfCommingSoonExpiration(ByVal connectionString As String) As List(Of ContractType)
            Dim today As String = Ledger.Today()
            ' The limit is the Persian date ExpirationDays days from now. Comparing date strings
            ' works only because both dates share one zero-padded form.
            Dim limit As String = PersianTools.GetPersianDate(Date.Now.AddDays(ExpirationDays))
            ' Parameters follow the placeholders: today, today and limit for the EXISTS part, then
            ' limit for the NOT EXISTS part. Example: a reminded contract ending in 20 days
            ' qualifies unless another contract of the type is open-ended or ends after the limit,
            ' such as a recorded renewal. The NOT EXISTS part checks neither StartDate nor the
            ' contract's HaveReminder.
            Return Types(connectionString, "t.HaveReminder = 1 AND EXISTS (SELECT 1 FROM Contracts c WHERE c.ContractTypeID = t.Id AND c.HaveReminder = 1 AND c.StartDate <= ? AND c.EndDate >= ? AND c.EndDate <= ?) " &
                         "AND NOT EXISTS (SELECT 1 FROM Contracts c WHERE c.ContractTypeID = t.Id AND (IFNULL(c.EndDate, '') = '' OR c.EndDate > ?))", today, today, limit, limit)
        End Function

        ''' <summary>
        ''' Values are bound to the condition's placeholders in order. Only ids are selected, and
        ''' each type is then loaded by Get, one fetch per type.
        ''' </summary>
        Private Shared Function Types(ByVal connectionString As String, ByVal condition As String, ByVal ParamArray values() As Object) As List(Of ContractType)
            Dim found As New List(Of ContractType)
            For Each row As DataRow In Sql.Table(connectionString, "SELECT t.Id FROM ContractType t WHERE " & condition & " ORDER BY t.Title", values).Rows
                found.Add([Get](CInt(row("Id")), connectionString))
            Next
            Return found
        End Function

    End Class

End Namespace
