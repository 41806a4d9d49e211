' Shows every setting value in an editable grid and writes edited rows back through Settings. Load
' binds the grid to a DataTable from Settings.GetAllSettingValues. Grid edits raise HasChanges,
' and saving sends each Modified row, refreshes the shared AllSettings and clears the flag.
' Closing with unsaved edits offers save, discard or cancel, then stores the window size in the
' registry.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access


Public Class mngAllSettings

    ''' <summary>
    ''' Set by any row update and cleared only after a save with no exception. The close prompt
    ''' appears only while it is True.
    ''' </summary>
    Private HasChanges As Boolean = False
    ''' <summary>
    ''' Grid data source whose DataRow.RowState records which rows the user edited.
    ''' </summary>
    Dim All As New DataTable

    Public Sub New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        HasChanges = True
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(GridControl1, CommonFunctions.FixReportTitleName(Me.Text), 100, True)
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            SaveData()
            FlyoutPanel1.ShowPopup()
            ' Rebinding replaces All with a fresh table, because SaveData leaves saved rows
            ' Modified and a second save would resend them.
            BindData()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(ObjectNames.TranslatedMessage02, ObjectNames.ErrSaveChangesMessage, ex.Message), ObjectNames.OperationFailure, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub SaveData()
        Try
            ' A failing update stops the loop after earlier rows are written, and HasChanges stays
            ' True.
            For i As Integer = 0 To All.Rows.Count - 1

                Select Case All.Rows(i).RowState

                    ' Only edited rows are written; Added, Deleted and Unchanged rows fall to Case
                    ' Else and are skipped.
                    Case DataRowState.Modified
                        Settings.UpdateSettingValue(CInt(All.Rows(i)("ID")), CStr(All.Rows(i)("VValue")), A.k.UserId, [Global].RegularConnection.ConnectionString)


                    Case Else


                End Select
            Next

            ' update values in Global New Setting Form
            AllSettings = Settings.GetAllSettingValues([Global].RegularConnection.ConnectionString)
            HasChanges = False
        Catch ex As Exception
            ' Callers show only ex.Message from this exception.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub BindData()
        All = Settings.GetAllSettingValues([Global].RegularConnection.ConnectionString)
        GridControl1.DataSource = All
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub mngAllSettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If HasChanges Then
            ' Button3, Cancel, is the default, so pressing Enter keeps the window open.
            Select Case DevExpress.XtraEditors.XtraMessageBox.Show(ObjectNames.AskSaveChanges, "ذخیره‌ی تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case Windows.Forms.DialogResult.Yes
                    ' save and quit; a failed save is shown and keeps the window open with its edits
                    Try
                        SaveData()
                    Catch ex As Exception
                        DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(ObjectNames.TranslatedMessage02, ObjectNames.ErrSaveChangesMessage, ex.Message), ObjectNames.OperationFailure, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        e.Cancel = True
                    End Try

                Case Windows.Forms.DialogResult.No
                    ' quit without save

                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True ' continue working on window

            End Select
        End If

        ' Store the form state
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegisterySoftware)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("mngAllSettings", "Maximized")
            Else
                key.SetValue("mngAllSettings", String.Format("W{0},H{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub


    Private Sub mngAllSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Adds a filter row above the grid's columns.
        GridView1.OptionsView.ShowAutoFilterRow = True
        BindData()
    End Sub
End Class
