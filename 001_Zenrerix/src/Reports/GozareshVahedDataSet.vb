Namespace Reports

    ''' <summary>
    ''' The data of the unit statement (GozareshVahed) that rptUnitDues fills: a header row for each
    ''' unit, or one for all, and under the same unit number its dues.
    ''' </summary>
    Public Class GozareshVahedDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("GozareshVahedDataSet")
            With Tables.Add("نام واحد : ").Columns
                .Add("Icon", GetType(Byte()))
                .Add("Header")
                .Add("شماره واحد")
                .Add("Now")
                .Add("Now2")
                .Add("Footer")
            End With
            With Tables.Add("GozareshVahed").Columns
                .Add("شماره واحد")
                .Add("عنوان")
                .Add("مبلغ")
                .Add("PaidAmount")
                .Add("NotPaidAmount")
                .Add("پرداخت")
                .Add("توضیحات")
            End With
            Relations.Add("نام واحد : _GozareshVahed", Tables("نام واحد : ").Columns("شماره واحد"), Tables("GozareshVahed").Columns("شماره واحد"), False)
        End Sub

    End Class

End Namespace
