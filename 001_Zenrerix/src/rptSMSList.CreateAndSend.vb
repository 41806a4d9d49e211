' Builds a list of SMS messages, one per person tied to a unit, and manages the controls that feed
' that list. btnCreateSMSList_Click reads the filter controls and gets matching records from
' Core.Access.Reporting.GetPersonUnitInfoforMessaging for the role chosen in cmbNameOf. It fills
' each record's values into the template text from memoSMSTemplate and adds one row per record to
' DataSet1.Tables(1), which grdviewSMSList displays. The template is loaded by
' slueMessageTemplates_EditValueChanged, which can lock the text when a pattern code exists and
' shows the two date pickers whose text fills the date placeholders. The send, export, URL and
' single-message buttons only call AccessDBFunctions.ShowMessageOfDemoVersion.
Imports DevExpress.XtraEditors
Imports System.Web
Partial Public Class rptSMSList
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Members"

    ''' <summary>
    ''' While True, cmbSendMethod_SelectedIndexChanged neither writes the send-method setting nor
    ''' reloads A.l.LastReadSettings, but it still updates the URL buttons. Like any Boolean field,
    ''' it starts as False.
    ''' </summary>
    Private mblnUnderLoading As Boolean

#End Region


    ''' <summary>
    ''' Collects every filter into locals, fetches matching records for the selected person role,
    ''' and rebuilds the SMS grid. Any exception in the fetch or the fill loop is shown in a message
    ''' box, and no exception leaves this handler.
    ''' </summary>
    Private Sub btnCreateSMSList_Click(sender As Object, e As EventArgs) Handles btnCreateSMSList.Click
        ' The wait dialog is hidden in the Catch and closed after the Try block, so it is closed
        ' whether the build succeeds or fails.
        Dim frmWait = New DevExpress.Utils.WaitDialogForm(A.i.hh(51847), A.i.hh(46922))
        Try
            Dim tmList As List(Of Core.UnitInfoforReport) = Nothing
            ' An unchecked threshold stays at -1, and -1 is what the reporting call receives for
            ' that argument. The same holds for omraniDues and otherDues below.
            Dim maxDues As Integer = -1
            If chkMoreThanMonthlyCharge.Checked Then
                ' CInt rounds a fractional spin value to the nearest integer and sends halves to
                ' the even neighbour, so 2.5 is sent as 2.
                maxDues = CInt(spnMoreThanJariDues.EditValue)
            End If
            Dim omraniDues As Integer = -1
            If chkMoreThanOmraniDues.Checked Then
                omraniDues = CInt(spnMoreThanOmraniDues.EditValue)
            End If
            Dim otherDues As Integer = -1
            If chkMoreThanOtherDues.Checked Then
                otherDues = CInt(spnMoreThanOtherDues.EditValue)
            End If
            ' The lower bound is an Integer while the upper bound is a Double. CInt therefore
            ' rounds the lower amount first: 1500.5 is sent as 1500 and 1501.5 as 1502. Unchecked,
            ' the bounds are 0 and Double.MaxValue.
            Dim minAmount As Integer = 0
            If chkMoreThanDuesAmount.Checked Then
                minAmount = CInt(txtMoreThanDuesAmount.EditValue)
            End If
            Dim maxAmount As Double = Double.MaxValue
            If chkLessThanDuesAmount.Checked Then
                maxAmount = CDbl(txtLessThanDuesAmount.EditValue)
            End If
            ' An unchecked date box leaves its string empty, and the empty string is what the
            ' reporting call receives. The picker's text is passed as it stands, without being
            ' parsed here.
            Dim strFromDate As String = ""
            If chkFromDate.Checked Then strFromDate = PersianDatePickerFromDate.PersianText.Text
            Dim strEndDate As String = ""
            If chkUntilDate.Checked Then strEndDate = PersianDatePickerEndDate.PersianText.Text
            ' The selected dues types and kinds are passed to the fetch whether or not
            ' chkOnlyWithDebit is checked. Only the enabled state of their layout group follows
            ' that box.
            Dim dSel As MultiDuesKindSelectedItems
            dSel = MultiDuesKindSelector1.GetSelectedItems()
            ' The six combo indexes map in order to Tenant, Owner, Representative,
            ' BuildingContractor, TenantsAssociationMember and Warden, so the item order in
            ' cmbNameOf must match. Any other index leaves tmList Nothing, so tmList.Count in the
            ' loop throws and the Catch shows the error.
            Select Case cmbNameOf.SelectedIndex
                Case 0
                    ' The six calls differ only in the PersonType argument. Unit status comes from
                    ' cmbUnits, and the group filter comes from GroupSelector1.
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.Tenant,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))

                Case 1
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.Owner,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))

                Case 2
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.Representative,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))

                Case 3
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.BuildingContractor,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))
                Case 4
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.TenantsAssociationMember,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))
                Case 5
                    tmList = Zenrerix.Core.Access.Reporting.GetPersonUnitInfoforMessaging(CType(cmbUnits.EditValue, Core.UnitStatus),
                                                                                   Core.PersonType.Warden,
                                                                                   GroupSelector1.EditValue,
                                                                                   dSel.SelectedDuesTypes,
                                                                                   dSel.SelectedDuesKinds,
                                                                                   A.l.Connection.ConnectionString,
                                                                                   chkOnlyWithDebit.Checked,
                                                                                   strFromDate,
                                                                                   strEndDate,
                                                                                   maxDues,
                                                                                   omraniDues,
                                                                                   otherDues,
                                                                                   minAmount,
                                                                                   maxAmount,
                                                                                   A.i.hh(24693), A.i.hh(1964))

            End Select

            ' From here each record becomes one grid row holding the person ID, the total dues,
            ' the trimmed mobile number, the filled message text and a combined parameter string.
            Dim dr As DataRow
            Dim strMessageText As String
            Dim strP As String
            Dim strPVal As String
            Dim strNum As String
            Dim numbers As Integer
            ' The table is emptied first, so each click replaces the previous list instead of
            ' adding to it.
            DataSet1.Tables(1).Clear()
            ' An empty result adds no rows, but the grid is still fitted and the Send and Export
            ' buttons are still enabled.
            For i = 0 To tmList.Count - 1
                ' numbers counts the placeholders found so far for this record. It gives each
                ' parameter its index and decides when a separator is needed, so it must restart
                ' at zero for every record.
                numbers = 0

                dr = DataSet1.Tables(1).NewRow
                dr(A.i.hh(47679)) = tmList(i).PersonID
                dr(A.i.hh(165009)) = tmList(i).AllDuesAmount

                strNum = tmList(i).MobileNumber.Trim
                dr(A.i.hh(85997)) = strNum

                ' Each record starts again from the unchanged template text. Substitutions made
                ' for one record therefore never carry over to the next.
                strMessageText = memoSMSTemplate.Text
                strP = ""
                strPVal = ""

                ' Each block below follows the same pattern. If its placeholder occurs in the
                ' text, numbers goes up by one. A numbered name is added to strP, and the same
                ' number with the HTML-encoded value is added to strPVal. The placeholder is then
                ' replaced in the message by the raw, unencoded value. The first block needs no
                ' separator because it can only ever be number 1.
                If strMessageText.IndexOf(A.i.hh(164060)) > -1 Then
                    numbers = numbers + 1
                    strP = A.i.hh(201282) & numbers & A.i.hh(201285)
                    strPVal = A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).UnitName)
                    strMessageText = strMessageText.Replace(A.i.hh(164060), tmList(i).UnitName)
                End If
                ' From the second found placeholder on, the separator A.i.hh(201310) goes before
                ' each new entry, in both strings. Numbers follow the fixed order of these blocks,
                ' not the order in the template. For example, a template with the person-name and
                ' unit-name placeholders gets unit name as 1 and person name as 2, whichever comes
                ' first in the text.
                If strMessageText.IndexOf(A.i.hh(177482)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201313)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).GroupName)
                    strMessageText = strMessageText.Replace(A.i.hh(177482), tmList(i).GroupName)
                End If
                ' Each check runs on the text as already changed by the earlier blocks, not on the
                ' original template.
                If strMessageText.IndexOf(A.i.hh(164784)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201334)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).PersonName)
                    strMessageText = strMessageText.Replace(A.i.hh(164784), tmList(i).PersonName)
                End If
                ' The four amount placeholders use the same format string A.i.hh(34689). The
                ' encoded parameter value and the text in the message therefore show the same
                ' number.
                If strMessageText.IndexOf(A.i.hh(177845)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201357)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).AllDuesAmount.ToString(A.i.hh(34689)))
                    strMessageText = strMessageText.Replace(A.i.hh(177845), tmList(i).AllDuesAmount.ToString(A.i.hh(34689)))
                End If
                If strMessageText.IndexOf(A.i.hh(177880)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201386)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).JariDuesAmount.ToString(A.i.hh(34689)))
                    strMessageText = strMessageText.Replace(A.i.hh(177880), tmList(i).JariDuesAmount.ToString(A.i.hh(34689)))
                End If
                If strMessageText.IndexOf(A.i.hh(177950)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201417)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).OmraniDuesAmount.ToString(A.i.hh(34689)))
                    strMessageText = strMessageText.Replace(A.i.hh(177950), tmList(i).OmraniDuesAmount.ToString(A.i.hh(34689)))
                End If
                If strMessageText.IndexOf(A.i.hh(178028)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201452)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).OtherDuesAmount.ToString(A.i.hh(34689)))
                    strMessageText = strMessageText.Replace(A.i.hh(178028), tmList(i).OtherDuesAmount.ToString(A.i.hh(34689)))
                End If
                If strMessageText.IndexOf(A.i.hh(177432)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201485)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).PersonCredit.ToString(A.i.hh(34689)))
                    strMessageText = strMessageText.Replace(A.i.hh(177432), tmList(i).PersonCredit.ToString(A.i.hh(34689)))
                End If
                ' The list placeholders insert the record's list strings as they are, with no
                ' formatting applied.
                If strMessageText.IndexOf(A.i.hh(177503)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201512)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).AllDuesList)
                    strMessageText = strMessageText.Replace(A.i.hh(177503), tmList(i).AllDuesList)
                End If

                If strMessageText.IndexOf(A.i.hh(177565)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201537)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).JariDuesList)
                    strMessageText = strMessageText.Replace(A.i.hh(177565), tmList(i).JariDuesList)
                End If
                If strMessageText.IndexOf(A.i.hh(177655)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201564)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).OmraniDuesList)
                    strMessageText = strMessageText.Replace(A.i.hh(177655), tmList(i).OmraniDuesList)
                End If
                If strMessageText.IndexOf(A.i.hh(177753)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201595)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(tmList(i).OtherDuesList)
                    strMessageText = strMessageText.Replace(A.i.hh(177753), tmList(i).OtherDuesList)
                End If
                ' The two date placeholders take the text of PersianDatePicker1 and
                ' PersianDatePicker2, so every record gets the same dates.
                ' slueMessageTemplates_EditValueChanged shows these pickers only when the loaded
                ' template contains the same placeholders.
                If strMessageText.IndexOf(A.i.hh(178098)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201624)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(PersianDatePicker1.PersianText.Text)
                    strMessageText = strMessageText.Replace(A.i.hh(178098), PersianDatePicker1.PersianText.Text)
                End If
                If strMessageText.IndexOf(A.i.hh(178126)) > -1 Then
                    numbers = numbers + 1
                    If numbers > 1 Then
                        strP = strP & A.i.hh(201310)
                        strPVal = strPVal & A.i.hh(201310)
                    End If
                    strP = strP & A.i.hh(201282) & numbers & A.i.hh(201637)
                    strPVal = strPVal & A.i.hh(201304) & numbers & A.i.hh(201307) & HttpUtility.HtmlEncode(PersianDatePicker2.PersianText.Text)
                    strMessageText = strMessageText.Replace(A.i.hh(178126), PersianDatePicker2.PersianText.Text)
                End If
                ' Every Replace call replaces all occurrences, so a placeholder that appears twice
                ' is filled twice but counted once.
                dr(A.i.hh(31520)) = strMessageText
                ' Names and values are joined by the same separator used between entries. With no
                ' placeholders found, both strings are empty and the column holds only that
                ' separator.
                dr(A.i.hh(199613)) = strP & A.i.hh(201310) & strPVal

                DataSet1.Tables(1).Rows.Add(dr)
            Next
            ' All rows start selected, and the Select All and Deselect All buttons below change
            ' that selection.
            Me.grdviewSMSList.BestFitColumns()
            Me.grdviewSMSList.SelectAll()

            Me.btnSend.Enabled = True
            Me.btnExportToExcel.Enabled = True
        Catch ex As Exception
            frmWait.Hide()
            ' String.Format fills the A.i.hh(1811) pattern with A.i.hh(1922) and the exception
            ' message.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        frmWait.Close()
    End Sub ' btnCreateSMSList_Click
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnExportToExcel_Click(sender As Object, e As EventArgs) Handles btnExportToExcel.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub cmbNameOf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNameOf.SelectedIndexChanged
        ' The person ID column caption is rebuilt from a fixed prefix and the chosen role's text,
        ' so the header follows the role currently picked.
        Me.colPersonID.Caption = A.i.hh(201650) & cmbNameOf.SelectedItem
    End Sub

    Private Sub memoOneSMS_EditValueChanged(sender As Object, e As EventArgs) Handles memoOneSMS.EditValueChanged
        ' Shows the single-message length in characters, converted from Integer to the label's
        ' text. It counts characters, not the number of SMS parts.
        lblOneSMSLength.Text = memoOneSMS.Text.Length
    End Sub

    Private Sub btnSendOneSMS_Click(sender As Object, e As EventArgs) Handles btnSendOneSMS.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub


    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        Me.grdviewSMSList.SelectAll()
    End Sub

    Private Sub btnDeselectAll_Click(sender As Object, e As EventArgs) Handles btnDeselectAll.Click
        Me.grdviewSMSList.ClearSelection()
    End Sub

    ''' <summary>
    ''' Saves the chosen send method by its text, not its index, except while the form is loading.
    ''' It then reloads all settings into A.l.LastReadSettings so later reads see the value just saved.
    ''' </summary>
    Private Sub cmbSendMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSendMethod.SelectedIndexChanged
        ' While loading, the combo value set by the form is not written back, but the URL button
        ' state below still updates.
        If Not Me.mblnUnderLoading Then
            Zenrerix.Core.Access.Settings.SetSettingValue(A.i.hh(159447), Me.cmbSendMethod.Text, A.k.UserId, A.l.Connection.ConnectionString)
            ' The settings are read back after the write, so other code that reads
            ' A.l.LastReadSettings sees the new send method without a restart.
            A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If

        ' Only the first send method enables the two URL buttons. Any other index, including -1
        ' with nothing selected, disables both.
        If cmbSendMethod.SelectedIndex = 0 Then
            Me.btnGetURL.Enabled = True
            Me.btnGetURL1st.Enabled = True
        Else
            Me.btnGetURL.Enabled = False
            Me.btnGetURL1st.Enabled = False
        End If
    End Sub
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub chkOnlyWithDebit_CheckedChanged(sender As Object, e As EventArgs) Handles chkOnlyWithDebit.CheckedChanged
        ' The dues type and kind selection is editable only when the debit-only filter is on.
        ' Turning the filter off reloads the selector's kinds through LoadDuesKinds.
        lcgDuesSelection.Enabled = chkOnlyWithDebit.Checked
        If Not chkOnlyWithDebit.Checked Then MultiDuesKindSelector1.LoadDuesKinds()
    End Sub

    ''' <summary>
    ''' Button 0 of the combo opens the SMS settings dialog, and the Using block disposes it once
    ''' ShowDialog returns.
    ''' </summary>
    Private Sub cmbSendMethod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbSendMethod.ButtonClick
        If e.Button.Index = 0 Then
            Using frmSMSSettings = New mngSMSSettings()
                frmSMSSettings.ShowDialog()
            End Using

            ' After the dialog closes, only btnGetURL is set again from the selected index.
            ' btnGetURL1st keeps the state it had before.
            If cmbSendMethod.SelectedIndex = 0 Then
                Me.btnGetURL.Enabled = True
            Else
                Me.btnGetURL.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Ellipsis-kind button of the lookup opens the template manager. The template list is
    ''' reloaded whatever the dialog returned, so templates added, edited or removed there appear at
    ''' once.
    ''' </summary>
    Private Sub slueMessageTemplates_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueMessageTemplates.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            Using frmSMSTemplatesConfig = New mngSMSTemplates()
                Dim result = frmSMSTemplatesConfig.ShowDialog()
            End Using
            Call LoadTemplates()
        End If
    End Sub

    ''' <summary>
    ''' Binds the template lookup to the list from Core.Access.MessageTemplates.List. A failure is
    ''' thrown again as a plain Exception that keeps only the original message, not the original
    ''' type or stack trace.
    ''' </summary>
    Private Sub LoadTemplates()
        Try
            Dim dtblTemplates = Zenrerix.Core.Access.MessageTemplates.List(A.l.Connection.ConnectionString)
            slueMessageTemplates.Properties.DataSource = dtblTemplates
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the chosen template into the message box, then sets the read-only state and the
    ''' pattern-code and date fields from that text. A null edit value changes nothing.
    ''' </summary>
    Private Sub slueMessageTemplates_EditValueChanged(sender As Object, e As EventArgs) Handles slueMessageTemplates.EditValueChanged
        Try
            If Not IsNothing(slueMessageTemplates.EditValue) Then

                ' A non-empty message box needs confirmation. Any answer other than Yes, including
                ' the default Cancel, returns here. The lookup keeps its new value, but the text,
                ' pattern code and field visibility stay as they were.
                If memoSMSTemplate.Text.Length > 0 Then
                    If DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(201659), A.i.hh(201738), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> System.Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If
                ' The lookup's edit value is used as an integer template ID, both here and for the
                ' pattern code.
                memoSMSTemplate.Text = Zenrerix.Core.Access.MessageTemplates.GetText(CInt(slueMessageTemplates.EditValue), A.l.Connection.ConnectionString)


                Dim strPatternCode As String = Zenrerix.Core.Access.MessageTemplates.GetPatternCode(CInt(slueMessageTemplates.EditValue), A.l.Connection.ConnectionString)
                Me.txtPatternCode.Text = strPatternCode
                ' A template with a pattern code locks the text against editing and shows the
                ' pattern code field. An empty code unlocks the text and hides the field.
                If strPatternCode <> "" Then
                    Me.memoSMSTemplate.ReadOnly = True
                    lciPatternCode.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    Me.memoSMSTemplate.ReadOnly = False
                    lciPatternCode.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If


                ' Each date picker is shown only if its placeholder occurs in the loaded text.
                ' These are the same tokens that btnCreateSMSList_Click replaces with the pickers'
                ' text.
                If Me.memoSMSTemplate.Text.IndexOf(A.i.hh(178098)) > -1 Then
                    lciDate1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    lciDate1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
                If Me.memoSMSTemplate.Text.IndexOf(A.i.hh(178126)) > -1 Then
                    lciDate2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    lciDate2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
            End If
        Catch ex As Exception
            Dim res = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnGetURL_Click(sender As Object, e As EventArgs) Handles btnGetURL.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnGetURL1st_Click(sender As Object, e As EventArgs) Handles btnGetURL1st.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    ''' <summary>
    ''' Each check box below enables only its own layout item. btnCreateSMSList_Click reads the
    ''' checked state, not this enabled state, to decide whether a filter applies.
    ''' </summary>
    Private Sub chkFromDate_CheckedChanged(sender As Object, e As EventArgs) Handles chkFromDate.CheckedChanged
        lciFromDate.Enabled = chkFromDate.Checked
    End Sub

    Private Sub chkUntilDate_CheckedChanged(sender As Object, e As EventArgs) Handles chkUntilDate.CheckedChanged
        lciEndDate.Enabled = chkUntilDate.Checked
    End Sub

    ''' <summary>
    ''' This box controls the threshold that is read into maxDues.
    ''' </summary>
    Private Sub chkMoreThanMonthlyCharge_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanMonthlyCharge.CheckedChanged
        lciMoreThanMonthlyCharge.Enabled = chkMoreThanMonthlyCharge.Checked
    End Sub

    Private Sub chkMoreThanOmraniDues_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanOmraniDues.CheckedChanged
        lciMoreThanOmraniDues.Enabled = chkMoreThanOmraniDues.Checked
    End Sub

    Private Sub chkMoreThanOtherDues_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanOtherDues.CheckedChanged
        lciMoreThanOtherDues.Enabled = chkMoreThanOtherDues.Checked
    End Sub

    Private Sub chkMoreThanDuesAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanDuesAmount.CheckedChanged
        lciMoreThanDuesAmount.Enabled = chkMoreThanDuesAmount.Checked
    End Sub

    ''' <summary>
    ''' This box gates the upper amount bound. When it is unchecked, the list uses Double.MaxValue.
    ''' </summary>
    Private Sub chkLessThanDuesAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkLessThanDuesAmount.CheckedChanged
        lciLessThanDuesAmount.Enabled = chkLessThanDuesAmount.Checked
    End Sub
End Class
