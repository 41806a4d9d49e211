Namespace Reports

    ''' <summary>
    ''' The data of the transactions report (GozareshTarakoneshha) that rptTarakonesh fills: the
    ''' header row and a row for each transaction in its grid.
    ''' </summary>
    Public Class GozareshTarakoneshhaDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("GozareshTarakoneshhaDataSet")
            With Tables.Add("Report").Columns
                .Add("Image", GetType(Byte()))
                .Add("company")
                .Add("Title")
                .Add("حساب")
                .Add("TimeSpan")
                .Add("Title2")
                .Add("PrintDate")
                .Add("Saldo0")
                .Add("SaldoN")
            End With
            With Tables.Add("Result").Columns
                .Add("عنوان")
                .Add("طرف حساب")
                .Add("Date")
                .Add("Debit")
                .Add("Credit")
                .Add("مانده")
                .Add("حساب")
                .Add("Comments")
            End With
        End Sub

    End Class

End Namespace
