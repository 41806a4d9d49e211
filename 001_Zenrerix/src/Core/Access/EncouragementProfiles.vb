Namespace Core.Access

    ''' <summary>
    ''' The encouragement profiles, and the dues types and kinds each one rewards in a group. A dues
    ''' type or kind has one profile a group: linking it to a profile takes it from the others.
    ''' </summary>
    Public Class EncouragementProfiles

        Private Const Links As String = "EncouragementProfileForDuesTypeAndKindInGroups"
        Private Const Owner As String = "EncouragementProfileID"

        ''' <summary>
        ''' The profile, or Nothing when none has the id.
        ''' </summary>
        Public Shared Function GetEncouragementProfile(ByVal id As Integer, ByVal connectionString As String) As EncouragementProfile
            Return Stored.Fetched(New EncouragementProfile With {.Id = id}, connectionString)
        End Function

        Public Shared Function GetEncouragementProfilesAsDataTable(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, Title, Description FROM EncouragementProfile ORDER BY Id")
        End Function

        Public Shared Function CreateEncouragementProfile(ByVal profile As EncouragementProfile, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Stored.Save(profile, userId, connectionString)
            Return profile.Id
        End Function

        Public Shared Function UpdateEncouragementProfile(ByVal profile As EncouragementProfile, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            Stored.Save(profile, userId, connectionString)
            Return True
        End Function

        ''' <summary>
        ''' Deletes the profile with its links to dues types and kinds.
        ''' </summary>
        Public Shared Sub DeleteEncouragementProfile(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM " & Links & " WHERE " & Owner & " = ?", id)
            Sql.Execute(connectionString, "DELETE FROM EncouragementProfile WHERE Id = ?", id)
        End Sub

        ''' <summary>
        ''' The profile's rewards as lines of text.
        ''' </summary>
        Public Shared Function GetEncouragementProfileAsText(ByVal id As Integer, ByVal connectionString As String) As String
            Dim p As EncouragementProfile = GetEncouragementProfile(id, connectionString)
            Dim lines As New List(Of String) From {p.Title}
            If p.PaidOnline Then lines.Add("پرداخت اینترنتی: " & Reward(p.PaidOnlineAmountOn, p.PaidOnlineAmount, p.PaidOnlinePercentOn, p.PaidOnlinePercent))
            If p.PaidToDate Then lines.Add("پرداخت تا روز " & p.PaidToDateDay & ": " & Reward(p.PaidToDateAmountOn, p.PaidToDateAmount, p.PaidToDatePercentOn, p.PaidToDatePercent))
            If p.EnoughCreditOn Then lines.Add("اعتبار کافی: " & Reward(p.EnoughCreditAmountOn, p.EnoughCreditAmount, p.EnoughCreditPercentOn, p.EnoughCreditPercent))
            If p.GoodDealler Then lines.Add("خوش حسابی " & p.GoodDeallerMonths & " ماه: " & Reward(p.GoodDeallerAmountOn, p.GoodDeallerAmount, p.GoodDeallerPercentOn, p.GoodDeallerPercent))
            If p.MaxAmountOn Then lines.Add("حداکثر مبلغ: " & p.MaxAmount.GetValueOrDefault().ToString("n0"))
            If p.MaxPercentOn Then lines.Add("حداکثر درصد: " & p.MaxPercent)
            If p.OnlyForWithoutDebtPerson Then lines.Add("فقط برای اشخاص بدون بدهی")
            Return String.Join(vbCrLf, lines)
        End Function

        Private Shared Function Reward(ByVal amountOn As Boolean, ByVal amount As Double?, ByVal percentOn As Boolean, ByVal percent As Double?) As String
            Return If(amountOn, amount.GetValueOrDefault().ToString("n0") & " ریال", "") & If(amountOn And percentOn, " / ", "") & If(percentOn, percent.GetValueOrDefault() & " درصد", "")
        End Function

        Public Shared Function GetEncouragementProfileForDuesTypeAndKindInGroups(ByVal connectionString As String, ByVal encouragementProfileId As Integer, ByVal groupId As Integer, ByVal duesTypeId As Integer, ByVal duesKindId As Integer) As List(Of EncouragementProfileForDuesTypeAndKindInGroups)
            Return DuesTypeAndKindLink.Read(Of EncouragementProfileForDuesTypeAndKindInGroups)(Links, Owner, encouragementProfileId, groupId, duesTypeId, duesKindId, False, connectionString)
        End Function

        ''' <summary>
        ''' Whether another profile already rewards the same dues (the type, or the kind) in the
        ''' group through an active link.
        ''' </summary>
        Public Shared Function HasConflict(ByVal encouragementProfileId As Integer, ByVal groupId As Integer, ByVal connectionString As String, ByVal duesTypeId As Integer, ByVal duesKindId As Integer) As Boolean
            Return DuesTypeAndKindLink.Overlapping(Links, Owner, encouragementProfileId, groupId, duesTypeId, duesKindId, connectionString).Rows.Count > 0
        End Function

        ''' <summary>
        ''' Makes the links the profile's dues types and kinds in the group, and removes the other
        ''' profiles' links in the group that cover the same dues.
        ''' </summary>
        Public Shared Sub SetEncouragementProfileForDuesTypeAndKindInGroups(ByVal encouragementProfileId As Integer, ByVal groupId As Integer, ByVal links As List(Of EncouragementProfileForDuesTypeAndKindInGroups), ByVal userId As Integer, ByVal connectionString As String)
            For Each link As EncouragementProfileForDuesTypeAndKindInGroups In links
                For Each other As DataRow In DuesTypeAndKindLink.Overlapping(EncouragementProfiles.Links, Owner, encouragementProfileId, groupId, link.DuesTypeID, link.DuesKindID, connectionString).Rows
                    Sql.Execute(connectionString, "DELETE FROM " & EncouragementProfiles.Links & " WHERE Id = ?", other("Id"))
                Next
            Next
            DuesTypeAndKindLink.Write(EncouragementProfiles.Links, Owner, encouragementProfileId, groupId, links, userId, connectionString)
        End Sub

        ''' <summary>
        ''' The new dues' rows with the profile that rewards the dues kind (or its type) in the group
        ''' (any group for 0): its id and title in the columns EncouragementProfileID and
        ''' EncouragementTitle, which stay empty when no active link covers the dues.
        ''' </summary>
        Public Shared Function GetEncouragementlistForPersonUnitsInGroups(ByVal duesTypeId As Integer, ByVal duesKindId As Integer, ByVal dues As DataTable, ByVal groupId As Integer, ByVal connectionString As String) As DataTable
            Dim profile As DataTable = Sql.Table(connectionString,
                "SELECT p.Id, p.Title FROM " & Links & " l INNER JOIN EncouragementProfile p ON p.Id = l." & Owner & " " &
                "WHERE l.Active = 1 AND (? = 0 OR l.GroupID = ?) AND ((l.DuesKindID > 0 AND l.DuesKindID = ?) OR (l.DuesTypeID > 0 AND l.DuesTypeID = ?)) ORDER BY l.DuesKindID DESC, l.Id LIMIT 1",
                groupId, groupId, duesKindId, duesTypeId)
            If Not dues.Columns.Contains("EncouragementProfileID") Then dues.Columns.Add("EncouragementProfileID", GetType(Integer))
            If Not dues.Columns.Contains("EncouragementTitle") Then dues.Columns.Add("EncouragementTitle", GetType(String))
            If profile.Rows.Count > 0 Then
                For Each row As DataRow In dues.Rows
                    row("EncouragementProfileID") = profile.Rows(0)("Id")
                    row("EncouragementTitle") = profile.Rows(0)("Title")
                Next
            End If
            Return dues
        End Function

    End Class

End Namespace
