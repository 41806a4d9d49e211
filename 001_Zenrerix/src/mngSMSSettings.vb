' Loads the stored SMS settings into this form's editors and handles the form's buttons, links and
' switches. The Load handler reads each value through clsconvert.SettingValue with a default, in
' this order: send method, per-event auto-send switches with their message texts and pattern
' codes, modem serial settings, panel credentials, URL parameter names and the voice account.
' Per-event switches show or hide the layout group holding that event's message options. Ellipsis
' buttons open mngSMSTextEditor on a message text and write the result back on OK. Pattern buttons
' rewrite a message's placeholders into pattern-parameter form and put it on the clipboard.
Imports Zenrerix.Core
Imports System.IO.Ports
Imports DevExpress.XtraEditors.Controls
Partial Public Class mngSMSSettings
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills every editor from stored settings when the form opens. All reads share one Try, so the
    ''' first failing read jumps to the error box and every editor after it keeps its designer
    ''' value.
    ''' </summary>
    Private Sub mngSMSSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The send method is stored as the combo's text, not its index, and falls back to
            ' "WebService" when nothing is stored.
            cmbSendMethod.Text = clsconvert.SettingValue("SMSSendMethodOfSendingSMS", "WebService")


            ' Boolean settings are stored as strings. Only the exact string "True" turns a switch
            ' on, and any other stored value, or a missing one (default "False"), leaves it off.
            Dim sendSmsValue As String = _
                 clsconvert.SettingValue("SMSSendSMSAfterRecMoney", "False")
            If sendSmsValue = "True" Then
                tsSendSMSAfterRecMoney.IsOn = True
            Else
                tsSendSMSAfterRecMoney.IsOn = False
            End If
            ' Each auto-send event uses three settings with a shared naming scheme: the switch
            ' key, the same key plus "SMSText" for the message template, and "SMSPatternCode" plus
            ' the event name for the pattern code. The second argument is the template used when
            ' nothing is stored yet.
            MemoExEditSMSTextRecMoney.Text = clsconvert.SettingValue("SMSSendSMSAfterRecMoneySMSText", "مبلغ / که در تاریخ / واریز گردیده است , شماره پیگیری / : URL")
            ' The pattern code is shown as the text of a button edit. Its button copies the
            ' converted message to the clipboard, as handled in btnPatternRecMoney_ButtonClick.
            btnPatternRecMoney.Text = clsconvert.SettingValue("SMSPatternCodeRecMoney", "")

            ' The online-payment event has only a check box and no template or pattern code of its
            ' own. sendSmsValue is reused for each boolean read below.
            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterSaveOnlinePayment", "False")
            If sendSmsValue = "True" Then
                chkSendAfterSaveOnlinePayment.Checked = True
            Else
                chkSendAfterSaveOnlinePayment.Checked = False
            End If

            ' Same "True" rule as above, written as a single-line If.
            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterAddOwner", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterAddOwner.IsOn = True Else tsSendSMSAfterAddOwner.IsOn = False
            MemoExEditSMSTextAddOwner.Text = clsconvert.SettingValue("SMSSendSMSAfterAddOwnerSMSText", "واحد / با سهم اعشاری / در مدیریت ساختمان / ثبت شده است ")
            btnPatternAddOwner.Text = clsconvert.SettingValue("SMSPatternCodeAddOwner", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterAddTenant", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterAddTenant.IsOn = True Else tsSendSMSAfterAddTenant.IsOn = False
            MemoExEditSMSTextAddTenant.Text = clsconvert.SettingValue("SMSSendSMSAfterAddTenantSMSText", "ساکنان محترم اعلام میدارد نام سرپرست شما در پنل مدیریت ساختمان جایگزین شده است ")
            btnPatternAddTenant.Text = clsconvert.SettingValue("SMSPatternCodeAddTenant", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingMonthlyCharge", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringMonthlyChrarge.IsOn = True Else tsSendSMSAfterInsteringMonthlyChrarge.IsOn = False
            MemoExEditSMSTextAfterInsertingMonthlyCharge.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingMonthlyChargeSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingMonthlyCharge.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingMonthlyCharge", "")

            ' The manual, Excel, recurring, parameter-split, usage-split and penalty events below
            ' all fall back to the same default template as the monthly-charge event, so each one
            ' starts with identical text until the user edits it.
            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingManualDues", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringManualDues.IsOn = True Else tsSendSMSAfterInsteringManualDues.IsOn = False
            MemoExEditSMSTextAfterInsertingManualDues.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingManualDuesSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingManualDues.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingManualDues", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesFromExcel", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringDuesFromExcel.IsOn = True Else tsSendSMSAfterInsteringDuesFromExcel.IsOn = False
            MemoExEditSMSTextAfterInsertingDuesFromExcel.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesFromExcelSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingDuesFromExcel.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingDuesFromExcel", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingRecurringDues", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringRecurringDues.IsOn = True Else tsSendSMSAfterInsteringRecurringDues.IsOn = False
            MemoExEditSMSTextAfterInsertingRecurringDues.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingRecurringDuesSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingRecurringDues.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingRecurringDues", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesDevidedByParams", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringDuesDevidedByParams.IsOn = True Else tsSendSMSAfterInsteringDuesDevidedByParams.IsOn = False
            MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesDevidedByParamsSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingDuesDevidedByParams.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingDuesDevidedByParams", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesDevidedByUsage", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringDuesDevidedByUsage.IsOn = True Else tsSendSMSAfterInsteringDuesDevidedByUsage.IsOn = False
            MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingDuesDevidedByUsageSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingDuesDevidedByUsage.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingDuesDevidedByUsage", "")

            sendSmsValue = clsconvert.SettingValue("SMSSendSMSAfterInsertingPenalties", "False")
            If sendSmsValue = "True" Then tsSendSMSAfterInsteringPenalties.IsOn = True Else tsSendSMSAfterInsteringPenalties.IsOn = False
            MemoExEditSMSTextAfterInsertingPenalties.Text = clsconvert.SettingValue("SMSSendSMSAfterInsertingPenaltiesSMSText", " عوارض ماهانه / در پنل مدیریت ساختمان قابل مشاهده میباشد ")
            btnPatternAfterInsertingPenalties.Text = clsconvert.SettingValue("SMSPatternCodeAfterInsertingPenalties", "")

            ' An empty first item lets the user choose no port. The index returned by Add is not
            ' used afterwards.
            Dim index As Integer = cmbPort.Properties.Items.Add("")
            ' GetPortNames returns the serial ports present on this machine when the form loads.
            ' If there are none, the list holds only the empty item.
            Dim portNames() As String = SerialPort.GetPortNames()
            For Each s As String In portNames
                index = cmbPort.Properties.Items.Add(s)
            Next
            ' Port, baud rate and data bits are stored as the displayed text. Any of them defaults
            ' to empty when not stored.
            cmbPort.Text = clsconvert.SettingValue("SMSPort", "")
            cmbBaudRate.Text = clsconvert.SettingValue("SMSBaudRate", "")
            cmbDataBits.Text = clsconvert.SettingValue("SMSDataBits", "")
            ' Parity, stop bits and flow control are stored as item positions and assigned to
            ' SelectedIndex, so a stored value must be a valid index of the designer's item list.
            cmbParity.SelectedIndex = clsconvert.SettingValue("SMSParity", "")
            cmbStopBits.SelectedIndex = clsconvert.SettingValue("SMSStopBits", "")
            cmbFlowControl.SelectedIndex = clsconvert.SettingValue("SMSFlowControl", "")
            ' The delivery-report mode is matched by item value and defaults to "Standard".
            cmbDeliveryReport.SelectedItem = clsconvert.SettingValue("SMSDeliveryReports", "Standard")

            txtSenderNumber.Text = clsconvert.SettingValue("SMSSenderNumber", "")
            txtUsername.Text = clsconvert.SettingValue("PanelSMSUsername", "")
            txtPassword.Text = clsconvert.SettingValue("PanelSMSPassword", "")
            txtAccessKey.Text = clsconvert.SettingValue("PanelSMSAccessKey", "")
            ' The check box is set only when the stored value is "True". Otherwise it keeps
            ' whatever state the designer gave it.
            If clsconvert.SettingValue("PanelSMSReturnsSMSId", "False") = "True" Then chkPanelReturnsSMSID.Checked = True

            ' The URL fields hold the query-parameter names used to build a send URL. The defaults
            ' are the names used when none are stored, and the base URL and extra parameters
            ' default to empty.
            txtURLBase.Text = clsconvert.SettingValue("PanelURLBase", "")
            txtURLUsername.Text = clsconvert.SettingValue("PanelURLUsername", "UserName")
            txtURLPassword.Text = clsconvert.SettingValue("PanelURLPassword", "Password")
            txtURLSender.Text = clsconvert.SettingValue("PanelURLSender", "From")
            txtURLTo.Text = clsconvert.SettingValue("PanelURLTo", "To")
            txtURLText.Text = clsconvert.SettingValue("PanelURLText", "Text")
            txtURLAdditional.Text = clsconvert.SettingValue("PanelURLAdditional", "")

            ' These fields hold the parameter names for template-based sends. The "%%" default is
            ' the marker placed around each template parameter name.
            txtURLPatternBase.Text = clsconvert.SettingValue("PanelURLPatternBase", "")
            txtURLPatternAccessKey.Text = clsconvert.SettingValue("PanelURLPatternAccessKey", "apikey")
            txtURLPatternCode.Text = clsconvert.SettingValue("PanelURLPatternCode", "templateCode")
            txtURLPatternParameterPrePostFix.Text = clsconvert.SettingValue("PanelURLPatternParameterPrePostFix", "%%")
            txtURLPatternFrom.Text = clsconvert.SettingValue("PanelURLPatternFrom", "")
            txtURLPatternTo.Text = clsconvert.SettingValue("PanelURLPatternTo", "mobile")
            txtURLPatternAdditional.Text = clsconvert.SettingValue("PanelURLPatternAdditional", "")

            txtAvanakUsername.Text = clsconvert.SettingValue("AvanakUsername", "")
            txtAvanakPassword.Text = clsconvert.SettingValue("AvanakPassword", "")
        Catch ex As Exception
            ' The message is built from the language resources' database-access error format,
            ' filled with its description and the exception text.
            Dim result As System.Windows.Forms.DialogResult = _
                DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(ClsLanguage.DBAccessError, ClsLanguage.DBAccessErrorDescription, ex.Message), ClsLanguage.DBAccessErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' The test button only shows the demo-version notice from AccessDBFunctions. It sends nothing
    ''' and reads no editor.
    ''' </summary>
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    ''' <summary>
    ''' Closes the form without writing anything back.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Save also only shows the demo-version notice, so nothing edited on this form is written back
    ''' from here.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Starts control.exe with no arguments, opening the Windows Control Panel, where the user can
    ''' reach the phone and modem settings.
    ''' </summary>
    Private Sub hyprPhoneModemcpl_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles hyprPhoneModemcpl.OpenLink
        System.Diagnostics.Process.Start("control.exe")
    End Sub
    ''' <summary>
    ''' Opens the local help page at its SMS-panels anchor. If the direct shell launch fails, it
    ''' retries through explorer.exe under the Windows directory. If that also fails, it shows a
    ''' localized error with the exception text, the product name and the Windows directory.
    ''' </summary>
    Private Sub HyperLinkEditSMSPanelHelp_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles HyperLinkEditSMSPanelHelp.OpenLink
        Try
            ' The file name is relative, so it resolves against the process's current directory.
            ' The returned Process is not used.
            Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start("ZenrerixHelp.html#smspanels")
        Catch ZenrerixHTMLHelpException As Exception
            Try
                ' The fallback passes the same relative name with its anchor as an argument to
                ' explorer.exe, built from the windir environment variable.
                Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe", "ZenrerixHelp.html#smspanels")
            Catch ex As Exception
                Dim result As System.Windows.Forms.DialogResult = _
                    System.Windows.Forms.MessageBox.Show( _
                        String.Format(ClsLanguage.HTMLHelpError, ex.Message, ClsLanguage.Zenrerix, Environment.GetEnvironmentVariable("windir")))
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same two-step help launch as the SMS-panel link, opening the modem section of
    ''' the same help file.
    ''' </summary>
    Private Sub HyperLinkEditModem_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles HyperLinkEditModem.OpenLink
        Try
            Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start("ZenrerixHelp.html#modem")
        Catch ZenrerixHTMLHelpException As Exception
            Try
                Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe", "ZenrerixHelp.html#modem")
            Catch ex As Exception
                Dim result As System.Windows.Forms.DialogResult = _
                    System.Windows.Forms.MessageBox.Show( _
                        String.Format(ClsLanguage.HTMLHelpError, ex.Message, ClsLanguage.Zenrerix, Environment.GetEnvironmentVariable("windir")))
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same two-step help launch, opening the voice-message section. Its final message
    ''' box discards its result.
    ''' </summary>
    Private Sub HyperLinkEditAvanak_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles HyperLinkEditAvanak.OpenLink
        Try
            Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start("ZenrerixHelp.html#Avanak")
        Catch ZenrerixHTMLHelpException As Exception
            Try
                Dim ZenrerixHTMLHelpProcess = System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("windir") & "\explorer.exe", "ZenrerixHelp.html#Avanak")
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show( _
                    String.Format(ClsLanguage.HTMLHelpError, ex.Message, ClsLanguage.Zenrerix, Environment.GetEnvironmentVariable("windir")))
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Switches which group of connection fields is shown. Index 0 shows only the web-service group
    ''' and any other index shows only the URL group, so exactly one of the two is ever visible
    ''' after a change.
    ''' </summary>
    Private Sub cmbSMSPanelSendMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSMSPanelSendMethod.SelectedIndexChanged
        If cmbSMSPanelSendMethod.SelectedIndex = 0 Then
            lcgWebService.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lcgURL.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            lcgURL.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lcgWebService.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Ties the receipt-of-money options group to its switch. The group is enabled and shown when
    ''' the switch is on, and disabled and hidden when it is off.
    ''' </summary>
    Private Sub tsSendSMSAfterRecMoney_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterRecMoney.Toggled
        lcgAutoSendRecMoney.Enabled = tsSendSMSAfterRecMoney.IsOn
        If tsSendSMSAfterRecMoney.IsOn Then
            lcgAutoSendRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgAutoSendRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Converts a message template into pattern form and copies it to the clipboard. Each "%Name"
    ''' placeholder becomes the configured marker, the name, and the marker again. For example, with
    ''' marker "%%" the text "Paid %PayedPrice on %RecDate" becomes "Paid %%PayedPrice%% on
    ''' %%RecDate%%". Any failure, including the clipboard one, is reported here with the
    ''' insert-error message.
    ''' </summary>
    Private Sub CopyPatternParametersToClipboard(smsText As String)
        Try
            ' The marker comes from the "PatternParameterPrePostFix" setting, defaulting to "%%".
            Dim PatternParameterPrePostFix As String = clsconvert.SettingValue("PatternParameterPrePostFix", "%%")
            Dim Company As String = smsText
            ' Each Replace is a case-sensitive, whole-string substring replacement, applied in the
            ' order listed. A placeholder that starts with the text of another would therefore
            ' also be rewritten by the earlier one's pass, so keep that in mind when adding or
            ' reordering entries.
            Company = Company.Replace("%Company", PatternParameterPrePostFix & "Company" & PatternParameterPrePostFix)
            Company = Company.Replace("%DueDate", PatternParameterPrePostFix & "DueDate" & PatternParameterPrePostFix)
            Company = Company.Replace("%StartDate", PatternParameterPrePostFix & "StartDate" & PatternParameterPrePostFix)
            Company = Company.Replace("%EndDate", PatternParameterPrePostFix & "EndDate" & PatternParameterPrePostFix)
            Company = Company.Replace("%ReportType", PatternParameterPrePostFix & "ReportType" & PatternParameterPrePostFix)
            Company = Company.Replace("%Subject", PatternParameterPrePostFix & "Subject" & PatternParameterPrePostFix)
            Company = Company.Replace("%SendPriceText", PatternParameterPrePostFix & "SendPriceText" & PatternParameterPrePostFix)
            Company = Company.Replace("%RecCode", PatternParameterPrePostFix & "RecCode" & PatternParameterPrePostFix)
            Company = Company.Replace("%senderName", PatternParameterPrePostFix & "senderName" & PatternParameterPrePostFix)
            Company = Company.Replace("%PayedPrice", PatternParameterPrePostFix & "PayedPrice" & PatternParameterPrePostFix)
            Company = Company.Replace("%RecDate", PatternParameterPrePostFix & "RecDate" & PatternParameterPrePostFix)
            Company = Company.Replace("%PayDesc", PatternParameterPrePostFix & "PayDesc" & PatternParameterPrePostFix)
            Company = Company.Replace("%Balance", PatternParameterPrePostFix & "Balance" & PatternParameterPrePostFix)
            Company = Company.Replace("%DuePrice", PatternParameterPrePostFix & "DuePrice" & PatternParameterPrePostFix)
            Company = Company.Replace("%PhoneNumbers", PatternParameterPrePostFix & "PhoneNumbers" & PatternParameterPrePostFix)
            Company = Company.Replace("%DebtorCreditor", PatternParameterPrePostFix & "DebtorCreditor" & PatternParameterPrePostFix)
            ' "%No" is a plain substring match, so it also rewrites the first three characters of
            ' any longer token that begins with "%No".
            Company = Company.Replace("%No", PatternParameterPrePostFix & "No" & PatternParameterPrePostFix)
            Company = Company.Replace("%UnitUsage", PatternParameterPrePostFix & "UnitUsage" & PatternParameterPrePostFix)
            Company = Company.Replace("%Description", PatternParameterPrePostFix & "Description" & PatternParameterPrePostFix)
            Company = Company.Replace("%ChargesGrouped", PatternParameterPrePostFix & "ChargesGrouped" & PatternParameterPrePostFix)
            Company = Company.Replace("%PercentOfPenalty", PatternParameterPrePostFix & "PercentOfPenalty" & PatternParameterPrePostFix)
            Company = Company.Replace("%PenaltyDueDate", PatternParameterPrePostFix & "PenaltyDueDate" & PatternParameterPrePostFix)
            Company = Company.Replace("%PenaltyAmount", PatternParameterPrePostFix & "PenaltyAmount" & PatternParameterPrePostFix)
            Company = Company.Replace("%Month", PatternParameterPrePostFix & "Month" & PatternParameterPrePostFix)
            ' Clipboard.SetText rejects an empty string with an exception, so an empty template
            ' lands in the Catch below instead of showing success.
            System.Windows.Forms.Clipboard.SetText(Company, System.Windows.Forms.TextDataFormat.UnicodeText)

            ' Shown only after the clipboard write succeeds.
            Dim result As System.Windows.Forms.DialogResult = _
                                   DevExpress.XtraEditors.XtraMessageBox.Show( _
                                   ClsLanguage.CopyingPatternParametorInClipboardWasSuccessful, ClsLanguage.OperationSuccessful, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            ' Reuses the localized insert-error format to report the exception text.
            Dim result As System.Windows.Forms.DialogResult = _
                    DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the receipt-of-money template in pattern form. The check only skips a Nothing text,
    ''' so empty text still reaches the copy, which reports its own error.
    ''' </summary>
    Private Sub btnPatternRecMoney_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPatternRecMoney.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextRecMoney.Text) Then
                CopyPatternParametersToClipboard(MemoExEditSMSTextRecMoney.Text)
            End If
        Catch ex As Exception
            Dim result As System.Windows.Forms.DialogResult = _
                    DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the full template editor for the receipt-of-money message. Only a click on the
    ''' Ellipsis button acts, so other buttons on the memo do nothing here.
    ''' </summary>
    Private Sub MemoExEditSMSTextRecMoney_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles MemoExEditSMSTextRecMoney.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSTextEditor As New mngSMSTextEditor
                ' Section is handed to mngSMSTextEditor as a key string along with the current
                ' text before the dialog is shown.
                frmSMSTextEditor.Section = "SMSSELECTSMSTextComboBoxRecMoney"
                frmSMSTextEditor.SMSText = MemoExEditSMSTextRecMoney.Text
                ' The edited text replaces the memo only when the dialog returns OK. Cancelling
                ' leaves the memo unchanged.
                If frmSMSTextEditor.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextRecMoney.Text = frmSMSTextEditor.SMSText
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here after its text has been read.
                frmSMSTextEditor.Dispose()
            End If
        Catch ex As Exception

            DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub
    ''' <summary>
    ''' Copies the owner-added template in pattern form through the same helper and with the same
    ''' Nothing-only guard.
    ''' </summary>
    Private Sub btnPatternAddOwner_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPatternAddOwner.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAddOwner.Text) Then
                CopyPatternParametersToClipboard(MemoExEditSMSTextAddOwner.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show( _
                   String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the template editor for the owner-added message and applies its text only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub MemoExEditSMSTextAddOwner_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles MemoExEditSMSTextAddOwner.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSTextEditor As New mngSMSTextEditor
                frmSMSTextEditor.Section = "SMSSELECTSMSTextComboBoxAddOwner"
                frmSMSTextEditor.SMSText = MemoExEditSMSTextAddOwner.Text
                If frmSMSTextEditor.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAddOwner.Text = frmSMSTextEditor.SMSText
                End If
                frmSMSTextEditor.Dispose()
            End If
        Catch ex As Exception
            Dim result As System.Windows.Forms.DialogResult = _
                    DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Enables and shows the owner-added options group while its switch is on, and disables and
    ''' hides it while the switch is off.
    ''' </summary>
    Private Sub tsSendSMSAfterAddOwner_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterAddOwner.Toggled
        lcgAutoSendAddOwner.Enabled = tsSendSMSAfterAddOwner.IsOn
        If tsSendSMSAfterAddOwner.IsOn Then
            lcgAutoSendAddOwner.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgAutoSendAddOwner.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Enables and shows the tenant-added options group while its switch is on, and disables and
    ''' hides it while the switch is off.
    ''' </summary>
    Private Sub tsSendSMSAfterAddTenant_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterAddTenant.Toggled
        lcgAutoSendAddTenant.Enabled = tsSendSMSAfterAddTenant.IsOn
        If tsSendSMSAfterAddTenant.IsOn Then
            lcgAutoSendAddTenant.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgAutoSendAddTenant.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Opens the template editor for the tenant-added message, passing the section key set on the
    ''' next lines, and writes the result back only on OK.
    ''' </summary>
    Private Sub MemoExEditSMSTextAddTenant_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles MemoExEditSMSTextAddTenant.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSTextEditor As New mngSMSTextEditor
                frmSMSTextEditor.Section = "SMSSELECTSMSTextComboBoxAddOwner"
                frmSMSTextEditor.SMSText = MemoExEditSMSTextAddTenant.Text
                If frmSMSTextEditor.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAddTenant.Text = frmSMSTextEditor.SMSText
                End If
                frmSMSTextEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the tenant-added template in pattern form through the shared helper.
    ''' </summary>
    Private Sub btnPatternAddTenant_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPatternAddTenant.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAddTenant.Text) Then
                CopyPatternParametersToClipboard(MemoExEditSMSTextAddTenant.Text)
            End If
        Catch ex As Exception
            Dim result As System.Windows.Forms.DialogResult = _
                   DevExpress.XtraEditors.XtraMessageBox.Show( _
                   String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the template editor for the monthly-charge message on an Ellipsis click and writes the
    ''' result back only on OK, then disposes the editor.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingMonthlyCharge_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingMonthlyCharge.ButtonClick
        Try

            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then

                Dim frmSMSTextEditor As New mngSMSTextEditor
                frmSMSTextEditor.Section = "SMSSELECTSMSTextComboBoxAfterInsertingMonthlyCharge"
                frmSMSTextEditor.SMSText = MemoExEditSMSTextAfterInsertingMonthlyCharge.Text
                If frmSMSTextEditor.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingMonthlyCharge.Text = frmSMSTextEditor.SMSText
                End If
                frmSMSTextEditor.Dispose()
            End If
        Catch ex As Exception

            Dim result As System.Windows.Forms.DialogResult = _
                    DevExpress.XtraEditors.XtraMessageBox.Show( _
                    String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub
    ''' <summary>
    ''' Copies the monthly-charge template in pattern form. A Nothing text is skipped, and every
    ''' other text goes to the shared helper.
    ''' </summary>
    Private Sub btnPatternAfterInsertingMonthlyCharge_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPatternAfterInsertingMonthlyCharge.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingMonthlyCharge.Text) Then
                CopyPatternParametersToClipboard(MemoExEditSMSTextAfterInsertingMonthlyCharge.Text)
            End If
        Catch ex As Exception
            Dim result As System.Windows.Forms.DialogResult = _
                   DevExpress.XtraEditors.XtraMessageBox.Show( _
                   String.Format(ClsLanguage.DBInsertError, ClsLanguage.DBInsertErrorDescription, ex.Message), ClsLanguage.DBInsertErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
