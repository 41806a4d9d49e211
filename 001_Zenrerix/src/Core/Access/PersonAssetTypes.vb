Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The types of assets a person may hold in a unit. A type is used while an asset has it.
    ''' </summary>
    Public Class PersonAssetTypes

        ''' <summary>
        ''' Returns the types as entity objects through Stored, while List reads the same
        ''' PersonAssetType table as plain rows.
        ''' </summary>
        Public Shared Function GetPersonAssetTypes(ByVal connectionString As String) As EntityCollection(Of PersonAssetTypeEntity)
            Return Stored.Collection(Of PersonAssetTypeEntity)(connectionString)
        End Function

        ''' <summary>
        ''' Every type, its name as Title.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID, Name AS Title, Comment FROM PersonAssetType ORDER BY ID")
        End Function

        Public Shared Sub Insert(ByVal type As PersonAssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            ' Stamps the new row with the user and the current Persian calendar date as text; the
            ' ID is left to the table, and type.Id is neither read nor set here.
            Sql.Execute(connectionString, "INSERT INTO PersonAssetType (Name, Comment, InsertPersonID, InsertDate) VALUES (?, ?, ?, ?)", type.Name, type.Comment, userId, PersianTools.GetPersianDate(Date.Now))
        End Sub

        Public Shared Sub Update(ByVal type As PersonAssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            ' Rewrites only the name and comment of the row whose ID is type.Id, stamping the
            ' updater and date; an ID with no row changes nothing.
            Sql.Execute(connectionString, "UPDATE PersonAssetType SET Name = ?, Comment = ?, UpdatePersonID = ?, UpdateDate = ? WHERE ID = ?", type.Name, type.Comment, userId, PersianTools.GetPersianDate(Date.Now), type.Id)
        End Sub

        Public Shared Sub Delete(ByVal typeId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' Deletes by ID alone: userId is not used, and assets whose AssetTypeID points at the
            ' type are left as they are; IsUsed reports whether any exist.
            Sql.Execute(connectionString, "DELETE FROM PersonAssetType WHERE ID = ?", typeId)
        End Sub

        Public Shared Function IsUsed(ByVal typeId As Integer, ByVal connectionString As String) As Boolean
            ' Counts the assets holding this type, so a count of 1 or more means in use and 0
            ' means unused.
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM PersonAsset WHERE AssetTypeID = ?", typeId)) > 0
        End Function

    End Class

End Namespace
