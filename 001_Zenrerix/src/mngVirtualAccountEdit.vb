''' <summary>
''' Edits a virtual account, or creates one when VirtualAccountID is 0, which the caller must set
''' before the form loads. Load fills the editors from the stored account or sets defaults for a new
''' one. Save copies the editor values onto the account and then creates or updates it. After any
''' successful save, closing the form reports DialogResult.Yes.
''' </summary>
Public Class mngVirtualAccountEdit

#Region "Private Members"

    ''' <summary>
    ''' Set only after a save call returns without an exception, and read when the form closes.
    ''' </summary>
    Private _blnEntryChanged As Boolean = False

#End Region

    ''' <summary>
    ''' After the first create this holds the returned ID, so later clicks on the save button update
    ''' that record instead of creating another one.
    ''' </summary>
    Public VirtualAccountID As Integer = 0

#Region "Constructor"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "Methods"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            ' Nothing is written unless every validated editor passes.
            If (Me.DxValidationProvider1.Validate()) Then
                Dim va As Zenrerix.Core.Access.VirtualAccount
                If (VirtualAccountID = 0) Then
                    va = New Zenrerix.Core.Access.VirtualAccount()
                Else
                    ' The stored account is fetched first, so properties this form does not edit
                    ' keep their saved values.
                    va = Zenrerix.Core.Access.VirtualAccounts.GetVirtualAccount(VirtualAccountID, CurrentUser.ConnectionString)
                End If
                va.Active = Me.tsActive.IsOn
                va.Title = Me.txtTilte.Text
                va.Description = Me.MemoExEditComment.Text
                va.InitialAmount = CDbl(Me.CalcEditInitialAmount.Value)
                If (VirtualAccountID = 0) Then
                    VirtualAccountID = Zenrerix.Core.Access.VirtualAccounts.CreateVirtualAccount(va, CurrentUserID, CurrentUser.ConnectionString)
                Else
                    Dim done As Boolean = Zenrerix.Core.Access.VirtualAccounts.UpdateVirtualAccount(va, CurrentUserID, CurrentUser.ConnectionString)
                End If

                ' This point is reached only when the create or update call did not throw, so the
                ' flyout and flag mean the save succeeded.
                Me.FlyoutPanel1.ShowPopup()
                _blnEntryChanged = True

            End If
        Catch ex As Exception
            ' Any failure leaves _blnEntryChanged unchanged, so the form stays open for another
            ' attempt.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Strings.ErrorMessageTemplate, Strings.ErrorTitel, ex.Message), Strings.ErrorTitel, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub mngVirtualAccountEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If (VirtualAccountID = 0) Then
                Me.Text = Strings.newVirtualAccountTitel
                Me.btnSaveChanges.Text = Strings.CreateNewVirtualAccountButtonText
                ' New accounts start as active.
                Me.tsActive.IsOn = True
            Else
                Dim va As Zenrerix.Core.Access.VirtualAccount = Zenrerix.Core.Access.VirtualAccounts.GetVirtualAccount(VirtualAccountID, CurrentUser.ConnectionString)
                Me.tsActive.IsOn = va.Active
                Me.txtTilte.Text = va.Title
                Me.CalcEditInitialAmount.Value = va.InitialAmount
                Me.MemoExEditComment.Text = va.Description
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(Strings.ErrorMessageTemplate, Strings.ErrorTitel, ex.Message), Strings.ErrorTitel, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub mngVirtualAccountEdit_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Otherwise DialogResult is left as it was, so callers can tell that nothing was saved.
        If (_blnEntryChanged) = True Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub

#End Region

End Class
