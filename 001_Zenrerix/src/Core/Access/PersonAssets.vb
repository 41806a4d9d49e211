Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' What a person holds in his period in a unit (keys, cards, parking places ...): a type of
    ''' person asset and its number.
    ''' </summary>
    Public Class PersonAssets

        ''' <summary>
        ''' The assets of the person's period in a unit.
        ''' </summary>
        Public Shared Function List(ByVal personUnitId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID AS Id, AssetTypeID AS AssetTypeId, Number, Number AS AssetNumber, Comment, PersonUnitID FROM PersonAsset WHERE PersonUnitID = ? ORDER BY ID", personUnitId)
        End Function

        Public Shared Sub Insert(ByVal asset As PersonAssetEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(asset, userId, connectionString)
        End Sub

        Public Shared Sub Update(ByVal asset As PersonAssetEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(asset, userId, connectionString, True)
        End Sub

        Public Shared Sub Delete(ByVal assetId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.DeleteEntity(New PersonAssetEntity(assetId))
        End Sub

    End Class

End Namespace
