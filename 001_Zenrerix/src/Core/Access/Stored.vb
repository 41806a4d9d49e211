Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' Reads and writes the records of this namespace's classes through the data layer: entities
    ''' fetched by key or by filters, and stored with who added or changed them and when.
    ''' </summary>
    Friend NotInheritable Class Stored

        ''' <summary>
        ''' The entity read by the key set on it, or Nothing when no row has that key.
        ''' </summary>
        Public Shared Function Fetched(Of T As IEntity2)(ByVal entity As T, ByVal connectionString As String) As T
            Using adapter As New DataAccessAdapter(connectionString)
                If Not adapter.FetchEntity(entity) Then Return Nothing
            End Using
            Return entity
        End Function

        ''' <summary>
        ''' The entity read through the adapter by the key set on it.
        ''' </summary>
        Public Shared Function Fetched(Of T As IEntity2)(ByVal adapter As DataAccessAdapter, ByVal entity As T) As T
            adapter.FetchEntity(entity)
            Return entity
        End Function

        ''' <summary>
        ''' The entities that pass every filter, read through the adapter.
        ''' </summary>
        Public Shared Function Collection(Of T As {EntityBase2, IEntity2})(ByVal adapter As DataAccessAdapter, ByVal ParamArray filters() As IPredicate) As EntityCollection(Of T)
            Dim entities As New EntityCollection(Of T)
            Dim bucket As New RelationPredicateBucket()
            For Each filter As IPredicate In filters
                bucket.PredicateExpression.Add(filter)
            Next
            adapter.FetchEntityCollection(entities, bucket)
            Return entities
        End Function

        Public Shared Function Collection(Of T As {EntityBase2, IEntity2})(ByVal connectionString As String, ByVal ParamArray filters() As IPredicate) As EntityCollection(Of T)
            Using adapter As New DataAccessAdapter(connectionString)
                Return Collection(Of T)(adapter, filters)
            End Using
        End Function

        ''' <summary>
        ''' Stores the entity, a new row or, when existing (or fetched), the values set on it under
        ''' its key, recording the user who made or changed it, and the day.
        ''' </summary>
        Public Shared Function Save(ByVal entity As IEntity2, ByVal userId As Integer, ByVal connectionString As String, Optional ByVal existing As Boolean = False) As Boolean
            If existing Then entity.IsNew = False
            If entity.IsNew Then
                CObj(entity).InsertPersonId = userId
                CObj(entity).InsertDate = PersianTools.GetPersianDate(Date.Now)
            Else
                CObj(entity).UpdatePersonId = userId
                CObj(entity).UpdateDate = PersianTools.GetPersianDate(Date.Now)
            End If
            Using adapter As New DataAccessAdapter(connectionString)
                Return adapter.SaveEntity(entity)
            End Using
        End Function

    End Class

End Namespace
