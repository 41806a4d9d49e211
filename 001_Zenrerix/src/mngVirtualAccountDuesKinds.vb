' Lets the user pick which dues types and single dues kinds may be credited to one virtual
' account, given by VirtualAccountId, which the caller sets before the form loads. Loading builds
' a two-level tree, with a group node for each dues type and a child for each kind, and then ticks
' the account's stored selections. The check handler keeps a group and its own kinds from being
' ticked together. Saving turns each ticked group into a type entry and each ticked child into a
' kind entry. Failures in load and save are shown in a message box.
Imports DevExpress.XtraEditors

Public Class mngVirtualAccountDuesKinds
    ''' <summary>
    ''' Key of the account being edited, read by both load and save.
    ''' </summary>
    Public VirtualAccountId As Integer

    Private Sub btnClose_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub mngVirtualAccountDuesKinds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Text = "بستانکاری های مجاز برای حساب" & Core.Access.VirtualAccounts.GetVirtualAccount(Me.VirtualAccountId, DataProviders.Main.ConnectionString).Title
            ' Unbound load pauses tree updates while nodes are added; the positional values are
            ' type id, kind id, title path and Active flag, the same fields that restore and save
            ' read back by name.
            trlsDuesOfVirtualAccount.BeginUnboundLoad()
            trlsDuesOfVirtualAccount.ClearNodes()
            ' Group nodes carry their dues type number and a kind id of 0, so restore can find
            ' them by DuesTypeId.
            Dim FeeTypeParentID = trlsDuesOfVirtualAccount.Nodes.Add(1, 0, "انواع حق عضویت" & ".", False).Id
            Dim InsuranceTypeParentID = trlsDuesOfVirtualAccount.Nodes.Add(2, 0, "انواع وجوه بیمه ای" & ".", False).Id
            Dim AllowanceTypeParentID = trlsDuesOfVirtualAccount.Nodes.Add(3, 0, "انواع گردش حساب به صورت دستی", False).Id
            Dim ParticipationTypeParentID = trlsDuesOfVirtualAccount.Nodes.Add(4, 0, "انواع مشارکت در تولید و کالاهای ایرانی", False).Id
            Dim PolicyTypeParentID = trlsDuesOfVirtualAccount.Nodes.Add(7, 0, "انواع کارمزد", False).Id

            Dim dues As List(Of Core.Access.DuesKind) = Core.Access.DuesKinds.GetDuesKinds(Core.BaseDuesType.None, True, False, DataProviders.Main.ConnectionString)
            For Each dueskind As Core.Access.DuesKind In dues
                ' The shown path joins the non-empty top group and group with backslashes before
                ' the title; for example, TopGroup "A", an empty Group and Title "T" give "A\T".
                Dim DueTitlefullPath As String = ""
                If dueskind.TopGroup.Length > 0 And dueskind.TopGroup <> String.Empty Then
                    DueTitlefullPath = dueskind.TopGroup & "\"
                End If

                If dueskind.Group.Length > 0 And dueskind.Group <> String.Empty Then
                    DueTitlefullPath = DueTitlefullPath & dueskind.Group & "\"
                End If
                DueTitlefullPath = DueTitlefullPath & dueskind.Title
                ' Kinds whose type is not 1, 2, 3, 4 or 7 match no case, get no node and so cannot
                ' be selected here.
                Select Case CType(dueskind.DuesTypeId, Int32)
                    Case 1
                        Dim node = trlsDuesOfVirtualAccount.AppendNode(New Object() {dueskind.DuesTypeId, dueskind.Id, DueTitlefullPath, False}, FeeTypeParentID)

                    Case 2
                        trlsDuesOfVirtualAccount.AppendNode(New Object() {dueskind.DuesTypeId, dueskind.Id, DueTitlefullPath, False}, InsuranceTypeParentID)

                    Case 3
                        trlsDuesOfVirtualAccount.AppendNode(New Object() {dueskind.DuesTypeId, dueskind.Id, DueTitlefullPath, False}, AllowanceTypeParentID)

                    Case 4
                        Dim node = trlsDuesOfVirtualAccount.AppendNode(New Object() {dueskind.DuesTypeId, dueskind.Id, DueTitlefullPath, False}, ParticipationTypeParentID)

                    Case 7
                        Dim node = trlsDuesOfVirtualAccount.AppendNode(New Object() {dueskind.DuesTypeId, dueskind.Id, DueTitlefullPath, False}, PolicyTypeParentID)
                End Select
            Next
            trlsDuesOfVirtualAccount.EndUnboundLoad()

            ' A stored row names either a whole type (DuesTypeID above 0) or one kind; the type is
            ' checked first, so a row with both set ticks only by type.
            Dim virtualAccountToDuesTypeAndKind As List(Of Core.Access.VirtualAccountForDuesTypeAndKind) = Core.Access.VirtualAccounts.GetDuesTypeAndKind(Me.VirtualAccountId, DataProviders.Main.ConnectionString)
            For Each dueTypeAndKind In virtualAccountToDuesTypeAndKind
                If dueTypeAndKind.DuesTypeID > 0 Then
                    Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesOfVirtualAccount.FindNodeByFieldValue("DuesTypeId", dueTypeAndKind.DuesTypeID)
                    node.Checked = True
                    node.SetValue("Active", dueTypeAndKind.Active)
                Else
                    If dueTypeAndKind.DuesKindID > 0 Then
                        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesOfVirtualAccount.FindNodeByFieldValue("DuesKindId", dueTypeAndKind.DuesKindID)
                        ' A stored kind with no node in the tree is skipped.
                        If node IsNot Nothing Then
                            node.Checked = True
                            node.SetValue("Active", dueTypeAndKind.Active)
                        End If
                    End If
                End If
            Next
            trlsDuesOfVirtualAccount.ExpandAll()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}: {1}", "خطا در بانک اطلاعاتی", ex.Message), "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub trlsDuesOfVirtualAccount_AfterCheckNode(sender As Object, e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsDuesOfVirtualAccount.AfterCheckNode
        ' Only ticking runs this logic; unticking changes no other node.
        If e.Node.Checked Then
            If e.Node.HasChildren Then
                Dim ParentNodeId = e.Node.Id
                ' Ticking a group clears all of its children, because the group already covers its
                ' whole type.
                For n = 0 To e.Node.Nodes.Count - 1
                    If e.Node.Nodes(n).ParentNode.Id = ParentNodeId Then
                        e.Node.Nodes(n).Checked = False
                    End If
                Next
            Else
                If Not IsNothing(e.Node.ParentNode) Then
                    ' Ticking a kind whose group is already ticked is undone, and the warning
                    ' flyout is shown instead.
                    If e.Node.ParentNode.Checked Then
                        e.Node.Checked = False
                        FlyoutPanel2.ShowPopup()
                    End If
                End If
            End If
            ' A node the user ticks is set to Active, which replaces any inactive flag loaded from
            ' storage.
            e.Node.SetValue(colActive, True)
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim toSave As New List(Of Core.Access.VirtualAccountForDuesTypeAndKind)
            Dim checkedNodes = trlsDuesOfVirtualAccount.GetAllCheckedNodes()
            For Each Node As DevExpress.XtraTreeList.Nodes.TreeListNode In checkedNodes
                Dim data As New Core.Access.VirtualAccountForDuesTypeAndKind
                data.Active = Node.GetValue("Active")
                ' A root node saves only its type id and a child saves only its kind id, which
                ' matches how the load step reads the rows back.
                If IsNothing(Node.ParentNode) Then
                    data.DuesTypeID = Node.GetValue("DuesTypeId")
                Else
                    data.DuesKindID = Node.GetValue("DuesKindId")
                End If
                toSave.Add(data)
            Next
            ' The whole selection goes to storage in one call with the current user id; the
            ' success flyout appears only if that call does not throw.
            Core.Access.VirtualAccounts.SetDuesTypeAndKind(Me.VirtualAccountId, toSave, A.k.UserId, DataProviders.Main.ConnectionString)
            FlyoutPanel1.ShowPopup()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}: {1}", "خطا در بانک اطلاعاتی", ex.Message), "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
