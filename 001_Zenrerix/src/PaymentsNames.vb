' The names the payment forms (a receipt, the receipts history, a payment's edit and details, the
' refund, the credit transfer and locks, the prepayments and the repair of settlements) use under
' their own holders and that none of them declares: their texts, setting keys and the parts of the
' forms they call. The error box (its format, what failed and its caption) is the program's own,
' A.i.hh(1811), A.i.hh(1922) and A.i.hh(1927), under each file's names for it.

''' <summary>
''' The receipt's edit asks for the account only where the settings make the account a must
''' (A.i.hh(93055), as the receipt form reads it): that is level "2".
''' </summary>
Partial Friend NotInheritable Class mSession
    Public Shared Function SelectedBranchDBLevel() As String
        Return If(A.l.lwc(A.i.hh(93055), "") = A.i.hh(14471), "2", "1")
    End Function
End Class

''' <summary>
''' The prepayments' keys: a reference number is a must where the receipt form asks for one
''' (A.i.hh(55841)), and the wage is taken where a wage is set up (A.i.hh(32411), as the refund
''' form reads it).
''' </summary>
Partial Friend NotInheritable Class General
    Public Shared ReadOnly CKeyShowFinalTax As String = A.i.hh(55841)
    Public Shared ReadOnly CKeyShowKarmozd As String = A.i.hh(32411)
End Class

Friend NotInheritable Class zenrerix_Resources
    Public Shared ReadOnly Utility_ErrorMessageFormat As String = A.i.hh(1811)
    Public Shared ReadOnly Utility_ErrorText As String = A.i.hh(1922)
    Public Shared ReadOnly Utility_ErrorCaption As String = A.i.hh(1927)
End Class

Partial Friend NotInheritable Class ClassData
    Public Shared ReadOnly rsCaption As String = A.i.hh(1927)
    Public Const rsCaptionTahvil As String = "تصحیح"
End Class

''' <summary>
''' The kinds of item a payment's or a contract's details are shown for: the names the receipts
''' history and the contracts list pass.
''' </summary>
Partial Class optGeneralMoreInfo
    Private ReadOnly strEntityContracts As String = A.i.hh(35903)
    Private ReadOnly strEntityPayments As String = trans.mkv
    Private ReadOnly strMsgErrorAndDescription As String = A.i.hh(1811)
    Private ReadOnly strError As String = A.i.hh(1922)
End Class

Partial Class optPaymentsCorrection
    Private ReadOnly ersError As String = A.i.hh(1922)
    Private ReadOnly ErorrCaption As String = A.i.hh(1927)
    Private ReadOnly ersLoadingErrorCaption As String = A.i.hh(1927)
End Class

''' <summary>
''' The receipts history checks whether the role logged in may cancel entries of received money.
''' </summary>
Friend NotInheritable Class ModuleName
    Public Shared ReadOnly Property ReceivedMoneys As Integer
        Get
            Return A.k.lhp
        End Get
    End Property
End Class

''' <summary>
''' The messages by which a refused cancel of a payment is told apart.
''' </summary>
Friend NotInheritable Class ErrorMessage
    Public Const payment_in_this_period_is_registered As String = "در این دوره پرداخت ثبت شده است"
    Public Const date_of_cancel_is_before_last_data_of_calculate_cancel_entry_impossible As String = "تاریخ ابطال پیش از آخرین محاسبه است؛ ابطال ممکن نیست"
End Class

Partial Friend NotInheritable Class rsm
    Public Shared ReadOnly lbvString1 As String = A.i.hh(1811)
    Public Shared ReadOnly lbvString3 As String = A.i.hh(1922)
    Public Shared ReadOnly lbvString5 As String = A.i.hh(1927)
End Class

''' <summary>
''' The receipt form's texts are kept as they are shown.
''' </summary>
Partial Friend NotInheritable Class CommonFunctions
    Public Shared Function ExtractRes(ByVal text As String) As String
        Return text
    End Function
End Class
