Namespace Reports

    ''' <summary>
    ''' The data of the expense list (ListHazineh) that rptHazineh fills: the header row and, in
    ''' DataTable1, the expenses with the columns of the form's own expense table.
    ''' </summary>
    Public Class ListHazinehDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("ListHazinehDataSet")
            With Tables.Add("ListHazineh").Columns
                .Add("CompanyName")
                .Add("Parameters")
                .Add("Icon", GetType(Byte()))
                .Add("PaidFrom")
            End With
            With Tables.Add("DataTable1").Columns
                .Add("نام_هزینه")
                .Add("مقدار_هزینه")
                .Add("تاریخ_هزینه")
                .Add("قرارداد")
                .Add("از_تاریخ")
                .Add("تا_تاریخ")
                .Add("مشخصه_هزینه")
                .Add("آی_دی")
                .Add("مبلغ")
                .Add("استفاده_کننده")
                .Add("پرداخت_نشده")
                .Add("تاریخ_پرداخت")
                .Add("زمان_سررسید")
                .Add("زمان_پرداخت")
            End With
        End Sub

    End Class

End Namespace
