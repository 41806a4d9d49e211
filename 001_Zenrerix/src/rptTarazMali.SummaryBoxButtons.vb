' Opens drill-down reports from the summary boxes of the rptTarazMali form. Each ButtonClick
' handler creates a report form and restores its saved size from the current user's registry. It
' then copies this form's filters into the report: the two Persian date pickers, the group
' selector, the account combo, the cheque switch and the cheque-date radio group. Finally it shows
' the report modally and disposes of it. The dues and cost handlers first pass a
' Security.GetAccess check and catch any exception into a message box, while the other report
' handlers do neither. The last handler saves the title print-type setting when its switch
' toggles, reloads the cached settings and clears the shown result, unless UpdatingTitleFonts is
' True.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Variables "

    ''' <summary>
    ''' Guard flag read only by OnTsPrintTypeInTitlesToggled. While it is True, toggles of
    ''' tsPrintTypeInTitles are ignored, so nothing is saved and the result is not cleared.
    ''' </summary>
    Dim UpdatingTitleFonts As Boolean

#End Region

#Region " Events "

    ''' <summary>
    ''' Opens rptDues limited by the period end alone, with no start date. Both the due finish and
    ''' paid finish dates take PersianDatePicker2, and the pay status is General.
    ''' </summary>
    Private Sub btnSabeghehDue_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSummaryRemained.ButtonClick
        Try
            ' A False answer from the access check for code 19's value 21 ends the handler
            ' silently, before any report form is created.
            If Not Security.GetAccess(My.Settings.SubSystem, 21, A.l.Connection.ConnectionString) Then Exit Sub
            Dim _Report As New rptDues
            Dim WindowSize As String
            ' CreateSubKey opens the key, or creates it if it is missing. If the size value is
            ' absent, GetValue returns Nothing.
            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
                WindowSize = key.GetValue(C_S.rptdues_Size)
            End Using
            ' In VB a Nothing string compares equal to "", so a missing value skips resizing just
            ' as an empty or "ERROR" value does. The stored text is "width|height": for "900|650",
            ' Width becomes 900 and Height becomes 650 through implicit string-to-integer
            ' conversion.
            If WindowSize <> "ERROR" And WindowSize <> "" Then
                _Report.WindowState = FormWindowState.Normal
                _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
                _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
            End If
            _Report.preSelectedDateFinish = PersianDatePicker2.PersianText.Text
            _Report.preSelectedPaidDateFinish = PersianDatePicker2.PersianText.Text
            _Report.preSelectedPaidStatus = PayStatus.General
            _Report.preSelectedGroup = GroupSelector1.EditValue
            ' rptDues receives the cheque switch and the cheque status separately. The status is
            ' set from the radio group even when the switch is off.
            _Report.TurnChequeOn = tsCheckChequeDate.IsOn
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If

            ' ShowDialog blocks until the report closes. A modal form is not disposed on close, so
            ' Dispose releases it here.
            Dim res As DialogResult = _Report.ShowDialog()
            _Report.Dispose()
        Catch ex As Exception
            ' Any failure in the access check, registry read, size parsing or dialog lands here
            ' and is shown as an error box instead of propagating.
            XtraMessageBox.Show(String.Format(C_Message.ErrrorInClosing, C_M.toFetchData, ex.Message), C_M.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens rptHazineh for costs paid between the two picker dates, filtered by group and account,
    ''' with PayStatus.All. The report searches as soon as it loads.
    ''' </summary>
    Private Sub btnHazineh_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAllOutAmount.ButtonClick
        Try
            ' Can monitoring cost ?
            If Not Security.GetAccess(My.Settings.SubSystem, 15, A.l.Connection.ConnectionString) Then Exit Sub
            Dim _Report As New rptHazineh
            Dim WindowSize As String
            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
                WindowSize = key.GetValue(C_S.rptHazineh_Size)
            End Using
            If WindowSize <> "ERROR" And WindowSize <> "" Then
                _Report.WindowState = FormWindowState.Normal
                _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
                _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
            End If
            _Report.payStatus = PayStatus.All
            _Report.preselectedGroup = GroupSelector1.EditValue
            _Report.preselectedAccount = cmbAccounts.EditValue
            _Report.PaidDateFrom = PersianDatePicker1.PersianText.Text
            _Report.PaidDateTo = PersianDatePicker2.PersianText.Text
            _Report.TurnOnCheque = tsCheckChequeDate.IsOn
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If
            _Report.SearchAtLoad = True
            _Report.ShowDialog()
            _Report.Dispose()
        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(C_Message.ErrrorInClosing, C_M.toFetchData, ex.Message), C_M.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens rptSavabeghDaryaft for the selected account over the picker period. This handler has
    ''' no access check, and exceptions are not caught locally.
    ''' </summary>
    Private Sub BtnSavabegh_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAllInAmount.ButtonClick
        Dim _Report As New rptSavabeghDaryaft
        Dim WindowSize As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
            WindowSize = key.GetValue(C_S.rptSavabegh_Size)
        End Using
        If WindowSize <> "ERROR" And WindowSize <> "" Then
            _Report.WindowState = FormWindowState.Normal
            _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
            _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
        End If
        _Report.preselectedaccount = cmbAccounts.EditValue
        _Report.durationstart = PersianDatePicker1.PersianText.Text
        _Report.durationEnd = PersianDatePicker2.PersianText.Text
        ' For this report the switch and the radio group fold into one status. Switch off gives
        ' NoCheque, whatever the radio group shows. Switch on gives InHands for index 0 and Passed
        ' otherwise.
        If tsCheckChequeDate.IsOn Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If
        Else
            _Report.chequeStatus = ChequeStatus.NoCheque
        End If
        _Report.SearchAtLoad = True
        Dim res As DialogResult = _Report.ShowDialog
        _Report.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same rptHazineh and size key as btnHazineh_Click, but filters by cost date rather
    ''' than paid date. It also uses PayStatus.General and sets no account.
    ''' </summary>
    Private Sub btnSabeghehHazSosoode_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtObligationsRemained.ButtonClick
        Try
            If Not Security.GetAccess(My.Settings.SubSystem, 15, A.l.Connection.ConnectionString) Then Exit Sub
            Dim _Report As New rptHazineh
            Dim WindowSize As String
            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
                WindowSize = key.GetValue(C_S.rptHazineh_Size)
            End Using
            If WindowSize <> "ERROR" And WindowSize <> "" Then
                _Report.WindowState = FormWindowState.Normal
                _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
                _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
            End If
            _Report.payStatus = PayStatus.General
            _Report.preselectedGroup = GroupSelector1.EditValue
            _Report.CostDateFrom = PersianDatePicker1.PersianText.Text
            _Report.CostDateTo = PersianDatePicker2.PersianText.Text
            _Report.TurnOnCheque = tsCheckChequeDate.IsOn
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If
            _Report.SearchAtLoad = True
            Dim res As DialogResult = _Report.ShowDialog()
            _Report.Dispose()
        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(C_Message.ErrrorInClosing, C_M.toFetchData, ex.Message), C_M.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens rptDues for amounts paid between the two picker dates with PayStatus.All.
    ''' btnSabeghehDue_Click differs: it sets only finish dates and uses General.
    ''' </summary>
    Private Sub btnAghsatDaryaftiMavared_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSummaryRec.ButtonClick
        Try
            If Not Security.GetAccess(My.Settings.SubSystem, 21, A.l.Connection.ConnectionString) Then Exit Sub
            Dim _Report As New rptDues
            Dim WindowSize As String
            Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
                WindowSize = key.GetValue(C_S.rptdues_Size)
            End Using
            If WindowSize <> "ERROR" And WindowSize <> "" Then
                _Report.WindowState = FormWindowState.Normal
                _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
                _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
            End If
            _Report.preSelectedPaidDateStart = PersianDatePicker1.PersianText.Text
            _Report.preSelectedPaidDateFinish = PersianDatePicker2.PersianText.Text
            _Report.preSelectedPaidStatus = PayStatus.All
            _Report.preSelectedGroup = GroupSelector1.EditValue
            _Report.TurnChequeOn = tsCheckChequeDate.IsOn
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If
            Dim res As DialogResult = _Report.ShowDialog()
            _Report.Dispose()
        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(C_Message.ErrrorInClosing, C_M.toFetchData, ex.Message), C_M.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same report and filters as BtnSavabegh_Click, plus a fixed person taken from the settings.
    ''' </summary>
    Private Sub btnPardakhteNashenakhteh_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUnknownPayments.ButtonClick
        Dim _Report As New rptSavabeghDaryaft
        Dim WindowSize As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
            WindowSize = key.GetValue(C_S.rptSavabegh_Size)
        End Using
        If WindowSize <> "ERROR" And WindowSize <> "" Then
            _Report.WindowState = FormWindowState.Normal
            _Report.Width = WindowSize.Substring(0, WindowSize.IndexOf("|"))
            _Report.Height = WindowSize.Substring(WindowSize.IndexOf("|") + 1)
        End If
        ' The report is limited to the person id stored in the IdDetailsUnknown setting, which
        ' holds the unknown-payer detail; while none is stored, 0 (a new database's value) picks no person.
        _Report.preselectedperson = Convert.ToInt32(A.l.SettingValue(C_S.IdDetailsUnknown, "0"))
        _Report.preselectedaccount = cmbAccounts.EditValue
        _Report.durationstart = PersianDatePicker1.PersianText.Text
        _Report.durationEnd = PersianDatePicker2.PersianText.Text
        If tsCheckChequeDate.IsOn Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                _Report.chequeStatus = ChequeStatus.InHands
            Else
                _Report.chequeStatus = ChequeStatus.Passed
            End If
        Else
            _Report.chequeStatus = ChequeStatus.NoCheque
        End If
        _Report.SearchAtLoad = True
        Dim res As DialogResult = _Report.ShowDialog
        _Report.Dispose()
    End Sub

    ''' <summary>
    ''' Lists received cheques whose receive date runs from an open start ("") to the period end.
    ''' The radio group then picks how "still outstanding" is judged.
    ''' </summary>
    Private Sub btnChequeHaye2asBehDaryaftShodeh_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtRecCheques.ButtonClick
        Dim Report As New optReceivedCheques
        Dim WinSize As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
            WinSize = key.GetValue(C_S.recieveCheques_Size)
        End Using
        If WinSize <> "ERROR" And WinSize <> "" Then
            Report.WindowState = FormWindowState.Normal
            Report.Width = WinSize.Substring(0, WinSize.IndexOf("|"))
            Report.Height = WinSize.Substring(WinSize.IndexOf("|") + 1)
        End If
        ' An empty start leaves the receive range open, so cheques from before the period are
        ' included too.
        Report.RecDateDurationstart = ""
        Report.RecDateDurationEnd = PersianDatePicker2.PersianText.Text
        If rdgrpChequeDateType.SelectedIndex = 0 Then
            ' Cheque dates start the day after the period end, so this lists cheques received by
            ' the period end but dated later. These are cheques still in hand when the period closes.
            Report.CheckDateDurationstart = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePicker2.PersianText.Text()).AddDays(1.0#))
            Report.CheckDateDurationEnd = ""
        Else
            ' With index 1, outstanding means the amount was received after the period end or not
            ' at all (WithNotReceived). The cheque's own date is not limited here. The day after
            ' the end is found by converting the picker's Persian text to Gregorian, adding one
            ' day, and converting back.
            Report.RecAmountDateDurationstart = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePicker2.PersianText.Text()).AddDays(1.0#))
            Report.WithNotReceived = True
        End If
        ' The account filter applies only for a positive account id. A value of 0 or below leaves
        ' AccountId unset, so cheques of every account are listed.
        If Me.cmbAccounts.EditValue > 0 Then
            Report.AccountId = Me.cmbAccounts.EditValue
        End If
        Report.ShowUsedInCosts = False
        Dim res As DialogResult = Report.ShowDialog()
        Report.Dispose()
    End Sub

    ''' <summary>
    ''' Mirrors the received-cheque handler for issued cheques. The pay date runs from an open start
    ''' to the period end.
    ''' </summary>
    Private Sub btnChequeHaye2asPardakhteShodeh_Click(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtIssuedCheques.ButtonClick
        Dim Report As New optIssuedCheques
        Dim WinSize As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Lordarel\Settings")
            WinSize = key.GetValue(C_S.IssueCheques_Size)
        End Using
        If WinSize <> "ERROR" And WinSize <> "" Then
            Report.WindowState = FormWindowState.Normal
            Report.Width = WinSize.Substring(0, WinSize.IndexOf("|"))
            Report.Height = WinSize.Substring(WinSize.IndexOf("|") + 1)
        End If
        Report.PayDateDurationstart = ""
        Report.PayDateDurationEnd = PersianDatePicker2.PersianText.Text
        If rdgrpChequeDateType.SelectedIndex = 0 Then
            ' Index 0: cheques paid by the period end whose cheque date falls after it, with no
            ' upper bound on that date.
            Report.CheckDateDurationstart = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePicker2.PersianText.Text()).AddDays(1.0#))
            Report.CheckDateDurationEnd = ""
        Else
            ' Index 1: instead of the cheque date, the VosoolDate range starts the day after the
            ' period end, and cheques not yet vosooled are included.
            Report.VosoolDateDurationstart = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePicker2.PersianText.Text()).AddDays(1.0#))
            Report.WithNotVosooled = True
        End If
        ' When a positive account is chosen, account transfers are also included, along with the
        ' account filter.
        If cmbAccounts.EditValue > 0 Then
            Report.WithAccountTransfer = True
            Report.AccountId = Me.cmbAccounts.EditValue
        End If
        Dim res As DialogResult = Report.ShowDialog
        Report.Dispose()
    End Sub

    ''' <summary>
    ''' Stores the print type for report titles in the shared settings. Switch on saves
    ''' Gozareshat_PrintType_All, and switch off saves Gozareshat_PrintType_AvalinMand.
    ''' </summary>
    Private Sub OnTsPrintTypeInTitlesToggled(sender As Object, e As EventArgs) Handles tsPrintTypeInTitles.Toggled
        If UpdatingTitleFonts Then Exit Sub
        If tsPrintTypeInTitles.IsOn Then
            ' The setting is written to the database at once through the current connection, not
            ' only in the cached copy.
            Settings.SetSettingValue(C_S.Gozareshat_PrintType, C_S.Gozareshat_PrintType_All, My.Settings.svrConnectionType, A.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(C_S.Gozareshat_PrintType, C_S.Gozareshat_PrintType_AvalinMand, My.Settings.svrConnectionType, A.l.Connection.ConnectionString)
        End If
        ' The cached settings are reloaded after saving, and the result, whose titles followed the
        ' old choice, is cleared.
        A.l.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        ClearResultData()
    End Sub

#End Region

End Class
