' Edits a penalty profile in a dialog: an ID of 0 opens a blank form for a new profile, and any
' other ID loads that record into the controls. The load handler copies each stored field into a
' control, and the change handlers keep dependent layout items enabled or visible to match the
' radio groups, checkboxes and toggle. On save, range checks and the validation provider run
' first; then the control values are copied into a profile object that is either created or
' updated. OkClick carries the outcome of a save to the closing handler, which reports it through
' DialogResult.
Imports DevExpress.XtraEditors
Imports Zenrerix.Common

Public Class mngPenaltyProfileEdit

    ''' <summary>
    ''' Set only after a create or update call returns without an exception; FormClosing reads it to
    ''' decide the dialog result.
    ''' </summary>
    Dim OkClick As Boolean = False
    ''' <summary>
    ''' The caller sets this before showing the form. 0 means a new profile. After the first
    ''' successful create it holds the returned ID, so a second Save click updates that record
    ''' instead of inserting another.
    ''' </summary>
    Public PenaltyProfileID As Integer = 0

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FMPenaltyProfileEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' True for a new profile: the caption and button get new-record text, and all four
            ' range switches start unchecked.
            Dim FMode As Boolean = (Me.PenaltyProfileID = 0)

            If FMode Then
                Me.Text = "جدید"
                Me.btnSaveChanges.Text = "ثبت"
                Me.chkValidAmountFromOn.Checked = False
                Me.chkValidAmountToOn.Checked = False
                Me.chkValidDateFromOn.Checked = False
                Me.chkValidDateToOn.Checked = False
                Me.chkTotalDuesFromOn.Checked = False
                Me.chkTotalDuesToOn.Checked = False

            Else
                Dim PP = Core.Access.PenaltyProfiles.GetPenaltyProfile(Me.PenaltyProfileID, DBContext.ConnectionString)

                Me.txtTilte.Text = PP.Title
                Me.MemoExEditComment.Text = PP.Description
                Me.tsActive.IsOn = PP.Active

                Me.chkAfterSpecifiedDeadline.Checked = PP.AfterSpecifiedDeadline

                ' The stored flags map onto the penalty-until group as 1 = end of year, 2 = end of
                ' month, 3 = occurrence count and 0 = none of them. The first true flag wins, in
                ' that order, so a record with both year and month set shows as 1.
                If PP.MaxForEndOfYearOn = True Then
                    Me.rdgrpPenaltyUntil.SelectedIndex = 1
                ElseIf PP.MaxForEndOfMonthOn Then
                    Me.rdgrpPenaltyUntil.SelectedIndex = 2
                ElseIf PP.NumberOfOccurrenceOn Then
                    Me.rdgrpPenaltyUntil.SelectedIndex = 3
                Else
                    Me.rdgrpPenaltyUntil.SelectedIndex = 0
                End If

                Me.spnedtNumberOfOccurrence.EditValue = PP.NumberOfOccurrence
                Me.spnedtPaymentDeadlineDays.EditValue = PP.PaymentDeadlineDays

                If PP.PercentOn Then
                    Me.rdrgrpPenaltyKind.SelectedIndex = 0
                Else
                    Me.rdrgrpPenaltyKind.SelectedIndex = 1
                End If

                ' Any text other than these two values leaves the period group on whatever index
                ' it already had.
                If PP.MonthlyOrDaily = "Monthly" Then
                    Me.rdgrppMonthlyOrDaily.SelectedIndex = 0
                ElseIf PP.MonthlyOrDaily = "Daily" Then
                    Me.rdgrppMonthlyOrDaily.SelectedIndex = 1
                End If

                Me.txtAmount.Text = PP.Amount
                Me.spnedtPercent.EditValue = PP.Percent
                Me.chkNopenaltyForEmptyUnits.Checked = PP.NoPenaltyForEmptyUnits
                Me.chkOnlyForLastDue.Checked = PP.OnlyForLastDues
                Me.chkValidAmountFromOn.Checked = PP.ValidAmountFromOn
                Me.txtValidAmountFrom.Text = PP.ValidAmountFrom
                Me.chkValidAmountToOn.Checked = PP.ValidAmountToOn
                Me.txtValidAmountTo.Text = PP.ValidAmountTo
                Me.chkValidDateFromOn.Checked = PP.ValidDateFromOn
                Me.PersianDatePickerValidDateFrom.PersianText.Text = PP.ValidDateFrom
                Me.chkValidDateToOn.Checked = PP.ValidDateToOn
                Me.PersianDatePickerValidDateTo.PersianText.Text = PP.ValidDateTo
                Me.chkTotalDuesFromOn.Checked = PP.TotalDuesFromOn
                Me.txtTotalDuesFrom.Text = PP.TotalDuesFrom
                Me.chkTotalDuesToOn.Checked = PP.TotalDuesToOn
                Me.txtTotalDuesTo.Text = PP.TotalDuesTo
            End If

            ' When the MainApplication lookup equals MarketTahkim, this runs after both branches
            ' and overrides the loaded period. It forces Daily (index 1) and disables the Monthly
            ' item, so the user cannot choose Monthly.
            Dim IsMarketTahkim As Boolean = A.l.SettingValue("MainApplication") = "MarketTahkim"
            If IsMarketTahkim Then
                Me.rdgrppMonthlyOrDaily.SelectedIndex = 1
                Me.rdgrppMonthlyOrDaily.Properties.Items(0).Enabled = False
            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ERROR_EX, "بارگذاری اطلاعات پنجره ", ex.Message), My.Resources.ERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Enables the percent item for kind 0 and the amount item for kind 1, the same mapping that
    ''' rdrgrpPenaltyKind_SelectedIndexChanged applies.
    ''' </summary>
    Private Sub ChangingControls(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lciPercent.Enabled = Me.rdrgrpPenaltyKind.SelectedIndex = 0
        lciAmount.Enabled = Me.rdrgrpPenaltyKind.SelectedIndex = 1
    End Sub

    Private Sub tsActive_Toggled(sender As Object, e As EventArgs) Handles tsActive.Toggled
        If Me.tsActive.IsOn Then
            Me.lcgAllDuesPenalty.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.lcgAllDuesPenalty.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            If chkValidAmountFromOn.Checked And chkValidAmountToOn.Checked Then
                If Convert.ToDouble(Me.txtValidAmountFrom.Text) >= Convert.ToDouble(Me.txtValidAmountTo.Text) Then
                    XtraMessageBox.Show("مبلغ از باید کوچکتر از مبلغ تا باشد", My.Resources.WARNING_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            If chkTotalDuesFromOn.Checked And chkTotalDuesToOn.Checked Then
                If Convert.ToDouble(Me.txtTotalDuesFrom.Text) >= Convert.ToDouble(Me.txtTotalDuesTo.Text) Then
                    XtraMessageBox.Show("مبلغ از باید کوچکتر از مبلغ تا باشد", My.Resources.WARNING_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            ' The two Persian date texts are compared as strings, character by character, so equal
            ' text also fails this check.
            If chkValidDateFromOn.Checked And chkValidDateToOn.Checked Then
                Dim DateFrom = Me.PersianDatePickerValidDateFrom.PersianText.Text
                Dim DateTo = Me.PersianDatePickerValidDateTo.PersianText.Text

                If Not (DateFrom < DateTo) Then
                    XtraMessageBox.Show("تاریخ از باید کوچکتر از تاریخ تا باشد", My.Resources.WARNING_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            ' These range checks come before the provider's rules, so a range error is shown even
            ' when other fields are also invalid.
            If (Me.DxValidationProvider1.Validate()) Then

                Dim PP As Core.Access.PenaltyProfile
                If Me.PenaltyProfileID = 0 Then
                    PP = New Core.Access.PenaltyProfile
                Else
                    ' When editing, the stored record is loaded again and its fields are
                    ' overwritten here, so the update call receives that loaded object.
                    PP = Core.Access.PenaltyProfiles.GetPenaltyProfile(Me.PenaltyProfileID, DBContext.ConnectionString)
                End If

                PP.Title = Me.txtTilte.Text
                PP.Description = Me.MemoExEditComment.Text
                PP.Active = Me.tsActive.IsOn
                PP.AfterSpecifiedDeadline = Me.chkAfterSpecifiedDeadline.Checked
                If Me.rdgrppMonthlyOrDaily.SelectedIndex = 0 Then
                    PP.MonthlyOrDaily = "Monthly"
                Else
                    PP.MonthlyOrDaily = "Daily"
                End If

                ' The switch sets at most one of the three limit flags. Index 0 clears all three,
                ' which is the same mapping the load handler reads back.
                Select Case Me.rdgrpPenaltyUntil.SelectedIndex
                    Case 0
                        PP.MaxForEndOfYearOn = False

                        PP.MaxForEndOfMonthOn = False

                        PP.NumberOfOccurrenceOn = False

                    Case 1
                        PP.MaxForEndOfYearOn = True

                        PP.MaxForEndOfMonthOn = False

                        PP.NumberOfOccurrenceOn = False

                    Case 2
                        PP.MaxForEndOfYearOn = False

                        PP.MaxForEndOfMonthOn = True

                        PP.NumberOfOccurrenceOn = False

                    Case 3
                        PP.MaxForEndOfYearOn = False

                        PP.MaxForEndOfMonthOn = False

                        PP.NumberOfOccurrenceOn = True

                End Select

                ' CShort raises an overflow exception if a spin value falls outside the Short
                ' range, and the Catch below shows it.
                PP.NumberOfOccurrence = CShort(Me.spnedtNumberOfOccurrence.EditValue)
                PP.PaymentDeadlineDays = CShort(Me.spnedtPaymentDeadlineDays.EditValue)


                If Me.rdrgrpPenaltyKind.SelectedIndex = 0 Then
                    PP.AmountOn = False
                    PP.PercentOn = True
                Else
                    PP.AmountOn = True
                    PP.PercentOn = False
                End If

                ' Every value is converted and saved whatever the penalty kind or range switches
                ' say; an empty amount or range box counts as 0.
                PP.Amount = If(Me.txtAmount.Text = "", 0, CDbl(Me.txtAmount.Text))
                PP.Percent = CSng(Me.spnedtPercent.EditValue)
                PP.NoPenaltyForEmptyUnits = CBool(Me.chkNopenaltyForEmptyUnits.Checked)
                PP.OnlyForLastDues = CBool(Me.chkOnlyForLastDue.Checked)
                PP.ValidAmountFromOn = CBool(Me.chkValidAmountFromOn.Checked)
                PP.ValidAmountFrom = If(Me.txtValidAmountFrom.Text = "", 0, CDbl(Me.txtValidAmountFrom.Text))
                PP.ValidAmountToOn = CBool(Me.chkValidAmountToOn.Checked)
                PP.ValidAmountTo = If(Me.txtValidAmountTo.Text = "", 0, CDbl(Me.txtValidAmountTo.Text))
                PP.ValidDateFromOn = CBool(Me.chkValidDateFromOn.Checked)
                PP.ValidDateFrom = Me.PersianDatePickerValidDateFrom.PersianText.Text
                PP.ValidDateToOn = CBool(Me.chkValidDateToOn.Checked)
                PP.ValidDateTo = Me.PersianDatePickerValidDateTo.PersianText.Text
                PP.TotalDuesFromOn = CBool(Me.chkTotalDuesFromOn.Checked)
                PP.TotalDuesFrom = If(Me.txtTotalDuesFrom.Text = "", 0, CDbl(Me.txtTotalDuesFrom.Text))
                PP.TotalDuesToOn = CBool(Me.chkTotalDuesToOn.Checked)
                PP.TotalDuesTo = If(Me.txtTotalDuesTo.Text = "", 0, CDbl(Me.txtTotalDuesTo.Text))

                ' For a new profile, a result above -1 from GetSamePenaltyProfile is shown to the
                ' user as the code of a matching profile. Only Yes continues; No, Cancel (the
                ' default button) or closing the box leaves without saving.
                If (Me.PenaltyProfileID = 0) Then
                    Dim res = Core.Access.PenaltyProfiles.GetSamePenaltyProfile(PP, DBContext.ConnectionString)
                    If res > -1 Then
                        If XtraMessageBox.Show("پروفایل جریمه مشابهی با کد " & res & " در سیستم موجود است." & vbCrLf & "آیا عملیات ثبت انجام  شود؟", My.Resources.CONFIRMATION_TITLE, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If
                    End If
                    Me.PenaltyProfileID = Core.Access.PenaltyProfiles.CreatePenaltyProfile(PP, A.k.UserId, DBContext.ConnectionString)
                Else
                    Core.Access.PenaltyProfiles.UpdatePenaltyProfile(PP, A.k.UserId, DBContext.ConnectionString)
                End If

                ' The form stays open after a save; only the flyout panel is shown.
                Me.FlyoutPanel1.ShowPopup()

                OkClick = True

            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ERROR_EX, "بارگذاری اطلاعات پنجره ", ex.Message), My.Resources.ERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub FMPenaltyProfileEdit_FormClosing(sender As Object, e As Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If no save succeeded, DialogResult is left unchanged, so the caller can tell whether
        ' anything was written.
        If OkClick Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub

    ''' <summary>
    ''' Each range checkbox enables or disables its own layout item, so the matching box is editable
    ''' only while its end of the range is on.
    ''' </summary>
    Private Sub chkValidAmountFromOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkValidAmountFromOn.CheckedChanged
        Me.lciValidAmountFromOn.Enabled = Me.chkValidAmountFromOn.Checked
    End Sub

    Private Sub chkValidAmountToOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkValidAmountToOn.CheckedChanged
        Me.lciValidAmountToOn.Enabled = Me.chkValidAmountToOn.Checked
    End Sub

    Private Sub chkValidDateFromOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkValidDateFromOn.CheckedChanged
        Me.lciValidDateFromOn.Enabled = Me.chkValidDateFromOn.Checked
    End Sub

    Private Sub chkValidDateToOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkValidDateToOn.CheckedChanged
        Me.lciValidDateToOn.Enabled = Me.chkValidDateToOn.Checked
    End Sub

    ''' <summary>
    ''' Both occurrence-count items can be edited only when the occurrence-count option (index 3) is
    ''' selected.
    ''' </summary>
    Private Sub rdgrpPenaltyUntil_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpPenaltyUntil.SelectedIndexChanged
        Me.lciNumberOfOccurrence1.Enabled = Me.rdgrpPenaltyUntil.SelectedIndex = 3
        Me.lciAllDuesNumberOfOccurrence2.Enabled = Me.rdgrpPenaltyUntil.SelectedIndex = 3
    End Sub

    Private Sub rdrgrpPenaltyKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpPenaltyKind.SelectedIndexChanged
        Select Case Me.rdrgrpPenaltyKind.SelectedIndex
            Case 0
                Me.lciPercent.Enabled = True
                Me.lciAmount.Enabled = False

            Case 1
                Me.lciPercent.Enabled = False
                Me.lciAmount.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Choosing Monthly disables the end-of-month option (item 2) and resets the until choice to 0.
    ''' Because it resets to 0 rather than only when item 2 was selected, an end-of-year or
    ''' occurrence-count choice is cleared as well. Choosing Daily re-enables item 2 but leaves the
    ''' current selection as it is.
    ''' </summary>
    Private Sub rdgrppMonthlyOrDaily_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrppMonthlyOrDaily.SelectedIndexChanged
        Select Case Me.rdgrppMonthlyOrDaily.SelectedIndex
            Case 0
                Me.rdgrpPenaltyUntil.Properties.Items(2).Enabled = False
                Me.rdgrpPenaltyUntil.SelectedIndex = 0

            Case 1
                Me.rdgrpPenaltyUntil.Properties.Items(2).Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' These two checkboxes work the same way as the amount and date range switches above.
    ''' </summary>
    Private Sub chkTotalDuesFromOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkTotalDuesFromOn.CheckedChanged
        Me.lciTotalDuesFromOn.Enabled = Me.chkTotalDuesFromOn.Checked
    End Sub

    Private Sub chkTotalDuesToOn_CheckedChanged(sender As Object, e As EventArgs) Handles chkTotalDuesToOn.CheckedChanged
        Me.lciTotalDuesToOn.Enabled = Me.chkTotalDuesToOn.Checked
    End Sub
End Class
