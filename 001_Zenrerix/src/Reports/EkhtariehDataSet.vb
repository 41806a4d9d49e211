Namespace Reports

    ''' <summary>
    ''' The data of the warning letter (Ekhtarieh) to a debtor person or unit: one row that coreMain
    ''' fills. Its column names are the program's hidden strings, as coreMain names them.
    ''' </summary>
    Public Class EkhtariehDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("EkhtariehDataSet")
            With Tables.Add("Ekhtarieh").Columns
                .Add(A.i.hh(27597))
                .Add(A.i.hh(47252))
                .Add(A.i.hh(32092), GetType(Byte()))
                .Add(A.i.hh(16665))
                .Add(A.i.hh(17020))
                .Add(A.i.hh(36481))
                .Add(A.i.hh(5166))
                .Add(A.i.hh(5187))
                .Add(A.i.hh(121923))
            End With
        End Sub

    End Class

End Namespace
