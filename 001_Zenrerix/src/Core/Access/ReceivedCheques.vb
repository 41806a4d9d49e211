Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The cheques the building receives. A cheque is the money of its receipt (RecMoney.ChequeID,
    ''' and ReceivedCheques.RecID_ back); it is cashed on its RecAmountDate.
    ''' </summary>
    Public Class ReceivedCheques

        ''' <summary>
        ''' Days ahead within which an open cheque's date calls for a reminder.
        ''' </summary>
        Private Const ReminderDays As Integer = 7

        ''' <summary>
        ''' The message of the refusal to cash a cheque before its date, which the caller shows.
        ''' </summary>
        Public Const CashedBeforeItsDate As String = "تاريخ وصول چک بايستي قبل از تاريخ سررسيد چک باشد"

        Public Shared Function GetReceivedChequeEntity(ByVal chequeId As Integer, ByVal connectionString As String) As ReceivedChequeEntity
            Dim cheque As New ReceivedChequeEntity(chequeId)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(cheque)
            End Using
            Return cheque
        End Function

        ''' <summary>
        ''' The cheques neither cashed nor returned whose date is at most ReminderDays away or
        ''' already past.
        ''' </summary>
        Public Shared Function LoadIncomingReceivedCheques(ByVal connectionString As String) As EntityCollection(Of ReceivedChequeEntity)
            Dim cheques = Ledger.ChequesDueWithin(Of ReceivedChequeEntity)(ReceivedChequeFields.ChequeDate, ReminderDays, connectionString)
            Return New EntityCollection(Of ReceivedChequeEntity)(cheques.Where(Function(c) String.IsNullOrEmpty(c.RecAmountDate) AndAlso String.IsNullOrEmpty(c.ReturnBackDate)))
        End Function

        ''' <summary>
        ''' The cheque is cashed on the date, which may not come before the cheque's own date.
        ''' </summary>
        Public Shared Sub SetRecAmountDate(ByVal chequeId As Integer, ByVal recAmountDate As String, ByVal user As Object, ByVal connectionString As String)
            Dim cheque As ReceivedChequeEntity = GetReceivedChequeEntity(chequeId, connectionString)
            If Not String.IsNullOrEmpty(cheque.ChequeDate) AndAlso String.CompareOrdinal(recAmountDate, cheque.ChequeDate) < 0 Then
                Throw New Exception(CashedBeforeItsDate)
            End If
            Sql.Execute(connectionString, "UPDATE ReceivedCheques SET RecAmountDate = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?", recAmountDate, Ledger.Today(), Ledger.PersonId(user), chequeId)
        End Sub

        ''' <summary>
        ''' Stores the cheque's number, bank, branch, owner and date; its amount stays.
        ''' </summary>
        Public Shared Sub EditReceivedCheque(ByVal chequeId As Integer, ByVal number As String, ByVal bank As String, ByVal branch As String, ByVal owner As String, ByVal chequeDate As String, ByVal user As Object, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE ReceivedCheques SET Number = ?, Bank = ?, Branch = ?, Owner = ?, ChequeDate = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?",
                        number, bank, branch, owner, chequeDate, Ledger.Today(), Ledger.PersonId(user), chequeId)
        End Sub

        ''' <summary>
        ''' The cheques with their receipts and payers, of the receipts' account (0 for all). An
        ''' empty bound leaves its side of a range open. Cashed cheques are listed by their cashing
        ''' date, and those not cashed only when withNotReceived is set; cheques of cancelled
        ''' receipts only with withCanceled.
        ''' </summary>
        Public Shared Function GetReceivedChequesWithRecMoneys(ByVal chequeDateFrom As String, ByVal chequeDateTo As String, ByVal recDateFrom As String, ByVal recDateTo As String, ByVal recAmountDateFrom As String, ByVal recAmountDateTo As String, ByVal withNotReceived As Boolean, ByVal withCanceled As Boolean, ByVal connectionString As String, ByVal accountId As Integer) As DataTable
            Return Sql.Table(connectionString,
                "SELECT c.ID, c.Number AS ChequeNumber, c.Bank AS BankName, c.Branch, c.Owner AS ChequeOwner, c.ChequeDate AS CheckDate, c.Amount AS PayAmount, c.RecAmountDate AS ReceivedAmountDate, c.ReturnBackDate, " &
                "r.ID AS RecMoneyID, r.ResidNo AS RecMoneyNumber, r.RecDate AS ReceivedDate, r.isCancel AS IsCancel, r.AccountID AS AccountId, r.PayerID, IFNULL(p.Name, '') AS PayerName " &
                "FROM ReceivedCheques c LEFT JOIN RecMoney r ON (r.ChequeID = c.ID OR r.ID = c.RecID_) LEFT JOIN Persons p ON p.ID = r.PayerID " &
                "WHERE (? = 0 OR r.AccountID = ?) AND (? = '' OR c.ChequeDate >= ?) AND (? = '' OR c.ChequeDate <= ?) AND (? = '' OR r.RecDate >= ?) AND (? = '' OR r.RecDate <= ?) " &
                "AND ((IFNULL(c.RecAmountDate, '') <> '' AND (? = '' OR c.RecAmountDate >= ?) AND (? = '' OR c.RecAmountDate <= ?)) OR (? = 1 AND IFNULL(c.RecAmountDate, '') = '')) " &
                "AND (? = 1 OR IFNULL(r.isCancel, 0) = 0) ORDER BY c.ChequeDate, c.ID",
                accountId, accountId, chequeDateFrom, chequeDateFrom, chequeDateTo, chequeDateTo, recDateFrom, recDateFrom, recDateTo, recDateTo,
                recAmountDateFrom, recAmountDateFrom, recAmountDateTo, recAmountDateTo, If(withNotReceived, 1, 0), If(withCanceled, 1, 0))
        End Function

    End Class

End Namespace
