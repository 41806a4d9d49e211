Namespace Reports

    ''' <summary>
    ''' The data of the settlement certificate (BargeTasvieh): one row that coreMain fills for a person
    ''' and his unit.
    ''' </summary>
    Public Class BargeTasviehDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("BargeTasviehDataSet")
            With Tables.Add("BargeTasvieh").Columns
                .Add("Tarikh")
                .Add("TarikhSaat")
                .Add("Logo", GetType(Byte()))
                .Add("Vahedname")
                .Add("FullName")
                .Add("Sath")
                .Add("Vahed")
                .Add("Tabaghe")
            End With
        End Sub

    End Class

End Namespace
