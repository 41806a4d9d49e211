Namespace Reports

    ''' <summary>
    ''' The data of the payment receipt (ResidDaryafteVajh) that PrintReports fills: a row for each
    ''' payment.
    ''' </summary>
    Public Class ResidDaryaftVajhDataSet
        Inherits DataSet

        ''' <summary>
        ''' The table name "ResidDaryaftVajh" must match the DataMember and every binding prefix in
        ''' ResidDaryafteVajh. If you rename it or a column here, the bound labels print empty.
        ''' </summary>
        Public Sub New()
            MyBase.New("ResidDaryaftVajhDataSet")
            ' Columns added by name only are String columns. Callers therefore store amounts and
            ' dates as text, already formatted for printing.
            With Tables.Add("ResidDaryaftVajh").Columns
                .Add("Amount")
                .Add("TimeDuration")
                .Add("PersonName")
                .Add("Date")
                .Add("VajhCount")
                .Add("PersianNumber")
                .Add("Description")
                .Add("Name")
                .Add("PayType")
                .Add("VajhTypeDetail")
                .Add("ClubCode")
                .Add("BankCardNumber")
                .Add("PayDate")
                .Add("Sheba")
                .Add("Bank")
                .Add("ChairmanSignature")
                .Add("AccountantSignature")
                .Add("StudentId")
                .Add("RemainingDebitTitle")
                ' Logo is the only Byte() column, and no label in ResidDaryafteVajh binds it.
                .Add("Logo", GetType(Byte()))
                ' "Reciever" is spelled this way in the report binding as well, so both must
                ' change together.
                .Add("Reciever")
                .Add("PrintDate")
            End With
        End Sub

    End Class

End Namespace
