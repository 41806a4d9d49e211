Namespace Core.Access

    ''' <summary>
    ''' Locks on part of a person's credit (CreditLock): a locked amount stays in the credit but is
    ''' not for spending until it is unlocked.
    ''' </summary>
    Public Class CreditLockUnlock

        ' The lock types optCreditLockUnlonk stores for a unit's required credits.
        Private Const RoommateLock As Integer = 1
        Private Const ParentHouseLock As Integer = 2

        Private Const LockSelect As String = "SELECT l.id, l.LockType AS lock_type, g.Name AS [نام گروه], IFNULL(u.UnitName, '') AS [واحد], l.UnitIDNew AS [شناسه واحد], l.Amount AS amount, " &
            "p.Name AS person_name, l.PersonID, l.LockDate AS lock_date, l.UnlockReason AS [علت_آزادسازی], l.UnlockDate AS unlock_date FROM CreditLock l " &
            "LEFT JOIN Unit u ON u.Id = l.UnitIDNew LEFT JOIN Groups g ON g.ID = u.GroupID LEFT JOIN Persons p ON p.ID = l.PersonID WHERE "

        ''' <summary>
        ''' The credit of the person locked (on or before the date when one is given, and not
        ''' unlocked by then), on the unit when one above 0 is given. The unit requirements'
        ''' types (LockType_NOT_TAKED_ROOMMATE, _PARENTHOUSE) count only their own locks; any other
        ''' type asks what is kept from spending, which every lock is.
        ''' </summary>
        Public Shared Function GetLockedCreditAmountOf(ByVal personId As Integer, ByVal unitId As Integer, ByVal lockType As CreditLockType, ByVal connectionString As String, ByVal toDate As String) As Double
            Dim text As String = "SELECT SUM(Amount) FROM CreditLock WHERE PersonID = ?"
            Dim values As New List(Of Object) From {personId}
            If String.IsNullOrEmpty(toDate) Then
                text &= " AND IFNULL(UnlockDate, '') = ''"
            Else
                text &= " AND LockDate <= ? AND (IFNULL(UnlockDate, '') = '' OR UnlockDate > ?)"
                values.AddRange({toDate, toDate})
            End If
            If unitId > 0 Then text &= " AND UnitIDNew = ?" : values.Add(unitId)
            Select Case lockType
                Case CreditLockType.LockType_NOT_TAKED_ROOMMATE
                    text &= " AND LockType = " & RoommateLock
                Case CreditLockType.LockType_NOT_TAKED_PARENTHOUSE
                    text &= " AND LockType = " & ParentHouseLock
            End Select
            Return DbDouble(Sql.Scalar(connectionString, text, values.ToArray()))
        End Function

        ''' <summary>
        ''' Whether part of the person's credit is locked.
        ''' </summary>
        Public Shared Function ShouldLockCredit(ByVal personId As Integer, ByVal connectionString As String) As Boolean
            Return GetLockedCreditAmountOf(personId, -1, CreditLockType._NotSet, connectionString, "") > 0
        End Function

        ''' <summary>
        ''' The locks still in force, of the person or (0) of everyone, locked in the date range.
        ''' </summary>
        Public Shared Function GetLockedCredits(ByVal personId As Integer, ByVal connectionString As String, ByVal fromDate As String, ByVal toDate As String) As DataTable
            Return Locks("IFNULL(l.UnlockDate, '') = ''", personId, connectionString, fromDate, toDate)
        End Function

        ''' <summary>
        ''' The locks that were unlocked, with the reason and date.
        ''' </summary>
        Public Shared Function GetUnLockedCredits(ByVal personId As Integer, ByVal connectionString As String, ByVal fromDate As String, ByVal toDate As String) As DataTable
            Return Locks("IFNULL(l.UnlockDate, '') <> ''", personId, connectionString, fromDate, toDate)
        End Function

        Private Shared Function Locks(ByVal condition As String, ByVal personId As Integer, ByVal connectionString As String, ByVal fromDate As String, ByVal toDate As String) As DataTable
            Dim text As String = LockSelect & condition
            Dim values As New List(Of Object)
            If personId > 0 Then text &= " AND l.PersonID = ?" : values.Add(personId)
            If Not String.IsNullOrEmpty(fromDate) Then text &= " AND l.LockDate >= ?" : values.Add(fromDate)
            If Not String.IsNullOrEmpty(toDate) Then text &= " AND l.LockDate <= ?" : values.Add(toDate)
            Return Sql.Table(connectionString, text & " ORDER BY l.LockDate, l.id", values.ToArray())
        End Function

        ''' <summary>
        ''' Locks the amount of the person's credit, on the unit (0 for none).
        ''' </summary>
        Public Shared Sub Insert(ByVal personId As Integer, ByVal unitId As Integer, ByVal lockType As Integer, ByVal amount As Double, ByVal lockDate As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "INSERT INTO CreditLock (PersonID, UnitIDNew, LockType, Amount, LockDate, InsertDate, InsertPersonID) VALUES (?, ?, ?, ?, ?, ?, ?)",
                        personId, unitId, lockType, amount, lockDate, PersianTools.GetPersianDate(Now), userId)
        End Sub

        Public Shared Sub Unlock(ByVal id As Integer, ByVal reason As String, ByVal unlockDate As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE CreditLock SET UnlockDate = ?, UnlockReason = ?, UpdateDate = ?, UpdatePersonID = ? WHERE id = ?",
                        unlockDate, reason, PersianTools.GetPersianDate(Now), userId, id)
        End Sub

    End Class

End Namespace
