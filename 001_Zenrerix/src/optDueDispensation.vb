' Distributes one stored due amount across the units of a group as separate payer receipts. On
' Load it reads the due for IncomeID and a cost kind id from a setting. Changing the group or the
' owner/resident choice reloads the unit tree, and every check change, rounding change or type
' change recomputes the selected count and the per-unit portion shown. The dispense button then
' builds one RecMoneyEntity and one credited Person for each checked node, plus one CostEntity,
' and passes them all to Dues.DispenseIncome in a single call. IncomeID must be set before the
' form loads, because Load reads it.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Public Class optDueDispensation
    ''' <summary>
    ''' Id of the due being distributed. The caller sets it before showing the form. Load uses it to
    ''' fetch the due, and the dispense step writes it into every comment and passes it to
    ''' Dues.DispenseIncome.
    ''' </summary>
    Public IncomeID As Integer = -1
    ''' <summary>
    ''' Cost kind id read from a setting during Load and written to the CostEntity on dispense. It
    ''' stays -1 when the setting is empty, and in that case Load shows an error and closes the
    ''' form.
    ''' </summary>
    Dim IncomeNotes As Integer = -1

    ''' <summary>
    ''' Validates the selection, computes each checked unit's share in two passes, asks for
    ''' confirmation, then saves everything with one Dues.DispenseIncome call. Nothing is saved
    ''' before that call, so every early Return leaves the data unchanged.
    ''' </summary>
    Private Sub btnDispense_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDispense.Click
        ' txtSelectedUnitsCount is filled by trlsUnits_AfterCheckNode, btnSelectAll_Click or
        ' btnDeselectAll_Click, so the text "0" means no node is checked.
        If txtSelectedUnitsCount.Text = "0" Then
            XtraMessageBox.Show("هیچ واحدی جهت وصول انتخاب نشده است!", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim WaitForm As WaitDialogForm = Nothing
        Try
            Dim ArrIncome As New ArrayList
            Dim ArrPerson As New ArrayList
            Dim TotalSelectedUnitIncome As Double = 0
            Dim TotalDispenseValue As Double = 0
            ' The group's units as a table. It is filtered by unit Id below to read each unit's
            ' stored amount column, which the proportional split uses.
            Dim Gunits As DataTable = Units.GetUnitsAsDataTable(GroupSelector1.EditValue, AppConfig.Connection.ConnectionString, True, EmptyStatus.All)
            Dim GunitsRow As New DataTable
            ' The first pass is needed only for the proportional type (index 1). It sums the
            ' stored amount of every checked unit so the second pass can compute each unit's share
            ' of that sum. Types 0 and 2 skip this pass.
            Select Case cmbDispensationType.SelectedIndex
                Case 0
                Case 1
                    For i As Int32 = 0 To trlsUnits.Nodes.Count - 1
                        If trlsUnits.Nodes(i).Checked = True Then
                            ' Node column 1 holds the unit Id written by LoadTreeList. Rows(0)
                            ' expects the filtered copy to contain that unit; if it does not, the
                            ' resulting exception goes to the Catch below.
                            Gunits.DefaultView.RowFilter = String.Format("Id = {0}", trlsUnits.Nodes(i).GetValue(1))
                            GunitsRow = Gunits.DefaultView.ToTable 'Calculate Totally TSelectedUnitIncome  
                            TotalSelectedUnitIncome += Convert.ToDouble(GunitsRow.Rows(0).Item("مبلغ نیازمند تغییر"))
                        End If
                    Next
                Case 2
            End Select

            ' The second pass creates one receipt and one credited person per checked node and
            ' accumulates TotalDispenseValue for the confirmation.
            For i As Int32 = 0 To trlsUnits.Nodes.Count - 1
                If trlsUnits.Nodes(i).Checked = True Then
                    Dim Income As New RecMoneyEntity
                    Income.RecDate = PersianDatePickerDispenseDate.PersianText.Text
                    ' Node column 4 is the payer PaperId, either the owner's or the resident's
                    ' depending on how LoadTreeList was called.
                    Income.PayerId = trlsUnits.Nodes(i).GetValue(4)
                    Income.PayKind = "شارژ"
                    Income.Comment = String.Format("این رکورد بابت تسویه حساب وصول درآمد به شناسه {0} مرتبط به درآمد   {1} از   {2}   تعداد واحد انتخابی :{3}   مبلغ نزدیکترین مضرب به ازای هر نفر :{4}", IncomeID, txtIncomeTypeTitle.Text & " به تاریخ " & PersianDatePickerIncomeDate.PersianText.Text, cmbOwners.SelectedItem, txtSelectedUnitsCount.Text, txtEachUnitPortion.Text)

                    Select Case cmbDispensationType.SelectedIndex
                        Case 0
                            ' The even split reuses the portion already shown, including its
                            ' rounding. For example, income 1,000,000 over 3 units rounded to 1000
                            ' gives 333,000 each, so the total is 999,000.
                            Income.Amount = txtEachUnitPortion.Text
                            TotalDispenseValue += Income.Amount
                        Case 1
                            Gunits.DefaultView.RowFilter = String.Format("Id = {0}", trlsUnits.Nodes(i).GetValue(1))
                            GunitsRow = Gunits.DefaultView.ToTable 'Calculate UnitIncome
                            ' A checked unit whose stored amount is zero stops the whole
                            ' operation, before anything is saved. This check also rules out
                            ' dividing by a zero TotalSelectedUnitIncome.
                            If Convert.ToDouble(GunitsRow.Rows(0).Item("مبلغ نیازمند تغییر")) = 0 Then
                                XtraMessageBox.Show("درآمد محاسباتی هر واحد عددی متفاوت از صفر می باشد.لذا امکان محاسبه درآمد نسبی هر واحد میسر نمی باشد." & vbCrLf & "در صورت وصول متوازی هر واحد،روش را تعدیل و مجددا تلاش نمایید.", "اطلاعات",
                                                                               MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Return
                            End If
                            ' The share is the unit amount divided by the total, times the income,
                            ' rounded to a multiple of txtRoundValue. For example, with amounts
                            ' 200 and 300 (total 500), income 1,000,000 and rounding 1000:
                            ' 200/500*1,000,000/1000 = 400, which becomes 400,000, and the other
                            ' unit gets 600,000. Convert.ToInt64 rounds halves to the nearest even
                            ' number.
                            If txtRoundValue.Text <> "0" Then
                                Income.Amount = Convert.ToInt64(Convert.ToDouble(GunitsRow.Rows(0).Item("مبلغ نیازمند تغییر")) / TotalSelectedUnitIncome * Convert.ToDouble(CalcEditIncomeValue.Value) / CDbl(txtRoundValue.Text)) * CDbl(txtRoundValue.Text)
                            Else
                                Income.Amount = Convert.ToInt64((Convert.ToDouble(GunitsRow.Rows(0).Item("مبلغ نیازمند تغییر")) / TotalSelectedUnitIncome * Convert.ToDouble(CalcEditIncomeValue.Value)))
                            End If
                            TotalDispenseValue += Income.Amount
                        Case 2
                            ' In manual mode each node's own amount comes from node column 5. An
                            ' empty or zero value in any checked node aborts the operation.
                            If trlsUnits.Nodes(i).GetValue(5).ToString <> "" Then
                                If trlsUnits.Nodes(i).GetValue(5) = 0 Then
                                    XtraMessageBox.Show("مبلغ هیچ عددی نمی تواند برابر با صفر باشد!", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                    Return
                                End If
                                Income.Amount = trlsUnits.Nodes(i).GetValue(5)
                                TotalDispenseValue += trlsUnits.Nodes(i).GetValue(5)
                            Else
                                XtraMessageBox.Show("مبلغ هیچ عددی نمی تواند خالی باشد!", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Return
                            End If
                    End Select
                    ArrIncome.Add(Income)

                    ' The payer is loaded once per node and this node's amount is added to its
                    ' Credit. Only the object is collected here; it is saved later by
                    ' Dues.DispenseIncome.
                    Dim ItemPaperId As Integer = trlsUnits.Nodes(i).GetValue(4)
                    Dim Person As Person = Persons.GetPerson(ItemPaperId, AppConfig.Connection.ConnectionString)
                    Person.Credit += Income.Amount
                    ArrPerson.Add(Person)
                End If
            Next

            ' The confirmation shows the total formatted with N0 and the selected count. The
            ' default button is Button3 (Cancel), so pressing Enter does not confirm.
            Dim MessageBoxResult As DialogResult = XtraMessageBox.Show(String.Format("مبلغ مجموع نهایی وصول : " & vbCrLf & "در صورت وصول می بایست {0} ریال وصول شود." & vbCrLf & "تعداد واحدها/اشخاص انتخابی برای وصول : {1}" & vbCrLf & vbCrLf & "از انجام این عمل اطمینان دارید؟", TotalDispenseValue.ToString("N0"), txtSelectedUnitsCount.Text), "تایید بازگشت", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If MessageBoxResult <> DialogResult.Yes Then
                Return
            End If
            ' A second confirmation is asked when the shares add up to more than the income. This
            ' can happen with manual amounts or when rounding goes up: 1,000,000 over 6 units
            ' rounded to 10,000 gives 17 × 10,000 = 170,000 each, which totals 1,020,000.
            If TotalDispenseValue > CalcEditIncomeValue.Value Then
                MessageBoxResult = XtraMessageBox.Show("مبلغ مجموع نهایی وصول بیشتر از مبلغ درآمد می باشد!" & vbCrLf & "" & vbCrLf & "آیا از انجام این عمل اطمینان دارید؟", "اطلاعات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If MessageBoxResult <> DialogResult.Yes Then
                    Return
                End If
            End If
            WaitForm = New WaitDialogForm("لطفا تا پایان عملیات شکیبا باشید", AppStrings.GetText(46922))
            'insert Keep Income
            Dim NewDispense As New CostEntity()
            ' The cost kind comes from the setting loaded into IncomeNotes during Load.
            NewDispense.CostKindId = Convert.ToInt32(IncomeNotes)
            Select Case cmbDispensationType.SelectedIndex
                Case 0
                    NewDispense.Comment = String.Format("این رکورد بابت تسویه حساب وصول درآمد به شناسه {0} مرتبط به درآمد   {1} از   {2}   تعداد واحد انتخابی :{3}   مبلغ نزدیکترین مضرب به ازای هر نفر :{4}", IncomeID, txtIncomeTypeTitle.Text & " به تاریخ " & PersianDatePickerIncomeDate.PersianText.Text, cmbOwners.SelectedItem, txtSelectedUnitsCount.Text, txtEachUnitPortion.Text)
                    ' For the even split, the cost is portion × count, which equals the sum of the
                    ' receipts built above. The other two types use TotalDispenseValue directly.
                    NewDispense.Amount = CDbl(txtEachUnitPortion.Text) * CDbl(txtSelectedUnitsCount.Text)
                Case 1
                    NewDispense.Comment = String.Format("این هزینه بابت داشت حساب کاربری جهت  {0} مرتبط به درآمد   {1} از   {2}   تعداد واحد انتخابی :{3} ", IncomeID, txtIncomeTypeTitle.Text & " به تاریخ " & PersianDatePickerIncomeDate.PersianText.Text, cmbOwners.SelectedItem, txtSelectedUnitsCount.Text)
                    NewDispense.Amount = TotalDispenseValue
                Case 2
                    NewDispense.Comment = String.Format("این هزینه بابت داشت حساب کاربری جهت  {0} مرتبط به درآمد   {1} از   {2}   تعداد واحد انتخابی :{3} " & vbCrLf & "در این وصول مبلغ همان درآمد در نظر گرفته شده است! لذا مبلغ درآمد و وصول برابرند.", IncomeID, txtIncomeTypeTitle.Text & " به تاریخ " & PersianDatePickerIncomeDate.PersianText.Text, cmbOwners.SelectedItem, txtSelectedUnitsCount.Text)
                    NewDispense.Amount = TotalDispenseValue
            End Select
            NewDispense.MoneyT = NewDispense.Amount

            ' A group selector value of 0 is stored as group 1 on the cost record.
            If GroupSelector1.EditValue = 0 Then
                NewDispense.GroupId = 1
            Else
                NewDispense.GroupId = GroupSelector1.EditValue
            End If
            NewDispense.CostDate = PersianDatePickerDispenseDate.PersianText.Text
            ' One call receives all receipts, all credited persons, the cost record, the due id
            ' and the user id. Any exception it raises is handled by the Catch below.
            Dues.DispenseIncome(ArrIncome, ArrPerson, NewDispense, IncomeID, A.k.UserId, AppConfig.Connection.ConnectionString)
            WaitForm.Hide()
            MessageBoxResult = XtraMessageBox.Show(AppStrings.GetText(112907), AppStrings.GetText(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ' The wait form exists only if the failure happened after confirmation, hence the null
            ' check.
            If WaitForm IsNot Nothing Then WaitForm.Hide()
            XtraMessageBox.Show(String.Format(AppStrings.GetText(1811), AppStrings.GetText(1922), ex.Message), AppStrings.GetText(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Finally
            ' The Finally block also runs after the early Returns, before the wait form is
            ' created, so the null check is needed here as well.
            If WaitForm IsNot Nothing Then WaitForm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Chooses whose PaperId becomes each node's payer: index 0 uses the owner, index 1 the
    ''' resident, and index 2 the owner but only for occupied units where the owner is also the
    ''' resident.
    ''' </summary>
    Private Sub cmbOwners_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbOwners.SelectedIndexChanged
        Select Case cmbOwners.SelectedIndex
            Case 0 'Person.Owner
                LoadTreeList(GroupSelector1.EditValue, True, False)
            Case 1 'Person.Resident
                LoadTreeList(GroupSelector1.EditValue, False, False)
            Case 2 'All
                LoadTreeList(GroupSelector1.EditValue, True, True)
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the unit tree for a group. Each node holds the checked flag, unit Id, GroupId,
    ''' UnitName and payer PaperId, in that order, which btnDispense_Click reads by column index.
    ''' The resident is looked up for every unit because the self-substitute filter compares it with
    ''' the owner.
    ''' </summary>
    Private Sub LoadTreeList(ByVal GroupId As Integer, ByVal getOwner As Boolean, ByVal onlySelfSubstitute As Boolean)
        Dim WaitForm As WaitDialogForm = New WaitDialogForm("بارگذاری",
                                                                            AppStrings.GetText(46922))
        Try
            Dim UnitList As List(Of Unit) = Units.GetUnitsOfGroup(GroupId, EmptyStatus.All, AppConfig.Connection.ConnectionString)
            ' Clearing first avoids keeping nodes from the previous group. BeginUnboundLoad and
            ' EndUnboundLoad batch the appends into one update.
            trlsUnits.Nodes.Clear()
            trlsUnits.BeginUnboundLoad()

            For i As Int32 = 0 To UnitList.Count - 1
                WaitForm.Caption = "بارگذاری"
                Dim ResidentPaperId As Integer = PersonUnit.GetPersonID(PersonUnit.GetResident(UnitList(i).Id, AppConfig.Connection.ConnectionString), AppConfig.Connection.ConnectionString)
                If getOwner = True Then
                    Dim OwnerPaperId As Integer = PersonUnit.GetPersonID(PersonUnit.GetOwner(UnitList(i).Id, AppConfig.Connection.ConnectionString), AppConfig.Connection.ConnectionString)
                    If onlySelfSubstitute = True Then
                        ' In self-substitute mode only occupied units whose owner and resident are
                        ' the same person are added; all other units are skipped.
                        If OwnerPaperId = ResidentPaperId And UnitList(i).IsEmpty = False Then
                            ' Every node is appended checked and at root level (parent -1), so
                            ' after loading all listed units are selected and are counted by
                            ' trlsUnits_AfterCheckNode.
                            trlsUnits.AppendNode(New Object() {True, UnitList(i).Id,
                                                  UnitList(i).GroupId,
                                                  UnitList(i).UnitName,
                                                  OwnerPaperId}, -1)
                        Else
                            Continue For
                        End If
                    Else
                        Dim Node As TreeListNode = trlsUnits.AppendNode(New Object() _
                                                                        {True, UnitList(i).Id,
                                                                         UnitList(i).GroupId,
                                                                         UnitList(i).UnitName,
                                                                         OwnerPaperId}, -1)
                    End If
                Else
                    Dim Node As TreeListNode = trlsUnits.AppendNode(New Object() _
                                                                    {True, UnitList(i).Id,
                                                                     UnitList(i).GroupId,
                                                                     UnitList(i).UnitName,
                                                                     ResidentPaperId}, -1)

                End If
            Next
            trlsUnits.EndUnboundLoad()
            ' The handler ignores its arguments, so it is called with Nothing to refresh the count
            ' and portion after the reload.
            trlsUnits_AfterCheckNode(Nothing, Nothing)
        Catch ex As Exception
            WaitForm.Hide()
            XtraMessageBox.Show(String.Format(AppStrings.GetText(1811), AppStrings.GetText(1922), ex.Message), AppStrings.GetText(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        WaitForm.Close()
    End Sub


    ''' <summary>
    ''' Checks every node and recomputes the portion the same way as trlsUnits_AfterCheckNode, with
    ''' Nodes.Count as the divisor. For example, 1,000,000 / 4 / 1000 = 250, which gives 250,000.
    ''' Math.Round rounds halves to the nearest even number.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectAll.Click
        trlsUnits.CheckAll()
        txtSelectedUnitsCount.Text = trlsUnits.Nodes.Count
        Select Case cmbDispensationType.SelectedIndex
            Case 0
                If txtRoundValue.Text <> "0" Then
                    txtEachUnitPortion.Text = Math.Round(CalcEditIncomeValue.Value / trlsUnits.Nodes.Count / txtRoundValue.Text) * txtRoundValue.Text
                Else
                    txtEachUnitPortion.Text = Math.Round(CalcEditIncomeValue.Value / trlsUnits.Nodes.Count)
                End If
            Case 1
                txtEachUnitPortion.Text = "متوازی"
            Case 2
                txtEachUnitPortion.Text = "انتخابی"
        End Select
    End Sub
    ''' <summary>
    ''' Resetting the count to 0 makes the dispense button refuse to run until units are checked
    ''' again.
    ''' </summary>
    Private Sub btnDeselectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeselectAll.Click
        trlsUnits.UncheckAll()
        txtSelectedUnitsCount.Text = 0
        txtEachUnitPortion.Text = 0
    End Sub

    ''' <summary>
    ''' Counts the checked root nodes after each check change and refreshes the portion box. For
    ''' types 1 and 2 the box shows only a label, because shares are computed per unit during
    ''' dispensing.
    ''' </summary>
    Private Sub trlsUnits_AfterCheckNode(ByVal sender As Object, ByVal e As NodeEventArgs) Handles trlsUnits.AfterCheckNode
        Dim flag As Integer = 0
        For i As Int32 = 0 To trlsUnits.Nodes.Count - 1
            If trlsUnits.Nodes(i).Checked = True Then
                flag += 1
            End If
        Next
        txtSelectedUnitsCount.Text = flag
        Select Case cmbDispensationType.SelectedIndex
            Case 0
                If flag > 0 Then
                    If txtRoundValue.Text <> "0" Then
                        ' For example, income 1,000,000 over 3 checked units with rounding 1000
                        ' gives 333.33, which rounds to 333 and becomes 333,000.
                        txtEachUnitPortion.Text = Math.Round(CalcEditIncomeValue.Value / flag / txtRoundValue.Text) * txtRoundValue.Text
                    Else
                        txtEachUnitPortion.Text = Math.Round(CalcEditIncomeValue.Value / flag)
                    End If
                Else
                    ' With no selection the portion box shows a message instead of a number. This
                    ' is safe because the dispense button stops on a count of "0" before reading
                    ' the portion.
                    txtEachUnitPortion.Text = "هیچ واحدی انتخاب نشده است!"
                End If
            Case 1
                txtEachUnitPortion.Text = "متوازی"
            Case 2
                txtEachUnitPortion.Text = "انتخابی"
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the even-split portion whenever the rounding unit changes, dividing by the count
    ''' in txtSelectedUnitsCount. An empty count or a count of "0" skips the calculation to avoid
    ''' dividing by zero.
    ''' </summary>
    Private Sub txtRoundValue_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRoundValue.TextChanged
        Select Case cmbDispensationType.SelectedIndex
            Case 0
                If txtSelectedUnitsCount.Text <> "" AndAlso txtSelectedUnitsCount.Text <> "0" Then
                    If txtRoundValue.Text <> "0" Then
                        txtEachUnitPortion.Text = Convert.ToInt64(Convert.ToDouble(CalcEditIncomeValue.Value) / CDbl(txtSelectedUnitsCount.Text) / CDbl(txtRoundValue.Text)) * CDbl(txtRoundValue.Text)
                    Else
                        txtEachUnitPortion.Text = Convert.ToInt64(Convert.ToDouble(CalcEditIncomeValue.Value) / CDbl(txtSelectedUnitsCount.Text))
                    End If
                End If
            Case 1
                txtEachUnitPortion.Text = "متوازی"
            Case 2
                txtEachUnitPortion.Text = "انتخابی"
        End Select
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reuses the rounding handler to refresh the portion box for the new type. The per-unit amount
    ''' column is shown only for the manual type (index 2).
    ''' </summary>
    Private Sub cmbDispensationType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDispensationType.SelectedIndexChanged
        txtRoundValue_TextChanged(Nothing, Nothing) 'set EachUnitPortion Summary
        If cmbDispensationType.SelectedIndex = 2 Then
            trlscolAmount.Visible = True
        Else
            trlscolAmount.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the cost kind setting, fills the group selector and the person and group lookup lists,
    ''' then shows the due identified by IncomeID. Any failure is reported in one error message.
    ''' </summary>
    Private Sub optDueDispensation_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        trlscolAmount.Visible = False
        Try
            Dim NotDefined As Boolean = False
            Dim obj As String = A.l.SettingValue(AppStrings.GetText(113052), "")
            If Not String.IsNullOrEmpty(obj) Then
                ' The setting string is converted to Integer implicitly, so a non-numeric value
                ' throws into the Catch below.
                IncomeNotes = obj
            Else
                NotDefined = True
            End If
            If NotDefined Then
                XtraMessageBox.Show("پینگ برداشت هزینه شما تعریف نشده است و لذا امکان برداشت هزینه جهت دریافت آنلاین فراهم نمی باشد. لطفا ابتدا در قسمت انواع پینگ در دستور پینگ --> داشت حساب مورد درخواست را بر اساس نام انتخاب و در ادامه به تنظیمات نرم افزار وارد شده و در قسمت تنظیمات اولیه صندوق آن پینگ را وارد کرده و سپس مجددا تراکنش را تکرار نمایید", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If
            'Load GroupSelector
            GroupSelector1.LoadData(True, True, 0, False)
            'Load PersonSelector
            Dim PersonSelectorDT As DataTable = PersonUnit.GetPersonUnits(OwnerStatus.All, ActiveStatus.Active, AppConfig.Connection.ConnectionString, 0)
            ' Fills the persons lookup with name and PaperID pairs, so PaperID values can be
            ' displayed by name wherever this repository item is used.
            For i As Int32 = 0 To PersonSelectorDT.Rows.Count - 1
                Dim cmbItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                cmbItem.Description = PersonSelectorDT.Rows(i).Item("NamePerson")
                cmbItem.Value = PersonSelectorDT.Rows(i).Item("PaperID")
                RepositoryItemImageComboBoxPersons.Items.Add(cmbItem)
            Next

            ' CalcEditIncomeValue receives the due amount. Every split and every over-total check
            ' divides or compares against this value.
            Dim dEntity As DueEntity = Dues.GetDueEntity(Me.IncomeID, AppConfig.Connection.ConnectionString)
            txtIncomeID.Text = dEntity.Id
            txtIncomeTypeTitle.Text = DuesKinds.GetDuesKind(dEntity.DuesKindId, AppConfig.Connection.ConnectionString).Title
            CalcEditIncomeValue.EditValue = dEntity.Amount
            PersianDatePickerIncomeDate.PersianText.Text = dEntity.DuesDate
            ' A due tied to a specific group (id above 1) locks the selector to that group.
            ' Setting EditValue reloads the units through GroupSelector1_EditValueChanged.
            If dEntity.GroupId > 1 Then
                GroupSelector1.EditValue = dEntity.GroupId
                GroupSelector1.Enabled = False
            End If

            ' Fills the groups lookup with name and Id pairs.
            Dim groupList As List(Of Group) = Core.Access.Groups.GetGroups(AppConfig.Connection.ConnectionString, 0)
            For i As Int32 = 0 To groupList.Count - 1
                Dim newItem As New ImageComboBoxItem With {.Description = groupList(i).Name, .Value = groupList(i).Id}
                RepositoryItemImageComboBoxGroups.Items.Add(newItem)
            Next
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(AppStrings.GetText(1811), AppStrings.GetText(1922), ex.Message), AppStrings.GetText(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the tree for the new group using the same owner/resident mapping as
    ''' cmbOwners_SelectedIndexChanged. If no owner option is selected, no case matches and the tree
    ''' is left unchanged.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        Select Case cmbOwners.SelectedIndex
            Case 0   'Person.Owner
                LoadTreeList(GroupSelector1.EditValue, True, False)
            Case 1 'Person.Resident
                LoadTreeList(GroupSelector1.EditValue, False, False)
            Case 2 'All
                LoadTreeList(GroupSelector1.EditValue, True, True)
        End Select

    End Sub
End Class
