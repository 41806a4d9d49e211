' Keeps two editable lists, message categories and message templates, each held in a DataTable
' that is bound to a grid and refilled from the database by its load method. Grid edits change
' only those tables in memory. Each save button walks the rows by RowState, sends added, changed
' or deleted rows through the MessageTypes or MessageTemplates calls, and then reloads. New
' templates are inserted straight from the entry fields, whose category combo is filled from the
' category table. A keyword combo inserts placeholders into the template text, and a copy button
' turns the focused template's placeholders into delimited names on the clipboard.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core.Access

Public Class mngSMSTemplates


    ''' <summary>
    ''' LoadMessageTypes replaces this instance each time it runs. The save loop reads grid edits
    ''' from it, so it must remain the grid's data source between a load and a save.
    ''' </summary>
    Private messageTypesTable As New DataTable 'طبقه بندی های پیام اشتراکی در این دیتابیس ذخیره می شود.
    ''' <summary>
    ''' Holds the templates under the same rule: LoadMellatTemplates reassigns it and the templates
    ''' save loop reads it.
    ''' </summary>
    Private Mellat As New DataTable 'الگوهای مختلف پیام ها در این داده ها ذخیره می شود.

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "Subs For This Form"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the category grid and both category pickers from one query. Each item's Value is the
    ''' row Id and its Description is the title, so the pickers store Ids and show titles. The
    ''' pickers are cleared first so that a reload after a save does not duplicate entries.
    ''' </summary>
    Private Sub LoadMessageTypes()
        Try
            messageTypesTable = MessageTypes.List(Config.LoadConnectinString.ConnectionString)
            grdMessageTypes.DataSource = messageTypesTable

            cmbMessageType.Properties.Items.Clear()
            RepositoryItemImageComboBoxMessageType.Items.Clear()
            For Each row As DataRow In messageTypesTable.Rows
                Dim typeItem As New ImageComboBoxItem
                typeItem.Description = row.Item("title")
                typeItem.Value = row.Item("Id")
                cmbMessageType.Properties.Items.Add(typeItem)
                RepositoryItemImageComboBoxMessageType.Items.Add(typeItem)

            Next
        Catch ex As Exception
            ' Only the message is passed on. The Load handler catches this and shows it in a
            ' message box.
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub LoadMellatTemplates()
        Try
            Mellat = MessageTemplates.List(Config.LoadConnectinString.ConnectionString)
            grdTemplates.DataSource = Mellat
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub


#End Region


    ''' <summary>
    ''' Acts only for button index 0 with an item selected. The caret position is saved first
    ''' because assigning Text resets the selection.
    ''' </summary>
    Private Sub cmbKeywords_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbKeywords.ButtonClick
        If e.Button.Index = 0 Then
            If cmbKeywords.SelectedIndex > -1 Then
                Dim str As String = CType(cmbKeywords.SelectedItem, String), selectedIndex As Integer
                selectedIndex = memoSMSTemplate.SelectionStart
                ' An item that starts with the keyword prefix is matched by the rest of its text
                ' and mapped to a fixed English name. If nothing matches, the whole item text is
                ' inserted unchanged.
                If str.StartsWith("کلید واژه") Then
                    Select Case str.Substring("کلید واژه".Length).Trim()
                        Case "نام"
                            str = "FirstName"
                        Case "نام خانوادگی"
                            str = "LastName"
                        Case "رمزعبور"
                            str = "PassWord"
                        Case "نام سیستم"
                            str = "SysName"
                        Case "شناسه بستن یادداشت مالی"
                            str = "ClosingId"
                        Case "KEYWORD_6"
                            str = "KEYWORD_6_VALUE"
                    End Select
                    ' The mapped name is inserted bare at the caret, without angle brackets, and
                    ' the caret is not moved past it.
                    memoSMSTemplate.Text = memoSMSTemplate.Text.Insert(memoSMSTemplate.SelectionStart, str)
                Else
                    ' Any other item is wrapped in angle brackets, which is the form
                    ' btnGetForPattern_Click searches for.
                    memoSMSTemplate.Text = memoSMSTemplate.Text.Insert(memoSMSTemplate.SelectionStart, String.Format("<{0}>", str))
                    memoSMSTemplate.Focus()
                    ' Focusing first lets the caret placement take effect. For example, a caret at
                    ' 5 and the item Title insert <Title>, which is 7 characters, so the caret
                    ' lands at 12, just after the token.
                    memoSMSTemplate.SelectionStart = selectedIndex + String.Format("<{0}>", str).Length
                End If
                memoSMSTemplate.SelectionLength = 0
            End If
        End If
    End Sub

    Private Sub btnMessageTypesSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnMessageTypesSaveChanges.Click
        Try
            Dim i As Integer
            ' Unchanged rows match no case and are skipped. Added rows send only their title, so
            ' the database assigns the Id.
            For i = 0 To messageTypesTable.Rows.Count - 1
                Select Case messageTypesTable.Rows(i).RowState
                    Case DataRowState.Added
                        'استفاده از تابع insert کلاس MessageTypes
                        MessageTypes.Insert(messageTypesTable.Rows(i)("title"), ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                    Case DataRowState.Deleted
                        'استفاده از تابع delete کلاس MessageTypes
                        MessageTypes.Delete(messageTypesTable.Rows(i)("Id", DataRowVersion.Original), ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                    Case DataRowState.Modified
                        'استفاده از تابع update کلاس MessageTypes
                        MessageTypes.Update(messageTypesTable.Rows(i)("Id"), messageTypesTable.Rows(i)("title"), ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                        Continue For
                End Select
            Next i
            ' Reloading builds a new table, which clears the pending row states so a second save
            ' does not resend them.
            FlyoutPanel1.ShowPopup()
            LoadMessageTypes()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Cancels the grid delete while the category is still in use. Any Deleted row that reaches the
    ''' save loop therefore passed this check when it was deleted.
    ''' </summary>
    Private Sub GridViewMessageTypes_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridViewMessageTypes.RowDeleting
        If MessageTypes.IsUsed(GridViewMessageTypes.GetRowCellValue(e.RowHandle, "Id"), Config.LoadConnectinString.ConnectionString) Then
            e.Cancel = True
            DevExpress.XtraEditors.XtraMessageBox.Show("کاربر گرامی با توجه به ارتباط این طبقه بندی با الگوهای پیام اشتراکی امکان حذف آن وجود ندارد.", "", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Categories load first. If that step throws, the templates load is skipped and the error is
    ''' shown with the ex_Error prefix and the ex_Title caption.
    ''' </summary>
    Private Sub mngSMSTemplates_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            LoadMessageTypes()
            LoadMellatTemplates()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}{1}", ex_Error, ex.Message), ex_Title, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is sent unless the validation provider passes. cmbMessageType.EditValue is the
    ''' category Id taken from the item Value. The fields are cleared and the grid is reloaded,
    ''' because the insert bypasses the Mellat table.
    ''' </summary>
    Private Sub btnInsert_Click(sender As System.Object, e As System.EventArgs) Handles btnInsert.Click
        Try
            If DxValidationProvider1.Validate Then
                MessageTemplates.Insert(txtTemplateTitle.Text, cmbMessageType.EditValue, memoSMSTemplate.Text, ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                memoSMSTemplate.Text = ""
                txtTemplateTitle.Text = ""
                LoadMellatTemplates()
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}{1}", ex_Error, ex.Message), ex_Title, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnTemplatesSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnTemplatesSaveChanges.Click
        Try
            Dim i As Integer
            ' This loop has no Added case, so rows added in the grid are not sent. Only deletions
            ' and edits are saved here.
            For i = 0 To Mellat.Rows.Count - 1
                Select Case Mellat.Rows(i).RowState
                    Case DataRowState.Deleted
                        'استفاده از تابع delete کلاس MessageTemplates
                        MessageTemplates.Delete(Mellat.Rows(i)("Id", DataRowVersion.Original), ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                    Case DataRowState.Modified
                        'استفاده از تابع update کلاس MessageTemplates
                        If IsDBNull(Mellat.Rows(i)("PatternCode")) Then Mellat.Rows(i)("PatternCode") = ""

                        MessageTemplates.Update(Mellat.Rows(i)("Id"), Mellat.Rows(i)("MessageTypeId"), Mellat.Rows(i)("title"), Mellat.Rows(i)("MessageText"), Mellat.Rows(i)("PatternCode"), ConfigClass.SysName, Config.LoadConnectinString.ConnectionString)
                        Continue For
                End Select
            Next i
            FlyoutPanel1.ShowPopup()
            LoadMellatTemplates()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub btnGetForPattern_Click(sender As Object, e As EventArgs) Handles btnGetForPattern.Click
        Try
            If (Not IsNothing(grdviewTemplates.GetFocusedRow)) Then
                ' The value returned for the AppOption/Dollar setting is used as the delimiter on
                ' both sides of each name.
                Dim Context As String = A.l.SettingValue("AppOption", "Dollar")
                ' A null message cell fails this cast. The failure is caught below and shown as an
                ' error.
                Dim messageStr As String = CType(grdviewTemplates.GetFocusedRowCellValue(colMessageText), String)
                ' Each known <Name> token becomes the name wrapped in the delimiter. With a
                ' delimiter of $, <FirstName> becomes $FirstName$. Tokens not listed here, and
                ' tokens in other casing, stay as they are.
                messageStr = messageStr.Replace("<FirstName>", Context & "FirstName" & Context)
                messageStr = messageStr.Replace("<LastName>", Context & "LastName" & Context)
                messageStr = messageStr.Replace("<PassWord>", Context & "PassWord" & Context)
                messageStr = messageStr.Replace("<SysName>", Context & "SysName" & Context)
                messageStr = messageStr.Replace("<ClosingId>", Context & "ClosingId" & Context)

                messageStr = messageStr.Replace("<Title>", Context & "Title" & Context)
                messageStr = messageStr.Replace("<Chartype>", Context & "Chartype" & Context)
                messageStr = messageStr.Replace("<Price>", Context & "Price" & Context)
                messageStr = messageStr.Replace("<SerialNum>", Context & "SerialNum" & Context)
                messageStr = messageStr.Replace("<NationalCode>", Context & "NationalCode" & Context)
                messageStr = messageStr.Replace("<UserCode>", Context & "UserCode" & Context)

                messageStr = messageStr.Replace("<LeaseAgreementCode>", Context & "LeaseAgreementCode" & Context)
                messageStr = messageStr.Replace("<LeasedItemCode>", Context & "LeasedItemCode" & Context)
                messageStr = messageStr.Replace("<ExpenseAmount>", Context & "ExpenseAmount" & Context)
                ' Copied as Unicode text so the non-Latin message characters survive the
                ' clipboard.
                System.Windows.Forms.Clipboard.SetText(messageStr, TextDataFormat.UnicodeText)
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("عبارت پیام با جایگذاری کلید واژه ها کپی گردید، اکنون می توانید آن را در الگوهای پیامک ارسالی وارد نمایید.", "پیام اطلاعات", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}{1}", ex_Error, ex.Message), ex_Title, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try

    End Sub
End Class
