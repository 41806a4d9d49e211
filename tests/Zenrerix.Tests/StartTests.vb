Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The start's jobs through its own forms on a fresh database: the login and the default cash
''' account.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Private ReadOnly Database As New TestDatabase()
    Private ReadOnly StartConnection As String = A.l.lvq.ConnectionString

    Public Sub New()
        A.l.lvq.ConnectionString = Database.ConnectionString
        A.k.lho = 0
        A.k.lhp = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        A.l.lvq.ConnectionString = StartConnection
        Database.Dispose()
    End Sub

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

    <Fact>
    Public Sub LoginWithTheRightPasswordReachesTheUser()
        Using form As corePassword = LogIn("administrator", "admin")
            Assert.Equal(1, A.k.lho)
            Assert.True(A.k.lhp > 0)
            Assert.Equal("administrator", A.l.lwc("LastUsername", ""))
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordIsRefused()
        Using form As corePassword = LogIn("administrator", "wrong")
            Assert.Equal(0, A.k.lho)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartMakesTheTreasuryTheDefaultAccount()
        Using form As New mngAccountsSetTahator()
            Assert.Equal(DialogResult.OK, form.ShowDialog())
        End Using
        Dim treasury As Account = Assert.Single(Accounts.GetAccounts(A.l.lvq.ConnectionString, True))
        Assert.Equal("خزانه", treasury.Name)
        Assert.Equal(CStr(treasury.Id), A.l.lwc("Takhire_Vamhozane", ""))
    End Sub

End Class
