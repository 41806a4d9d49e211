Namespace Reports

    ''' <summary>
    ''' The data of the persons debt report (GozareshBedehihayeAshkhas) that rptDues fills: the header
    ''' row and a row for each due in its grid.
    ''' </summary>
    Public Class GozareshBedehihayeAshkhasDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("GozareshBedehihayeAshkhasDataSet")
            With Tables.Add("GozareshBedehihayeAshkhasInfo").Columns
                .Add("Logo", GetType(Byte()))
                .Add("CompanyName")
                .Add("ReportTitle")
                .Add("RunDate")
            End With
            With Tables.Add("GozareshBedehihayeAshkhas").Columns
                .Add("DuesDate")
                .Add("UnitNo")
                .Add("PersonName")
                .Add("AddDueKind")
                .Add("Amount")
                .Add("PaidAmount")
                .Add("UnitPayMethod")
                .Add("RemainderToPay")
                .Add("Comment")
            End With
        End Sub

    End Class

End Namespace
