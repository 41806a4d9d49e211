Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Discounts on dues: a discount lowers what the due asks (its Amount) until it is cancelled.
    ''' </summary>
    Public Class Discounts

        ''' <summary>
        ''' The discounts, with their due, kind, unit and person: those of the due, person and unit
        ''' given (each above 0) on dues dated in the range; cancelled ones come only with
        ''' withCanceled. AmountSum is the due's amount before its discounts, DiscountDateNumber the
        ''' due's month. Canceled is the yes or no text of a setting, which the discounts list
        ''' compares it with.
        ''' </summary>
        Public Shared Function GetDiscounts(ByVal fromDate As String, ByVal toDate As String, ByVal connectionString As String, ByVal dueId As Integer, ByVal personId As Integer, ByVal unitId As Integer,
                                            ByVal onlySystematic As Boolean, ByVal withCanceled As Boolean, ByVal topGroup As String, ByVal group As String) As DataTable
            Dim text As String = "SELECT s.Id, s.DuesID AS DuesId, s.Amount, s.Amount AS DiscountAmount, s.InsertDate, s.InsertDate AS DiscountDate, s.Comment, CASE WHEN s.Canceled = 1 THEN ? ELSE ? END AS Canceled, s.IsSystematic, " &
                "d.DuesDate, k.Title AS DuesTitle, k.Title AS ExpenseTitle, k.[Group] AS DuesGroup, k.TopGroup, g.Name AS GroupName, d.PersonID AS PersonId, p.Name AS PersonName, " &
                "d.UnitIDNew AS UnitId, IFNULL(u.UnitName, '') AS UnitName, SUBSTR(d.DuesDate, 6, 2) AS DiscountDateNumber, " &
                "IFNULL(d.Amount, 0) + (SELECT IFNULL(SUM(o.Amount), 0) FROM Discount o WHERE o.DuesID = d.Id AND o.Canceled = 0) AS AmountSum " &
                "FROM Discount s JOIN Dues d ON d.Id = s.DuesID LEFT JOIN DuesKind k ON k.Id = d.DuesKindID LEFT JOIN Unit u ON u.Id = d.UnitIDNew " &
                "LEFT JOIN Groups g ON g.ID = u.GroupID LEFT JOIN Persons p ON p.ID = d.PersonID WHERE 1 = 1"
            Dim values As New List(Of Object) From {A.i.hh(14471), A.i.hh(14568)}
            If dueId > 0 Then text &= " AND s.DuesID = ?" : values.Add(dueId)
            If personId > 0 Then text &= " AND d.PersonID = ?" : values.Add(personId)
            If unitId > 0 Then text &= " AND d.UnitIDNew = ?" : values.Add(unitId)
            If fromDate <> "" Then text &= " AND d.DuesDate >= ?" : values.Add(fromDate)
            If toDate <> "" Then text &= " AND d.DuesDate <= ?" : values.Add(toDate)
            If Not withCanceled Then text &= " AND s.Canceled = 0"
            Return Sql.Table(connectionString, text & " ORDER BY d.DuesDate, s.Id", values.ToArray())
        End Function

        ''' <summary>
        ''' Stores the discount and lowers the due's amount by it.
        ''' </summary>
        Public Shared Sub Add(ByVal discount As Discount, ByVal userId As Integer, ByVal connectionString As String)
            Dim today As String = PersianTools.GetPersianDate(Now)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "AddDiscount")
                adapter.SaveEntity(New DiscountEntity With {.DuesId = discount.DuesID, .Amount = discount.Amount, .Comment = discount.Comment, .Canceled = discount.Canceled,
                                   .IsSystematic = discount.IsSystematic, .InsertDate = today, .InsertPersonId = userId})
                ChangeDue(adapter, discount.DuesID, -discount.Amount, userId)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Cancels the discount: the due asks its amount again.
        ''' </summary>
        Public Shared Sub Cancel(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "CancelDiscount")
                Dim discount As New DiscountEntity(id)
                adapter.FetchEntity(discount)
                If Not discount.Canceled Then
                    discount.Canceled = True
                    discount.UpdateDate = PersianTools.GetPersianDate(Now)
                    discount.UpdatePersonId = userId
                    adapter.SaveEntity(discount)
                    ChangeDue(adapter, discount.DuesId.GetValueOrDefault(), discount.Amount.GetValueOrDefault(), userId)
                End If
                adapter.Commit()
            End Using
        End Sub

        Private Shared Sub ChangeDue(ByVal adapter As DataAccessAdapter, ByVal dueId As Integer, ByVal change As Double, ByVal userId As Integer)
            Dim due As New DueEntity(dueId)
            adapter.FetchEntity(due)
            due.Amount = due.Amount.GetValueOrDefault() + change
            due.UpdateDate = PersianTools.GetPersianDate(Now)
            due.UpdatePersonId = userId
            Dues.SetPaidState(due, due.UpdateDate)
            adapter.SaveEntity(due)
        End Sub

        Public Shared Sub EditComment(ByVal id As Integer, ByVal comment As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE Discount SET Comment = ?, UpdateDate = ?, UpdatePersonID = ? WHERE Id = ?", comment, PersianTools.GetPersianDate(Now), userId, id)
        End Sub

    End Class

End Namespace
