Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors

''' <summary>
''' Login dialog that checks a username and password against stored persons and remembers usernames
''' between runs. On load, it fills the username box's suggestion list from a semicolon-separated
''' settings value and restores the last username used. On OK, a successful password match logs the
''' user in, saves the last username and adds a new name to that list. The dialog closes with
''' loggedIn set only if the user's role is above PersonRole.Nothing. Removing a suggestion from the
''' box also removes it from the stored list.
''' </summary>
Public Class corePassword
    ''' <summary>
    ''' Set to True only on the successful path of btnOK_Click, just before the form closes.
    ''' </summary>
    Private loggedIn As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub corePassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' لیست کاربران
            Dim str As String = ApplicationTools.GetSettingValue(Strings.UserNames, "")
            ' جدا کردن نام کاربری هایی که قبلا وارد شده اند
            Dim users As String() = str.Split(New Char() {";"C}, StringSplitOptions.RemoveEmptyEntries)
            ' مقدار دهی به لیست کاربری به صورت خودکار کامپلیت
            For Each user As String In users
                txtUsername.Properties.Items.Add(user)
            Next

            ' Falls back to "administrator" when no last username is stored, so focus usually
            ' moves straight to the password box.
            txtUsername.Text = A.l.SettingValue(Strings.LastUsername, "administrator")
            LabelControl1.Text = ApplicationTools.currentLibraryVersion
            If txtUsername.Text.Length > 0 Then
                txtPassword.Select()
            End If
        Catch ex As Exception
            ' Any failure while loading is reported in a message box, and the dialog stays open.
            XtraMessageBox.Show(String.Format(Strings.LoginFailed, Strings.Error, ex.Message), Strings.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If DxValidationProvider1.Validate Then
            Try
                Dim prsn As Person = Persons.GetPersonByUserName(txtUsername.Text, A.l.Connection.ConnectionString)
                If prsn IsNot Nothing Then
                    ' An unknown username and a wrong password show the same message; only the
                    ' wrong-password branch clears the password box.
                    If prsn.Password = txtPassword.Text Then
                        SessionTools.currentUserId = prsn.Id
                        Security.LogIn(SessionTools.currentUserId, A.l.Connection.ConnectionString)
                        Settings.SetSettingValue(Strings.LastUsername, txtUsername.Text, A.k.UserId, A.l.Connection.ConnectionString)

                        Dim str As String = ApplicationTools.GetSettingValue(Strings.UserNames, "")
                        Dim users As String() = str.Split(New Char() {";"C}, StringSplitOptions.RemoveEmptyEntries)
                        ' Exact, case-sensitive match; FindIndex returns -1 when the name is not
                        ' yet stored.
                        Dim i = Array.FindIndex(users, Function(u) u = txtUsername.Text)
                        If i < 0 Then
                            ' Each stored name ends with a semicolon, for example "admin;" becomes
                            ' "admin;bob;". The removal handler's match relies on this.
                            str = str + txtUsername.Text + ";"
                            Settings.SetSettingValue(Strings.UserNames, str, SessionTools.currentUserId, A.l.Connection.ConnectionString)
                            ' Reloads all settings after the write.
                            A.l.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
                        End If

                        A.k.UserRole = Persons.GetUserRole(SessionTools.currentUserId, A.l.Connection.ConnectionString)
                        ' Security.LogIn has already run by this point, so a user without a role
                        ' gets the message without being logged out.
                        If A.k.UserRole > PersonRole.[Nothing] Then
                            loggedIn = True
                            Me.Close()
                        Else
                            lblMessage.Text = "این کاربر اختیار تغییرات در سیستم را ندارد"
                            FlyoutPanel1.ShowPopup()
                        End If

                    Else
                        txtPassword.Text = ""
                        lblMessage.Text = "نام کاربری یا رمز عبور اشتباه است"
                        FlyoutPanel1.ShowPopup()
                    End If
                Else
                    lblMessage.Text = "نام کاربری یا رمز عبور اشتباه است"
                    FlyoutPanel1.ShowPopup()
                End If
            Catch ex As Exception
                XtraMessageBox.Show(String.Format(Strings.LoginFailed, Strings.Error, ex.Message), Strings.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Disables itself first, so each time the timer is enabled it activates the form only once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Any key press while the flyout message has focus dismisses it.
    ''' </summary>
    Private Sub corePassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FlyoutPanel1.KeyPress
        Me.FlyoutPanel1.HidePopup()
    End Sub

    Private Sub txtUsername_Properties_RemovingMRUItem(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.RemovingMRUItemEventArgs) Handles txtUsername.Properties.RemovingMRUItem
        Try
            Dim str As String = ApplicationTools.GetSettingValue(Strings.UserNames, "")
            ' For the stored value "admin;bob;carol;" and the item "bob", the code builds
            ' ";admin;bob;carol;", replaces ";bob;" with ";" and drops the leading semicolon,
            ' giving "admin;carol;". The prefix lets the first name match too.
            str = (";" & str).Replace(";" & e.Item & ";", ";").Substring(1)
            Settings.SetSettingValue(Strings.UserNames, str, SessionTools.currentUserId, A.l.Connection.ConnectionString)
            A.l.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Strings.LoginFailed, Strings.Error, ex.Message), Strings.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
