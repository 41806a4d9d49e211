Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' What a unit has that its charge may count (a parking place, a store room ...): a type of
    ''' unit asset, its number and amount; and the charge details the monthly charge made of them.
    ''' </summary>
    Public Class UnitAssets

        ''' <summary>
        ''' The assets of the unit (of every unit for 0).
        ''' </summary>
        Public Shared Function List(ByVal unitId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID, AssetTypeID, Number, Number AS AssetNumber, Comment, Amount, Amount AS PrimaryAmount, UnitIDNew AS UnitID FROM UnitAsset WHERE ? = 0 OR UnitIDNew = ? ORDER BY UnitIDNew, ID", unitId, unitId)
        End Function

        ''' <summary>
        ''' The unit's assets of the type (of any type for -1).
        ''' </summary>
        Public Shared Function GetUnitAssets(ByVal unitId As Integer, ByVal assetTypeId As Integer, ByVal connectionString As String) As EntityCollection(Of UnitAssetEntity)
            Dim filters As New List(Of IPredicate) From {UnitAssetFields.UnitIdnew = unitId}
            If assetTypeId <> -1 Then filters.Add(UnitAssetFields.AssetTypeId = assetTypeId)
            Return Stored.Collection(Of UnitAssetEntity)(connectionString, filters.ToArray())
        End Function

        ''' <summary>
        ''' The unit-asset charge details of the charge month ("yyyy/MM"), with the type, count and
        ''' total amount also as UnitAssetType, Number and Amount, which the charge list reads.
        ''' </summary>
        Public Shared Function ListOfUnitAssetChargeDetail(ByVal chargeMonth As String, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT *, UnitAssetTypeID AS UnitAssetType, Count AS Number, TotalAmount AS Amount FROM UnitAssetChargeDetail WHERE ChargeDate = ? ORDER BY UnitIDNew, Id", chargeMonth)
        End Function

        Public Shared Sub Insert(ByVal asset As UnitAssetEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(asset, userId, connectionString)
        End Sub

        Public Shared Sub Update(ByVal asset As UnitAssetEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(asset, userId, connectionString, True)
        End Sub

        Public Shared Sub Delete(ByVal assetId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.DeleteEntity(New UnitAssetEntity(assetId))
        End Sub

    End Class

End Namespace
