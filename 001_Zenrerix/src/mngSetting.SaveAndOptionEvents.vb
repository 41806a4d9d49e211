' Lets a settings form write its editor values into two stores and keep dependent controls in step
' with the switches that govern them. Values saved per user through Settings.SetSettingValue use
' CurrentUserId and the SQL Server connection string, while machine-level values go through
' SetLocalSettingValue. The save handler runs only after validation passes, and it writes in a
' fixed order. The last step in its Try re-reads every setting into A.l.LastReadSettings, so other
' code reading that object sees the new values. The toggle and selection handlers show, hide,
' enable or reset related fields, so that what the save handler reads is consistent.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.Controls
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports Zenrerix.Reports
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports Zenrerix.Core.Access
Imports System.IO
Imports DevExpress.XtraCharts
Imports System.Net.Sockets
Imports Persia
Imports System.Web
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.Drawing.Imaging

Partial Public Class mngSetting
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Nothing is written unless every rule on DxValidationProvider1 passes. The user then sees
        ' only the validation marks and no message.
        If DxValidationProvider1.Validate() Then

            ' These first writes run before the Try. If one of them throws, the catch below does
            ' not report it and none of the later settings are saved. A SelectedIndex outside 0–2,
            ' such as -1 with no selection, skips the write and leaves the stored method as it
            ' was.
            Select Case rdgrpRemainigCalcMethod.SelectedIndex
                Case 0
                    Settings.SetSettingValue(CalculateRemainingMethod_Default, AscendingDate, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Case 1
                    Settings.SetSettingValue(CalculateRemainingMethod_Default, FIFO, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Case 2
                    Settings.SetSettingValue(CalculateRemainingMethod_Default, Manual, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End Select

            ' Each switch is written as either IsTrue or IsFalse, never left unset. Saving
            ' therefore always overwrites the stored value, even when the switch was not touched.
            If tsAlwaysShowMainDockPanels.IsOn Then
                Settings.SetSettingValue(ShowMainDockPanels, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
            Else
                Settings.SetSettingValue(ShowMainDockPanels, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End If

            If tsShowFilterRow.IsOn Then
                Settings.SetSettingValue(IsShowFilterRow, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
            Else
                Settings.SetSettingValue(IsShowFilterRow, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End If

            If tsShowChartAndDataInMainWindow.IsOn Then
                Settings.SetSettingValue(ShowChartAndDataInMainWindow, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
            Else
                Settings.SetSettingValue(ShowChartAndDataInMainWindow, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End If

            If tsShowMonthCalendar.IsOn Then
                Settings.SetSettingValue(ShowMonthCalendar, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
            Else
                Settings.SetSettingValue(ShowMonthCalendar, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End If

            If tsShowContactDetailsInMainWindow.IsOn Then
                Settings.SetSettingValue(ShowContactDetailsInMainWindow, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
            Else
                Settings.SetSettingValue(ShowContactDetailsInMainWindow, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
            End If


            ' From here down to the connection flag, the values go to local settings instead of
            ' the per-user database settings. They do not depend on CurrentUserId or the
            ' connection string.
            If tsShowKalamBozorgan.IsOn Then
                SetLocalSettingValue(ShowKalamBozorgan, IsTrue)
            Else
                SetLocalSettingValue(ShowKalamBozorgan, IsFalse)
            End If

            ' tsCheckNewerVersion_Toggled forces tsDownloadNewerVersion off whenever checking is
            ' off. So the pair saved here can only be (on, on), (on, off) or (off, off).
            If tsCheckNewerVersion.IsOn Then
                SetLocalSettingValue(CheckNewerVersion, IsTrue)
            Else
                SetLocalSettingValue(CheckNewerVersion, IsFalse)
            End If

            If tsDownloadNewerVersion.IsOn Then
                SetLocalSettingValue(AutoDownloadUpdate, IsTrue)
            Else
                SetLocalSettingValue(AutoDownloadUpdate, IsFalse)
            End If

            If tsConnectToHTTPS.IsOn Then
                SetLocalSettingValue(ConnectToHTTPS, IsTrue)
            Else
                SetLocalSettingValue(ConnectToHTTPS, IsFalse)
            End If

            Try

                ' Inside the Try, an exception at any step shows one error box. Settings written
                ' before the failing call are not undone by this handler.
                Settings.SetSettingValue(ComplexName, txtComplexName.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                ' update group name 
                Dim group As Group = Groups.GetGroup(1, SQLServerConnectionString.ConnectionString)
                ' The group with id 1 is renamed to the complex name, so the group's name and the
                ' ComplexName setting stay equal after each save.
                group.Name = txtComplexName.Text
                Groups.Update(group, CurrentUserId, SQLServerConnectionString.ConnectionString)


                Settings.SetSettingValue(DefaultCashierName, txtComplexCashier.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                ' The start date is stored as the picker's Persian display text, not as a date
                ' value. Any code reading DefaultStartDate has to parse that text form.
                Settings.SetSettingValue(DefaultStartDate, PersianDatePickerStartDate.PersianText.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)

                If tsPayOnlyWithPOS.IsOn Then
                    Settings.SetSettingValue(PayOnlyWithPOS, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(PayOnlyWithPOS, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsRememberReportsStartDate.IsOn Then
                    Settings.SetSettingValue(RememberReportsStartDate, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(RememberReportsStartDate, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsActivateCallerID.IsOn Then
                    Settings.SetSettingValue(ActivateCallerID, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(ActivateCallerID, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4IssuedCheques.IsOn Then
                    Settings.SetSettingValue(Reminder4IssuedCheques, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4IssuedCheques, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If


                If tsReminder4IncomingCheques.IsOn Then
                    Settings.SetSettingValue(Reminder4IncomingCheques, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4IncomingCheques, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4FinishedRents.IsOn Then
                    Settings.SetSettingValue(Reminder4FinishedRents, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4FinishedRents, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4CalcMonthlyCharge.IsOn Then
                    Settings.SetSettingValue(Reminder4CalcMonthlyCharge, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4CalcMonthlyCharge, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If


                If tsReminder4RecurringCosts.IsOn Then
                    Settings.SetSettingValue(Reminder4RecurringCosts, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4RecurringCosts, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If


                If tsReminder4RecurringDues.IsOn Then
                    Settings.SetSettingValue(Reminder4RecurringDues, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4RecurringDues, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4MandatoryContracts.IsOn Then
                    Settings.SetSettingValue(Reminder4MandatoryContracts, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4MandatoryContracts, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4ContractsExpiration.IsOn Then
                    Settings.SetSettingValue(Reminder4ContractsExpiration, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4ContractsExpiration, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4ContractsServicesDelay.IsOn Then
                    Settings.SetSettingValue(Reminder4ContractsServicesDelay, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4ContractsServicesDelay, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsReminder4LowInventory.IsOn Then
                    Settings.SetSettingValue(Reminder4LowInventory, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(Reminder4LowInventory, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                ' Replace removes every occurrence of "1000_Kasb_" in the text, not only a leading
                ' one. For example, "1000_Kasb_abc" is stored as "abc".
                Settings.SetSettingValue(CollaborationSystemUsername, txtWebServiceUsername.Text.Replace("1000_Kasb_", ""), CurrentUserId, SQLServerConnectionString.ConnectionString)

                If tsSyncWithWebAutomatically.IsOn Then
                    Settings.SetSettingValue(SyncWithWebAutomatically, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(SyncWithWebAutomatically, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If
                If tsSyncWithWebPeriodically.IsOn Then
                    Settings.SetSettingValue(SyncWithWebPeriodically, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(SyncWithWebPeriodically, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If
                If tsSyncWithWebManuallyConfirm.IsOn Then
                    Settings.SetSettingValue(SyncWithWebManuallyConfirm, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(SyncWithWebManuallyConfirm, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                If tsSyncOnlinePaymentConfirm.IsOn Then
                    Settings.SetSettingValue(SyncOnlinePaymentConfirm, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(SyncOnlinePaymentConfirm, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                ' The target account is stored as the string form of the combo's EditValue,
                ' meaning the selected key and not the shown text.
                Settings.SetSettingValue(TargetBankAccount, CStr(cmbTargetAccount.EditValue), CurrentUserId, SQLServerConnectionString.ConnectionString)

                ' The same SelectedIndex that rdgrpPOSConnectionType_SelectedIndexChanged uses to
                ' switch fields chooses the branch here. So the port saved is the one whose field
                ' was visible.
                If rdgrpPOSConnectionType.SelectedIndex = 0 Then
                    ' In the network case, PosNetworkInterface gets the PosInternetAddress marker
                    ' and PosInternetPort gets the BAN port text.
                    Settings.SetSettingValue(PosNetworkInterface, PosInternetAddress, CurrentUserId, SQLServerConnectionString.ConnectionString)
                    Settings.SetSettingValue(PosInternetPort, cmbPOSBANPort.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    ' In the serial case, the COM port name is stored under the same
                    ' PosInternetPort key. A reader must check PosNetworkInterface to know which
                    ' kind of port the value holds.
                    Settings.SetSettingValue(PosNetworkInterface, PosSerialPort, CurrentUserId, SQLServerConnectionString.ConnectionString)
                    Settings.SetSettingValue(PosInternetPort, cmbCOMPort.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If
                ' Company and account are stored from EditValue, while speed, serial, terminal and
                ' receiver come from the editors' text.
                Settings.SetSettingValue(PosCompanySetting, CStr(cmbPOSCompany.EditValue), CurrentUserId, SQLServerConnectionString.ConnectionString)
                Settings.SetSettingValue(PosSerialSetting, txtPOSSerial.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Settings.SetSettingValue(PosTerminalIDSetting, txtPOSTerminal.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Settings.SetSettingValue(PosSortCodeSetting, txtPOSReceiver.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Settings.SetSettingValue(PosSpeed, cmbPOSSpeed.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Settings.SetSettingValue(PosAccountSetting, CStr(cmbAccounts.EditValue), CurrentUserId, SQLServerConnectionString.ConnectionString)

                ' save comp logo
                If PictureEdit1.Image IsNot Nothing Then
                    ' The logo is kept as main.png in the application's startup folder, always
                    ' re-encoded as PNG whatever the source format.
                    PictureEdit1.Image.Save(Application.StartupPath + "/main.png", ImageFormat.Png)
                Else
                    ' When the picture is cleared, the file is deleted. The absence of main.png is
                    ' how "no logo" is stored.
                    If File.Exists(Application.StartupPath + "/main.png") Then
                        File.Delete(Application.StartupPath + "/main.png")
                    End If
                End If

                ' The backup options are local settings, so they apply to this machine rather than
                ' to the user.
                If tsAutoBackup.IsOn Then
                    SetLocalSettingValue(automatic_backup, IsTrue)
                Else
                    SetLocalSettingValue(automatic_backup, IsFalse)
                End If

                If tsUseUnlimitBackup.IsOn Then
                    SetLocalSettingValue(unlimit_backup, IsTrue)
                Else
                    SetLocalSettingValue(unlimit_backup, IsFalse)
                End If

                ' The file-count limit is saved even when unlimited backup is on. Its spin editor
                ' is only disabled, not cleared, by tsUseUnlimitBackup_Toggled.
                SetLocalSettingValue(backup_file_count_limit, CStr(spnedtAutoBackupfilecount.Value))
                SetLocalSettingValue(BackupPath, btnedtAutoBackupPath.Text)

                ' Cloud backup goes back to the database settings. The server name below is saved
                ' whether or not cloud backup is on.
                If tsBackupInCloud.IsOn Then
                    Settings.SetSettingValue(BackupInCloud, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(BackupInCloud, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                Settings.SetSettingValue(CloudServerName, cmbCloudServer.Text, CurrentUserId, SQLServerConnectionString.ConnectionString)
                If tsSendDocuments.IsOn Then
                    Settings.SetSettingValue(SendDocumentHistoryToCloud, IsTrue, CurrentUserId, SQLServerConnectionString.ConnectionString)
                Else
                    Settings.SetSettingValue(SendDocumentHistoryToCloud, IsFalse, CurrentUserId, SQLServerConnectionString.ConnectionString)
                End If

                ' This re-read runs only when every write above succeeded. The flyout opens only
                ' in that case, so its appearance means the whole save completed.
                A.l.LastReadSettings = Settings.GetAllSettingValues(SQLServerConnectionString.ConnectionString)
                FlyoutPanel1.ShowPopup()

            Catch ex As Exception
                ' The format string receives txtBtnNo and the exception message. The form stays
                ' open with whatever was already written.
                XtraMessageBox.Show(String.Format(msgErrorInDataOParation, txtBtnNo, ex.Message), txtError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try

        End If
    End Sub

    Private Sub tsAutoBackup_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsAutoBackup.Toggled
        ' The backup address group is editable only while automatic backup is on. The path it
        ' holds is still saved either way.
        lcgBackupAddress.Enabled = tsAutoBackup.IsOn
    End Sub

    Private Sub tsUseUnlimitBackup_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsUseUnlimitBackup.Toggled
        ' A fixed file count has no meaning with unlimited backups, so its field is disabled while
        ' unlimited is on.
        If tsUseUnlimitBackup.IsOn Then
            lciNumberOfFiles.Enabled = False
        Else
            lciNumberOfFiles.Enabled = True
        End If
    End Sub

    Private Sub btnTestPOS_Click(sender As Object, e As EventArgs) Handles btnTestPOS.Click

    End Sub

    ''' <summary>
    ''' Each tick is treated as the POS response timeout. The wait control is hidden first so that
    ''' the error box does not appear behind it.
    ''' </summary>
    Private Sub TimerPOSResponse_Tick(sender As Object, e As EventArgs) Handles TimerPOSResponse.Tick
        pcwPOSWaitForComming.Hide()
        ' Disabling the timer makes the error fire once. Without this line, the message would come
        ' back on every interval.
        TimerPOSResponse.Enabled = False
        XtraMessageBox.Show(msgPoS_ErrorMessage, txtError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub tsBackupInCloud_Toggled(sender As Object, e As EventArgs) Handles tsBackupInCloud.Toggled
        ' The cloud server group follows the switch, in the same way the backup address group
        ' follows automatic backup.
        lcgBackupInCloud.Enabled = tsBackupInCloud.IsOn
    End Sub

    Private Sub HyperLinkEditOnlinePaymentHelp_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles HyperLinkEditOnlinePaymentHelp.OpenLink
        ' The site is first opened with the shell's default handler for the address.
        Try
            Process.Start(msgOnlinePayWebsite)
        Catch ex As Exception
            Try
                ' If the first attempt fails, the program tries Internet Explorer under the
                ' ProgramFiles path.
                Process.Start(Environment.GetEnvironmentVariable("ProgramFiles") + "\Internet Explorer\iexplore.exe", msgOnlinePayWebsite)
            Catch ey As Exception
                ' Only when both attempts fail does a message box show the second error and the
                ' ProgramFiles path that was tried.
                MessageBox.Show(String.Format(msgErrorInOpenBrowser, ey.Message, txtBtnNo, Environment.GetEnvironmentVariable("ProgramFiles")))
            End Try
        End Try
    End Sub

    Private Sub tsCheckNewerVersion_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsCheckNewerVersion.Toggled
        ' Turning checking back on only re-enables the auto-download switch. It does not restore
        ' that switch's earlier state.
        If tsCheckNewerVersion.IsOn Then
            lciAutoDownload.Enabled = True
        Else
            ' The download switch is forced off before it is disabled. Otherwise a disabled "on"
            ' value would still be saved by btnSave_Click.
            tsDownloadNewerVersion.IsOn = False
            lciAutoDownload.Enabled = False
        End If
    End Sub

    Private Sub cmbCloudServer_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbCloudServer.ButtonClick
        ' Only the Redo button clears credentials. Other buttons on the combo fall through
        ' untouched.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Redo Then
            ' Index 0 clears DropBoxToken and SpecificFolder, and index 1 clears GoogleFolderId
            ' and GoogleRefreshToken. Any other index does nothing.
            Select Case cmbCloudServer.SelectedIndex
                Case 0
                    ' if there is any name
                    If GetLocalSettingValue(SpecificFolder, "") <> "" Then
                        ' The default button is the third one (Cancel), so pressing Enter keeps
                        ' the credentials. Only an explicit Yes clears them, while No and Cancel
                        ' both leave them.
                        If XtraMessageBox.Show(msgAreYouSureRemoveDefaultCloudServer, txtAttention, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                            SetLocalSettingValue(DropBoxToken, "")
                            SetLocalSettingValue(SpecificFolder, "")
                        End If
                    End If
                Case 1
                    ' if there is any name
                    If GetLocalSettingValue(GoogleRefreshToken, "") <> "" Then
                        If XtraMessageBox.Show(msgAreYouSureRemoveDefaultCloudServer, txtAttention, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                            SetLocalSettingValue(GoogleFolderId, "")
                            SetLocalSettingValue(GoogleRefreshToken, "")
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub cmbPOSCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPOSCompany.SelectedIndexChanged
        ' The cases match on the company's EditValue, not on its position in the list. Values
        ' outside 1–12, or no value at all, leave the speed and the lciIranKish item unchanged.
        Select Case cmbPOSCompany.EditValue
            Case 1
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                ' Value 1 selects 4800 bps. Values 3 and 4 select 2400 bps, and the other listed
                ' values select 9600 bps. SelectedItem must match an item text in cmbPOSSpeed
                ' exactly.
                cmbPOSSpeed.SelectedItem = "4800 bps"
            Case 2
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 3
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "2400 bps"
            Case 4
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "2400 bps"
            Case 5
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 6
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 7
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 8
                ' Value 8 is the only company that shows lciIranKish. Every other listed case
                ' hides it.
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 9
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 10
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 11
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
            Case 12
                lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                cmbPOSSpeed.SelectedItem = "9600 bps"
        End Select
    End Sub

    Private Sub rdgrpPOSConnectionType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpPOSConnectionType.SelectedIndexChanged
        ' BAN mode lets the user choose the company and shows the BAN port, speed and cancel-wait
        ' items, while hiding the COM port.
        If rdgrpPOSConnectionType.SelectedIndex = 0 Then ' BAN
            cmbPOSCompany.ReadOnly = False
            lciPOSBANPort.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciPOSSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciCOMPort.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciPOSBANCancelWait.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            ' Serial mode forces company value 3 before locking the combo, so the company stored
            ' by btnSave_Click is fixed at 3. Switching back to BAN unlocks the combo but keeps
            ' that value.
            cmbPOSCompany.EditValue = 3
            cmbPOSCompany.ReadOnly = True
            ' Speed and BAN port are hidden in serial mode. btnSave_Click still writes the speed
            ' text, but it reads the COM port instead of the BAN port.
            lciPOSBANPort.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciPOSSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciCOMPort.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciPOSBANCancelWait.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

End Class
