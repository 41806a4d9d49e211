Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The types of assets a unit may have. A type is used while a unit has an asset of it or a
    ''' charge formula or charge detail counts it.
    ''' </summary>
    Public Class UnitAssetTypes

        ''' <summary>
        ''' No filter is passed, so the collection holds every asset type as an entity.
        ''' </summary>
        Public Shared Function GetUnitAssetTypes(ByVal connectionString As String) As EntityCollection(Of UnitAssetTypeEntity)
            Return Stored.Collection(Of UnitAssetTypeEntity)(connectionString)
        End Function

        ''' <summary>
        ''' Every type, its name as Title.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            ' Rows come ordered by ID, with the type's name under Title and its Comment and Unit
            ' as stored.
            Return Sql.Table(connectionString, "SELECT ID, Name AS Title, Comment, Unit FROM UnitAssetType ORDER BY ID")
        End Function

        Public Shared Sub Insert(ByVal type As UnitAssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            ' Only Name and Comment are taken from the entity; the user and today's Persian date
            ' are stamped as the row's inserter and insert date.
            Sql.Execute(connectionString, "INSERT INTO UnitAssetType (Name, Comment, InsertPersonID, InsertDate) VALUES (?, ?, ?, ?)", type.Name, type.Comment, userId, PersianTools.GetPersianDate(Date.Now))
        End Sub

        Public Shared Sub Update(ByVal type As UnitAssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            ' The row is chosen by type.Id, so the entity must carry the ID of an existing type;
            ' when no row has it, nothing changes.
            Sql.Execute(connectionString, "UPDATE UnitAssetType SET Name = ?, Comment = ?, UpdatePersonID = ?, UpdateDate = ? WHERE ID = ?", type.Name, type.Comment, userId, PersianTools.GetPersianDate(Date.Now), type.Id)
        End Sub

        Public Shared Sub Delete(ByVal typeId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' The row is deleted whether or not the type is in use; IsUsed tells whether assets,
            ' charge formulas or charge details still count it.
            Sql.Execute(connectionString, "DELETE FROM UnitAssetType WHERE ID = ?", typeId)
        End Sub

        Public Shared Function IsUsed(ByVal typeId As Integer, ByVal connectionString As String) As Boolean
            ' Adds three counts, one for each table that refers to the type, with typeId bound to
            ' each mark in order; for example 2 assets, 0 formulas and 1 charge detail give 3,
            ' which is above 0, so the result is True.
            Return CInt(Sql.Scalar(connectionString, "SELECT (SELECT COUNT(*) FROM UnitAsset WHERE AssetTypeID = ?) + (SELECT COUNT(*) FROM MonthlyChargeFormulaUnitAssets WHERE UnitAssetTypeID = ?) + (SELECT COUNT(*) FROM UnitAssetChargeDetail WHERE UnitAssetTypeID = ?)", typeId, typeId, typeId)) > 0
        End Function

    End Class

End Namespace
