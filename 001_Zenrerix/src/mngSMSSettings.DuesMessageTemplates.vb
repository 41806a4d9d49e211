Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout.Utils
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Persia

Partial Public Class mngSMSSettings
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only a Nothing template is skipped, so an empty template is still passed to DisplayPattern.
    ''' Errors from the preview are shown in a message box, and the form stays open.
    ''' </summary>
    Private Sub btnPatternAfterInsertingManualDues_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingManualDues.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingManualDues.Text) Then
                ' DisplayPattern receives the memo's current text, so edits that have not yet been
                ' saved to the settings are previewed too.
                DisplayPattern(MemoExEditSMSTextAfterInsertingManualDues.Text)
            End If
        Catch ex As Exception
            ' Every handler in this file builds its error box the same way. The format string gets
            ' two arguments, a fixed operation text and the exception message, and the box has a
            ' fixed caption and an OK button only.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Previews the Excel-dues template in the same way as the manual-dues button. Only a Nothing
    ''' text is skipped, and a thrown error goes to the shared error box while the form stays open.
    ''' </summary>
    Private Sub btnPatternAfterInsertingDuesFromExcel_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingDuesFromExcel.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingDuesFromExcel.Text) Then
                DisplayPattern(MemoExEditSMSTextAfterInsertingDuesFromExcel.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Recurring-dues preview. It matches the other preview buttons except for the memo it reads,
    ''' so a change to the preview rule has to be made in each of them.
    ''' </summary>
    Private Sub btnPatternAfterInsertingRecurringDues_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingRecurringDues.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingRecurringDues.Text) Then
                DisplayPattern(MemoExEditSMSTextAfterInsertingRecurringDues.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Penalties preview. An empty string is not Nothing, so an empty memo still reaches
    ''' DisplayPattern, and that method decides what is shown.
    ''' </summary>
    Private Sub btnPatternAfterInsertingPenalties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingPenalties.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingPenalties.Text) Then
                DisplayPattern(MemoExEditSMSTextAfterInsertingPenalties.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' The group is disabled and hidden together, so its editors cannot take input while the switch
    ''' is off. Toggled fires only when IsOn changes, so the group keeps its designer state until
    ''' the switch is first moved.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringMonthlyChrarge_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringMonthlyChrarge.Toggled
        lcgAutoSendAfterInsertingMonthlyCharge.Enabled = tsSendSMSAfterInsteringMonthlyChrarge.IsOn
        ' Visibility is set in both branches, so each toggle leaves the group fully shown or fully
        ' hidden, whatever its earlier state was.
        If tsSendSMSAfterInsteringMonthlyChrarge.IsOn Then
            lcgAutoSendAfterInsertingMonthlyCharge.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingMonthlyCharge.Visibility = LayoutVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the monthly-charge switch: off disables and hides the group, on enables and
    ''' shows it.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringManualDues_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringManualDues.Toggled
        lcgAutoSendAfterInsertingManualDues.Enabled = tsSendSMSAfterInsteringManualDues.IsOn
        If tsSendSMSAfterInsteringManualDues.IsOn Then
            lcgAutoSendAfterInsertingManualDues.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingManualDues.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Excel-dues switch. Its group is enabled and shown while IsOn is true, and disabled and
    ''' hidden otherwise.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringDuesFromExcel_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringDuesFromExcel.Toggled
        lcgAutoSendAfterInsertingDuesFromExcel.Enabled = tsSendSMSAfterInsteringDuesFromExcel.IsOn
        If tsSendSMSAfterInsteringDuesFromExcel.IsOn Then
            lcgAutoSendAfterInsertingDuesFromExcel.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingDuesFromExcel.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Recurring-dues switch with the same enable-and-show rule. The switch and its group are tied
    ''' together only by this handler.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringRecurringDues_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringRecurringDues.Toggled
        lcgAutoSendAfterInsertingRecurringDues.Enabled = tsSendSMSAfterInsteringRecurringDues.IsOn
        If tsSendSMSAfterInsteringRecurringDues.IsOn Then
            lcgAutoSendAfterInsertingRecurringDues.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingRecurringDues.Visibility = LayoutVisibility.Never
        End If
    End Sub


    ''' <summary>
    ''' Penalties switch. IsOn sets both Enabled and Visibility of
    ''' lcgAutoSendAfterInsertingPenalties.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringPenalties_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringPenalties.Toggled
        lcgAutoSendAfterInsertingPenalties.Enabled = tsSendSMSAfterInsteringPenalties.IsOn
        If tsSendSMSAfterInsteringPenalties.IsOn Then
            lcgAutoSendAfterInsertingPenalties.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingPenalties.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Fills every gateway field with preset values only when the user answers Yes. No and Cancel
    ''' leave the fields as they were. Button2 is the default, so pressing Enter does not overwrite
    ''' them.
    ''' </summary>
    Private Sub btnFarazSMS_Click(sender As Object, e As EventArgs) Handles btnFarazSMS.Click
        Try
            If XtraMessageBox.Show(AppStrings.GetString(165115), AppStrings.GetString(35822), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Every preset value is read from AppStrings, so changing the preset means
                ' changing the string resources, not this handler.
                txtSenderNumber.Text = AppStrings.GetString(165224)
                ' The preset marks the panel as returning a message ID together with the
                ' connection fields, so applying the preset also changes this check box.
                chkPanelReturnsSMSID.Checked = True
                ' The txtURL fields and the txtURLPattern fields are two separate sets, each with
                ' its own base field and its own additional field. Both sets are filled here.
                txtURLBase.Text = AppStrings.GetString(165245)
                txtURLUsername.Text = AppStrings.GetString(151544)
                txtURLPassword.Text = AppStrings.GetString(151584)
                txtURLSender.Text = AppStrings.GetString(151291)
                txtURLTo.Text = AppStrings.GetString(151269)
                txtURLText.Text = AppStrings.GetString(151241)
                ' Both additional-parameter fields are cleared, not kept, so any extra parameters
                ' typed earlier are lost when the preset is applied.
                txtURLAdditional.Text = ""
                ' Each txtURLPattern field is overwritten as well, so any pattern settings entered
                ' earlier are replaced along with the plain-send ones.
                txtURLPatternBase.Text = AppStrings.GetString(165350)
                txtURLPatternAccessKey.Text = AppStrings.GetString(151040)
                txtURLPatternCode.Text = AppStrings.GetString(151166)
                txtURLPatternParameterPrePostFix.Text = AppStrings.GetString(151098)
                txtURLPatternFrom.Text = AppStrings.GetString(150875)
                txtURLPatternTo.Text = AppStrings.GetString(150835)
                txtURLPatternAdditional.Text = ""
            End If
        Catch ex As Exception
            ' The Try holds only lookups and text assignments. If a lookup throws, the fields
            ' assigned before it keep their new values, and the rest keep their old ones.
            XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces all ten template texts, including any unsaved edits, only on Yes. Nothing is
    ''' written to the settings store here.
    ''' </summary>
    Private Sub btnDefaultTemplates_Click(sender As Object, e As EventArgs) Handles btnDefaultTemplates.Click
        Try
            ' This prompt has the same caption as the gateway preset prompt and also makes No the
            ' default, so pressing Enter leaves the templates alone.
            If XtraMessageBox.Show(AppStrings.GetString(165397), AppStrings.GetString(35822), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Only memo texts change. The send switches and their layout groups keep their
                ' current state.
                MemoExEditSMSTextRecMoney.Text = AppStrings.GetString(159584)
                MemoExEditSMSTextAddOwner.Text = AppStrings.GetString(160188)
                MemoExEditSMSTextAddTenant.Text = AppStrings.GetString(160723)
                ' All seven after-inserting templates get the same default text. The receipt,
                ' owner and tenant templates each get their own text.
                MemoExEditSMSTextAfterInsertingMonthlyCharge.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingManualDues.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingDuesFromExcel.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingRecurringDues.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text = AppStrings.GetString(161288)
                MemoExEditSMSTextAfterInsertingPenalties.Text = AppStrings.GetString(161288)
            End If
        Catch ex As Exception
            ' If a lookup throws partway through, the assignments stop there, so the memos set
            ' before it keep their new default text.
            XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Preview for dues divided by parameters. It follows the same rule as the other preview
    ''' buttons and reads MemoExEditSMSTextAfterInsertingDuesDevidedByParams.
    ''' </summary>
    Private Sub btnPatternAfterInsertingDuesDevidedByParams_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingDuesDevidedByParams.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text) Then
                DisplayPattern(MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Preview for dues divided by usage. The preview handlers shown here differ only in the memo
    ''' they read.
    ''' </summary>
    Private Sub btnPatternAfterInsertingDuesDevidedByUsage_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPatternAfterInsertingDuesDevidedByUsage.ButtonClick
        Try
            If Not IsNothing(MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text) Then
                DisplayPattern(MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Only the ellipsis button opens the editor; any other button on the memo is ignored. The memo
    ''' text changes only when the editor returns OK, so Cancel keeps the current template.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingDuesDevidedByParams_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingDuesDevidedByParams.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' A new editor form is created on every click, so no text or state carries over
                ' from an earlier opening.
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                ' Every template editor on this form is opened with the same section string.
                frmSMSEditor.Section = AppStrings.GetString(16993)
                ' The editor starts from the memo's current text, so unsaved edits are kept and
                ' can be refined further.
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text

                ' ShowDialog blocks until the editor closes. Only an OK result copies SMSText
                ' back, and any other result discards the editor's changes.
                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Text = frmSMSEditor.SMSText
                End If
                ' A form shown with ShowDialog is hidden, not disposed, when it closes. That is
                ' why it is disposed here, after its SMSText has been read.
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Memo for dues divided by usage. It uses the same editor flow and the same section string as
    ''' the parameter-divided memo.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingDuesDevidedByUsage_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                frmSMSEditor.Section = AppStrings.GetString(16993)
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text

                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Text = frmSMSEditor.SMSText
                End If
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            ' The unqualified XtraMessageBox resolves to the same DevExpress type through the
            ' DevExpress.XtraEditors import, so this box matches the fully qualified ones.
            XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Switch for parameter-divided dues. It enables and shows its group when on, and disables and
    ''' hides it when off.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringDuesDevidedByParams_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringDuesDevidedByParams.Toggled
        lcgAutoSendAfterInsertingDuesDevidedbyParams.Enabled = tsSendSMSAfterInsteringDuesDevidedByParams.IsOn
        If tsSendSMSAfterInsteringDuesDevidedByParams.IsOn Then
            lcgAutoSendAfterInsertingDuesDevidedbyParams.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingDuesDevidedbyParams.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Switch for usage-divided dues, with the same rule. The group it drives is
    ''' lcgAutoSendAfterInsertingDuesDevidedbyUsage.
    ''' </summary>
    Private Sub tsSendSMSAfterInsteringDuesDevidedByUsage_Toggled(sender As Object, e As EventArgs) Handles tsSendSMSAfterInsteringDuesDevidedByUsage.Toggled
        lcgAutoSendAfterInsertingDuesDevidedbyUsage.Enabled = tsSendSMSAfterInsteringDuesDevidedByUsage.IsOn
        If tsSendSMSAfterInsteringDuesDevidedByUsage.IsOn Then
            lcgAutoSendAfterInsertingDuesDevidedbyUsage.Visibility = LayoutVisibility.Always
        Else
            lcgAutoSendAfterInsertingDuesDevidedbyUsage.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Manual-dues memo editor. The text goes in as SMSText and is copied back only on OK. A button
    ''' other than Ellipsis does nothing.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingManualDues_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingManualDues.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                frmSMSEditor.Section = AppStrings.GetString(16993)
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingManualDues.Text

                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingManualDues.Text = frmSMSEditor.SMSText
                End If
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Excel-dues memo editor. It has the same open, copy-back-on-OK and dispose steps as the other
    ''' memo editors.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingDuesFromExcel_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingDuesFromExcel.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                frmSMSEditor.Section = AppStrings.GetString(16993)
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingDuesFromExcel.Text

                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingDuesFromExcel.Text = frmSMSEditor.SMSText
                End If
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Recurring-dues memo editor. The steps are identical, so any change to the editor flow has to
    ''' be repeated in each memo handler.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingRecurringDues_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingRecurringDues.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                frmSMSEditor.Section = AppStrings.GetString(16993)
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingRecurringDues.Text

                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingRecurringDues.Text = frmSMSEditor.SMSText
                End If
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Penalties memo editor. It uses the same section string, the same copy back on OK and the
    ''' same explicit dispose as the others.
    ''' </summary>
    Private Sub MemoExEditSMSTextAfterInsertingPenalties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSTextAfterInsertingPenalties.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Dim frmSMSEditor As mngSMSTextEditor = New mngSMSTextEditor()
                frmSMSEditor.Section = AppStrings.GetString(16993)
                frmSMSEditor.SMSText = MemoExEditSMSTextAfterInsertingPenalties.Text
                If frmSMSEditor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    MemoExEditSMSTextAfterInsertingPenalties.Text = frmSMSEditor.SMSText
                End If
                frmSMSEditor.Dispose()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the receipt template and its pattern code, then reloads the cached settings. The steps
    ''' run in this order: block check, confirmation, two writes, reload, success message.
    ''' </summary>
    Private Sub btnSetForSavabegh_Click(sender As Object, e As EventArgs) Handles btnSetForSavabegh.Click
        Try
            ' If the template contains this resource string anywhere, the save is refused with an
            ' error and nothing is written. The match is case-sensitive and culture-sensitive, as
            ' String.IndexOf(String) is.
            If MemoExEditSMSTextRecMoney.Text.IndexOf(AppStrings.GetString(164702)) > -1 Then
                ' The refusal has its own message and caption and an Error icon. Exit Sub inside
                ' the Try then skips the confirmation and both writes.
                DevExpress.XtraEditors.XtraMessageBox.Show(AppStrings.GetString(165512), AppStrings.GetString(14553), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim dialogResult1 As System.Windows.Forms.DialogResult
            ' Button2 (No) is the default. Any answer other than Yes, including Cancel or closing
            ' the box, exits without writing.
            dialogResult1 = DevExpress.XtraEditors.XtraMessageBox.Show(AppStrings.GetString(165658), AppStrings.GetString(35822), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If Not dialogResult1 = System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If


            ' Each setting is written in its own call, and the template is written first. If the
            ' pattern-code write throws, the template is already stored, the cache reload is
            ' skipped and the error box is shown.
            Settings.SetSettingValue(AppStrings.GetString(165794), MemoExEditSMSTextRecMoney.Text, A.k.UserId, AppGlobals.MainAdapter.ConnectionString)
            ' The pattern code is taken from the text of btnPatternRecMoney, not from a separate
            ' field.
            Settings.SetSettingValue(AppStrings.GetString(165855), btnPatternRecMoney.Text, A.k.UserId, AppGlobals.MainAdapter.ConnectionString)
            ' Refreshes the in-memory copy of all settings after both writes. Code that reads
            ' AppGlobals.SettingValues before this line still sees the old values.
            A.l.LastReadSettings = Settings.GetAllSettingValues(AppGlobals.MainAdapter.ConnectionString)
            ' The success box appears only after both writes and the reload have returned without
            ' an exception.
            XtraMessageBox.Show(AppStrings.GetString(165922), AppStrings.GetString(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            ' Any exception from the writes or the reload ends up here, so the success box is
            ' never shown after an error.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(AppStrings.GetString(1811), AppStrings.GetString(1922), ex.Message), AppStrings.GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
