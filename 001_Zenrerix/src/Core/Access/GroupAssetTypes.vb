Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The types of the groups' assets, under a group and a top group.
    ''' </summary>
    Public Class GroupAssetTypes

        ''' <summary>
        ''' The types; the top group also as Code and TypeGroupId and the group as TypeGroupCode, the
        ''' names the asset forms' lookups read.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID, Title, TopGroup, ""Group"", TopGroup AS Code, TopGroup AS TypeGroupId, ""Group"" AS TypeGroupCode FROM AssetType ORDER BY TopGroup, ""Group"", Title")
        End Function

        Public Shared Sub Insert(ByVal type As AssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            type.InsertDate = Ledger.Today()
            type.InsertPersonId = userId
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(type)
            End Using
        End Sub

        ''' <summary>
        ''' Stores the fields set on the type, whose Id names the row.
        ''' </summary>
        Public Shared Sub Update(ByVal type As AssetTypeEntity, ByVal userId As Integer, ByVal connectionString As String)
            type.IsNew = False
            type.UpdateDate = Ledger.Today()
            type.UpdatePersonId = userId
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(type)
            End Using
        End Sub

        Public Shared Sub Delete(ByVal typeId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.DeleteEntity(New AssetTypeEntity(typeId))
            End Using
        End Sub

        ''' <summary>
        ''' Whether an asset is of the type.
        ''' </summary>
        Public Shared Function IsUsed(ByVal typeId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Assets WHERE AssetTypeID = ?", typeId)) > 0
        End Function

    End Class

End Namespace
