Namespace Reports

    ''' <summary>
    ''' The data of the income receipt (ResidDaramad) that optDues fills: one row for the chosen due.
    ''' </summary>
    Public Class ResidDaramadhaDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("ResidDaramadhaDataSet")
            With Tables.Add("ResidDaramad").Columns
                .Add("TransactionId")
                .Add("CompanyName")
                .Add("CompanyLogo", GetType(Byte()))
                .Add("CompanyAddress")
                .Add("DueQuote")
                .Add("Comment")
                .Add("PrintTime")
            End With
        End Sub

    End Class

End Namespace
