Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The groups' monthly charge formulas (MonthlyChargeFormula, with the asset amounts in
    ''' MonthlyChargeFormulaUnitAssets).
    ''' </summary>
    Public Class MonthlyChargeFormula

        ''' <summary>
        ''' The group's formula; a group without one has every part off.
        ''' </summary>
        Public Shared Function GetFormula(ByVal groupId As Integer, ByVal connectionString As String) As MonthlyChargeFormulaSettings
            ' Fetch gives Nothing when the group has no formula row; the asset rows below are read
            ' either way, so UnitAssets can hold rows even for a group without a stored formula.
            Dim stored As MonthlyChargeFormulaEntity = Fetch(groupId, connectionString)
            ' UnitAssetTypeID is renamed UnitAssetTypeId because SetFormula reads each row by that
            ' name; ordering by Id gives the rows back in the order they were inserted.
            Dim formula As New MonthlyChargeFormulaSettings With {
                .UnitAssets = Sql.Table(connectionString, "SELECT Id, UnitAssetTypeID AS UnitAssetTypeId, Amount, MoreThanToApply FROM MonthlyChargeFormulaUnitAssets WHERE GroupID = ? ORDER BY Id", groupId)}
            ' With no stored row, every flag keeps False and every amount 0, the property
            ' defaults, which is what leaves every part off.
            If stored IsNot Nothing Then
                With formula
                    .ConstantChargeOn = stored.ConstantChargeOn
                    ' The stored amounts are nullable; GetValueOrDefault turns a NULL amount into
                    ' 0 rather than failing.
                    .ConstantChargeAmount = stored.ConstantChargeAmount.GetValueOrDefault()
                    .MeterBasedOn = stored.MeterBasedOn
                    .MeterBasedAmount = stored.MeterBasedAmount.GetValueOrDefault()
                    .MeterBasedCalculateForMinOn = stored.MeterBasedCalculateForMinOn
                    ' The column MeterBasedCalculateForMinAmount feeds the property
                    ' MeterBasedCalculateForMinNumber; SetFormula writes the same pair back the
                    ' other way, so both sides must change together if either is renamed.
                    .MeterBasedCalculateForMinNumber = stored.MeterBasedCalculateForMinAmount.GetValueOrDefault()
                    .NumberOfPeopleBasedOn = stored.NumberOfPeopleBasedOn
                    .NumberOfPeopleBasedAmount = stored.NumberOfPeopleBasedAmount.GetValueOrDefault()
                    .NumberOfPeopleBasedCalculateForMinOn = stored.NumberOfPeopleBasedCalculateForMinOn
                    .NumberOfPeopleBasedCalculateForMinNumber = stored.NumberOfPeopleBasedCalculateForMinNumber.GetValueOrDefault()
                    .FloorBasedOn = stored.FloorBasedOn
                    .FloorBasedAmount = stored.FloorBasedAmount.GetValueOrDefault()
                    .FloorBasedAmountPerFloor = stored.FloorBasedAmountPerFloor
                    .FloorBasedAmountMultiplyFloorCoefficient = stored.FloorBasedAmountMultiplyFloorCoefficient
                    .FloorBasedAmountMultiplyNumberOfPeople = stored.FloorBasedAmountMultiplyNumberOfPeople
                    .FloorBasedAmountMultiplyMeter = stored.FloorBasedAmountMultiplyMeter
                    .UnitPortionOfCostsOn = stored.UnitPortionOfCostsOn
                    .UnitPortionOfCostsBasedOnCurrentMonth = stored.UnitPortionOfCostsBasedOnCurrentMonth
                    .UnitPortionOfCostsBasedOnPastMonth = stored.UnitPortionOfCostsBasedOnPastMonth
                    .EmptyUnitsChargeOn = stored.EmptyUnitsChargeOn
                    .EmptyUnitsChargeConstantAmount = stored.EmptyUnitsChargeConstantAmount.GetValueOrDefault()
                    .EmptyUnitsChargePerMeterAmount = stored.EmptyUnitsChargePerMeterAmount.GetValueOrDefault()
                    .UseSpecifiedChargeAmountForUnits = stored.UseSpecifiedChargeAmountForUnits
                    .AddingUnitCodeToMonthlyChargeAmount = stored.AddingUnitCodeToMonthlyChargeAmount
                    .Rounding = stored.Rounding
                    .RoundingAmount = stored.RoundingAmount.GetValueOrDefault()
                End With
            End If
            Return formula
        End Function

        ''' <summary>
        ''' Stores the group's formula and its asset amounts (the rows of UnitAssets not deleted).
        ''' </summary>
        Public Shared Sub SetFormula(ByVal groupId As Integer, ByVal formula As MonthlyChargeFormulaSettings, ByVal userId As Integer, ByVal connectionString As String)
            ' One date string is taken once so that the formula row and every asset row written
            ' below carry the same date.
            Dim today As String = PersianTools.GetPersianDate(Now)
            Dim stored As MonthlyChargeFormulaEntity = Fetch(groupId, connectionString)
            ' There is one formula row per group, found by GroupId: a new row gets the insert date
            ' and person, while an existing row keeps those and gets the update date and person
            ' instead.
            If stored Is Nothing Then
                stored = New MonthlyChargeFormulaEntity With {.GroupId = groupId, .InsertDate = today, .InsertPersonId = userId}
            Else
                stored.UpdateDate = today
                stored.UpdatePersonId = userId
            End If
            ' Every setting is copied whether its part is on or off, so the amounts of a part that
            ' is switched off stay stored and come back when it is switched on again.
            With formula
                stored.ConstantChargeOn = .ConstantChargeOn
                stored.ConstantChargeAmount = .ConstantChargeAmount
                stored.MeterBasedOn = .MeterBasedOn
                stored.MeterBasedAmount = .MeterBasedAmount
                stored.MeterBasedCalculateForMinOn = .MeterBasedCalculateForMinOn
                stored.MeterBasedCalculateForMinAmount = .MeterBasedCalculateForMinNumber
                stored.NumberOfPeopleBasedOn = .NumberOfPeopleBasedOn
                stored.NumberOfPeopleBasedAmount = .NumberOfPeopleBasedAmount
                stored.NumberOfPeopleBasedCalculateForMinOn = .NumberOfPeopleBasedCalculateForMinOn
                stored.NumberOfPeopleBasedCalculateForMinNumber = .NumberOfPeopleBasedCalculateForMinNumber
                stored.FloorBasedOn = .FloorBasedOn
                stored.FloorBasedAmount = .FloorBasedAmount
                stored.FloorBasedAmountPerFloor = .FloorBasedAmountPerFloor
                stored.FloorBasedAmountMultiplyFloorCoefficient = .FloorBasedAmountMultiplyFloorCoefficient
                stored.FloorBasedAmountMultiplyNumberOfPeople = .FloorBasedAmountMultiplyNumberOfPeople
                stored.FloorBasedAmountMultiplyMeter = .FloorBasedAmountMultiplyMeter
                stored.UnitPortionOfCostsOn = .UnitPortionOfCostsOn
                stored.UnitPortionOfCostsBasedOnCurrentMonth = .UnitPortionOfCostsBasedOnCurrentMonth
                stored.UnitPortionOfCostsBasedOnPastMonth = .UnitPortionOfCostsBasedOnPastMonth
                stored.EmptyUnitsChargeOn = .EmptyUnitsChargeOn
                stored.EmptyUnitsChargeConstantAmount = .EmptyUnitsChargeConstantAmount
                stored.EmptyUnitsChargePerMeterAmount = .EmptyUnitsChargePerMeterAmount
                stored.UseSpecifiedChargeAmountForUnits = .UseSpecifiedChargeAmountForUnits
                stored.AddingUnitCodeToMonthlyChargeAmount = .AddingUnitCodeToMonthlyChargeAmount
                stored.Rounding = .Rounding
                stored.RoundingAmount = .RoundingAmount
            End With
            ' SaveEntity inserts the new entity or updates the fetched one; the formula row is
            ' saved before its asset rows are replaced.
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(stored)
            End Using
            ' The asset rows are replaced as a whole: all of the group's rows are deleted and the
            ' table's current rows inserted again, so rows the caller removed disappear and the Id
            ' values in the table are not written back.
            Sql.Execute(connectionString, "DELETE FROM MonthlyChargeFormulaUnitAssets WHERE GroupID = ?", groupId)
            ' When UnitAssets is Nothing, the delete above leaves the group with no asset rows at
            ' all.
            If formula.UnitAssets IsNot Nothing Then
                For Each row As DataRow In formula.UnitAssets.Rows
                    ' Rows marked Deleted are skipped because reading a deleted row's current
                    ' values throws; rows with no asset type chosen, such as a blank new grid row,
                    ' are skipped too.
                    If row.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(row("UnitAssetTypeId")) Then
                        Sql.Execute(connectionString, "INSERT INTO MonthlyChargeFormulaUnitAssets (GroupID, UnitAssetTypeID, Amount, MoreThanToApply, InsertDate, InsertPersonID) VALUES (?, ?, ?, ?, ?, ?)",
                                    groupId, row("UnitAssetTypeId"), DbDouble(row("Amount")), DbDouble(row("MoreThanToApply")), today, userId)
                    End If
                Next
            End If
        End Sub

        Private Shared Function Fetch(ByVal groupId As Integer, ByVal connectionString As String) As MonthlyChargeFormulaEntity
            ' The first formula found for the group, or Nothing when the group has none.
            Return Stored.Collection(Of MonthlyChargeFormulaEntity)(connectionString, MonthlyChargeFormulaFields.GroupId = groupId).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The formula in words, for the printed charge lists and bills.
        ''' </summary>
        Public Shared Function GetFormulaAsText(ByVal formula As MonthlyChargeFormulaSettings) As String
            ' Only the parts that are on add a phrase, and the phrases are joined by " + "; for
            ' example, a constant 500000 and a per-meter 12000 give the constant phrase with
            ' 500,000, then " + ", then the meter phrase with 12,000. N0 drops decimals and uses
            ' the current culture's group separator. With every part off, the result is "".
            Dim parts As New List(Of String)
            If formula.ConstantChargeOn Then parts.Add("مبلغ ثابت " & formula.ConstantChargeAmount.ToString("N0"))
            If formula.MeterBasedOn Then parts.Add("هر متر " & formula.MeterBasedAmount.ToString("N0"))
            If formula.NumberOfPeopleBasedOn Then parts.Add("هر نفر " & formula.NumberOfPeopleBasedAmount.ToString("N0"))
            ' Only the floor-coefficient flag changes the wording here; the per-floor, people and
            ' meter flags leave the text as it is.
            If formula.FloorBasedOn Then parts.Add(If(formula.FloorBasedAmountMultiplyFloorCoefficient, "ضریب طبقه × ", "هر طبقه ") & formula.FloorBasedAmount.ToString("N0"))
            If formula.UnitPortionOfCostsOn Then parts.Add("سهم از هزینه ها")
            ' Only the constant empty-unit amount is shown; the per-meter empty-unit amount does
            ' not appear in the text.
            If formula.EmptyUnitsChargeOn Then parts.Add("واحد خالی " & formula.EmptyUnitsChargeConstantAmount.ToString("N0"))
            Return String.Join(" + ", parts)
        End Function

    End Class

End Namespace
