Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' What a person holds in his period in a unit (keys, cards, parking places ...): a type of
    ''' person asset and its number.
    ''' </summary>
    Public Class PersonAssets

        ''' <summary>
        ''' The assets of the person's period in a unit (of every period for 0), with the period's
        ''' group, unit and person.
        ''' </summary>
        Public Shared Function List(ByVal personUnitId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT a.ID AS Id, a.AssetTypeID AS AssetTypeId, a.Number, a.Number AS AssetNumber, a.Comment, a.PersonUnitID, u.GroupID AS GroupId, pu.UnitIDNew AS UnitId, p.Name, pu.PersonID AS PersonId " &
                             "FROM PersonAsset a LEFT JOIN PersonUnit pu ON pu.ID = a.PersonUnitID LEFT JOIN Unit u ON u.Id = pu.UnitIDNew LEFT JOIN Persons p ON p.ID = pu.PersonID WHERE (? = 0 OR a.PersonUnitID = ?) ORDER BY a.ID", personUnitId, personUnitId)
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
