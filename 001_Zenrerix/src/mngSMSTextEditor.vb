' A modal editor for SMS message text. The caller sets Section and SMSText before showing the
' form. Load copies SMSText into the memo and fills the keyword list for that Section. The first
' button of the keyword combo appends the chosen keyword to the memo. OK writes the memo back to
' SMSText and sets DialogResult to OK, while Close leaves SMSText as it was.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Public Class mngSMSTextEditor
    ''' <summary>
    ''' Selects the keyword set that Load offers, so it must be set before the form loads. An empty
    ''' string gives the general set, "CasherReport" and "CustomerReport" give the report sets, and
    ''' any other value leaves the list empty.
    ''' </summary>
    Public Section As String = ""
    ''' <summary>
    ''' Holds the text shown in the memo at load time and is overwritten only when OK is pressed.
    ''' </summary>
    Public SMSText As String = ""

    Private Sub cmbKeywords_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbKeywords.ButtonClick
        ' Only the button at index 0 inserts text. The keyword is added at the end of the memo,
        ' not at the caret, and the whole item string is added, label included.
        If e.Button.Index = 0 Then

            MemoEditSMSText.Text &= String.Format("{0}", cmbKeywords.SelectedItem)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes without copying the memo back, so SMSText keeps the value passed in.
        Me.Close()
    End Sub

    Private Sub mngSMSTextEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            MemoEditSMSText.Text = SMSText


            ' Clearing first keeps the items from being duplicated if Load runs again.
            Me.cmbKeywords.Properties.Items.Clear()
            Select Case Section
                Case ""
                    cmbKeywords.Properties.Items.Add("(TodayDate)تاریخ جاری")
                    cmbKeywords.Properties.Items.Add("(TodayTime)زمان جاری")

                    cmbKeywords.Properties.Items.Add("(TodayYear)سال جاری")
                    cmbKeywords.Properties.Items.Add("(TodayMonth)ماه جاری")
                    cmbKeywords.Properties.Items.Add("(TodayDay)روز جاری")
                    cmbKeywords.Properties.Items.Add("(Hour)ساعت جاری")
                    cmbKeywords.Properties.Items.Add("(Minute)دقیقه جاری")
                    cmbKeywords.Properties.Items.Add("(Second)ثانیه جاری")
                    cmbKeywords.Properties.Items.Add("(Now)زمان کنونی")

                    cmbKeywords.Properties.Items.Add("(Name)نام")
                    cmbKeywords.Properties.Items.Add("(Family)نام خانوادگی")
                    cmbKeywords.Properties.Items.Add("(FullName)نام و نام خانوادگی")
                    cmbKeywords.Properties.Items.Add("(AccountNumber)شماره حساب")
                    cmbKeywords.Properties.Items.Add("(Phone)شماره تلفن")
                    cmbKeywords.Properties.Items.Add("(Mobile)شماره همراه")
                    cmbKeywords.Properties.Items.Add("(Date)تاریخ")
                    cmbKeywords.Properties.Items.Add("(Time)زمان")
                    cmbKeywords.Properties.Items.Add("(Amount)مبلغ")
                    cmbKeywords.Properties.Items.Add(A.i.hh(16730))
                Case "CasherReport"
                    cmbKeywords.Properties.Items.Add("(Name)نام")
                    cmbKeywords.Properties.Items.Add(A.i.hh(17020))
                    cmbKeywords.Properties.Items.Add("(Date)تاریخ")
                Case "CustomerReport"
                    cmbKeywords.Properties.Items.Add("(Name)نام")
                    cmbKeywords.Properties.Items.Add("(TurnoverValue)حجم مالی رد و بدل شده")
                    cmbKeywords.Properties.Items.Add("(TranCount)تعداد تراکنش")
                    cmbKeywords.Properties.Items.Add("(FirstTranDate)زمان اولین تراکنش")
                    cmbKeywords.Properties.Items.Add("(RemainderDeptAmount)مانده حساب")
                    cmbKeywords.Properties.Items.Add(A.i.hh(17020))
                    cmbKeywords.Properties.Items.Add("(Date)تاریخ")
            End Select

        Catch ex As Exception
            ' A failure while loading is only reported. The form stays open with whatever items
            ' were added before the exception.
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Copied before closing so the caller can read the edited text once the dialog returns OK.
        SMSText = MemoEditSMSText.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
