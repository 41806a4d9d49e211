Namespace Reports

    ''' <summary>
    ''' The data of the financial balance (GozareshTarazMali) that rptTarazMali fills: the header row,
    ''' the balance rows and the summary sections. Its table and column names are the program's
    ''' hidden strings, as rptTarazMali names them.
    ''' </summary>
    Public Class GozareshTarazMaliDataSet
        Inherits DataSet

        ''' <summary>
        ''' Builds the DataSet named GozareshTarazMaliDataSet with seven tables, each added here
        ''' with its columns. No relations or keys are declared, so the tables are filled and read
        ''' separately.
        ''' </summary>
        Public Sub New()
            MyBase.New("GozareshTarazMaliDataSet")
            With Tables.Add(A.i.hh(79926)).Columns
                ' Only this column is typed as Byte(). Every other column in the seven tables is
                ' added by name alone, which makes it a String column.
                .Add(A.i.hh(32092), GetType(Byte()))
                .Add(A.i.hh(16665))
                .Add(A.i.hh(450))
                .Add(A.i.hh(16427))
                .Add(A.i.hh(80201))
                .Add(A.i.hh(135088))
                .Add(A.i.hh(47252))
            End With
            ' Tables keeps the order of these Add calls, so code that reaches a table by index
            ' depends on this sequence. Two tables with the same name would make Tables.Add throw
            ' DuplicateNameException.
            With Tables.Add(A.i.hh(220100)).Columns
                .Add(A.i.hh(220109))
                .Add(A.i.hh(220136))
                .Add(A.i.hh(220167))
                .Add(A.i.hh(52996))
                .Add(A.i.hh(99718))
            End With
            With Tables.Add(A.i.hh(218269)).Columns
                ' The argument 220194 also names the first column of two other tables below. No
                ' relation joins these tables, so matching their rows is left to the code that
                ' reads them.
                .Add(A.i.hh(220194))
                .Add(A.i.hh(218316))
                .Add(A.i.hh(218444))
                .Add(A.i.hh(218384))
            End With
            With Tables.Add(A.i.hh(217644)).Columns
                .Add(A.i.hh(220194))
                .Add(A.i.hh(220213))
                .Add(A.i.hh(220246))
                .Add(A.i.hh(217695))
                .Add(A.i.hh(220279))
                .Add(A.i.hh(217856))
                .Add(A.i.hh(217954))
            End With
            With Tables.Add(A.i.hh(220342)).Columns
                .Add(A.i.hh(493))
                .Add(A.i.hh(127881))
                .Add(A.i.hh(100915))
                .Add(A.i.hh(100926))
                .Add(A.i.hh(128864))
            End With
            With Tables.Add(A.i.hh(38221)).Columns
                .Add(A.i.hh(220355))
                .Add(A.i.hh(89677))
                .Add(A.i.hh(220392))
                .Add(A.i.hh(89417))
            End With
            With Tables.Add(A.i.hh(217445)).Columns
                .Add(A.i.hh(220194))
                .Add(A.i.hh(220425))
                .Add(A.i.hh(220498))
                .Add(A.i.hh(217578))
            End With
        End Sub

    End Class

End Namespace
