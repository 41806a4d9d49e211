Namespace Core.Access

    ''' <summary>
    ''' The history of who lived in each unit: one record a change, from its date on.
    ''' </summary>
    Public Class ResidenceRecords

        ''' <summary>
        ''' The unit's records up to the date (all for ""), of the person (anyone for 0), the newest
        ''' first with newestFirst.
        ''' </summary>
        Public Shared Function GetList(ByVal unitId As Integer, ByVal connectionString As String, ByVal newestFirst As Boolean, ByVal toDate As String, ByVal personId As Integer) As DataTable
            Dim order As String = If(newestFirst, " DESC", "")
            Return Sql.Table(connectionString, "SELECT r.Id AS ID, r.Id AS [شناسه], r.ChangeDate, r.ChangeDate AS DateStr, r.PersonID, r.PersonID AS UnitWithPerson, r.PersonID AS [شناسه متصدی], p.Name AS PersonName, p.Name AS PersonFullName, r.PersonUnitID, r.PersonUnitID AS [شناسه واحد], r.StatusID AS StatusId, r.StatusID AS Status, r.StatusID AS ResidenceType, r.PersonCount, r.InsertDate " &
                             "FROM ResidenceRecords r LEFT JOIN Persons p ON p.ID = r.PersonID WHERE r.UnitIDNew = ? AND (? = '' OR r.ChangeDate <= ?) AND (? = 0 OR r.PersonID = ?) ORDER BY r.ChangeDate" & order & ", r.Id" & order,
                             unitId, If(toDate, ""), If(toDate, ""), personId, personId)
        End Function

        Public Shared Sub Add(ByVal record As ResidenceRecord, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, PersonUnitID, StatusID, PersonCount, InsertPersonID, InsertDate) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                        record.ChangeDate, record.UnitIDNew, record.PersonID, record.PersonUnitID, record.StatusId, record.PersonCount, userId, PersianTools.GetPersianDate(Date.Now))
        End Sub

        ''' <summary>
        ''' Corrects the date and the number of people of a record.
        ''' </summary>
        Public Shared Sub Update(ByVal recordId As Integer, ByVal changeDate As String, ByVal personCount As Byte, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE ResidenceRecords SET ChangeDate = ?, PersonCount = ?, UpdatePersonID = ?, UpdateDate = ? WHERE Id = ?", changeDate, personCount, userId, PersianTools.GetPersianDate(Date.Now), recordId)
        End Sub

    End Class

End Namespace
