Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' An encouragement profile: the discount a good payer earns. It is the record of the
    ''' EncouragementProfile table, so its properties are that table's columns.
    ''' </summary>
    Public Class EncouragementProfile
        Inherits EncouragementProfileEntity

        ' The profile's form sets its percents, days and months from spin editors, whose values
        ' are Decimal: they are numbers here, 0 where none is stored.

        Public Shadows Property EnoughCreditPercent As Double
            Get
                ' GetValueOrDefault turns a null column into 0, so a caller cannot tell an unset
                ' percent from a stored zero. GetEncouragementProfileAsText prints both the same
                ' way.
                Return MyBase.EnoughCreditPercent.GetValueOrDefault()
            End Get
            Set(ByVal value As Double)
                ' The setter never passes Nothing. Once the form writes a value back, the column
                ' holds a number, 0 included, rather than null.
                MyBase.EnoughCreditPercent = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows hides the base member only where the static type is EncouragementProfile. Code
        ''' holding the same object as an EncouragementProfileEntity still reads and writes the
        ''' nullable base property.
        ''' </summary>
        Public Shadows Property GoodDeallerMonths As Short
            Get
                Return MyBase.GoodDeallerMonths.GetValueOrDefault()
            End Get
            Set(ByVal value As Short)
                MyBase.GoodDeallerMonths = value
            End Set
        End Property

        Public Shadows Property GoodDeallerPercent As Double
            Get
                Return MyBase.GoodDeallerPercent.GetValueOrDefault()
            End Get
            Set(ByVal value As Double)
                MyBase.GoodDeallerPercent = value
            End Set
        End Property

        Public Shadows Property GoodDeallerToDay As Short
            Get
                Return MyBase.GoodDeallerToDay.GetValueOrDefault()
            End Get
            Set(ByVal value As Short)
                MyBase.GoodDeallerToDay = value
            End Set
        End Property

        ''' <summary>
        ''' GetEncouragementProfileAsText joins this plain Double into its text with no number
        ''' format. MaxAmount is not shadowed, so that method unwraps it itself with
        ''' GetValueOrDefault.
        ''' </summary>
        Public Shadows Property MaxPercent As Double
            Get
                Return MyBase.MaxPercent.GetValueOrDefault()
            End Get
            Set(ByVal value As Double)
                MyBase.MaxPercent = value
            End Set
        End Property

        Public Shadows Property PaidOnlinePercent As Double
            Get
                Return MyBase.PaidOnlinePercent.GetValueOrDefault()
            End Get
            Set(ByVal value As Double)
                MyBase.PaidOnlinePercent = value
            End Set
        End Property

        ''' <summary>
        ''' The day is joined straight into the paid-to-date line of GetEncouragementProfileAsText,
        ''' so an unset day shows there as 0.
        ''' </summary>
        Public Shadows Property PaidToDateDay As Short
            Get
                Return MyBase.PaidToDateDay.GetValueOrDefault()
            End Get
            Set(ByVal value As Short)
                MyBase.PaidToDateDay = value
            End Set
        End Property

        Public Shadows Property PaidToDatePercent As Double
            Get
                Return MyBase.PaidToDatePercent.GetValueOrDefault()
            End Get
            Set(ByVal value As Double)
                MyBase.PaidToDatePercent = value
            End Set
        End Property

    End Class

End Namespace
