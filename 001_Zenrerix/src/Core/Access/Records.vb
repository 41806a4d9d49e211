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

    End Module

End Namespace
