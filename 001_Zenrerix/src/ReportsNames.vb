Imports Zenrerix.Core

' The names the report forms (the balance, statements, debtors and creditors, dues, charge list,
' costs, transactions, virtual accounts, logs, residents and rents reports), the bills and
' PrintReports use under their own holders and that none of them declares: their texts, setting
' keys, registry names and column names. The error box (its format, what failed and its caption)
' is the program's own, A.i.hh(1811), A.i.hh(1922) and A.i.hh(1927), under each file's names for it.

''' <summary>
''' The receipt's settings (InformationResources.GetResourceValue) are the program's settings.
''' </summary>
Friend NotInheritable Class InformationResources
    Public Shared Function GetResourceValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.lwc(key, defaultValue)
    End Function
End Class

Partial Class PrintReports
    ''' <summary>
    ''' The word the receipt prints for how a sum was paid.
    ''' </summary>
    Private Shared Function PayTypeStr(ByVal type As PaymentTypes) As String
        Select Case type
            Case PaymentTypes.Cash : Return "نقدی"
            Case PaymentTypes.Cheque : Return "چک"
            Case PaymentTypes.Card : Return "کارت به کارت"
            Case PaymentTypes.Pos : Return "کارتخوان"
            Case PaymentTypes.Banking : Return "واریز بانکی"
            Case PaymentTypes.Reparation : Return "جبران خسارت"
            Case PaymentTypes.PlaceDamageExpense : Return "هزینه خسارت مکان"
            Case Else : Return "هدیه"
        End Select
    End Function
End Class
