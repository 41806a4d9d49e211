Namespace Reports

    ''' <summary>
    ''' The data of the monthly charge bills (GhabzCharge) that optGhabzCharge fills: a GhabzDT row
    ''' for each bill and, under the same GhabzNO, its person, dues, expenses, assets, incomes,
    ''' discounts and notes.
    ''' </summary>
    Public Class GhabzChargeDataSet
        Inherits DataSet

        ''' <summary>
        ''' Builds the whole schema in the constructor: seventeen tables, each carrying a GhabzNO
        ''' column, then sixteen relations from GhabzDT to every other table. A column added by name
        ''' alone is a String column, so amounts, dates, areas and counts are all stored as text,
        ''' and any sum or numeric ordering needs a conversion first. BrinenoLogo is the only typed
        ''' column.
        ''' </summary>
        Public Sub New()
            ' The name passed to the base becomes DataSetName, which is also the root element name
            ' when the set is written or read as XML.
            MyBase.New("GhabzChargeDataSet")
            ' GhabzDT is the parent table, and each relation below hangs off its GhabzNO; one row
            ' here stands for one bill.
            With Tables.Add("GhabzDT").Columns
                .Add("GhabzNO")
                .Add("GhabzTitle")
                .Add("GhabzCaption")
                .Add("GhabzCreatedDate")
                ' Typed as Byte() so the logo's image bytes can be stored in the row and bound as
                ' they are.
                .Add("BrinenoLogo", GetType(Byte()))
                .Add("UnitArea")
            End With
            ' Rows are matched to their bill only through GhabzNO, so a filler must give every
            ' child row the same GhabzNO text as its GhabzDT row.
            With Tables.Add("PersonFullName").Columns
                .Add("GhabzNO")
                .Add("UnitNumber")
                .Add("TelephoneNumber")
                .Add("Mobile")
                .Add("Address")
                .Add("PostalCode")
                .Add("Room")
                .Add("Parking")
                .Add("AreaSize")
                .Add("FinanceName")
                .Add("MasterOrTenantName")
                .Add("BuildingName")
                .Add("Responserty")
                .Add("AreaName")
                .Add("ReferencePersonFullName")
                .Add("ReferenceMobile")
            End With
            With Tables.Add("GhabzOwnerDT").Columns
                .Add("GhabzNO")
                .Add("FullName")
                ' A Persian column name with spaces must be matched exactly, character for
                ' character, by anything that reads it by name; GhabzTenantDT repeats the same
                ' name.
                .Add("مجموع بدهی های جاری گذشته مالک")
                .Add("Room")
                .Add("Area")
                .Add("TotalVRTier")
            End With
            With Tables.Add("GhabzTenantDT").Columns
                .Add("GhabzNO")
                .Add("FullName")
                .Add("مجموع بدهی های جاری گذشته مالک")
                .Add("Room")
                .Add("Area")
                .Add("TotalVRTier")
            End With
            ' GhabzInfoDT repeats Room, Area and TotalVRTier from the owner and tenant tables and
            ' adds the contact columns.
            With Tables.Add("GhabzInfoDT").Columns
                .Add("GhabzNO")
                .Add("FullName")
                .Add("Mobile")
                .Add("PostalCode")
                .Add("TotalArea")
                .Add("Room")
                .Add("Area")
                .Add("TotalVRTier")
            End With
            With Tables.Add("GhabzChargeFormulaDT").Columns
                .Add("GhabzNO")
                .Add("CostCalcTitle")
                .Add("GroupFormula")
            End With
            ' The five dues tables from here to GhabzCalcDT share the same five columns in the
            ' same order, so a row from one fits any of the others.
            With Tables.Add("GhabzDuesJariDT").Columns
                .Add("GhabzNO")
                .Add("Caption")
                .Add("ChargeCreatedDate")
                .Add("AmountNumber")
                .Add("DueNumber")
            End With
            With Tables.Add("GhabzDueDT").Columns
                .Add("GhabzNO")
                .Add("Caption")
                .Add("ChargeCreatedDate")
                .Add("AmountNumber")
                .Add("DueNumber")
            End With
            With Tables.Add("GhabzOwnerDuesDT").Columns
                .Add("GhabzNO")
                .Add("Caption")
                .Add("ChargeCreatedDate")
                .Add("AmountNumber")
                .Add("DueNumber")
            End With
            With Tables.Add("GhabzTenantDuesDT").Columns
                .Add("GhabzNO")
                .Add("Caption")
                .Add("ChargeCreatedDate")
                .Add("AmountNumber")
                .Add("DueNumber")
            End With
            With Tables.Add("GhabzCalcDT").Columns
                .Add("GhabzNO")
                .Add("Caption")
                .Add("ChargeCreatedDate")
                .Add("AmountNumber")
                .Add("DueNumber")
            End With
            ' Expense and asset rows keep their own DueNumber, so several rows under one bill can
            ' be told apart by due.
            With Tables.Add("GhabzExpense").Columns
                .Add("GhabzNO")
                .Add("DueNumber")
                .Add("PersonFullName")
                .Add("CostFullName")
                .Add("ExpenseTypeTitle")
                .Add("PersonUnitArea")
                .Add("Amount")
            End With
            With Tables.Add("GhabzUnitAsset").Columns
                .Add("GhabzNO")
                .Add("DueNumber")
                .Add("PersonFullName")
                .Add("AssetTypeTitle")
                .Add("TemplateTitle")
                .Add("Amount")
                .Add("TotalVRTier")
            End With
            With Tables.Add("DuesIncomes").Columns
                .Add("GhabzNO")
                .Add("DueId")
                .Add("DueDate")
                .Add("Amount")
            End With
            ' DiscountDateNumber and DueNumber are text like every other untyped column, so
            ' comparing them as numbers needs parsing.
            With Tables.Add("GhabzDiscount").Columns
                .Add("GhabzNO")
                .Add("DiscountDateNumber")
                .Add("ChargeCreatedDate")
                .Add("DueNumber")
                ' This is a string column of GhabzDiscount; the schema does not tie it to the
                ' GhabzMemoDT table defined below.
                .Add("GhabzMemoDT")
            End With
            ' GhabzEkhtarDT and GhabzMemoDT have the same two columns; they differ only in table
            ' name and relation.
            With Tables.Add("GhabzEkhtarDT").Columns
                .Add("GhabzNO")
                .Add("MemoText")
            End With
            With Tables.Add("GhabzMemoDT").Columns
                .Add("GhabzNO")
                .Add("MemoText")
            End With
            ' The relations have to come after the tables, because Tables(name) yields Nothing for
            ' a name not yet added and reading .Columns would then throw. Passing False creates no
            ' UniqueConstraint on GhabzDT.GhabzNO and no ForeignKeyConstraint on the child, so
            ' duplicate bill numbers are accepted, and so are child rows whose GhabzNO has no
            ' parent; those rows simply belong to no bill when GetChildRows is used.
            Relations.Add("GhabzDT_PersonFullName", Tables("GhabzDT").Columns("GhabzNO"), Tables("PersonFullName").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzOwnerDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzOwnerDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzTenantDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzTenantDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzInfoDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzInfoDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzChargeFormulaDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzChargeFormulaDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzDuesJariDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzDuesJariDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzDueDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzDueDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzOwnerDuesDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzOwnerDuesDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzTenantDuesDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzTenantDuesDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzCalcDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzCalcDT").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzExpense", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzExpense").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzUnitAsset", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzUnitAsset").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_DuesIncomes", Tables("GhabzDT").Columns("GhabzNO"), Tables("DuesIncomes").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzDiscount", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzDiscount").Columns("GhabzNO"), False)
            Relations.Add("GhabzDT_GhabzEkhtarDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzEkhtarDT").Columns("GhabzNO"), False)
            ' Every relation is named GhabzDT_ plus the child table name, so code that navigates
            ' by relation name must use these exact strings.
            Relations.Add("GhabzDT_GhabzMemoDT", Tables("GhabzDT").Columns("GhabzNO"), Tables("GhabzMemoDT").Columns("GhabzNO"), False)
        End Sub

    End Class

End Namespace
