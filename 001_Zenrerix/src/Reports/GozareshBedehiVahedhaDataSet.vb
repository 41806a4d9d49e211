Namespace Reports

    ''' <summary>
    ''' The data of the units debt report (GozareshBedehiVahedha) that rptBedehiVahedha fills: the
    ''' header row and a row for each unit in its grid.
    ''' </summary>
    Public Class GozareshBedehiVahedhaDataSet
        Inherits DataSet

        Public Sub New()
            MyBase.New("GozareshBedehiVahedhaDataSet")
            With Tables.Add("DebitListTable").Columns
                .Add("Logo", GetType(Byte()))
                .Add("ComplexName")
                .Add("DebitList")
                .Add("Period")
                .Add("PrintDate")
            End With
            With Tables.Add("DebitDetailsTable").Columns
                .Add("گروه")
                .Add("واحد")
                .Add("OwnerTenantTitle")
                .Add("مشخصات")
                .Add("TotalDebit", GetType(Double))
                .Add("ماهیانه", GetType(Double))
                .Add("JariAmount", GetType(Double))
                .Add("MonthlyAndJari", GetType(Double))
                .Add("OmraniAmount", GetType(Double))
                .Add("OtherAmount", GetType(Double))
                .Add("PersonCredit", GetType(Double))
                .Add("DebitDetailsText")
                .Add("قابل پرداخت", GetType(Double))
            End With
        End Sub

    End Class

End Namespace
