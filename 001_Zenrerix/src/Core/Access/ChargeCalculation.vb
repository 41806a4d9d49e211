Namespace Core.Access

    ''' <summary>
    ''' The monthly charge: each unit's amount for a period from its group's formula, the floor
    ''' coefficients (CoefficientStage) and the unit's parameters (area, floor, residents, assets).
    ''' </summary>
    Public Class ChargeCalculation

        ''' <summary>
        ''' The months, three names each: the Hijri month, the Persian month and the Gregorian month
        ''' of the same place in the year (the Hijri calendar's list takes every third).
        ''' </summary>
        Public Shared ReadOnly gstrMonths As String() = {
            "محرم", "فروردین", "ژانویه", "صفر", "اردیبهشت", "فوریه", "ربیع الاول", "خرداد", "مارس", "ربیع الثانی", "تیر", "آوریل",
            "جمادی الاول", "مرداد", "مه", "جمادی الثانی", "شهریور", "ژوئن", "رجب", "مهر", "ژوئیه", "شعبان", "آبان", "اوت",
            "رمضان", "آذر", "سپتامبر", "شوال", "دی", "اکتبر", "ذیقعده", "بهمن", "نوامبر", "ذیحجه", "اسفند", "دسامبر"}

        ''' <summary>
        ''' The quarters, each as its season and its months (the quarterly list takes the seasons).
        ''' </summary>
        Public Shared ReadOnly gstrBimonths As String() = {"بهار", "فروردین تا خرداد", "تابستان", "تیر تا شهریور", "پاییز", "مهر تا آذر", "زمستان", "دی تا اسفند"}

        ''' <summary>
        ''' A row for each unit of the group (0: of every group) that takes a charge and has an
        ''' active resident (the tenant, else the owner), who pays it. Amount is the unit's charge:
        ''' the unit's own amount when the formula uses it, the empty-unit charge for an empty unit,
        ''' else the constant part, the parts per metre and per resident (each at least the minimum
        ''' when that is on), the floor part (the amount times the floor's coefficient or the floor
        ''' number, times the residents or metres when asked), then the assets above their free
        ''' count and an equal share of the group's undivided costs of the month (or the month before),
        ''' for the days from the resident's entry date when the formula's setting checks it, rounded
        ''' to the rounding step, then the unit code at its end when asked.
        ''' </summary>
        Public Shared Function Calculate(ByVal month As Integer, ByVal year As Integer, ByVal groupId As Integer, ByVal userId As Integer, ByVal connectionString As String) As DataTable
            Dim units As DataTable = Sql.Table(connectionString, "SELECT u.Id, u.UnitName, u.Metraj, u.IsEmpty, u.stage, u.GroupID, g.Name AS GroupName, u.DefaultChargeAmount, u.UnitCode, " &
                "(SELECT StageValue FROM CoefficientStage c WHERE c.GroupID = u.GroupID AND c.StageNO = u.stage) AS Coefficient, pu.ID AS PersonUnitID, pu.PersonID, pu.PersonCount, pu.EntryDate " &
                "FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID LEFT JOIN PersonUnit pu ON pu.ID = (SELECT x.ID FROM PersonUnit x WHERE x.UnitIDNew = u.Id AND x.Active = 1 ORDER BY x.IsOwner, x.ID DESC LIMIT 1) " &
                "WHERE u.NoCharge = 0 AND pu.PersonID IS NOT NULL AND (? = 0 OR u.GroupID = ?) ORDER BY u.GroupID, u.Id", groupId, groupId)
            Dim charges As New DataTable
            For Each column As String In {"UnitID", "GroupID", "GroupName", "Name", "PersonID", "PersonUnitID", "PersonCount", "UnitPersonCount", "Meter", "OccupierDays", "Base", "A_ParameterValue", "A_DuesSum", "Encouragements", "Comments", "Amount"}
                charges.Columns.Add(column, If(column = "GroupName" OrElse column = "Name" OrElse column = "Base" OrElse column = "Comments", GetType(String), GetType(Double)))
            Next
            Dim formulas As New Dictionary(Of Integer, MonthlyChargeFormulaSettings)
            Dim costShares As New Dictionary(Of Integer, Double)
            Dim days As Integer = Functions.GetDaysNumberOfMonth(year, month)
            Dim useEntryDate As Boolean = Settings.GetSettingValue(SettingStrings.IsResidencePersistResponse, "", connectionString) = SettingStrings.valueTrue
            For Each unit As DataRow In units.Rows
                Dim unitGroup As Integer = DbInteger(unit("GroupID"))
                If Not formulas.ContainsKey(unitGroup) Then
                    formulas(unitGroup) = MonthlyChargeFormula.GetFormula(unitGroup, connectionString)
                    costShares(unitGroup) = CostShare(formulas(unitGroup), unitGroup, month, year, units.Select("GroupID = " & unitGroup).Length, connectionString)
                End If
                Dim formula As MonthlyChargeFormulaSettings = formulas(unitGroup)
                Dim empty As Boolean = DbBoolean(unit("IsEmpty"))
                Dim people As Double = If(empty, 0, DbDouble(unit("PersonCount")))
                Dim meter As Double = DbDouble(unit("Metraj"))
                Dim floor As Double = DbDouble(unit("stage"))
                Dim assets As Double = DbDouble(Sql.Scalar(connectionString, "SELECT SUM(f.Amount * MAX(0, IFNULL(a.Amount, 0) - IFNULL(f.MoreThanToApply, 0))) FROM UnitAsset a " &
                    "JOIN MonthlyChargeFormulaUnitAssets f ON f.UnitAssetTypeID = a.AssetTypeID AND f.GroupID = ? WHERE a.UnitIDNew = ?", unitGroup, unit("Id")))
                Dim amount As Double = 0
                If formula.UseSpecifiedChargeAmountForUnits AndAlso DbDouble(unit("DefaultChargeAmount")) > 0 Then
                    amount = DbDouble(unit("DefaultChargeAmount"))
                ElseIf empty AndAlso formula.EmptyUnitsChargeOn Then
                    amount = formula.EmptyUnitsChargeConstantAmount + formula.EmptyUnitsChargePerMeterAmount * meter
                Else
                    If formula.MeterBasedCalculateForMinOn Then meter = Math.Max(meter, formula.MeterBasedCalculateForMinNumber)
                    If formula.NumberOfPeopleBasedCalculateForMinOn Then people = Math.Max(people, formula.NumberOfPeopleBasedCalculateForMinNumber)
                    If formula.ConstantChargeOn Then amount += formula.ConstantChargeAmount
                    If formula.MeterBasedOn Then amount += formula.MeterBasedAmount * meter
                    If formula.NumberOfPeopleBasedOn Then amount += formula.NumberOfPeopleBasedAmount * people
                    If formula.FloorBasedOn Then
                        Dim floorPart As Double = formula.FloorBasedAmount * If(formula.FloorBasedAmountMultiplyFloorCoefficient, If(IsDBNull(unit("Coefficient")), 1, DbDouble(unit("Coefficient"))), floor)
                        If formula.FloorBasedAmountMultiplyNumberOfPeople Then floorPart *= people
                        If formula.FloorBasedAmountMultiplyMeter Then floorPart *= meter
                        amount += floorPart
                    End If
                End If
                Dim occupied As Integer = days
                If useEntryDate AndAlso DbString(unit("EntryDate")).StartsWith(String.Format("{0}/{1:00}/", year, month)) Then occupied = days - CInt(DbString(unit("EntryDate")).Substring(8, 2)) + 1
                amount = (amount + assets + costShares(unitGroup)) * occupied / days
                If formula.Rounding AndAlso formula.RoundingAmount > 0 Then amount = Math.Round(amount / formula.RoundingAmount, MidpointRounding.AwayFromZero) * formula.RoundingAmount
                If formula.AddingUnitCodeToMonthlyChargeAmount Then amount += DbDouble(unit("UnitCode"))
                charges.Rows.Add(unit("Id"), unitGroup, unit("GroupName"), unit("UnitName"), unit("PersonID"), unit("PersonUnitID"), DbDouble(unit("PersonCount")), DbDouble(unit("PersonCount")),
                                 DbDouble(unit("Metraj")), occupied, String.Format("متراژ {0}، نفرات {1}، طبقه {2}", DbDouble(unit("Metraj")), people, floor),
                                 assets, amount, 0, "", amount)
            Next
            Return charges
        End Function

        ''' <summary>
        ''' An equal share, among the group's units charged, of the group's costs not yet divided
        ''' that are dated in the month (or, by the formula, the month before).
        ''' </summary>
        Private Shared Function CostShare(ByVal formula As MonthlyChargeFormulaSettings, ByVal groupId As Integer, ByVal month As Integer, ByVal year As Integer, ByVal unitCount As Integer, ByVal connectionString As String) As Double
            If Not formula.UnitPortionOfCostsOn OrElse unitCount = 0 Then Return 0
            If formula.UnitPortionOfCostsBasedOnPastMonth Then
                month -= 1
                If month = 0 Then month = 12 : year -= 1
            End If
            Dim costs As Double = DbDouble(Sql.Scalar(connectionString, "SELECT SUM(Amount) FROM Cost WHERE GroupID = ? AND Divided = 0 AND CostDate LIKE ?", groupId, String.Format("{0}/{1:00}/%", year, month)))
            Return costs / unitCount
        End Function

    End Class

End Namespace
