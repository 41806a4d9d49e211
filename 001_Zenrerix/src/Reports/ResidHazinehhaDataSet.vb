Namespace Reports

    ''' <summary>
    ''' The data of the expense voucher (ResidHazineh): one row for the paid expense, filled by
    ''' optExtraTransactions and by optHazineha, which names the columns through ReportResidHazineha.
    ''' </summary>
    Public Class ResidHazinehhaDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("ResidHazinehhaDataSet")
            With Tables.Add("ResidHazineh").Columns
                .Add("expenseID")
                .Add("PaydTo")
                .Add("Logo", GetType(Byte()))
                .Add("LogoTitle")
                .Add("PageTitle")
                .Add("CreateDate")
                .Add("ExpenseKind")
                .Add("CostTotalAmount")
                .Add("totalAmount")
                .Add("CostsSumAmount")
                .Add("Counts")
                .Add("CostDescription")
                .Add("transsalaryamount")
                .Add("totaldiscountamount")
                .Add("CostPayCreateDate")
                .Add("PayMethod")
                .Add("costtext")
            End With
        End Sub

    End Class

End Namespace
