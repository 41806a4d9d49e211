Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The payments and receipts jobs through their own forms on a fresh database, as the program
''' opens them.
''' </summary>
Public Class PaymentsTests
    Implements IDisposable

    Private ReadOnly Database As New TestDatabase()
    Private ReadOnly Cs As String = Database.ConnectionString
    Private ReadOnly StartConnection As String = A.l.lvq.ConnectionString

    Public Sub New()
        A.l.lvq.ConnectionString = Cs
        A.k.lho = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        A.l.lvq.ConnectionString = StartConnection
        Database.Dispose()
    End Sub

    ''' <summary>
    ''' A control or component of the form, by the name its designer gives it.
    ''' </summary>
    Private Shared Function Part(Of T)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form), T)
    End Function

    Private Function NewPayment(ByVal personId As Integer, ByVal amount As Double) As Integer
        Return New Payments With {.PersonID = personId, .Amount = amount, .[Date] = "1402/03/01", .payMethod = PayMethods.Cash, .Comments = "first"}.Pay(1, Cs)
    End Function

    ' J82: a payment's date, reference and comment edited.
    <Fact>
    Public Sub EditPaymentStoresTheChangedFields()
        Dim payment As Integer = NewPayment(Database.Insert("INSERT INTO Persons (Name) VALUES ('p')"), 300)
        Using form As New optEditPayment With {.RecID = payment}
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Assert.Equal("first", Part(Of MemoExEdit)(form, "MemoExEdit1").Text)
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerPayDate").PersianText.Text = "1402/03/05"
            Part(Of TextEdit)(form, "txtRefNo").Text = "R-7"
            Part(Of MemoExEdit)(form, "MemoExEdit1").Text = "second"
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() Part(Of SimpleButton)(form, "btnEdit").PerformClick()))
        End Using
        Dim row As DataRow = Payments.ListPayments("", "", "", "", "", "", "", False, "", "", ChequeStatus.All, False, "", New ArrayList From {payment}, "", "", "", Cs, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, PayMethods.Nothing, False, False).Rows(0)
        Assert.Equal({"1402/03/05", "R-7", "second"}, {row("RecDate"), row("ReferenceID"), row("Comment")})
    End Sub

    ' J83: who stored a payment and when.
    <Fact>
    Public Sub MoreInfoShowsWhoStoredThePayment()
        Dim payment As Integer = NewPayment(Database.Insert("INSERT INTO Persons (Name) VALUES ('p')"), 300)
        Using form As New optGeneralMoreInfo With {.objID = payment, .objKind = A.StrReg.GetReg("mkv")}
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Assert.Equal(PersianTools.GetPersianDate(Now), Part(Of TextEdit)(form, "txtInsertDate").Text)
            Assert.Equal(Persons.GetNameOf(1, Cs), Part(Of TextEdit)(form, "txtInsertPerson").Text)
        End Using
    End Sub

    ' J88: a prepayment's date and description edited.
    <Fact>
    Public Sub PrePaymentEditStoresTheDateAndDescription()
        Dim account As Integer = Accounts.Insert(New Account With {.Name = "Bank", .Enabled = True}, 1, Cs)
        PrePayments.Insert(New PrePayment With {.PersonID = 1, .Amount = 800, .PaymentDate = "1402/01/01", .AccountId = account, .PayKind = PayMethods.Transfer}, 1, Cs)
        Dim id As Integer = CInt(Database.Scalar("SELECT ID FROM PrePayment"))
        Using form As New optPrePaymentEdit With {.PrePaymentId = id}
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Assert.Equal(account, CInt(Part(Of ImageComboBoxEdit)(form, "cmbAccount").EditValue))
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerLoanDate").PersianText.Text = "1402/01/09"
            Part(Of MemoExEdit)(form, "MemoExEdit").Text = "advance"
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() Part(Of SimpleButton)(form, "btnEdit").PerformClick()))
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        Dim stored As PrePayment = PrePayments.Get(id, Cs)
        Assert.Equal({"1402/01/09", "advance"}, {stored.PaymentDate, stored.Description})
    End Sub

    ' J89: a settled due whose receipts fall short of it gets a receipt for the rest, and the
    ' receipt is logged.
    <Fact>
    Public Sub PaymentsCorrectionCompletesTheReceiptsOfASettledDue()
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('p')")
        Dim due As Integer = Database.Insert("INSERT INTO Dues (PersonID, DuesKindID, DuesDate, Amount, PaidAmount, Paid, PaidDate) VALUES (?, 1, '1402/01/01', 1000, 1000, 1, '1402/01/05')", person)
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (PayerID, Amount, RecDate, ResidNo, isCancel) VALUES (?, 600, '1402/01/05', 1, 0)", person)
        Database.Insert("INSERT INTO RecMoneyDetails (RecMoneyID, DuesID, PartialAmount, IsCanceled) VALUES (?, ?, 600, 0)", receipt, due)
        Using form As New optPaymentsCorrection()
            Assert.Equal(0, Dialogs.Answer(DialogResult.OK, Sub() form.Show()))
            Part(Of PersianDatePicker.PersianDatePicker)(form, "PersianDatePickerDate").PersianText.Text = "1402/12/29"
            Part(Of SimpleButton)(form, "btnCheck").PerformClick()
            ' The correction's work, as the button's thread runs it; its last box tells it is done.
            Assert.Equal(1, Dialogs.Answer(DialogResult.OK, Sub() GetType(optPaymentsCorrection).GetMethod("StartWorking", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, Nothing)))
        End Using
        Assert.Equal(1000.0, Database.Scalar("SELECT SUM(PartialAmount) FROM RecMoneyDetails WHERE DuesID = ?", due))
        Dim added As Object = Database.Scalar("SELECT RecMoneyID FROM RecMoneyDetails WHERE PartialAmount = 400")
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM Logs WHERE ItemID = ? AND Section = ?", added, CInt(Logs.LogSections.RecMoney)))
        Assert.Equal("2", A.l.lwc("LastResid", ""))
    End Sub

End Class
