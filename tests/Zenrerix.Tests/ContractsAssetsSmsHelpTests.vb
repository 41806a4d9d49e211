Imports System.Windows.Forms
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The contracts, assets, SMS and help jobs through their own forms on a fresh database, as the
''' program opens them.
''' </summary>
Public Class ContractsAssetsSmsHelpTests
    Inherits FormTest

    <Fact>
    Public Sub ContractTypeAddedInTheGridIsSaved()
        Using form As New mngContractTypes()
            form.Show()
            ' The grid row is id (left empty for a new type), title, Mandatory, HaveReminder and a
            ' last column left null. SQLite concatenation shows the two flags as 1 and 0.
            Rows(form, "grdContractTypes").Rows.Add(Nothing, "آسانسور", True, False, DBNull.Value)
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal("آسانسور|1|0", Database.Scalar("SELECT Title || '|' || Mandatory || '|' || HaveReminder FROM ContractType"))
            ' After saving, the grid holds just the one saved type.
            Assert.Equal(1, Rows(form, "grdContractTypes").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ContractServiceIsRecordedUnderItsContract()
        ' The type and contract are written straight to the tables. The form must find the type
        ' through the contract, as the "lift" text box shows.
        Dim typeId As Integer = Database.Insert("INSERT INTO ContractType (Title, Mandatory, HaveReminder) VALUES ('lift', 0, 1)")
        Dim contractId As Integer = Database.Insert("INSERT INTO Contracts (Title, ContractTypeID, StartDate, HaveReminder) VALUES ('c', ?, '1402/01/01', 1)", typeId)
        Using form As New optContractServices() With {.ContractId = contractId}
            form.Show()
            Assert.Equal("lift", Find(form, "txtContractType").Text)
            ' The date is typed into the picker's PersianText, as a user would.
            Find(form, "PersianDatePickerServiceDate").PersianText.Text = "1402/02/01"
            Find(form, "MemoEditComment").Text = "سرویس"
            Find(form, "btnInsert").PerformClick()
            Assert.Equal("1402/02/01|سرویس", Database.Scalar("SELECT ServiceDate || '|' || Description FROM ContractPeriodicServices WHERE ContractID = ?", contractId))
            Assert.Equal(1, Rows(form, "grdServices").Rows.Count)
            ' A description typed in the grid is offered for saving when the form closes.
            TypeInCell(Find(form, "grdServices"), 0, Part(form, "colBody"), "سرویس آسانسور")
            ' The focus has to be able to leave the grid for the close button before it is
            ' pressed.
            Dim close As Button = Find(form, "btnClose")
            Assert.True(close.Focus())
            ' Exactly one prompt appears, offering to save the edited description. Answering Yes
            ' stores the new text.
            Assert.Equal(1, Dialogs.Answer(DialogResult.Yes, Sub() close.PerformClick()))
            Assert.Equal("سرویس آسانسور", Database.Scalar("SELECT Description FROM ContractPeriodicServices WHERE ContractID = ?", contractId))
        End Using
    End Sub

    <Fact>
    Public Sub SerialEditedInTheGridIsSaved()
        Dim typeId As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('pump')")
        ' A single pump with serial S1 and number N1. The grid edit below changes only the serial.
        GroupAssets.Insert(New GroupAsset With {.AssetTypeId = typeId, .Count = 1, .ActionDate = "1402/01/01", .Serial = "S1", .Number = "N1"}, 1, Database.ConnectionString)
        Using form As New optAssetsSerials() With {.AssetId = GroupAssets.GetAssetForType(typeId, Database.ConnectionString)}
            form.Show()
            Rows(form, "grdAssetsSerials").Rows(0)("SerialNumber") = "S2"
            Find(form, "btnAcceptChanges").PerformClick()
            ' The serial changes to S2 while the asset number N1 is kept.
            Assert.Equal("S2|N1", Database.Scalar("SELECT SerialNumber || '|' || AssetNumber FROM AssetSerial"))
        End Using
    End Sub

    <Fact>
    Public Sub TemplateIsAddedUnderATypeAddedInTheGrid()
        ' -1 stays if the manager's callback never runs, so the final assertion of 1 also proves
        ' the window opened.
        Dim templates As Integer = -1
        ' The SMS list's template field opens the templates' manager from its ... button.
        Using list As New rptSMSList()
            list.Show()
            ' The callback runs on the templates' manager. The message type must be saved from its
            ' grid first so the template's type box can pick it. The grid count is read before
            ' closing.
            Dialogs.Answer(Sub() PressButton(Find(list, "slueMessageTemplates"), 0), Sub(form)
                                                                                       Rows(form, "grdMessageTypes").Rows.Add(Nothing, "بدهی")
                                                                                       Find(form, "btnMessageTypesSaveChanges").PerformClick()
                                                                                       Find(form, "txtTemplateTitle").Text = "یادآوری"
                                                                                       Find(form, "cmbMessageType").EditValue = CInt(Database.Scalar("SELECT Id FROM MessageType WHERE Title = 'بدهی'"))
                                                                                       Find(form, "memoSMSTemplate").Text = "<FirstName> بدهکار است"
                                                                                       Find(form, "btnInsert").PerformClick()
                                                                                       templates = Rows(form, "grdTemplates").Rows.Count
                                                                                       Find(form, "btnClose").PerformClick()
                                                                                   End Sub)
            ' Choosing the new template in the list copies its text into the list's own message
            ' box.
            Find(list, "slueMessageTemplates").EditValue = CInt(Database.Scalar("SELECT Id FROM MessageTemplate WHERE Title = 'یادآوری'"))
            Assert.Equal("<FirstName> بدهکار است", Find(list, "memoSMSTemplate").Text)
        End Using
        Assert.Equal(1, templates)
        ' The join shows that the template is stored under the type made in the grid.
        Assert.Equal("بدهی", Database.Scalar("SELECT t.Title FROM MessageTemplate m JOIN MessageType t ON t.Id = m.MessageTypeID"))
    End Sub

    <Fact>
    Public Sub TextEditorAppendsTheChosenKeyword()
        ' The text is preset, so the keyword must be appended after it and not replace it.
        Using form As New mngSMSTextEditor() With {.SMSText = "سلام "}
            form.Show()
            Dim keywords As Object = Find(form, "cmbKeywords")
            keywords.SelectedItem = "(Name)نام"
            ' The combo's first button adds the selected keyword to the text.
            PressButton(keywords, 0)
            Find(form, "btnOK").PerformClick()
            Assert.Equal("سلام (Name)نام", form.SMSText)
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
    End Sub

    ''' <summary>
    ''' A pump asset of the count in group 1, recorded on 1402/01/01; gives its id.
    ''' </summary>
    Private Function NewAsset(ByVal count As Double) As Integer
        ' Each call makes a new 'pump' type, so two calls give two assets with different types.
        ' AssetEditRefusesOnlyATypeAnotherAssetHas relies on this.
        Dim typeId As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('pump')")
        GroupAssets.Insert(New GroupAsset With {.AssetTypeId = typeId, .GroupId = 1, .Count = count, .ActionDate = "1402/01/01"}, 1, Database.ConnectionString)
        Return GroupAssets.GetAssetForType(typeId, Database.ConnectionString)
    End Function

    <Fact>
    Public Sub AssetEditKeepsItsThresholdAndDescription()
        Dim assetId As Integer = NewAsset(3)
        Using form As New optAssetsEdit() With {.selectedAsset = GroupAssets.Get(assetId, Database.ConnectionString)}
            form.Show()
            Find(form, "spnThresholdCount").EditValue = 2
            Find(form, "MemoExEditDescription").Text = "basement"
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' SQLite renders the stored threshold of 2 as 2.0 when concatenated.
        Assert.Equal("2.0|basement", Database.Scalar("SELECT StockThresholdAlarm || '|' || Description FROM Assets WHERE ID = ?", assetId))
    End Sub

    <Fact>
    Public Sub AssetEditRefusesOnlyATypeAnotherAssetHas()
        Dim assetId As Integer = NewAsset(3)
        ' The type of a second asset, which the first asset may not take.
        Dim takenId As Integer = GroupAssets.Get(NewAsset(1), Database.ConnectionString).AssetTypeId
        Dim fanId As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('fan')")
        Using form As New optAssetsEdit() With {.selectedAsset = GroupAssets.Get(assetId, Database.ConnectionString)}
            form.Show()
            Find(form, "SearchLookUpEditAssetType").EditValue = takenId
            ' Saving with the taken type shows exactly one message and leaves the form open. With
            ' the free 'fan' type, saving shows nothing and closes with OK.
            Assert.Single(Dialogs.Answer(Sub() Find(form, "btnSaveChanges").PerformClick()))
            Find(form, "SearchLookUpEditAssetType").EditValue = fanId
            Assert.Empty(Dialogs.Answer(Sub() Find(form, "btnSaveChanges").PerformClick()))
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' Scalar returns SQLite integers as Int64, hence CLng.
        Assert.Equal(CLng(fanId), Database.Scalar("SELECT AssetTypeID FROM Assets WHERE ID = ?", assetId))
    End Sub

    <Fact>
    Public Sub ContractAddedThroughTheListIsListed()
        Dim typeId As Integer
        Using form As New optContracts()
            form.Show()
            ' The user opens the page that defines a contract.
            Find(form, "TabPane1").SelectedPage = Find(form, "tnpAdd")
            ' The first contract type is made in the types' manager, which the type field's ... button opens.
            Dialogs.Answer(Sub() PressButton(Find(form, "slueContractType"), 0), Sub(window)
                                                                                    Rows(window, "grdContractTypes").Rows.Add(Nothing, "lift", False, True, DBNull.Value)
                                                                                    Find(window, "btnSaveChanges").PerformClick()
                                                                                    Find(window, "btnClose").PerformClick()
                                                                                End Sub)
            ' The type was made through the grid, so its id is read back by title.
            typeId = CInt(Database.Scalar("SELECT Id FROM ContractType WHERE Title = 'lift'"))
            ' The contractor and the project are added by their fields' first buttons (the second opens the list), and the fields then hold them.
            Dialogs.Answer(Sub() PressButton(Find(form, "slueContractor"), 0), Sub(window)
                                                                                  Find(window, "txtName").EditValue = "D"
                                                                                  Find(window, "btnSaveChanges").PerformClick()
                                                                              End Sub)
            Dialogs.Answer(Sub() PressButton(Find(form, "slueProject"), 0), Sub(window)
                                                                               Find(window, "txtProjectName").EditValue = "Lobby"
                                                                               ' In the project window, this button saves the
                                                                               ' project.
                                                                               Find(window, "btnInsertIssuedCheque").PerformClick()
                                                                           End Sub)
            Find(form, "slueContractType").EditValue = typeId
            Assert.Equal("lift", Find(form, "slueContractType").Text)
            ' The title box must be visible and must not overlap the amount box.
            Assert.True(Find(form, "txtTitle").Visible)
            Assert.False(Find(form, "txtTitle").Bounds.IntersectsWith(Find(form, "CalcEditAmount").Bounds))
            Find(form, "txtTitle").Text = "lift service"
            Find(form, "PersianDatePickerStartDate").PersianText.Text = "1402/01/01"
            Find(form, "PersianDatePickerEndDate").PersianText.Text = "1402/12/29"
            Find(form, "CalcEditAmount").EditValue = 1200
            Find(form, "btnAdd").PerformClick()
            Assert.Equal("lift service", Assert.Single(Rows(form, "grdContracts").Rows.Cast(Of DataRow)())("Title"))
        End Using
        ' The join checks the contractor, type, end date, amount (shown as 1200.0) and project
        ' picked in the form.
        Assert.Equal("D|" & typeId & "|1402/12/29|1200.0|Lobby", Database.Scalar("SELECT p.Name || '|' || c.ContractTypeID || '|' || c.EndDate || '|' || c.Amount || '|' || j.ProjectName FROM Contracts c JOIN Persons p ON p.ID = c.ContractorID JOIN Projects j ON j.Id = c.ProjectID"))
    End Sub

    <Fact>
    Public Sub ContractEditStoresTheNewTerms()
        Dim typeId As Integer = Database.Insert("INSERT INTO ContractType (Title, Mandatory, HaveReminder) VALUES ('lift', 0, 1)")
        ' The amount and PaymentsNumber are set here but not touched in the form, so the final
        ' check proves the edit keeps them.
        Dim contractId As Integer = Database.Insert("INSERT INTO Contracts (Title, ContractTypeID, ContractorID, StartDate, EndDate, HaveReminder, Amount, PaymentsNumber) VALUES ('c', ?, 1, '1402/01/01', '1402/12/29', 1, 1200, 12)", typeId)
        Using form As New optContractEdit() With {.ContractId = contractId}
            form.Show()
            Assert.Equal("c", Find(form, "txtTitle").Text)
            Assert.True(Find(form, "txtTitle").Visible)
            Assert.False(Find(form, "txtTitle").Bounds.IntersectsWith(Find(form, "CalcEditAmount").Bounds))
            Find(form, "txtTitle").Text = "lift service"
            Find(form, "PersianDatePickerEndDate").PersianText.Text = "1403/06/31"
            Find(form, "btnEdit").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        Assert.Equal("lift service|1403/06/31|1200.0|12", Database.Scalar("SELECT Title || '|' || EndDate || '|' || Amount || '|' || PaymentsNumber FROM Contracts WHERE Id = ?", contractId))
    End Sub

    <Fact>
    Public Sub SettingsShowTheStoredTextAndItsEditorChangesIt()
        ' Both settings are stored before the form opens, so it shows them on load.
        Settings.SetSettingValue("SMSSendSMSAfterRecMoney", "True", 1, Database.ConnectionString)
        Settings.SetSettingValue("SMSSendSMSAfterRecMoneySMSText", "دریافت شد", 1, Database.ConnectionString)
        Using form As New mngSMSSettings()
            form.Show()
            Dim text As Object = Find(form, "MemoExEditSMSTextRecMoney")
            Assert.True(Find(form, "tsSendSMSAfterRecMoney").IsOn)
            Assert.Equal("دریافت شد", text.Text)
            ' The text box's second button opens the text editor. The editor's result is written
            ' back into the same box.
            Dialogs.Answer(Sub() PressButton(text, 1), Sub(editor As Form)
                                                            Find(editor, "MemoEditSMSText").Text &= " (Amount)"
                                                            Find(editor, "btnOK").PerformClick()
                                                        End Sub)
            Assert.Equal("دریافت شد (Amount)", text.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SmsListTakesTheChosenTemplatesText()
        Dim typeId As Integer = MessageTypes.Insert("بدهی", 1, Database.ConnectionString)
        Dim templateId As Integer = MessageTemplates.Insert("یادآوری", typeId, "<FirstName> بدهکار است", 1, Database.ConnectionString)
        Using form As New rptSMSList()
            form.Show()
            Find(form, "slueMessageTemplates").EditValue = templateId
            Assert.Equal("<FirstName> بدهکار است", Find(form, "memoSMSTemplate").Text)
            ' The chosen template's text stays editable in the list.
            Assert.False(Find(form, "memoSMSTemplate").ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub AssetAddedThroughItsFormIsInStock()
        Dim typeId As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('chair')")
        Using form As New optAssetsAdd()
            form.Show()
            Find(form, "SearchLookUpEditAssetType").EditValue = typeId
            Find(form, "spnCount").EditValue = 4
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/03/01"
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' Adding through the form makes an asset with count 4 and a history row of action Add on
        ' the form's date.
        Assert.Equal("4.0|Add|1402/03/01", Database.Scalar("SELECT a.CountAmount || '|' || h.Action || '|' || h.ActionDate FROM Assets a JOIN AssetHistory h ON h.AssetID = a.ID WHERE a.AssetTypeID = ?", typeId))
    End Sub

    <Fact>
    Public Sub ConsumingThroughTheActionFormLowersTheStock()
        Dim assetId As Integer = NewAsset(5), shown As String = Nothing
        Using list As New optAssets()
            list.Show()
            ' Any window other than the action form is closed with OK. Assert.Single then shows
            ' that only the action form opened.
            Dim windows As List(Of String) = Dialogs.Answer(Sub() Part(list, "btnConsum").PerformClick(),
                                                           Sub(form As Form)
                                                               If Not TypeOf form Is optAssetsChanges Then form.DialogResult = DialogResult.OK : Return
                                                               shown = Find(form, "txtCurrentCount").Text
                                                               Find(form, "spnCount").EditValue = 2
                                                               Find(form, "PersianDatePickerDate").PersianText.Text = "1402/04/01"
                                                               Find(form, "btnSaveChanges").PerformClick()
                                                           End Sub)
            ' The form showed the stock of 5 before consuming 2, which leaves 5 - 2 = 3.
            Assert.Equal("5", shown)
            Assert.Single(windows)
        End Using
        Assert.Equal(3.0, GroupAssets.Get(assetId, Database.ConnectionString).Count)
    End Sub

    <Fact>
    Public Sub HistoryEditKeepsTheNewDate()
        Dim assetId As Integer = NewAsset(5)
        ' A new asset has a single history row, its Add.
        Dim historyId As Integer = CInt(GroupAssets.AssetHistory(assetId, Database.ConnectionString).Rows(0)("Id"))
        Using form As New optAssetHistoryEdit() With {.AssetHistoryId = historyId}
            form.Show()
            Find(form, "PersianDatePickerDate").PersianText.Text = "1402/05/05"
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' Only the date changes. The history row's count stays 5.0.
        Assert.Equal("1402/05/05|5.0", Database.Scalar("SELECT ActionDate || '|' || CountAmount FROM AssetHistory WHERE ID = ?", historyId))
    End Sub

    <Fact>
    Public Sub AssetsListShowsTheFocusedAssetsHistory()
        NewAsset(5)
        Using form As New optAssets()
            form.Show()
            Assert.Equal(1, Rows(form, "grdAssets").Rows.Count)
            ' The history grid follows the focused asset, here the only one, and shows its Add
            ' row.
            Assert.Equal("Add", Rows(form, "grdAssetHistory").Rows(0)("Action"))
        End Using
    End Sub

    <Fact>
    Public Sub HelpWindowsShowTheirText()
        Using quick As New hlpQuickHelp(), about As New hlpAbout()
            quick.Show()
            about.Show()
            ' The quick help label must have text, and the about window's label must include the
            ' program name and version shown.
            Assert.NotEqual("", quick.Controls.Find("Label1", True)(0).Text)
            Assert.Contains("Zenrerix 1.0.0.0", about.Controls.Find("Label1", True)(0).Text)
        End Using
    End Sub

End Class
