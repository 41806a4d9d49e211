Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The penalty profiles, and the dues types and kinds each one fines in a group.
    ''' </summary>
    Public Class PenaltyProfiles

        Private Const Links As String = "PenaltyProfileForDuesTypeAndKindInGroups"
        Private Const Owner As String = "PenaltyProfileID"

        ''' <summary>
        ''' The profile, or Nothing when none has the id.
        ''' </summary>
        Public Shared Function GetPenaltyProfile(ByVal id As Integer, ByVal connectionString As String) As PenaltyProfile
            Return Stored.Fetched(New PenaltyProfile With {.Id = id}, connectionString)
        End Function

        Public Shared Function GetPenaltyProfilesAsDataTable(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, Title, Description, Active FROM PenaltyProfile ORDER BY Id")
        End Function

        Public Shared Function CreatePenaltyProfile(ByVal profile As PenaltyProfile, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Stored.Save(profile, userId, connectionString)
            Return profile.Id
        End Function

        Public Shared Sub UpdatePenaltyProfile(ByVal profile As PenaltyProfile, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(profile, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Deletes the profile with its links to dues types and kinds.
        ''' </summary>
        Public Shared Sub DeletePenaltyProfile(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM " & Links & " WHERE " & Owner & " = ?", id)
            Sql.Execute(connectionString, "DELETE FROM PenaltyProfile WHERE Id = ?", id)
        End Sub

        ''' <summary>
        ''' The id of a stored profile whose rules (every column but the key, the title, the
        ''' description and the record stamps) equal the profile's, or -1 when there is none.
        ''' </summary>
        Public Shared Function GetSamePenaltyProfile(ByVal profile As PenaltyProfile, ByVal connectionString As String) As Integer
            Dim notRules() As String = {"Id", "Title", "Description", "InsertDate", "InsertPersonId", "UpdateDate", "UpdatePersonId"}
            For Each other As PenaltyProfileEntity In Stored.Collection(Of PenaltyProfileEntity)(connectionString)
                If Enumerable.Range(0, other.Fields.Count).All(Function(i) notRules.Contains(other.Fields(i).Name) OrElse Equals(other.Fields(i).CurrentValue, profile.Fields(i).CurrentValue)) Then Return other.Id
            Next
            Return -1
        End Function

        ''' <summary>
        ''' The profile's rules as lines of text.
        ''' </summary>
        Public Shared Function GetPenaltyProfileAsText(ByVal id As Integer, ByVal connectionString As String) As String
            Dim p As PenaltyProfile = GetPenaltyProfile(id, connectionString)
            Dim lines As New List(Of String) From {p.Title, If(p.Active, "فعال", "غیرفعال")}
            If p.AmountOn Then lines.Add("مبلغ جریمه: " & p.Amount.GetValueOrDefault().ToString("n0"))
            If p.PercentOn Then lines.Add("درصد جریمه: " & p.Percent.GetValueOrDefault())
            lines.Add(If(p.MonthlyOrDaily = "Daily", "محاسبه روزانه", "محاسبه ماهانه"))
            If p.AfterSpecifiedDeadline Then lines.Add("مهلت پرداخت: " & p.PaymentDeadlineDays.GetValueOrDefault() & " روز")
            If p.NumberOfOccurrenceOn Then lines.Add("حداکثر دفعات: " & p.NumberOfOccurrence.GetValueOrDefault())
            If p.MaxForEndOfMonthOn Then lines.Add("تا پایان ماه")
            If p.MaxForEndOfYearOn Then lines.Add("تا پایان سال")
            If p.ValidDateFromOn Then lines.Add("از تاریخ: " & p.ValidDateFrom)
            If p.ValidDateToOn Then lines.Add("تا تاریخ: " & p.ValidDateTo)
            If p.ValidAmountFromOn Then lines.Add("از مبلغ بدهی: " & p.ValidAmountFrom.GetValueOrDefault().ToString("n0"))
            If p.ValidAmountToOn Then lines.Add("تا مبلغ بدهی: " & p.ValidAmountTo.GetValueOrDefault().ToString("n0"))
            If p.TotalDuesFromOn Then lines.Add("از جمع بدهی: " & p.TotalDuesFrom.GetValueOrDefault().ToString("n0"))
            If p.TotalDuesToOn Then lines.Add("تا جمع بدهی: " & p.TotalDuesTo.GetValueOrDefault().ToString("n0"))
            If p.NopenaltyForEmptyUnits Then lines.Add("بدون جریمه برای واحدهای خالی")
            If p.OnlyForLastDues Then lines.Add("فقط برای آخرین بدهی")
            Return String.Join(vbCrLf, lines)
        End Function

        Public Shared Function GetPenaltyProfileForDuesTypeAndKindInGroups(ByVal connectionString As String, ByVal penaltyProfileId As Integer, ByVal groupId As Integer, ByVal duesTypeId As Integer, ByVal duesKindId As Integer) As List(Of PenaltyProfileForDuesTypeAndKindInGroups)
            Return DuesTypeAndKindLink.Read(Of PenaltyProfileForDuesTypeAndKindInGroups)(Links, Owner, penaltyProfileId, groupId, duesTypeId, duesKindId, False, connectionString)
        End Function

        ''' <summary>
        ''' Makes the links the profile's dues types and kinds in the group.
        ''' </summary>
        Public Shared Sub SetPenaltyProfileForDuesTypeAndKindInGroups(ByVal penaltyProfileId As Integer, ByVal groupId As Integer, ByVal links As List(Of PenaltyProfileForDuesTypeAndKindInGroups), ByVal userId As Integer, ByVal connectionString As String)
            DuesTypeAndKindLink.Write(PenaltyProfiles.Links, Owner, penaltyProfileId, groupId, links, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Whether another active profile already fines the same dues (the type, or the kind) in the
        ''' group through an active link, in a period of validity that meets the profile's: a
        ''' profile's period runs from its ValidDateFrom, when on, to its ValidDateTo, when on.
        ''' </summary>
        Public Shared Function HasConflict(ByVal penaltyProfileId As Integer, ByVal groupId As Integer, ByVal connectionString As String, ByVal duesTypeId As Integer, ByVal duesKindId As Integer) As Boolean
            Dim profile As PenaltyProfile = GetPenaltyProfile(penaltyProfileId, connectionString)
            For Each link As DataRow In DuesTypeAndKindLink.Overlapping(Links, Owner, penaltyProfileId, groupId, duesTypeId, duesKindId, connectionString).Rows
                Dim other As PenaltyProfile = GetPenaltyProfile(CInt(link("OwnerId")), connectionString)
                If other IsNot Nothing AndAlso other.Active AndAlso String.CompareOrdinal(ValidFrom(profile), ValidTo(other)) <= 0 AndAlso String.CompareOrdinal(ValidFrom(other), ValidTo(profile)) <= 0 Then Return True
            Next
            Return False
        End Function

        Private Shared Function ValidFrom(ByVal profile As PenaltyProfile) As String
            Return If(profile.ValidDateFromOn, profile.ValidDateFrom, "")
        End Function

        Private Shared Function ValidTo(ByVal profile As PenaltyProfile) As String
            Return If(profile.ValidDateToOn, profile.ValidDateTo, "9999/99/99")
        End Function

    End Class

End Namespace
