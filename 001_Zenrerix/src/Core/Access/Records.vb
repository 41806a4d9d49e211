Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' What the classes of this namespace do alike with what they read and store: rows become
    ''' plain objects, entities are fetched, and stored with who added or
    ''' changed them and when.
    ''' </summary>
    Friend Module Records

        ''' <summary>
        ''' One object a row, each property set from the column of its name (in any case) that
        ''' holds a value; columns without a property are left out.
        ''' </summary>
        Public Function ToList(Of T As New)(ByVal rows As DataTable) As List(Of T)
            Dim items As New List(Of T)
            For Each row As DataRow In rows.Rows
                Dim item As New T
                For Each column As DataColumn In rows.Columns
                    Dim field As Reflection.PropertyInfo = GetType(T).GetProperty(column.ColumnName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                    If field IsNot Nothing AndAlso Not IsDBNull(row(column)) Then field.SetValue(item, Convert.ChangeType(row(column), field.PropertyType))
                Next
                items.Add(item)
            Next
            Return items
        End Function

        ''' <summary>
        ''' Every entity of its table that passes the filter (all of them without one).
        ''' </summary>
        Public Function Fetch(Of TEntity As {EntityBase2, IEntity2})(ByVal connectionString As String, Optional ByVal filter As IRelationPredicateBucket = Nothing) As EntityCollection(Of TEntity)
            Dim entities As New EntityCollection(Of TEntity)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.FetchEntityCollection(entities, filter)
            Return entities
        End Function

        ''' <summary>
        ''' Stores the new entity (it then holds the id it was given), as added by the user today.
        ''' </summary>
        Public Sub SaveNew(ByVal entity As Object, ByVal userId As Integer, ByVal connectionString As String)
            entity.InsertPersonId = userId
            entity.InsertDate = PersianTools.GetPersianDate(Date.Now)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.SaveEntity(entity)
        End Sub

        ''' <summary>
        ''' Stores the fields set on the entity over the stored one with its key, as changed by the
        ''' user today.
        ''' </summary>
        Public Sub SaveChanged(ByVal entity As Object, ByVal userId As Integer, ByVal connectionString As String)
            entity.IsNew = False
            entity.UpdatePersonId = userId
            entity.UpdateDate = PersianTools.GetPersianDate(Date.Now)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.SaveEntity(entity)
        End Sub

    End Module

End Namespace
