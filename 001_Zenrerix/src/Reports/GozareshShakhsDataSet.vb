Namespace Reports

    ''' <summary>
    ''' The data of the person statement (GozareshShakhs) that rptPerson fills: an Info row for each
    ''' person and, under the same ID, the rows of his statement.
    ''' </summary>
    Public Class GozareshShakhsDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("GozareshShakhsDataSet")
            With Tables.Add("Info").Columns
                .Add("ID")
                .Add("Company")
                .Add("Date")
                .Add("ReportDate")
                .Add("نام")
                .Add("Total")
                .Add("Logo", GetType(Byte()))
            End With
            With Tables.Add("ReportDetail").Columns
                .Add("ID")
                .Add("Date")
                .Add("بدهکار")
                .Add("بستانکار")
                .Add("سود/زیان")
                .Add("Comment")
            End With
            Relations.Add("Info_ReportDetail", Tables("Info").Columns("ID"), Tables("ReportDetail").Columns("ID"), False)
        End Sub

    End Class

End Namespace
