Namespace Core.Access

    ''' <summary>
    ''' A due (a charge a person owes for a unit): a row of Dues, with what the lists of a person's
    ''' dues add (the A_ members). A due handed to Payments.Pay carries in PaidAmount the part to
    ''' settle now.
    ''' </summary>
    Public Class Due
        Public Property Id As Integer
        Public Property Amount As Double
        Public Property PaidAmount As Double
        Public Property Paid As Boolean
        Public Property DuesDate As String = ""
        Public Property PersonId As Integer
        Public Property PersonUnitId As Integer
        Public Property UnitIDNew As Integer
        Public Property GroupId As Integer
        Public Property DuesKindId As Integer
        Public Property CostId As Integer
        Public Property AdditionalTitle As String = ""
        Public Property Comments As String = ""
        Public Property PaymentDeadline As String = ""
        Public Property [Shared] As Boolean
        Public Property NoPenalty As Boolean

        ''' <summary>
        ''' The due's type (its kind's DuesTypeID) in the lists; the payers set it on what they pay.
        ''' </summary>
        Public Property A_DuesType As Integer
        Public Property A_RemainingAmount As Double
        Public Property A_DueTitle As String = ""
        Public Property A_UnitName As String = ""
        Public Property A_ForOwner As Boolean
        Public Property A_ForTenant As Boolean
        Public Property A_OldResident As Boolean

        ' The names the payment form gives the same values: its type column holds the due's type,
        ' its title column the kind's title with the due's own.
        Public ReadOnly Property DueDate As String
            Get
                Return DuesDate
            End Get
        End Property

        Public ReadOnly Property Kind As Integer
            Get
                Return A_DuesType
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                Return (A_DueTitle & " " & AdditionalTitle).Trim()
            End Get
        End Property
    End Class

End Namespace
