' Fills the settings form when it opens, reading each stored option through GetLocalSettingValue
' or GetSettingValue (both take a key and a fallback) and turning it into toggle states, texts,
' radio choices and combo selections. The combo lists (serial ports, accounts) are filled first,
' so that the stored port names and account ids set later can match existing items. Most shared
' settings are read inside one Try block whose failure is shown in a message box, while the logo,
' backup and filter-row settings after it still load. Loading ends by writing a marker setting,
' and two small handlers close the form and pick the backup folder.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.Core

Imports Zenrerix.Reports
Imports Zenrerix.Forms.Reports
Imports DevExpress.XtraReports.UI
Imports System.Linq
Imports Zenrerix.DAL
Imports Zenrerix.DALAccess
Imports EntityClasses = Zenrerix.DALAccess.EntityClasses

Partial Public Class mngSetting
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub mngSetting_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ''Load OtherSettings
        cmbCOMPort.Properties.Items.Add("NoDevice")
        ' "NoDevice" is added before the real ports so that it is always the first choice, even
        ' when GetPortNames returns an empty array on a machine with no serial ports.
        Dim PortNames As String() = System.IO.Ports.SerialPort.GetPortNames()
        For Each portName As String In PortNames
            cmbCOMPort.Properties.Items.Add(portName)
        Next

        ''load accounts
        Dim accountList As List(Of Zenrerix.Core.Access.Account) = Zenrerix.Core.Access.Accounts.GetAccounts(A.l.Connection.ConnectionString, True)
        For i As Integer = 0 To accountList.Count - 1
            ' Each item is added to both account combos, so both lists show the same accounts in
            ' the same order, with Name as the text and Id as the value.
            Dim item1 As New ImageComboBoxItem
            item1.Description = accountList(i).Name
            item1.Value = accountList(i).Id
            cmbAccounts.Properties.Items.Add(item1)
            cmbTargetAccount.Properties.Items.Add(item1)
        Next
        ''Load Settings
        If (GetLocalSettingValue(CheckNewerVersion, "1") = "1") Then tsCheckNewerVersion.IsOn = True
        If (GetLocalSettingValue(AutoDownloadUpdate, "1") = "1") Then tsDownloadNewerVersion.IsOn = True
        If (GetLocalSettingValue(ShowKalamBozorgan, "1") = "1") Then tsShowKalamBozorgan.IsOn = True
        If (GetLocalSettingValue(ConnectToHTTPS, "1") = "1") Then tsConnectToHTTPS.IsOn = True
        ' Any exception from a lookup or conversion below jumps to the Catch. Every setting after
        ' the failing one then keeps its form default, but the code after End Try still runs.
        Try
            txtComplexName.Text = GetSettingValue(ComplexName, Globals.OtherSettings.ApplicationMisc)
            txtComplexCashier.Text = GetSettingValue(DefaultCashierName, Zenrerix.OtherSettings.POS)

            PersianDatePickerStartDate.PersianText.Text = GetSettingValue(DefaultStartDate, Globals.OtherSettings.ReportsInfoFromLastYear)
            Dim rmember As String = GetSettingValue(RememberReportsStartDate, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsRememberReportsStartDate.IsOn = True Else tsRememberReportsStartDate.IsOn = False

            rmember = GetSettingValue(PayOnlyWithPOS, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsPayOnlyWithPOS.IsOn = True Else tsPayOnlyWithPOS.IsOn = False

            rmember = GetSettingValue(CalculateRemainingMethod_Default, AscendingDate)
            ' A stored value matching none of the three method keys leaves the radio group's
            ' selection unchanged.
            Select Case rmember
                Case AscendingDate
                    rdgrpRemainigCalcMethod.SelectedIndex = 0
                Case FIFO
                    rdgrpRemainigCalcMethod.SelectedIndex = 1
                Case Manual
                    rdgrpRemainigCalcMethod.SelectedIndex = 2
            End Select

            rmember = GetSettingValue(ShowMainDockPanels, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsAlwaysShowMainDockPanels.IsOn = True Else tsAlwaysShowMainDockPanels.IsOn = False

            rmember = GetSettingValue(ShowChartAndDataInMainWindow, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsShowChartAndDataInMainWindow.IsOn = True Else tsShowChartAndDataInMainWindow.IsOn = False

            rmember = GetSettingValue(ShowMonthCalendar, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsShowMonthCalendar.IsOn = True Else tsShowMonthCalendar.IsOn = False

            rmember = GetSettingValue(ShowContactDetailsInMainWindow, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsShowContactDetailsInMainWindow.IsOn = True Else tsShowContactDetailsInMainWindow.IsOn = False

            rmember = GetSettingValue(ActivateCallerID, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsActivateCallerID.IsOn = True Else tsActivateCallerID.IsOn = False

            rmember = GetSettingValue(Reminder4IssuedCheques, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4IssuedCheques.IsOn = True Else tsReminder4IssuedCheques.IsOn = False

            rmember = GetSettingValue(Reminder4IncomingCheques, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4IncomingCheques.IsOn = True Else tsReminder4IncomingCheques.IsOn = False

            rmember = GetSettingValue(Reminder4FinishedRents, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4FinishedRents.IsOn = True Else tsReminder4FinishedRents.IsOn = False

            ' When automatic charge calculation is allowed, the monthly-charge reminder is forced
            ' off and its layout item disabled. Its own stored value is not read at all in that
            ' case.
            If GetSettingValue(Globals.OtherSettings.AllowCalculateChargeAutomatically, Globals.OtherSettings.No) = Globals.OtherSettings.Yes Then
                tsReminder4CalcMonthlyCharge.IsOn = False
                lciReminder4CalcMonthlyCharge.Enabled = False
            Else
                rmember = GetSettingValue(Reminder4CalcMonthlyCharge, Globals.OtherSettings.Yes)
                If (rmember = Globals.OtherSettings.Yes) Then tsReminder4CalcMonthlyCharge.IsOn = True Else tsReminder4CalcMonthlyCharge.IsOn = False
            End If
            rmember = GetSettingValue(Reminder4RecurringCosts, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4RecurringCosts.IsOn = True Else tsReminder4RecurringCosts.IsOn = False

            rmember = GetSettingValue(Reminder4RecurringDues, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4RecurringDues.IsOn = True Else tsReminder4RecurringDues.IsOn = False

            rmember = GetSettingValue(Reminder4MandatoryContracts, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4MandatoryContracts.IsOn = True Else tsReminder4MandatoryContracts.IsOn = False

            rmember = GetSettingValue(Reminder4ContractsExpiration, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4ContractsExpiration.IsOn = True Else tsReminder4ContractsExpiration.IsOn = False

            rmember = GetSettingValue(Reminder4ContractsServicesDelay, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4ContractsServicesDelay.IsOn = True Else tsReminder4ContractsServicesDelay.IsOn = False

            rmember = GetSettingValue(Reminder4LowInventory, Globals.OtherSettings.Yes)
            If (rmember = Globals.OtherSettings.Yes) Then tsReminder4LowInventory.IsOn = True Else tsReminder4LowInventory.IsOn = False

            ''Web Service
            txtWebServiceUsername.Text = GetSettingValue(CollaborationSystemUsername, "")
            rmember = GetSettingValue(SyncWithWebAutomatically, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsSyncWithWebAutomatically.IsOn = True Else tsSyncWithWebAutomatically.IsOn = False
            rmember = GetSettingValue(SyncWithWebPeriodically, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsSyncWithWebPeriodically.IsOn = True Else tsSyncWithWebPeriodically.IsOn = False
            ' Convert.ToInt32 throws on a stored value that is not numeric. That lands in the
            ' Catch and skips every setting from here to the end of the Try block.
            cmbTargetAccount.EditValue = Convert.ToInt32(GetSettingValue(TargetBankAccount, OtherSettings.Web))
            rmember = GetSettingValue(SyncOnlinePaymentConfirm, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsSyncOnlinePaymentConfirm.IsOn = True Else tsSyncOnlinePaymentConfirm.IsOn = False

            rmember = GetSettingValue(SyncWithWebManuallyConfirm, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsSyncWithWebManuallyConfirm.IsOn = True Else tsSyncWithWebManuallyConfirm.IsOn = False

            ''POS
            rmember = GetSettingValue(PosNetworkInterface, OtherSettings.DefaultPosConnectionType)
            ' Any stored interface other than PosInternetAddress, including an unknown value,
            ' selects the second option and the COM port combo. Both branches read the same
            ' PosInternetPort key, only into different combos.
            If (rmember = PosInternetAddress) Then
                rdgrpPOSConnectionType.SelectedIndex = 0
                cmbPOSBANPort.SelectedItem = GetSettingValue(PosInternetPort, "NoDevice")
                Zenrerix.Core.Access.Settings.SetSettingValue(PosSpeed, cmbPOSSpeed.Text, A.k.UserId, A.l.Connection.ConnectionString)
            Else
                rdgrpPOSConnectionType.SelectedIndex = 1
                ' The "NoDevice" fallback matches the item added first in the port list, so a
                ' missing port setting selects that entry.
                cmbCOMPort.SelectedItem = GetSettingValue(PosInternetPort, "NoDevice")
            End If

            cmbPOSCompany.EditValue = Convert.ToInt32(GetSettingValue(PosCompanySetting, OtherSettings.DefaultPOSCompanyId))
            txtPOSSerial.Text = GetSettingValue(PosSerialSetting, "")
            txtPOSTerminal.Text = GetSettingValue(PosTerminalIDSetting, "")
            txtPOSReceiver.Text = GetSettingValue(PosSortCodeSetting, "")

            ''Fanava
            cmbAccounts.EditValue = Convert.ToInt32(GetSettingValue(PosAccountSetting, OtherSettings.Web))
            ' The lines after this one are reached only if the account id conversion above
            ' succeeds.
            rmember = GetSettingValue(BackupInCloud, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsBackupInCloud.IsOn = True Else tsBackupInCloud.IsOn = False

            Dim cloudServer = GetSettingValue(CloudServerName, "")
            ' An empty stored server name leaves the cloud server combo with whatever selection it
            ' already had.
            If cloudServer <> "" Then
                cmbCloudServer.SelectedItem = cloudServer
            End If
            rmember = GetSettingValue(SendDocumentHistoryToCloud, Globals.OtherSettings.No)
            If (rmember = Globals.OtherSettings.Yes) Then tsSendDocuments.IsOn = True Else tsSendDocuments.IsOn = False
        Catch ex As Exception
            ' The exception message is passed into the DialogInfo_ErrorDescription format string
            ' together with the word "error", so the user sees which failure stopped the load.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(DialogInfo_ErrorDescription, "error", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


        ' The logo is optional. Nothing is shown unless logo.bmp exists in the program's folder.
        If (System.IO.File.Exists(A.k.ProgramFolder + "\logo.bmp") = True) Then
            ' The file is opened only after the Exists check, so a form without a logo file shows
            ' no picture and raises no error.
            Dim fileStream As New System.IO.FileStream(A.k.ProgramFolder + "\logo.bmp", System.IO.FileMode.Open)
            Me.PictureEdit1.Image = System.Drawing.Image.FromStream(fileStream)

            fileStream.Close()
        End If


        ' IsTrue is the value that turns on both this toggle and the automatic backup toggle
        ' below. Any other stored value, including the IsFalse default, shows them off.
        If GetLocalSettingValue(unlimit_backup, IsFalse) = IsTrue Then
            tsUseUnlimitBackup.IsOn = True
        Else
            tsUseUnlimitBackup.IsOn = False
        End If

        ' Like the toggle above, only a stored value equal to IsTrue turns this on, and a missing
        ' value defaults to IsFalse.
        If GetLocalSettingValue(automatic_backup, IsFalse) = IsTrue Then
            tsAutoBackup.IsOn = True
        Else
            tsAutoBackup.IsOn = False
        End If
        ' CDec runs outside the Try block, so a stored count that cannot be converted to a number
        ' raises an exception from Load instead of showing the message box. With no stored value,
        ' DefaultAutoBackupFilesCount is used.
        spnedtAutoBackupfilecount.Value = CDec(GetLocalSettingValue(backup_file_count_limit, OtherSettings.DefaultAutoBackupFilesCount))
        ' An empty path is shown when no backup folder has been chosen yet.
        btnedtAutoBackupPath.Text = GetLocalSettingValue(BackupPath, "")

        ' The filter row toggle is on only when the stored value equals IsTrue.
        If GetSettingValue(IsShowFilterRow, IsFalse) = IsTrue Then
            tsShowFilterRow.IsOn = True
        Else
            tsShowFilterRow.IsOn = False
        End If

        ' The marker is written as the last step. It is written even when the Try block above
        ' failed and reported an error.
        Zenrerix.Core.Access.Settings.SetSettingValue(Globals.OtherSettings.SettingsFormOpened, Globals.OtherSettings.SettingsFormOpenedValue, A.k.UserId, A.l.Connection.ConnectionString)
    End Sub

    ''' <summary>
    ''' Closes the form. Nothing in this handler writes the values shown on the form.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
    Private Sub btnedtAutoBackupPath_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnedtAutoBackupPath.ButtonClick
        ' Only an OK result replaces the path. Cancelling the dialog keeps the text that was
        ' loaded or typed before.
        If (FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            btnedtAutoBackupPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
End Class
