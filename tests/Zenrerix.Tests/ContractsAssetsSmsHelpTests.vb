Imports System.Windows.Forms
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The contracts, assets, SMS and help jobs through their own forms on a fresh database, as the
''' program opens them.
''' </summary>
Public Class ContractsAssetsSmsHelpTests
    Implements IDisposable

    Private ReadOnly Database As New TestDatabase()
    Private ReadOnly StartConnection As String = A.l.lvq.ConnectionString

    Public Sub New()
        A.l.lvq.ConnectionString = Database.ConnectionString
        A.k.lho = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        A.l.lvq.ConnectionString = StartConnection
        Database.Dispose()
    End Sub

    Private Shared Function Find(ByVal form As Control, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' The rows the grid shows, which its form saves from.
    ''' </summary>
    Private Shared Function Rows(ByVal form As Control, ByVal grid As String) As DataTable
        Return CType(Find(form, grid).DataSource, DataTable)
    End Function

    ''' <summary>
    ''' Presses the editor's button of the index, as a click on it does.
    ''' </summary>
    Private Shared Sub PressButton(ByVal editor As Control, ByVal index As Integer)
        For Each button As Button In editor.Controls.OfType(Of Button)()
            If CType(button.Tag, DevExpress.XtraEditors.Controls.EditorButton).Index = index Then button.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub ContractTypeAddedInTheGridIsSaved()
        Using form As New mngContractTypes()
            form.Show()
            Rows(form, "grdContractTypes").Rows.Add(Nothing, "آسانسور", True, False, DBNull.Value)
            Find(form, "btnSaveChanges").PerformClick()
            Assert.Equal("آسانسور|1|0", Database.Scalar("SELECT Title || '|' || Mandatory || '|' || HaveReminder FROM ContractType"))
            Assert.Equal(1, Rows(form, "grdContractTypes").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ContractServiceIsRecordedUnderItsContract()
        Dim typeId As Integer = Database.Insert("INSERT INTO ContractType (Title, Mandatory, HaveReminder) VALUES ('lift', 0, 1)")
        Dim contractId As Integer = Database.Insert("INSERT INTO Contracts (Title, ContractTypeID, StartDate, HaveReminder) VALUES ('c', ?, '1402/01/01', 1)", typeId)
        Using form As New optContractServices() With {.ContractId = contractId}
            form.Show()
            Assert.Equal("lift", Find(form, "txtContractType").Text)
            Find(form, "PersianDatePickerServiceDate").PersianText.Text = "1402/02/01"
            Find(form, "MemoEditComment").Text = "سرویس"
            Find(form, "btnInsert").PerformClick()
            Assert.Equal("1402/02/01|سرویس", Database.Scalar("SELECT ServiceDate || '|' || Description FROM ContractPeriodicServices WHERE ContractID = ?", contractId))
            Assert.Equal(1, Rows(form, "grdServices").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SerialEditedInTheGridIsSaved()
        Dim typeId As Integer = Database.Insert("INSERT INTO AssetType (Title) VALUES ('pump')")
        GroupAssets.Insert(New GroupAsset With {.AssetTypeId = typeId, .Count = 1, .ActionDate = "1402/01/01", .Serial = "S1", .Number = "N1"}, 1, Database.ConnectionString)
        Using form As New optAssetsSerials() With {.AssetId = GroupAssets.GetAssetForType(typeId, Database.ConnectionString)}
            form.Show()
            Rows(form, "grdAssetsSerials").Rows(0)("SerialNumber") = "S2"
            Find(form, "btnAcceptChanges").PerformClick()
            Assert.Equal("S2|N1", Database.Scalar("SELECT SerialNumber || '|' || AssetNumber FROM AssetSerial"))
        End Using
    End Sub

    <Fact>
    Public Sub TemplateIsAddedUnderATypeAddedInTheGrid()
        Using form As New mngSMSTemplates()
            form.Show()
            Rows(form, "grdMessageTypes").Rows.Add(Nothing, "بدهی")
            Find(form, "btnMessageTypesSaveChanges").PerformClick()
            Dim typeId As Integer = CInt(Database.Scalar("SELECT Id FROM MessageType WHERE Title = 'بدهی'"))
            Find(form, "txtTemplateTitle").Text = "یادآوری"
            Find(form, "cmbMessageType").EditValue = typeId
            Find(form, "memoSMSTemplate").Text = "<FirstName> بدهکار است"
            Find(form, "btnInsert").PerformClick()
            Assert.Equal(typeId & "|<FirstName> بدهکار است", Database.Scalar("SELECT MessageTypeID || '|' || MessageText FROM MessageTemplate WHERE Title = 'یادآوری'"))
            Assert.Equal(1, Rows(form, "grdTemplates").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TextEditorAppendsTheChosenKeyword()
        Using form As New mngSMSTextEditor() With {.SMSText = "سلام "}
            form.Show()
            Dim keywords As Object = Find(form, "cmbKeywords")
            keywords.SelectedItem = "(Name)نام"
            PressButton(keywords, 0)
            Find(form, "btnOK").PerformClick()
            Assert.Equal("سلام (Name)نام", form.SMSText)
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub HelpWindowsShowTheirText()
        Using quick As New hlpQuickHelp(), about As New hlpAbout()
            quick.Show()
            about.Show()
            Assert.NotEqual("", quick.Controls.Find("Label1", True)(0).Text)
            Assert.Contains(GetType(hlpAbout).Assembly.GetName().Version.ToString(), about.Controls.Find("Label1", True)(0).Text)
        End Using
    End Sub

End Class
