Namespace Core.Access

    ''' <summary>
    ''' The log of what users did: a section of the program, an action on an item, its date, time
    ''' and user.
    ''' </summary>
    Public Class Logs

        ''' <summary>
        ''' The log's sections past those the log report lists, and its actions as the report
        ''' numbers them.
        ''' </summary>
        Public Enum LogSections
            RecMoney = 57
        End Enum

        Public Enum LogActions
            Insert = 3
        End Enum

        Public Shared Sub Insert(ByVal section As Integer, ByVal action As Integer, ByVal itemId As Integer, ByVal userId As Integer, ByVal description As String, ByVal connectionString As String)
            Sql.Execute(connectionString, "INSERT INTO Logs (Section, Action, ItemID, UserID, Description, ActionDate, ActionTime) VALUES (?, ?, ?, ?, ?, ?, ?)",
                        section, action, itemId, userId, description, PersianTools.GetPersianDate(Date.Now), Date.Now.ToString("HH:mm:ss"))
        End Sub

        ''' <summary>
        ''' The log between the dates (either may be ""), of the section, action and item (any for
        ''' 0) and of the user (any for -1), with the columns of the log report.
        ''' </summary>
        Public Shared Function List(ByVal section As Integer, ByVal action As Integer, ByVal itemId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal userId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id AS [شناسه], ItemID AS [شناسه سابقه], Section AS SectionID, Action AS [نوع عملیات], ActionDate AS LogDate, ActionTime AS [زمان رکورد], UserID AS [شناسه کاربر], Description AS [توضیحات] FROM Logs " &
                             "WHERE (? = 0 OR Section = ?) AND (? = 0 OR Action = ?) AND (? = 0 OR ItemID = ?) AND (? = '' OR ActionDate >= ?) AND (? = '' OR ActionDate <= ?) AND (? = -1 OR UserID = ?) ORDER BY Id",
                             section, section, action, action, itemId, itemId, fromDate, fromDate, toDate, toDate, userId, userId)
        End Function

        ''' <summary>
        ''' The users who appear in the log.
        ''' </summary>
        Public Shared Function GetUsers(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT DISTINCT UserID AS [شناسه کاربر] FROM Logs WHERE UserID IS NOT NULL ORDER BY UserID")
        End Function

    End Class

End Namespace
