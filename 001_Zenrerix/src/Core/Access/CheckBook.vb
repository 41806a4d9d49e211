Namespace Core.Access

    ''' <summary>
    ''' A cheque book: its account, title, issue date and the range of its cheque numbers.
    ''' </summary>
    Public Class CheckBook
        Public Property AccountID As Integer
        Public Property Title As String
        Public Property IssueDate As String
        Public Property StartNumber As Integer
        Public Property EndNumber As Integer
    End Class

End Namespace
