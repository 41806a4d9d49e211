Namespace Core

    ''' <summary>
    ''' Kind or role of a person, for selectors, filters and reports.
    ''' </summary>
    Public Enum PersonType
        All
        AllPerson
        AllResidencePersons
        Applicant
        BuildingContractor
        Client
        Contractor
        Corporation
        FirstCreditor
        Keshavarz
        Legal
        NotAccessible
        OnlyOwnerDefacto
        OnlyProprietor
        OnlyTenant
        OnlyTenantDefacto
        Owner
        PersonsUsesUnit
        Real
        RealSide
        Representative
        Resident
        Resources
        ShakheseAfradi
        Student
        Tenant
        TenantsAssociationMember
        Unknown
        UnknownType
        Warden
    End Enum

    ''' <summary>
    ''' Cheque state and cheque-date filter. The reports that take a preset status (rptDues,
    ''' rptHazineh, rptTarakonesh) read it under other names than their callers set it, so those
    ''' names share a value: by the cheque's due date, or by the date it was cashed.
    ''' </summary>
    Public Enum ChequeStatus
        None = 0
        OnlyActualCheques = 1
        InHands = OnlyActualCheques
        CheckChequeDate = OnlyActualCheques
        UnPaid = OnlyActualCheques
        Outbreak = OnlyActualCheques
        Pending = OnlyActualCheques
        OnlyCashedCheques = 2
        Passed = OnlyCashedCheques
        CheckChequeReceiveDate = OnlyCashedCheques
        All = 3
        AllCheques
        availableInBank
        CashedCheque
        CashedOnly
        ChequeDate
        ChequeDueDate
        ChequeOrMoneyOrder
        ChequePayedDate
        ChequeWithOutPay
        DocumentDate
        HasBeenPassed
        Inbreak
        IsCurrentAccountCheq
        Issued
        JariVaVosool
        NoCheque
        NotCash
        NotCash_DueDate
        PayInSlipDate
        PostdatedsOnly
        Received
        Returned
        Sabtshod
        Selected
        Unknown
        Vosool
        VusoolShodeh
    End Enum

    ''' <summary>
    ''' How a sum is paid. The pay-kind radio groups hold 1 cash, 2 transfer or card, 3 cheque,
    ''' 4 card reader, and each form names them in its own words.
    ''' </summary>
    Public Enum PayMethods
        None = 0
        [Nothing] = None
        Cash = 1
        Cache = Cash
        Nagd = Cash
        Naqdi = Cash
        Transfer = 2
        TransferToAccount = Transfer
        Kart2Kart = Transfer
        Banki = Transfer
        Cheque = 3
        ChequeOrOrder = Cheque
        Cheki = Cheque
        Check = Cheque
        Pos = 4
        PayPOS = Pos
        CardToMachine = Pos
        VirementBank = Pos
        Kartkhan = Pos
        BankTransfer
        Deposit
        PayGateway
        CreditTransfer
        All
        Selected
    End Enum

    ''' <summary>
    ''' Paid state of dues and costs, as the pay-status combos hold it (4 is "all").
    ''' </summary>
    Public Enum PayStatus
        None = 0
        NotPaid = 1
        WaitingForPay = NotPaid
        Paid = 2
        BaddebtPaid = 3
        All = 4
        PaidAndUnpaidRows = 5
        General = 6
    End Enum

    ''' <summary>
    ''' A dues type. Nothing and Unknown, as the payment form names "any type", are All.
    ''' </summary>
    Public Enum BaseDuesType
        All
        AnyType
        Due
        DuesKinds
        ForOwner
        ForTenant
        GasResidents
        Jari
        NewDue
        None
        Normal
        NormalDue
        [Nothing] = All
        Specific = 13
        Tarakonesh
        Tavanir
        Unknown = All
    End Enum

    ''' <summary>
    ''' Unit filter. The unit combos hold 1 for sale, 2 common and 3 all. The unit chart presets
    ''' rptMoshakhkhasatVahedha with the tenant-resident and empty slices, which that form reads as
    ''' Rented and NonOccupied.
    ''' </summary>
    Public Enum UnitStatus
        OnSell = 1
        OtherType = 2
        All = 3
        Residents
        NonOccupied
        Empty = NonOccupied
        Rented
        TenantResident = Rented
        NonOccupiedRented
        OnBuy
        OwnerResident
    End Enum

    Public Enum ExpenseType
        All
        AllCheques
        BudgetExpense
        Cost
        Expense
        IssuedCheque
        Karmozd
        Project
        System
        UndueBankChargesReceivable
        User
    End Enum

    Public Enum EmptyStatus
        All
        Both
        MozayanIn
        MozayanOut
        OnlyEmpty
        OnlyFilled
        OnlyNotEmptyUnit
    End Enum

    Public Enum ActiveStatus
        All
        Active
        Actives
        InActives
        LastResidence
    End Enum

    ''' <summary>
    ''' Grouping of a list; the group-by combos start at 1 with "none" (optGhabzCharge.BuildBills
    ''' casts the index plus one), and 4 groups the charge list by unit.
    ''' </summary>
    Public Enum GroupByType
        None = 1
        Expenses
        Individual
        Unit
        Dues
        Individual_Dues
        Individual_Expenses
        GroupByDue
        GroupByFamily
        GroupByGroup
        GroupByIndividual
        PersonUnitKind
    End Enum

    Public Enum DivisionStatus
        All
        Active
        CalculateWithEndPeriod
        Composed
        Divided
        DividedToUnits
        DivisionNotApplied
        OnlyHaveNotPaid
    End Enum

    Public Enum CreditLockType
        _NotSet
        AutoPayUnpaidDues
        CostGeneration
        CreditTransfer
        Dues
        DuesLock
        EditOrDeletePayment
        General_Lock
        LockPayment
        LockType_NOT_TAKED_PARENTHOUSE
        LockType_NOT_TAKED_ROOMMATE
        Person
        Unknown
    End Enum

    ''' <summary>
    ''' An asset's history action; its name is stored as text.
    ''' </summary>
    Public Enum AssetActions
        Add
        Adopted
        Consume
        Consumed
        Disqualified
        [Get]
        Lend
        Presentation
        Repair
        Returned
        Sale
        Sell
        Waste
    End Enum

    ''' <summary>
    ''' Cost types of a virtual account, with the ids mngVirtualAccountCostKinds gives their nodes.
    ''' </summary>
    Public Enum CostTypes
        SubscriptionCost = 1
        PeriodicCost = 2
        InstallationCost = 3
        AdditonalIncome = 5
        CreditedBalance = 6
        TerminatedBalancePaid = 7
        TerminatedBalanceTransferred = 8
        TransferredDente = 9
    End Enum

    Public Enum BaseCostType
        All
    End Enum

    ''' <summary>
    ''' The sections (RoleSectionAccess) of what a role may do to entries.
    ''' </summary>
    Public Enum AccessType
        CancelEntry = 31
    End Enum

    Public Enum Language
        Farsi
        fa = Farsi
    End Enum

    Public Enum OwnerStatus
        All
        AnyOwner
        Ceo
        LastOwner
        Moein
        Owner
        OwnerInheritance
        Tenant
    End Enum

    ''' <summary>
    ''' How a receipt was paid, as its pay kind (RecMoney.PayKind, PayMethods) holds it.
    ''' </summary>
    Public Enum PaymentTypes
        Cash = PayMethods.Cash
        Card = PayMethods.Transfer
        Cheque = PayMethods.Cheque
        Pos = PayMethods.Pos
        Banking = PayMethods.BankTransfer
        Reparation
        PlaceDamageExpense
        Christmas
    End Enum

    Public Enum YesNoStatus
        No = 0
        Yes = 1
    End Enum

    Public Enum OnOffSwitch
        [OFF] = 0
        [ON] = 1
    End Enum

    Public Enum VisibleValues
        Hidden = 0
        Visible = 1
    End Enum

    Public Enum ChequeDateKind
        DueDate
        DoneDate
    End Enum

    Public Enum controlSetState
        Inactive = 0
        Active = 1
    End Enum

    Public Enum SanadType
        _Daryafti = 1
        _Pardakhti = 2
    End Enum

    ''' <summary>
    ''' The sections of deleting and editing dues, as the dues list checks them.
    ''' </summary>
    Public Enum ManagmentActions
        Halts_Delete = 29
        Edit_Own_Halts = 30
    End Enum

    Public Enum SettingTypes
        KeepingLastState
    End Enum

    Public Enum CalcMethods
        RoundType
    End Enum

    Public Enum SettingCategories
        GridSettings
        optReceivedChequesDetails
    End Enum

    Public Enum SettingSubCategory
        General
    End Enum

End Namespace
