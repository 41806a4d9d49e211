' Builds the monthly charge list that fills the first table of DataSet1 when the create-list
' button is clicked, using the year in txtYear and the month in cmbMonth. It loads the parties
' chosen by cmbDueFor, every due of the month, the monthly charge dues for the month's register
' date, and the locked credits. It then writes either one row per unit, with proprietor and real
' proprietor columns side by side, or one row per person. The form fields oDtParties, oDtMonthDues
' and oDtPartyDues, and the DefaultView RowFilter of each table, are reused across iterations, so
' each filter must be set just before its ToTable copy is taken.
Imports DevExpress.Utils
Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Party rows loaded for the chosen cmbDueFor index. In per-unit mode they are narrowed by
    ''' unit_ID, and in per-person mode each row becomes one output row.
    ''' </summary>
    Private oDtParties As DataTable
    Private oDtMonthDues As DataTable
    ''' <summary>
    ''' Copy of the current party's filtered month dues, overwritten for each party.
    ''' </summary>
    Private oDtPartyDues As DataTable

    Private Sub btnCreateList_Click(sender As Object, e As System.EventArgs) Handles btnCreateList.Click
        ' The wait dialog is hidden at the end of this handler, after the per-unit or per-person
        ' branch has filled the grid or an error has stopped it.
        Dim wdf As New WaitDialogForm("لطفا صبر کنید...", "در حال انجام محاسبات")
        ' The Try has no Catch, so an exception still leaves the handler, but Finally hides and
        ' disposes the wait dialog first.
        Try
        ' Removes the previous run's rows, so the table holds only the rows added below.
        DataSet1.Tables(0).Clear()
        ' For example, year 1402 with the third month selected (index 2) gives "by_Year=1402 and
        ' by_Month=3".
        Dim DueFilter As String = String.Format("by_Year={0} and by_Month={1}", txtYear.Text, cmbMonth.SelectedIndex + 1)
        ' The monthly charge's register date, e.g. 1402/05, its day appended below.
        Dim DueRegisterDateFilter As String = String.Format("{0}/{1:00}", txtYear.Text, cmbMonth.SelectedIndex + 1)

        ' The same setting is read again as an Integer for the comparisons. Here it is read as
        ' text only to look up the register day.
        Dim DueItemTypeID As String = Globals.GetScalar("SELECT MONTHLY_CHARGE_DUE_ITEM FROM GENERAL_SETTINGs", "monthly_charge_due_item")
        DueRegisterDateFilter += Core.Functions.GetMonthlyChargeRegisterDayOf(DueItemTypeID, DueRegisterDateFilter)

        Dim GroupID As Integer = 0
        If GroupSelector1.GetGroupsCount > 1 Then GroupID = GroupSelector1.EditValue

        ' Index 0 builds one row per unit and indexes 1 to 4 build one row per person. For any
        ' other index, oDtParties keeps the table from the previous run.
        Select Case cmbDueFor.SelectedIndex
            Case 0
                oDtParties = Core.Access.PersonUnit.GetUnitsWithItsPersons(Not chkShowFormerlyPersonsDues.Checked, Globals.Connection.ConnectionString, GroupID, 0)
            ' Cases 2 to 4 pass identical arguments except the person type in the eighth position.
            ' Case 1 differs from them in the first, seventh, eleventh and last arguments.
            Case 1
                oDtParties = Core.Access.PersonUnit.GetPersonsWithUnits(False, , Globals.Connection.ConnectionString, 0, 0, GroupID, False, Core.PersonType.OnlyProprietor, tsWithEmptyUnits.IsOn, Core.PersonType.OnlyProprietor, False, False, 0, True)
            Case 2
                oDtParties = Core.Access.PersonUnit.GetPersonsWithUnits(True, , Globals.Connection.ConnectionString, 0, 0, GroupID, True, Core.PersonType.OnlyTenant, tsWithEmptyUnits.IsOn, Core.PersonType.OnlyProprietor, True, False, 0, False)
            Case 3
                oDtParties = Core.Access.PersonUnit.GetPersonsWithUnits(True, , Globals.Connection.ConnectionString, 0, 0, GroupID, True, Core.PersonType.OnlyOwnerDefacto, tsWithEmptyUnits.IsOn, Core.PersonType.OnlyProprietor, True, False, 0, False)
            Case 4
                oDtParties = Core.Access.PersonUnit.GetPersonsWithUnits(True, , Globals.Connection.ConnectionString, 0, 0, GroupID, True, Core.PersonType.OnlyTenantDefacto, tsWithEmptyUnits.IsOn, Core.PersonType.OnlyProprietor, True, False, 0, False)
        End Select

        Dim DebitBalance As Double = 0, CreditBalance As Double = 0

        ' DrDues is one row per unit, filled by all of that unit's parties. DrRealDues is one row
        ' per person.
        Dim DrDues, DrRealDues As DataRow
        Dim UnitParties, UnitPartiesCopy, DF As DataTable

        Dim MonthlyChargeDueItemTypeID As Integer = Convert.ToInt32(Globals.GetScalar("SELECT MONTHLY_CHARGE_DUE_ITEM FROM GENERAL_SETTINGs", 0))
        Dim dt As New List(Of Integer)
        dt.Add(MonthlyChargeDueItemTypeID)

        ' oDtMonthDues holds every due of the chosen month. It is later narrowed per party with a
        ' RowFilter.
        oDtMonthDues = Core.Access.Dues.GetDuesAsDataTable(Core.Access.Dues.GetDuesFilter(0, New List(Of Integer), 0, "", DueFilter, New List(Of Integer), New List(Of Integer), False, "", "", 0, 0), "", , Globals.Connection.ConnectionString, False, True, False, Core.GroupByType.None, False, False, False, cmbDueFor.SelectedIndex <> 0, Core.PayStatus.All, "", "", Core.ChequeStatus.All, 0, False)
        ' MonthlyChargeDues holds only dues of the monthly charge item (the single ID in dt). It
        ' feeds the UnitCharge column per unit.
        Dim MonthlyChargeDues As DataTable = Core.Access.Dues.GetDuesAsDataTable(Core.Access.Dues.GetDuesFilter(0, New List(Of Integer), 0, DueRegisterDateFilter, DueRegisterDateFilter, New List(Of Integer), dt, False, "", "", GroupSelector1.EditValue, 0), "", , Globals.Connection.ConnectionString, True, True, False, Core.GroupByType.None, True, False, False, True, Core.PayStatus.None, "", "", Core.ChequeStatus.All, 0, False)

        ' Loaded once and summed per unit with Compute on the unitid column.
        Dim LockedCredits As DataTable = Core.Access.CreditLockUnlock.GetLockedCredits(0, Globals.Connection.ConnectionString, "", "")
        ' Declared as Object because Compute returns DBNull when no row matches, which each use
        ' checks with IsDBNull.
        Dim LockedCreditAmount As Object

        If (cmbDueFor.SelectedIndex = 0) Then
            Dim ES As Core.EmptyStatus
            ' The same toggle also went into the party queries, so units and parties are both
            ' limited to empty units or both to filled ones.
            If (tsWithEmptyUnits.IsOn) Then ES = Core.EmptyStatus.OnlyEmpty Else ES = Core.EmptyStatus.OnlyFilled
            ' Each row of this table yields exactly one output row, including a unit with no
            ' parties, which then gets only the unit columns.
            Dim UnitsTable As DataTable = Core.Access.Units.GetUnitsAsDataTable(GroupSelector1.EditValue, Globals.Connection.ConnectionString, True, ES)
            For Each u As DataRow In UnitsTable.Rows
                ' Setting RowFilter changes the shared DefaultView. ToTable copies the filtered
                ' rows, so UnitParties and UnitPartiesCopy remain valid after the filter moves to the
                ' next unit.
                oDtParties.DefaultView.RowFilter = String.Format("unit_ID={0}", u("unit_ID"))
                UnitParties = oDtParties.DefaultView.ToTable()
                oDtParties.DefaultView.RowFilter = String.Format("unit_ID={0}", u("unit_ID"))
                UnitPartiesCopy = oDtParties.DefaultView.ToTable()

                DrDues = DataSet1.Tables(0).NewRow

                DrDues("unit_ID") = u("unit_ID")
                DrDues("UnitCode") = u("unit_ID")
                DrDues("UnitNo") = u("unit_no")
                DrDues("Area") = u("Area")
                DrDues("Blok") = u("Blok")
                DrDues("Floor") = u("FLOOR")
                DrDues("UnitTypeName") = u("UNIT_TYPE_NAME")
                DrDues(Consts.UnitName) = u("NAME")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("") = u("")
                DrDues("UnitCharge") = 0
                DrDues("UnitTypeName") = ""

                Dim AreaAmount, ChargeAmount As Double
                ' The empty Catch ends the summing quietly on any error. Fields already written
                ' keep their values and the unit's parties are still processed.
                Try
                    AreaAmount = 0
                    ChargeAmount = 0
                    MonthlyChargeDues.DefaultView.RowFilter = "unit_id=" & u("unit_ID")
                    DF = MonthlyChargeDues.DefaultView.ToTable
                    If DF.Rows.Count > 0 Then
                        For w As Integer = 0 To DF.Rows.Count - 1
                            AreaAmount += DF.Rows(w)("amount")
                            If DrDues("UnitTypeName") <> "" Then DrDues("UnitTypeName") &= vbCr
                            DrDues("UnitTypeName") &= DF.Rows(w)("unit_ID")
                            ' UnitCharge sums the salary column over the unit's monthly charge
                            ' dues. For example, rows of 500000 and 300000 give 800000.
                            DrDues("UnitCharge") = Convert.ToDouble(DrDues("UnitCharge")) + DF.Rows(w)("salary")
                        Next
                        If IsDBNull(DrDues("UnitCharge")) Then DrDues("UnitCharge") = 0
                    Else
                        ' A unit with no monthly charge due for that date shows a charge of 0.
                        DrDues("UnitCharge") = 0
                        DrDues("UnitTypeName") = ""
                    End If
                Catch ex As Exception
                End Try

                ' Each party writes either the Prop columns or the RealProp columns. A later party
                ' with the same role overwrites an earlier one on the same row.
                For Each d As DataRow In UnitParties.Rows
                    DebitBalance = 0
                    CreditBalance = 0

                    ' The monthly charge is tracked apart from DebitBalance and added back when
                    ' the balance is computed.
                    ChargeAmount = 0

                    ' The filter uses both party and unit, so a person with several units counts
                    ' only this unit's dues.
                    oDtMonthDues.DefaultView.RowFilter = "Party_ID=" & d(Consts.PartyID) & " and Unit_ID=" & d(Consts.UnitID)
                    oDtPartyDues = oDtMonthDues.DefaultView.ToTable()

                    For Each dx As DataRow In oDtPartyDues.Rows
                        ' Normal dues count as debit and every other due type counts as credit.
                        If dx("due_type_id") = Core.BaseDuesType.Normal Then
                            ' Only the due matching both the register date and the charge item is
                            ' set aside. If several match, the last one wins because the value is
                            ' assigned, not added.
                            If dx("due_registerdate") = DueRegisterDateFilter And dx("due_duetype") = MonthlyChargeDueItemTypeID Then
                                ChargeAmount = dx("amount")
                            Else
                                DebitBalance += dx("amount")
                            End If
                        Else
                            CreditBalance = CreditBalance + dx("amount")
                        End If
                    Next

                    ' Parties without PARTY_PROPRIETOR set leave this unit's row unchanged.
                    If d("PARTY_PROPRIETOR") = True Then
                        If d("real_IS_PROPRIETOR") = True Then
                            DrDues("PropName") = d("Name")
                            DrDues("ProprietorMobileNumber") = d("mobile")
                            DrDues("OwnerBirthDate") = d("BirthDate")

                            DrDues("PropDebit") = DebitBalance
                            DrDues("PropCredit") = CreditBalance
                            ' The locked credit is summed by unit, not by party, so both branches
                            ' read the same unit total.
                            LockedCreditAmount = LockedCredits.Compute("sum(total_amount)", "unitid=" & d(Consts.UnitID))
                            If IsDBNull(LockedCreditAmount) Then
                                DrDues("PropLockedCredit") = 0
                            Else
                                DrDues("PropLockedCredit") = Convert.ToDouble(LockedCreditAmount)
                            End If

                            ' The UnitPartiesCopy row count decides which branch sets PropKarmozd. A
                            ' count of 1 means the proprietor branch sets it, and a count of 2 means
                            ' the other branch does. An empty unit gets 0.
                            If UnitPartiesCopy.Rows.Count = 1 Then
                                If u("empty") = True Then
                                    DrDues("PropKarmozd") = 0
                                Else
                                    DrDues("PropKarmozd") = d("paymentganbeh")
                                End If
                            End If


                            ' Credits are added, so they lower the balance only when stored as
                            ' negative amounts. For example, debit 1200000, credit -200000 and
                            ' charge 500000 give 1500000.
                            Dim PropBalanceDebit As Double = DebitBalance + CreditBalance
                            PropBalanceDebit = PropBalanceDebit + ChargeAmount

                            ' Continuing the example, paymentganbeh 100000 and a locked credit of
                            ' 50000 give 1500000 - 100000 + 50000 = 1450000.
                            If tsDecreaseCashierFromDebit.IsOn Then
                                PropBalanceDebit = PropBalanceDebit - d("paymentganbeh")
                                PropBalanceDebit = PropBalanceDebit + DrDues("PropLockedCredit")
                            End If

                            ' Zero or negative balances are shown as 0.
                            If PropBalanceDebit > 0 Then
                                DrDues("PropBalance") = PropBalanceDebit
                            Else
                                DrDues("PropBalance") = 0
                            End If

                        Else
                            ' This branch covers proprietor parties whose real_IS_PROPRIETOR is
                            ' not True.
                            DrDues("RealPropName") = d("Name")
                            DrDues("PropRealMobileNumber") = d("mobile")
                            DrDues("RealOwnerBirthDate") = d("BirthDate")

                            DrDues("RealPropDebit") = DebitBalance
                            DrDues("RealPropCredit") = CreditBalance

                            LockedCreditAmount = LockedCredits.Compute("sum(total_amount)", "unitid=" & d(Consts.UnitID))
                            If IsDBNull(LockedCreditAmount) Then
                                DrDues("RealPropLockedCredit") = 0
                            Else
                                DrDues("RealPropLockedCredit") = Convert.ToDouble(LockedCreditAmount)
                            End If

                            ' This writes the same PropKarmozd column as the proprietor branch, so
                            ' the row count decides which branch's value stays.
                            If UnitPartiesCopy.Rows.Count = 2 Then
                                If u("empty") = True Then
                                    DrDues("PropKarmozd") = 0
                                Else
                                    DrDues("PropKarmozd") = d("paymentganbeh")
                                End If
                            End If

                            ' Same formula as the proprietor balance, written to the RealProp
                            ' columns.
                            Dim RealPropBalance As Double = DebitBalance + CreditBalance

                            RealPropBalance = RealPropBalance + ChargeAmount

                            If tsDecreaseCashierFromDebit.IsOn Then
                                RealPropBalance = RealPropBalance - d("paymentganbeh")
                                RealPropBalance = RealPropBalance + DrDues("RealPropLockedCredit")
                            End If

                            If RealPropBalance > 0 Then
                                DrDues("RealPropBalance") = RealPropBalance
                            Else
                                DrDues("RealPropBalance") = 0
                            End If
                        End If
                    End If
                Next
                DataSet1.Tables(0).Rows.Add(DrDues)
            Next
            GridView2.BestFitColumns()
        Else
            Dim bTenantShowOwnersDues As Boolean = False
            If lciShowOwnerDuesForTenant.Enabled Then
                If tsShowOwnerDuesForTenant.IsOn Then bTenantShowOwnersDues = True
            End If

            Dim bOwnerShowTenantDues As Boolean = False
            If tsShowTenantDuesForOwner.Enabled Then
                If tsShowTenantDuesForOwner.IsOn Then bOwnerShowTenantDues = True
            End If

            ' Each party row becomes one output row, and no per-unit grouping is done in this
            ' branch.
            For Each d As DataRow In oDtParties.Rows
                DebitBalance = 0
                CreditBalance = 0

                oDtMonthDues.DefaultView.RowFilter = "Party_ID=" & d("unit_ID")
                oDtPartyDues = oDtMonthDues.DefaultView.ToTable()

                ' Unlike per-unit mode, the monthly charge is not set aside here, so every Normal
                ' due goes into DebitBalance.
                For Each dx As DataRow In oDtPartyDues.Rows
                    If dx("due_type_id") = Core.BaseDuesType.Normal Then
                        DebitBalance = DebitBalance + dx("amount")
                    Else
                        CreditBalance = CreditBalance + dx("amount")
                    End If
                Next

                DrRealDues = DataSet1.Tables(0).NewRow

                DrRealDues("unit_ID") = d("unit_ID")
                DrRealDues("RealUnitName") = d("comments")
                DrRealDues("RealUnitAreaCharge") = d("paymentganbeh")
                DrRealDues("UnitTypeName") = d("Name")

                DrRealDues("PropDebit") = DebitBalance
                DrRealDues("PropCredit") = CreditBalance
                DrRealDues("PropLockedCredit") = d("paymentganbeh")

                ' The locked credit is summed on unitid using this row's unit_ID value.
                LockedCreditAmount = LockedCredits.Compute("sum(total_amount)", "unitid=" & d("unit_ID"))
                If IsDBNull(LockedCreditAmount) Then
                    DrRealDues("PropLockedCredit") = 0
                Else
                    DrRealDues("PropLockedCredit") = Convert.ToDouble(LockedCreditAmount)
                End If

                ' With the toggle on, the result is clamped at 0. For example, debit 900000,
                ' credit -100000, paymentganbeh 50000 and locked 20000 give 770000.
                If tsDecreaseCashierFromDebit.IsOn Then
                    Dim PropBalanceDebit As Double = DebitBalance + CreditBalance - d("paymentganbeh")
                    PropBalanceDebit = PropBalanceDebit + DrRealDues("PropLockedCredit")
                    If PropBalanceDebit > 0 Then DrRealDues("PropBalance") = PropBalanceDebit Else DrRealDues("PropBalance") = 0
                Else
                    ' Without the toggle there is no clamping, so the balance can be negative.
                    DrRealDues("PropBalance") = DebitBalance + CreditBalance
                End If

                DataSet1.Tables(0).Rows.Add(DrRealDues)
            Next
            GridView1.BestFitColumns()
        End If
        Finally
            ' Reached on success and on error, so the dialog never stays open after the handler
            ' ends.
            wdf.Hide()
            wdf.Dispose()
        End Try
    End Sub

End Class
