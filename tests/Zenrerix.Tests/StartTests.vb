Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The start's jobs through the main window as My.Application starts it (made, then shown), on a
''' fresh database where the program reads it, beside the program (here the test runner).
''' </summary>
Public Class StartTests
    Implements IDisposable

    Private Shared ReadOnly ProgramDatabase As String = Application.StartupPath & "/Zenrerix.db"
    Private ReadOnly Database As New TestDatabase(ProgramDatabase)
    Private ReadOnly StartConnection As String = A.l.Connection.ConnectionString
    Private Main As coreMain

    Public Sub New()
        A.l.Connection.ConnectionString = Database.ConnectionString
        A.k.UserId = 0
        A.k.UserRole = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing AndAlso Not Main.IsDisposed Then Dialogs.Answer(DialogResult.Yes, AddressOf Main.Close)
        A.l.Connection.ConnectionString = StartConnection
        Database.Dispose()
        File.Delete(ProgramDatabase & ".bak")
    End Sub

    Private Shared Function Part(Of T)(ByVal form As Object, ByVal name As String) As T
        Return CType(form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form), T)
    End Function

    ''' <summary>
    ''' The login is answered with the password its form holds, every other window with No.
    ''' </summary>
    Private Shared Sub Answer(ByVal window As Form)
        If TypeOf window Is corePassword Then
            Part(Of DevExpress.XtraEditors.SimpleButton)(window, "btnOK").PerformClick()
        Else
            window.DialogResult = DialogResult.No
        End If
    End Sub

    ''' <summary>
    ''' Starts the main window and waits out both stages of its deferred load; reply answers each
    ''' window the start opens. Gives the captions of those windows.
    ''' </summary>
    Private Function Start(Optional ByVal reply As Action(Of Form) = Nothing) As List(Of String)
        Return Dialogs.Answer(Sub()
                                  Main = New coreMain()
                                  Main.Show()
                                  While Part(Of Timer)(Main, "TimerLoad1").Enabled OrElse Part(Of Timer)(Main, "TimerLoad2").Enabled
                                      Application.DoEvents()
                                      Threading.Thread.Sleep(10)
                                  End While
                              End Sub, If(reply, AddressOf Answer))
    End Function

    ''' <summary>
    ''' The login form after a user typed the name and the password and pressed OK.
    ''' </summary>
    Private Shared Function LogIn(ByVal userName As String, ByVal password As String) As corePassword
        Dim form As New corePassword()
        form.Show()
        form.Controls.Find("txtUsername", True)(0).Text = userName
        form.Controls.Find("txtPassword", True)(0).Text = password
        CType(form.Controls.Find("btnOK", True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick()
        Return form
    End Function

    ' The licence box refuses and the start goes on; the login with the password its form
    ' holds reaches the main window under the user's name.
    <Fact>
    Public Sub StartLogsInAndOpensTheMainWindow()
        Dim captions As List(Of String) = Start()
        Assert.Equal("ورود به محیط شبیه سازی", captions(1))
        Assert.Equal(1, A.k.UserId)
        Assert.True(Main.Visible)
        Assert.Equal("مدیر سیستم", Part(Of Control)(Main, "txtUsername").Text)
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Logs WHERE Action = 1 AND UserID = 1"))
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordIsRefused()
        Using form As corePassword = LogIn("administrator", "wrong")
            Assert.Equal(0, A.k.UserId)
            Assert.True(form.Visible)
        End Using
    End Sub

    ' With a treasury account already there, the start asks which account is the treasury
    ' and stores the one chosen.
    <Fact>
    Public Sub StartStoresTheTreasuryAccountChosen()
        Dim treasury As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('صندوق خزانه', 1, 0)")
        Dim captions As List(Of String) = Start(Sub(window)
                                                    If TypeOf window Is mngAccountsSetTahator Then Part(Of DevExpress.XtraEditors.SimpleButton)(window, "btnSaveChanges").PerformClick() Else Answer(window)
                                                End Sub)
        Assert.Contains("ثبت", captions)
        Assert.Equal(CStr(treasury), A.l.SettingValue("Takhire_Vamhozane", ""))
    End Sub

    <Fact>
    Public Sub FirstStartMakesTheTreasuryTheDefaultAccount()
        Using form As New mngAccountsSetTahator()
            Assert.Equal(DialogResult.OK, form.ShowDialog())
        End Using
        Dim treasury As Account = Assert.Single(Accounts.GetAccounts(A.l.Connection.ConnectionString, True))
        Assert.Equal("خزانه", treasury.Name)
        Assert.Equal(CStr(treasury.Id), A.l.SettingValue("Takhire_Vamhozane", ""))
    End Sub

    ' A note whose reminder falls due today is listed in the notifications panel.
    <Fact>
    Public Sub StartListsTheNotesDueInTheNotifications()
        Database.Insert("INSERT INTO Notes (Title, Body, ReminderDate, ReminderDaysBefore) VALUES ('Lift', 'service', ?, 0)", Core.PersianTools.GetPersianDate(Date.Now))
        Start()
        Dim notifications As DataTable = Part(Of DevExpress.XtraGrid.GridControl)(Main, "grdNotifications").DataSource
        Assert.Contains(notifications.Rows.Cast(Of DataRow), Function(row) CStr(row(0)) = "Lift,service")
    End Sub

    ' While this month's charge is not issued, the start offers it; Yes opens the charge form.
    <Fact>
    Public Sub StartOffersThisMonthsCharge()
        Dim captions As List(Of String) = Start(Sub(window)
                                                    If window.Text = "صدور صورتحساب" Then window.DialogResult = DialogResult.Yes Else Answer(window)
                                                End Sub)
        Assert.Equal("محاسبه شارژ و عوارض", captions(captions.IndexOf("صدور صورتحساب") + 1))
    End Sub

    ' The dashboard counts the units (ten do not end the start) and their area, and draws
    ' their occupancy (the two charts the database cannot serve report their errors, answered).
    <Fact>
    Public Sub DashboardShowsTheBuildingsFigures()
        For unit As Integer = 1 To 10
            Database.Insert("INSERT INTO Unit (UnitName, Metraj, GroupID) VALUES (?, 100, 1)", CStr(unit))
        Next
        Start()
        Assert.StartsWith(Core.PersianTools.ToPersianNumber(10), Part(Of Control)(Main, "lblUnitCount").Text)
        Assert.StartsWith(Core.PersianTools.ToPersianNumber(1000), Part(Of Control)(Main, "lblAllMetrazh").Text)
        Assert.Equal(3, Part(Of DevExpress.XtraCharts.ChartControl)(Main, "ChartControlSakenin").Series(0).Points.Count)
    End Sub

    ' Above ten units the start ends the program (End would end this test host too, so only the
    ' count it compares is tested): empty units count as well.
    <Fact>
    Public Sub EveryUnitCountsTowardsTheTenUnitEnd()
        For unit As Integer = 1 To 11
            Database.Insert("INSERT INTO Unit (UnitName, IsEmpty, GroupID) VALUES (?, ?, 1)", CStr(unit), unit Mod 2)
        Next
        Assert.Equal(11, Units.GetUnitsCount(Database.ConnectionString))
    End Sub

    ' The income and costs chart, enlarged, shows this month's costs and receipts.
    <Fact>
    Public Sub EnlargedChartShowsThisMonthsCostsAndIncome()
        Dim today As String = Core.PersianTools.GetPersianDate(Date.Now)
        Database.Insert("INSERT INTO Cost (Amount, CostDate, MoneyT) VALUES (400, ?, 400)", today)
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID) VALUES (?, 900, 1)", today)
        Start()
        Dim costs As DataTable = Nothing, income As DataTable = Nothing
        Dialogs.Answer(AddressOf Part(Of DevExpress.XtraEditors.SimpleButton)(Part(Of widgetDakhlKharj)(Main, "WidgetDakhlKharj1"), "btnExpand").PerformClick,
                       Sub(window)
                           Dim chart As DevExpress.XtraCharts.ChartControl = Part(Of DevExpress.XtraCharts.ChartControl)(Part(Of widgetDakhlKharj)(window, "WidgetDakhlKharj1"), "ChartIncomeCost")
                           costs = chart.Series(0).DataSource
                           income = chart.Series(1).DataSource
                           window.Close()
                       End Sub)
        Assert.Equal({today.Substring(0, 7), "400"}, Assert.Single(costs.Rows.Cast(Of DataRow)).ItemArray.Select(Function(value) CStr(value)))
        Assert.Equal({today.Substring(0, 7), "900"}, Assert.Single(income.Rows.Cast(Of DataRow)).ItemArray.Select(Function(value) CStr(value)))
    End Sub

    ' Choosing a person fills his quick-look panel with his phones and his units.
    <Fact>
    Public Sub PersonPanelShowsThePersonChosen()
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, Metraj, GroupID) VALUES ('7', 80, 1)")
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name, Mobile1, Active_) VALUES ('Tenant', '0912', 1)")
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, GroupID_, Active, EntryDate) VALUES (?, ?, 1, 1, '1400/01/01')", person, unit)
        Start()
        Part(Of PersonSelector)(Main, "PersonSelector1").EditValue = person
        Application.DoEvents()
        Assert.Equal("0912", Part(Of Control)(Main, "lblPersonPhones").Text)
        Assert.Equal(1, Part(Of DevExpress.XtraEditors.ImageComboBoxEdit)(Main, "cmbPersonUnits").Properties.Items.Count)
    End Sub

    ' Closing asks first: No keeps the window; Yes logs the user out and copies the database.
    <Fact>
    Public Sub ClosingConfirmsLogsOutAndCopiesTheDatabase()
        Start()
        Assert.Equal(1, Dialogs.Answer(DialogResult.No, AddressOf Main.Close))
        Assert.True(Main.Visible)
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM Logs WHERE Action = 2"))
        Assert.Equal(1, Dialogs.Answer(DialogResult.Yes, AddressOf Main.Close))
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Logs WHERE Action = 2 AND UserID = 1"))
        Assert.True(File.Exists(ProgramDatabase & ".bak"))
    End Sub

    ' Every button the main window makes raises a handler of its own, but those that open a menu
    ' and those the program declares and never handles.
    <Fact>
    Public Sub EveryButtonOfTheMainWindowHasItsHandler()
        Dim unhandled As String() = {"btnSend2Kiosk", "btnSyncKioskPayments", "btnUsefulInfo"}
        Dim form As coreMain = Nothing
        Dialogs.Answer(Sub() form = New coreMain())
        Using form
            Dim handlers As FieldInfo = GetType(DevExpress.XtraBars.BarItem).GetField("ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim silent = From button In GetType(coreMain).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic)
                         Where button.PropertyType Is GetType(DevExpress.XtraBars.BarButtonItem)
                         Let item = CType(button.GetValue(form), DevExpress.XtraBars.BarButtonItem)
                         Where item IsNot Nothing AndAlso item.DropDownControl Is Nothing AndAlso handlers.GetValue(item) Is Nothing
                         Select button.Name Order By Name
            Assert.Equal(unhandled, silent)
        End Using
    End Sub

End Class
