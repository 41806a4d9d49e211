' Wires the main form's ribbon buttons, skin gallery and Ctrl+Shift keyboard shortcuts to the
' application's dialogs, reports and web links. Most handlers follow one pattern. They create a
' form, read a saved "width-dash-height" string from the current user's registry under a value
' name built from the form's Name, apply that size, show the form modally and then dispose of it.
' Several handlers then refresh state that lives on the main form, through _initializeCheques,
' ShowCharts, loadPersonSelector or a rebuild of cmbAccounts, so the main screen shows what the
' dialog changed. BarBtnExit closes the shared ConnAcc connection before closing the form.
Imports DevExpress.BarsDemo
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.LookAndFeel
Imports Microsoft.Win32
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Printing
Imports Zenrerix.Core.Access
Imports DevExpress.XtraPrinting
Imports System.Diagnostics
Imports Persia
Imports Zenrerix.DALAccess
Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Menus Mng"
    ''' <summary>
    ''' The dialog is created in a Using block so it is disposed when the block ends. A form shown
    ''' with ShowDialog is only hidden when it closes, not disposed.
    ''' </summary>
    Private Sub btnZaribTabaghat_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZaribTabaghat.ItemClick
        Using frm As New mngZaribTabaghat
            frm.ShowDialog()
        End Using
    End Sub
    Private Sub btnAppSetting_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAppSetting.ItemClick
        Using frm As New mngSetting
            frm.ShowDialog()

        End Using
    End Sub
    ''' <summary>
    ''' The help window is opened modeless with Show, so this handler returns at once and the main
    ''' form stays usable while help is open. WinForms disposes a modeless form itself when it
    ''' closes.
    ''' </summary>
    Private Sub btnStepByStepHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStepByStepHelp.ItemClick
        Dim frmHelp As New Zenrerix.hlpHelp()
        frmHelp.Show()
    End Sub
    Private Sub btnAboat_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAboat.ItemClick
        Using frm As New Zenrerix.hlpAbout
            frm.ShowDialog()
        End Using
    End Sub
    Private Sub btnQuickHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuickHelp.ItemClick
        Using frm As New hlpQuickHelp()
            frm.ShowDialog()

        End Using
    End Sub
    ''' <summary>
    ''' This is the first use of the size-restore pattern that most handlers below repeat. Read,
    ''' apply and show must happen in that order, because the size has to be set before ShowDialog
    ''' displays the form.
    ''' </summary>
    Private Sub btnMahianehBedehiVahedha_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMahianehBedehiVahedha.ItemClick
        Using frm As New Zenrerix.rptBedehiVahedha
            Dim settings As String
            ' CreateSubKey opens the per-user key named after the company and product and creates
            ' it if it is absent. GetValue therefore always runs on a valid key. The value name is
            ' ProductName, then "-Form-", then the form's Name, then "-Settings", so each form
            ' class has its own entry.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                ' When the value does not exist, GetValue returns Nothing and CStr keeps Nothing.
                ' VB string comparison treats Nothing as equal to "", so the block below is
                ' skipped and the form keeps its designer size.
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                ' WindowState is set to Normal first because a maximized or minimized form does
                ' not take the Width and Height assigned next.
                frm.WindowState = FormWindowState.Normal
                ' The stored text is split at its first dash. For example, "900-650" gives IndexOf
                ' 3, so Width = CInt("900") and Height = CInt("650"). A value with no dash gives
                ' IndexOf -1, and Substring(0, -1) then throws. A non-numeric part makes CInt
                ' throw. The stored text must therefore keep the width-dash-height form.
                frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            frm.ShowDialog()

        End Using
    End Sub
    Private Sub btnMaliMojtama_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaliMojtama.ItemClick

        ' The report window restores its size the same way and is disposed by Using. The value
        ' name comes from rpt.Name, the same as for dialog forms.
        Using rpt As New Zenrerix.rptTarazMali
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & rpt.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                rpt.WindowState = FormWindowState.Normal
                rpt.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                rpt.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            rpt.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The clicked item's caption serves two purposes. It is the skin name passed to SetSkinStyle
    ''' and the value stored under "OfficeSkin", so gallery captions have to match skin names that
    ''' UserLookAndFeel knows. The skin is applied first and saved second, so the persisted value is
    ''' the skin just shown.
    ''' </summary>
    Private Sub rgbiSkins_GalleryItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles rgbiSkins.GalleryItemClick
        UserLookAndFeel.Default.SetSkinStyle(e.Item.Caption)
        Zenrerix.Core.SaveUISetting("OfficeSkin", e.Item.Caption)
    End Sub

