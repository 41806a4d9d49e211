Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Every job from the program's start: the main window started and logged in, each button of an
''' area pressed as the user reaches it, and what it opens. The dashboard's two charts that this
''' database cannot serve are turned off first, as the settings allow, so their known error boxes
''' do not mix with the jobs' (but for the dashboard's own buttons, which they hide).
''' </summary>
Partial Public Class StartTests

    Private Const Demo As String = "ورژن آزمایشی"

    Private Sub StartWithoutCharts()
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('defaultGroupDues', 'No')")
        Start()
    End Sub

    ''' <summary>
    ''' A unit with its owner, who owes 700 this month: the owner's id.
    ''' </summary>
    Private Function Owner() As Integer
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, Metraj, GroupID) VALUES ('7', 80, 1)")
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Mobile1, Active_, Credit) VALUES ('Owner', '0912', 1, 0)")
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, GroupID_, Active, IsOwner, PersonCount, EntryDate) VALUES (?, ?, 1, 1, 1, 1, '1400/01/01')", person, unit)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES (?, 700, 0, ?, ?, 1, 1)", Core.PersianTools.GetPersianDate(Date.Now), unit, person)
        Return person
    End Function

    ''' <summary>
    ''' Chooses the person in the person panel and his first unit in the unit panel.
    ''' </summary>
    Private Sub Choose(ByVal person As Integer)
        Part(Of PersonSelector)(Main, "PersonSelector1").EditValue = person
        Part(Of UnitSelector)(Main, "UnitSelector1").EditValue = CInt(Database.Scalar("SELECT UnitIDNew FROM PersonUnit WHERE PersonID = ?", person))
    End Sub

    ' The entries of the ribbon, with those of their menus.
    Private Function Ribbon() As IEnumerable(Of ToolStripItem)
        Dim strips As New List(Of ToolStrip), controls As New Queue(Of Control)({Part(Of Control)(Main, "RibbonControl1")})
        While controls.Count > 0
            Dim control As Control = controls.Dequeue()
            If TypeOf control Is ToolStrip Then strips.Add(control)
            For Each child As Control In control.Controls : controls.Enqueue(child) : Next
        End While
        Return strips.SelectMany(Function(strip) Links(strip.Items))
    End Function

    Private Iterator Function Links(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each item As ToolStripItem In items
            Yield item
            If TypeOf item Is ToolStripDropDownItem Then
                For Each inner In Links(CType(item, ToolStripDropDownItem).DropDownItems) : Yield inner : Next
            End If
        Next
    End Function

    ''' <summary>
    ''' Presses each of the main window's buttons, named as the program names them, as the user
    ''' reaches it: a ribbon or menu button through its entry on the ribbon, a panel button itself, a
    ''' Ctrl+Shift key through the window. For each it gives what opened, each window closed as it
    ''' opens: a form by its type, a message box by its caption, an error no code catches by its
    ''' type, in order of their names, joined by "|" ("disabled" for a button the user cannot press).
    ''' </summary>
    Private Function Press(ByVal ParamArray names() As String) As String()
        Return names.Select(Function(name)
                                Dim opened As New List(Of String), before As Form() = Application.OpenForms.Cast(Of Form).ToArray()
                                Dim click As Action, pressable As Boolean = True
                                If name.StartsWith("F") Then
                                    click = Sub() GetType(Form).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, {New KeyEventArgs(Keys.Control Or Keys.Shift Or [Enum].Parse(GetType(Keys), name))})
                                ElseIf TypeOf Part(Of Object)(Main, name) Is DevExpress.XtraBars.BarItem Then
                                    Dim caption As String = Part(Of DevExpress.XtraBars.BarItem)(Main, name).Caption
                                    Dim link As ToolStripItem = Ribbon().Last(Function(entry) entry.Text = caption AndAlso Not (TypeOf entry Is ToolStripDropDownItem AndAlso CType(entry, ToolStripDropDownItem).HasDropDownItems))
                                    click = AddressOf link.PerformClick
                                    pressable = link.Enabled
                                Else
                                    click = AddressOf Part(Of DevExpress.XtraEditors.SimpleButton)(Main, name).PerformClick
                                    pressable = Part(Of Control)(Main, name).Enabled
                                End If
                                If Not pressable Then Return "disabled"
                                Try
                                    Dialogs.Answer(click, Sub(window)
                                                              opened.Add(If(window.GetType().DeclaringType Is GetType(MessageBox), window.Text, window.GetType().Name))
                                                              window.DialogResult = DialogResult.Cancel
                                                          End Sub)
                                Catch ex As Exception
                                    opened.Add(ex.GetType().Name)
                                End Try
                                For Each window As Form In Application.OpenForms.Cast(Of Form).Except(before).ToArray()
                                    opened.Add(window.GetType().Name)
                                    window.Close()
                                Next
                                Return String.Join("|", opened.OrderBy(Function(text) text, StringComparer.Ordinal))
                            End Function).ToArray()
    End Function

    ' Settings and definitions (page "basic information"), the raw settings (Ctrl+Shift+F6)
    ' and the treasury (Ctrl+Shift+F11); a skin chosen in the gallery is used and kept.
    <Fact>
    Public Sub SetupButtonsOpenTheirForms()
        StartWithoutCharts()
        Assert.Equal({"mngAccounts", "AssestType", "mngDuesKinds", "mngCostKinds", "mngFormula", "mngZaribTabaghat", "mngPenaltyProfiles", "mngEncouragementProfiles", "mngSetting", "mngRecPaySetting",
                      Demo, Demo, Demo, Demo, Demo, "mngAllSettings", "mngAccountsSetTahator"},
                     Press("btnAccounts", "btnAssetTypes", "btnDuesKinds", "btnHazinehKind", "btnFormula", "btnZaribTabaghat", "btnPenaltyProfiles", "btnEncouragementProfiles", "btnAppSetting", "btnRecPaySettings",
                           "btnReportsSettings", "btnUserManagement", "btnChangePassword", "btnBackupRestore", "btnSystemStatus", "F6", "F11"))
        Dim skins As ToolStripDropDownItem = Ribbon().OfType(Of ToolStripDropDownItem).Single(Function(link) link.Text = "پوسته")
        Dim kept As Object = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("OfficeSkin")
        Try
            skins.ShowDropDown()
            skins.DropDownItems.Cast(Of ToolStripItem).Single(Function(skin) skin.Text = "Dark").PerformClick()
            Assert.Equal("Dark", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
            Assert.Equal("Dark", Core.GetUISetting("OfficeSkin", ""))
        Finally
            skins.HideDropDown()
            Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").SetValue("OfficeSkin", If(kept, "Default"))
        End Try
    End Sub

    ' People and units, the people as users (Ctrl+Shift+F10), the chosen unit's file and
    ' the person's assets from the panels, after which the panel of the people's assets lists his
    ' key under his name; the person panel shows his phone and, as his mobile, his mobile alone.
    <Fact>
    Public Sub PeopleAndUnitsButtonsOpenTheirForms()
        Dim person As Integer = Owner()
        Database.Insert("UPDATE Persons SET Phone = '021' WHERE ID = ?", person)
        Database.Insert("INSERT INTO PersonAsset (PersonUnitID, Number) SELECT ID, 'K-1' FROM PersonUnit WHERE PersonID = ?", person)
        StartWithoutCharts()
        Choose(person)
        Assert.EndsWith("021" & vbTab & "همراه : 0912" & vbCrLf, Part(Of PersonSelector)(Main, "PersonSelector1").Controls.Find("SearchLookUpEditPerson", True)(0).Text)
        Assert.Equal({"mngPeople", "mngUnit", Demo, "mngPeople", "mngUnitInfo", "mngPersonAssets", Demo, Demo, Demo},
                     Press("btnPeople", "btnUnits", "BtnGroups", "F10", "btnUnitChangeInfo", "btnPersonAssets", "btnUnitChangeOwnerSideBar", "btnUnitChangeTenantSideBar", "btnUnitResidenceChangeSideBar"))
        Dim assets As DataTable = Part(Of DevExpress.XtraGrid.GridControl)(Main, "grdPersonsAssets").DataSource
        Assert.Equal("K-1|Owner|" & person, String.Join(";", assets.Rows.Cast(Of DataRow).Select(Function(row) row("Number") & "|" & row("Name") & "|" & row("PersonId"))))
    End Sub

    ' The dues group, its popup and the person's and unit's dues from the panels.
    <Fact>
    Public Sub DuesButtonsOpenTheirForms()
        Dim person As Integer = Owner()
        StartWithoutCharts()
        Choose(person)
        Assert.Equal({"optDues", "optDiscounts", "mngRecurringDues", "optDueAdd", "optMohasebeSharjMahane", Demo, Demo, "optDues", "optDues"},
                     Press("btnAllDues", "btnDiscounts", "btnRecurringIncomes", "btnAddDues", "btnAddMonthlyCharge", "btnAddDuesFromExcel", "btnCalcAndInsertPenalty", "btnPersonDuesSideBar", "btnDuesOfUnitSideBar"))
    End Sub

    ' The incomes and costs menu and the recurring costs.
    <Fact>
    Public Sub CostsButtonsOpenTheirForms()
        StartWithoutCharts()
        Assert.Equal({"optHazineha", "mngRecurringCosts"}, Press("btnCostsFromMenu", "btnRecurringCosts"))
    End Sub

    ' Receipts, credit locks and prepayments, the person's receipt, history (listing his
    ' receipt ends in its error box, README), refund and credit transfer from his panel, the repairs
    ' (Ctrl+Shift+F7, F8) and the online payments, closed while no online account is set.
    <Fact>
    Public Sub PaymentsButtonsOpenTheirForms()
        Dim person As Integer = Owner()
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo) VALUES (?, 500, ?, 1)", Core.PersianTools.GetPersianDate(Date.Now), person)
        StartWithoutCharts()
        Choose(person)
        Assert.Equal({"optDaryafteVajh", "rptSavabeghDaryaft", "optCreditLockUnlonk", "optPrePayments", "optDaryafteVajh", "#nzz|rptSavabeghDaryaft", "optPaymentReturn", "optTransferCredit", "optPaymentsCorrection", "toolsKBCorrect", "disabled", "disabled"},
                     Press("btnQuick", "btnSavabegh", "btnLockUnlockCredit", "btnPrePayments", "btnQuickSideBar", "btnSavabeghSideBar", "btnPaymentReturn", "btnTransferCredit", "F7", "F8", "btnSend2WebService", "btnSyncOnlinePayments"))
    End Sub

    ' From the person's panel, the receipt form chooses him itself, and what he pays, with no
    ' credit of his own before, settles his due.
    <Fact>
    Public Sub ReceiptFromThePersonPanelSettlesHisDue()
        Dim person As Integer = Owner()
        StartWithoutCharts()
        Choose(person)
        Dialogs.Answer(AddressOf Part(Of DevExpress.XtraEditors.SimpleButton)(Main, "btnQuickSideBar").PerformClick,
                       Sub(window)
                           If TypeOf window Is optDaryafteVajh Then
                               While Part(Of PersonSelector)(window, "PersonSelector1").EditValue <> person
                                   Application.DoEvents()
                               End While
                               Part(Of DevExpress.XtraEditors.ToggleSwitch)(window, "tsPrintResid").IsOn = False
                               Part(Of DevExpress.XtraEditors.CalcEdit)(window, "CalcEditMoney").EditValue = 700
                               Part(Of DevExpress.XtraEditors.SimpleButton)(window, "btnPay").PerformClick()
                           End If
                           window.DialogResult = DialogResult.Cancel
                       End Sub)
        Assert.Equal(700.0, Database.Scalar("SELECT PaidAmount FROM Dues WHERE PersonID = ?", person))
    End Sub

    ' Cheques, loans, transfers and bank transactions.
    <Fact>
    Public Sub ChequesAndAccountsButtonsOpenTheirForms()
        StartWithoutCharts()
        Assert.Equal({"optReceivedCheques", "optIssuedCheques", "optGuaranteeCheques", "optGrantedLoan", "optReceivedLoan", "optAccountTransfer", "optExtraTransactions"},
                     Press("btnRecChecks", "btnIssuedCheque", "btnGuaranteeCheques", "btnGrantedLoans", "btnReceivedLaons", "btnAcountTransfer", "btnExtraTransactions"))
    End Sub

    ' Contracts (their window size not yet stored), assets, SMS, the tools
    ' the trial keeps closed, and help.
    <Fact>
    Public Sub ContractsAssetsSmsAndHelpButtonsOpenTheirForms()
        Dim person As Integer = Owner()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(A.i.hh(15712)).DeleteValue(A.i.hh(35642), False)
        StartWithoutCharts()
        Choose(person)
        Assert.Equal({"optContracts", "optAssets", "rptSMSList", "mngSMSSettings", Demo, Demo, Demo, Demo, Demo,
                      "hlpQuickHelp", "hlpHelp", "coreShowDifference", "hlpAbout", "hlpLaw", Demo, Demo, Demo, Demo},
                     Press("btnContracts", "btnAssets", "btnSMSList", "btnSMSSettings", "btnSMSLog", "btnSendOneSMS", "btnNotes", "btnCalls", "btnDabirkhaneh",
                           "btnQuickHelp", "btnStepByStepHelp", "btnShowDifference", "btnAboat", "btnAboutBuildingExp", "btnCheckNewVersion", "btnCurrentVersion", "btnExtendSupport", "btnBuySupport"))
    End Sub

    ' The reports page; the yearly dues fail to open (README).
    <Fact>
    Public Sub ReportButtonsOpenTheirForms()
        Owner()
        StartWithoutCharts()
        Assert.Equal({"rptPerson", "rptPersonsSummary", "rptBedehkaran", "rptBestankaran", "rptUnitDues", "rptBedehiVahedha", "rptDues", "ArgumentException", "rptGoodDealers",
                      "rptTarazMali", "rptVirtualAccounts", "rptTarakonesh", "rptTarakoneshSummary", "rptHazineh", "rpthazinehChart", "rptHazinehSahmeVahedha",
                      "rptMoshakhkhasatVahedha", "rptUnitRents", "rptResidenceChanges", "rptLogs"},
                     Press("btnMaliShakhsFromMenu", "btnMaliShakhsSummary", "btnBedehkaran", "btnBestankaran", "btnUnitDues", "btnMahianehBedehiVahedha", "btnDuesReport", "btnYearlyDuesReport", "btnGoodDealers",
                           "btnTarazMaliFromMenu", "btnVirtualAccounts", "btnTrakoneshhaFromMenu", "btnAccountsStatus", "btnExpensesFromSubMenu", "btnCostChart", "btnCostPerUnits",
                           "btnMoshakhkhasatVahedha", "btnUnitRentStatus", "btnResidenceChanges", "btnLog"))
    End Sub

    ' The dashboard's and the panels' reports and
    ' letters (the settlement only at a zero balance), the occupancy chart's point. The bills stop
    ' in their Load (README) with an error no code catches, so they are not pressed here.
    <Fact>
    Public Sub DashboardAndPanelReportsOpen()
        Dim debtor As Integer = Owner()
        Dim settled As Integer = Database.Insert("INSERT INTO Persons (Name, Active_) VALUES ('Settled', 1)")
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, GroupID_, Active, IsOwner, PersonCount, EntryDate) VALUES (?, 1, 1, 1, 0, 1, '1400/01/01')", settled)
        Start()
        Choose(debtor)
        Assert.Equal({"rptTarakonesh", "rptDues", "rptPerson", "rptUnitDues", "ReportPreviewForm", "ReportPreviewForm", "disabled"},
                     Press("btnViewAccountTransactions", "btnViewNotPaidDues", "btnMaliShakhsSideBar", "btnUnitDuesSideBar", "btnEkhtarieh", "btnEkhtariehForUnit", "btnBargeTasvieh"))
        Choose(settled)
        Assert.Equal({"ReportPreviewForm"}, Press("btnBargeTasvieh"))
        Dim chart As DevExpress.XtraCharts.ChartControl = Part(Of DevExpress.XtraCharts.ChartControl)(Main, "ChartControlSakenin")
        Dim opened As New List(Of String)
        Dialogs.Answer(Sub() GetType(coreMain).GetMethod("ChartControlSakenin_ObjectSelected", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, {chart, New DevExpress.XtraCharts.HotTrackEventArgs(chart.Series(0), chart.Series(0).Points(0))}),
                       Sub(window)
                           opened.Add(window.GetType().Name)
                           window.Close()
                       End Sub)
        Assert.Equal({"rptMoshakhkhasatVahedha"}, opened)
    End Sub

End Class
