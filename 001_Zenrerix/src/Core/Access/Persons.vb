Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The people of the complex (owners, tenants, contractors) and the users who log in, in the
    ''' Persons table. A person's credit starts at his initial credit.
    ''' </summary>
    Public Class Persons

        ''' <summary>
        ''' The unit a person list leaves out: All leaves out none.
        ''' </summary>
        Public Enum UnitCodeType
            All = 0
        End Enum

        ''' <summary>
        ''' Every person, with the columns the people grid and the contractor selectors show.
        ''' </summary>
        Public Shared Function GetPersons(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID, Name, Name AS PersonName, Mobile1, Phone, Credit, InitialCredit, UserName, Password, email AS Email, Mobile2, EmergencyPhone, EmergencyMobile, EmergencyAddress, MalekLivingAddress, CodeMelli, BankAccount, PersonCode, Job, ContractStartDate, ContractEndDate, Comment FROM Persons ORDER BY ID")
        End Function

        ''' <summary>
        ''' The person, or Nothing when no person has the id.
        ''' </summary>
        Public Shared Function GetPerson(ByVal personId As Integer, ByVal connectionString As String) As Person
            Return Read(connectionString, "ID = ?", personId).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The person's name, or "" when no person has the id.
        ''' </summary>
        Public Shared Function GetNameOf(ByVal personId As Integer, ByVal connectionString As String) As String
            Return ValueOr(Sql.Scalar(connectionString, "SELECT Name FROM Persons WHERE ID = ?", personId), "")
        End Function

        ''' <summary>
        ''' The user who logs in under the name (in any case, as Access compares text), or Nothing
        ''' when there is none.
        ''' </summary>
        Public Shared Function GetPersonByUserName(ByVal userName As String, ByVal connectionString As String) As Person
            Return Read(connectionString, "UserName = ? COLLATE NOCASE", userName).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The user's role (the lowest role id he holds), or 0 when he holds none.
        ''' </summary>
        Public Shared Function GetUserRole(ByVal userId As Integer, ByVal connectionString As String) As Integer
            Return ValueOr(Sql.Scalar(connectionString, "SELECT MIN(RoleID) FROM PersonRole WHERE PersonID = ?", userId), 0)
        End Function

        ''' <summary>
        ''' The persons who own (OwnerStatus.Owner) or rent (OwnerStatus.Tenant) the unit, by the
        ''' unit's owner and tenant periods that are active or not (ActiveStatus).
        ''' </summary>
        Public Shared Function GetPersonsOfUnit(ByVal unitId As Integer, ByVal active As ActiveStatus, ByVal owner As OwnerStatus, ByVal connectionString As String) As List(Of Person)
            Return Read(connectionString, "ID IN (SELECT PersonID FROM PersonUnit WHERE UnitIDNew = ?" & PersonUnit.Filter(owner, active) & ")", unitId)
        End Function

        Public Shared Function IsExistWithSameName(ByVal name As String, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Persons WHERE Name = ?", name)) > 0
        End Function

        ''' <summary>
        ''' Stores the new person and gives his id.
        ''' </summary>
        Public Shared Function AddNewPerson(ByVal person As Person, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Dim entity As New PersonEntity
            Fill(entity, person)
            Stored.Save(entity, userId, connectionString)
            Return entity.Id
        End Function

        ''' <summary>
        ''' Stores the person's details over those of the person with his id. The password stays.
        ''' </summary>
        Public Shared Sub Update(ByVal person As Person, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            Dim entity As New PersonEntity(person.Id)
            If Not adapter.FetchEntity(entity) Then Exit Sub
            Fill(entity, person)
            Stored.Save(entity, userId, connectionString, True)
        End Sub

        ''' <summary>
        ''' Sets the person's initial credit; his credit moves by as much as the initial credit
        ''' does, so what he paid or owes since stays in it.
        ''' </summary>
        Public Shared Sub ChangeInitialCredit(ByVal personId As Integer, ByVal initialCredit As Double, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            Dim entity As New PersonEntity(personId)
            If Not adapter.FetchEntity(entity) Then Throw New ArgumentException("No person has the id " & personId)
            entity.Credit = entity.Credit.GetValueOrDefault() + initialCredit - entity.InitialCredit.GetValueOrDefault()
            entity.InitialCredit = initialCredit
            Stored.Save(entity, userId, connectionString, True)
        End Sub

        Public Shared Sub DeletePerson(ByVal personId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.DeleteEntity(New PersonEntity(personId))
        End Sub

        Private Shared Sub Fill(ByVal entity As PersonEntity, ByVal person As Person)
            entity.Name = person.Name
            entity.Mobile1 = person.Mobile1
            entity.Mobile2 = person.Mobile2
            entity.Phone = person.Phone
            entity.Email = person.Email
            entity.EmergencyPhone = person.EmergencyPhone
            entity.EmergencyMobile = person.EmergencyMobile
            entity.EmergencyAddress = person.EmergencyAddress
            entity.MalekLivingAddress = person.MalekLivingAddress
            entity.CodeMelli = person.CodeMelli
            entity.BankAccount = person.BankAccount
            entity.Job = person.Job
            entity.ContractStartDate = person.ContractStartDate
            entity.ContractEndDate = person.ContractEndDate
            entity.Comment = person.Comment
            entity.PersonCode = person.PersonCode
            entity.UserName = person.UserName
            entity.Credit = person.Credit
            entity.InitialCredit = person.InitialCredit
        End Sub

        Private Shared Function Read(ByVal connectionString As String, ByVal condition As String, ByVal ParamArray values() As Object) As List(Of Person)
            Return ToList(Of Person)(Sql.Table(connectionString, "SELECT * FROM Persons WHERE " & condition & " ORDER BY ID", values))
        End Function

    End Class

End Namespace
