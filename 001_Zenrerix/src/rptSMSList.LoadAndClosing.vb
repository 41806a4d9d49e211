' Saves the window's size to the current user's registry when the form closes, shows a live
' character count for the SMS template, and fills the form's selectors and lookups on load. The
' load handler ends by clearing the mblnUnderLoading flag.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Partial Public Class rptSMSList
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A maximized window is stored as the word maximized. Otherwise its size is stored as
        ' text, so an 800 by 600 form writes Width:800,Height:600.
        If Me.WindowState = FormWindowState.Maximized Then
            ' CreateSubKey opens the key, or creates it if it is absent, and Using closes it
            ' afterwards.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(REGISTRY_MAIN_KEY)
                key.SetValue(REGISTRY_SMSReport_FormSize, "maximized")
            End Using
        Else
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(REGISTRY_MAIN_KEY)
                key.SetValue(REGISTRY_SMSReport_FormSize, String.Format("Width:{0},Height:{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub


    Private Sub memoSMSTemplate_TextChanged(sender As Object, e As EventArgs) Handles memoSMSTemplate.TextChanged
        ' Counts every character, including spaces and line breaks.
        lblCharCount.Text = CStr(memoSMSTemplate.Text.Length)
    End Sub

    Private Sub rptSMSList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Outside the Try, so a failure here or in LoadTemplates is not shown in the error
        ' message box.
        GroupSelector1.LoadData(True, True, 0, False)
        LoadTemplates()
        Try
            cmbSendMethod.Text = Localization.SettingValue("می‌فرستم", "am going to send")
            MultiPersonSelector1.LoadData()
            RepositoryItemSearchLookUpEdit1.DataSource = Localization.PersonsWithUnits

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Msg.ErrLoadingFormX, Msg.Title_reporting, ex.Message), Msg.Title_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Me.lcgDuesSelection.Enabled = False
        MultiDuesKindSelector1.LoadDuesKinds()
        ' Cleared last, so it also runs after a caught error in the Try block.
        mblnUnderLoading = False
    End Sub

End Class