#End Region
#Region "Tabs -MDIs"
    Private Sub btnQuick_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuick.ItemClick
        Using frm As New optDaryafteVajh
            frm.ShowDialog()
        End Using
        ' ShowCharts(True) runs only after the dialog has closed and been disposed. This lets the
        ' main form's charts be redrawn with whatever the dialog recorded.
        ShowCharts(True)
    End Sub
    Private Sub BtnGroups_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnGroups.ItemClick
        ' This handler, like BtnNotes, btnUserManagement, btnSystemStatus, btnSMSLog,
        ' btnSend2WebService, btnReportsSettings, btnChangePassword and btnDabirkhaneh, only calls
        ' AccessDBFunctions.ShowMessageOfDemoVersion and opens no form.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnAccounts_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAccounts.ItemClick
        Dim _Accounts As List(Of Account)
        Using frm As New mngAccounts()
            frm.ShowDialog()
        End Using
        ' The combo is rebuilt from the database after mngAccounts closes, so accounts added,
        ' renamed or removed there show up on the main form. Clearing it first prevents duplicate
        ' entries from earlier loads.
        cmbAccounts.Properties.Items.Clear()
        ' Accounts are read over the connection string of the shared ConnAcc connection. The False
        ' argument is passed through unchanged to GetAccounts.
        _Accounts = Core.Access.Accounts.GetAccounts(ConnAcc.ConnectionString, False)
        With cmbAccounts.Properties.Items
            ' The first entry has a single-space description and Value 0, which gives the combo an
            ' item that stands for no account. Account entries follow in the order GetAccounts
            ' returns them. For example, accounts with Ids 4 and 7 produce items with values 0, 4
            ' and 7.
            Dim _acc As New ImageComboBoxItem
            _acc.Description = " "
            _acc.Value = 0
            .Add(_acc)
            For i As Integer = 0 To _Accounts.Count - 1
                _acc = New ImageComboBoxItem
                _acc.Description = _Accounts(i).Name
                _acc.Value = _Accounts(i).Id
                cmbAccounts.Properties.Items.Add(_acc)
            Next
        End With
    End Sub
    Private Sub btnHazinehKind_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHazinehKind.ItemClick
        Using frm As New mngCostKinds
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            frm.ShowDialog()
        End Using

    End Sub
    Private Sub btnSMSList_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSMSList.ItemClick
        Using rpt As New Zenrerix.rptSMSList
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & rpt.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                rpt.WindowState = FormWindowState.Normal
                rpt.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                rpt.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            rpt.ShowDialog()
        End Using
    End Sub
    Private Sub btnRecChecks_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecChecks.ItemClick
        ' From here on, several forms are created without Using and disposed explicitly once
        ' ShowDialog returns. This gives the same lifetime as the Using blocks above.
        Dim frm As New optReceivedCheques
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' The cheque display on the main form is reloaded after the dialog is disposed, so changes
        ' made in the dialog appear at once. cmbAccounts_SelectedIndexChanged and the
        ' issued-cheque and account-transfer handlers call the same method.
        _initializeCheques()
    End Sub
    Private Sub btnAcountTransfer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAcountTransfer.ItemClick
        Dim frm As New optAccountTransfer
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' An account transfer also ends with _initializeCheques, the same refresh as the two
        ' cheque dialogs.
        _initializeCheques()
    End Sub
    Private Sub btnRecurringCosts_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecurringCosts.ItemClick
        Dim frm As New mngRecurringCosts
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        ' Nothing on the main form is refreshed after this dialog. The same holds for rptUnitRents
        ' and rptMoshakhkhasatVahedha below.
        frm.Dispose()
    End Sub
    Private Sub btnNotes_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotes.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnUnitRentStatus_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnitRentStatus.ItemClick
        Dim frm As New rptUnitRents
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub btnUserManagement_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUserManagement.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnHazineha_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHazineha.ItemClick
        Dim frm As New optHazineha
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' The charts are redrawn after this dialog closes, as after optDaryafteVajh.
        ShowCharts(True)
    End Sub
    Private Sub btnMoshakhkhasatVahedha_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMoshakhkhasatVahedha.ItemClick
        Dim frm As New rptMoshakhkhasatVahedha
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged

        ' Each change of the selected account reloads the cheque display, so that display follows
        ' the account chosen in cmbAccounts.
        _initializeCheques()
    End Sub
    Private Sub btnSystemStatus_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSystemStatus.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnIssuedCheque_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIssuedCheque.ItemClick
        Dim frm As New optIssuedCheques
        Dim settings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If settings <> "" And settings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
            frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        _initializeCheques()
    End Sub
    Private Sub btnInstagram_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInstagram.ItemClick
        Try
            ' Passing a web address to Process.Start lets the shell open it in the default
            ' browser. If that throws, for example when no handler is registered for http, the
            ' catch block starts Internet Explorer from the ProgramFiles folder with the same
            ' address. An exception from that second call is not caught here.
            Process.Start("http://www.instagram.com/")
        Catch _e As Exception
            Process.Start(Environment.GetEnvironmentVariable("ProgramFiles") & "\Internet Explorer\iexplore.exe", "http://www.instagram.com/")
        End Try
    End Sub
    Private Sub btnWebsite_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWebsite.ItemClick
        Try
            Process.Start("http://www.vendor.example/")
        Catch _e As Exception
            Process.Start(Environment.GetEnvironmentVariable("ProgramFiles") & "\Internet Explorer\iexplore.exe", "http://www.vendor.example/")
        End Try
    End Sub
    Private Sub btnemail_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnemail.ItemClick
        ' The mailto address is handed to the shell, which opens the default mail client. This
        ' call has no fallback, so an exception from Process.Start propagates out of the handler.
        Process.Start("mailto:info@vendor.example")
    End Sub
    Private Sub btnSMSSettings_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSMSSettings.ItemClick

        ' The SMS settings dialog gets no size restore. It is shown and then disposed explicitly.
        Dim frm As New mngSMSSettings
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub btnSMSLog_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSMSLog.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnCostsReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostsReport.ItemClick
        Using rpt As New Zenrerix.rptHazineh
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & rpt.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                rpt.WindowState = FormWindowState.Normal
                rpt.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                rpt.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            rpt.ShowDialog()
        End Using

    End Sub
    Private Sub btnCostChart_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostChart.ItemClick
        Using frm As New rpthazinehChart
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            frm.ShowDialog()
        End Using

    End Sub
    Private Sub btnCostPerUnits_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostPerUnits.ItemClick
        Using frm As New rptHazinehSahmeVahedha
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Each shortcut is tested separately for Ctrl plus Shift and one function key. A KeyDown event
    ''' carries a single KeyCode, so at most one of the blocks below runs per key press. Keys
    ''' without a matching block do nothing here.
    ''' </summary>
    Private Sub coreMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.F6 Then
            Dim frm As New mngAllSettings
            ' This reads a fixed value name ending in "mngSettings2-Settings" instead of one built
            ' from frm.Name, so it does not follow a rename of the mngAllSettings form.
            Dim settings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                settings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-mngSettings2-Settings"))
            End Using
            If settings <> "" And settings <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(settings.Substring(0, settings.IndexOf("-")))
                frm.Height = CInt(settings.Substring(settings.IndexOf("-") + 1))
            End If
            Dim _dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
            frm.Dispose()
        End If
        ' The dialogs opened by Ctrl+Shift+F7, F8 and F11 skip the registry size restore and
        ' always open at their designer size.
        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.F7 Then
            Dim frm As New optPaymentsCorrection
            Dim _dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
            frm.Dispose()
        End If
        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.F8 Then
            Dim frm As New toolsKBCorrect
            Dim _dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
            frm.Dispose()
        End If
        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.F10 Then
            Dim frm As New mngPeople
            Dim _mdiSettings As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
                _mdiSettings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
            End Using
            If _mdiSettings <> "" And _mdiSettings <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = CInt(_mdiSettings.Substring(0, _mdiSettings.IndexOf("-")))
                frm.Height = CInt(_mdiSettings.Substring(_mdiSettings.IndexOf("-") + 1))
            End If
            ' adminmode is set before ShowDialog so the people form opens in that mode. The
            ' ribbon's btnPeople handler opens the same form without setting it and reloads the
            ' person selector afterwards, which this shortcut does not do.
            frm.adminmode = True
            Dim _dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
            frm.Dispose()
        End If
        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.F11 Then
            Dim rpt As New mngAccountsSetTahator
            Dim _dr As System.Windows.Forms.DialogResult = rpt.ShowDialog()
            rpt.Dispose()
        End If
    End Sub
    Private Sub btnSend2WebService_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSend2WebService.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub
    Private Sub btnAboutBuildingExp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAboutBuildingExp.ItemClick
        Using frm As New Zenrerix.hlpLaw
            frm.ShowDialog()
        End Using
    End Sub
    Private Sub btnContractSamples_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContractSamples.ItemClick

        ' Opening the page falls back in two levels. The shell's default handler is tried first,
        ' then Internet Explorer from the ProgramFiles folder. If both fail, a message box shows
        ' the exception text, the executable path that was tried and a fixed instruction message,
        ' so this handler does not throw when no browser starts.
        Try
            Process.Start("http://samples.vendor.example")
        Catch _e As Exception
            Try
                Process.Start(Environment.GetEnvironmentVariable("ProgramFiles") & "\Internet Explorer\iexplore.exe", "http://samples.vendor.example")
            Catch ee As Exception
                MessageBox.Show(ee.Message & vbCrLf & _
                                Environment.GetEnvironmentVariable("ProgramFiles") & _
                                 "\Internet Explorer\iexplore.exe' " & _
                                 "مسیر اصلی برنامه اکسپلورر نادرست است. لطفا برنامه اینترنت اکس پلور را اجرا کرده پس از مشاهده صفحه وب سایت اینترنت اکسپلورر را از طریق نوار عنوان ناوبری کنید")
            End Try
        End Try

    End Sub
    Private Sub BarBtnExit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnExit.ItemClick
        Try
            ' The shared connection is closed only when it is open. Any exception while closing is
            ' ignored, so Me.Close below still runs.
            If ConnAcc.State = ConnectionState.Open Then ConnAcc.Close()
        Catch _e As Exception

        End Try
        ' Closing the main form goes through its normal closing events. The connection is already
        ' closed by then.
        Me.Close()
    End Sub
    Private Sub btnReportsSettings_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReportsSettings.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub
    Private Sub btnChangePassword_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangePassword.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnDabirkhaneh_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDabirkhaneh.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnPeople_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPeople.ItemClick

        ' The people dialog restores its saved size under a value name built from its own Name.
        ' Both this handler and the Ctrl+Shift+F10 shortcut read that same value.
        Dim frm As New mngPeople
        Dim _mdiSettings As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            _mdiSettings = CStr(key.GetValue(My.Application.Info.ProductName & "-" & "Form-" & frm.Name & "-Settings"))
        End Using
        If _mdiSettings <> "" And _mdiSettings <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = CInt(_mdiSettings.Substring(0, _mdiSettings.IndexOf("-")))
            frm.Height = CInt(_mdiSettings.Substring(_mdiSettings.IndexOf("-") + 1))
        End If
        frm.ShowDialog()
        frm.Dispose()
        ' loadPersonSelector runs after the dialog is disposed, so people added or edited there
        ' appear in the main form's person selector.
        loadPersonSelector()
    End Sub
#End Region
End Class
