' A form for choosing which cost types and cost kinds belong to one virtual account. On load it
' builds a two-level tree with cost types at the top and their cost kinds beneath. It then checks
' the nodes already stored for the account. On save, every checked node is sent back as the
' account's full set of assignments. Checking a node runs a rule that keeps a type and its own
' kinds from being checked together, so each entry saved is either a whole type or a single kind.
Imports DevExpress.XtraEditors

Public Class mngVirtualAccountCostKinds
    ''' <summary>
    ''' Must be set before the form is shown, because both the load and the save handlers read it to
    ''' fetch and store this account's data.
    ''' </summary>
    Public VirtualAccountId As Integer

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim vacostkinds As New List(Of Zenrerix.Core.Access.VirtualAccountForCostTypeAndKind)
            ' Collects every checked node in the tree, whether it is a type node or a kind node.
            Dim selectednodes As List(Of DevExpress.XtraTreeList.Nodes.TreeListNode) = trlsCostsOfVirtualAccount.GetAllCheckedNodes
            For Each nd As DevExpress.XtraTreeList.Nodes.TreeListNode In selectednodes
                Dim vacostkind As New Core.Access.VirtualAccountForCostTypeAndKind
                ' The Active value comes from the node's own cell, which the check handler sets to
                ' True whenever a node is checked.
                vacostkind.Active = nd.GetValue(colActive.FieldName)
                ' Top-level nodes are cost types and child nodes are cost kinds. Each record gets
                ' only one of the two ids set, the same shape the load handler reads back.
                If IsNothing(nd.ParentNode) Then
                    vacostkind.CostTypeID = nd.GetValue(trlscolDuesTypeId.FieldName)
                Else
                    vacostkind.CostKindID = nd.GetValue(trlscolDuesKindId.FieldName)
                End If
                vacostkinds.Add(vacostkind)
            Next
            ' Passes the whole list at once along with the current user's id. If nothing is
            ' checked, the list sent is empty.
            Zenrerix.Core.Access.VirtualAccounts.SetCostTypeAndKind(VirtualAccountId, vacostkinds, A.k.UserId, PublicBLLCustomizations.DataAccessProvider.CurrentProvider.ConnectionString)
            ' Success is shown with a popup panel rather than by closing the form, so the user can
            ' keep editing.
            FlyoutPanel1.ShowPopup()
        Catch Ex As Exception
            XtraMessageBox.Show(String.Format(PublicBLLCustomizations.GeneralConstants.SaveErrorMessage, LanguageItems.NewOrUpdateFailedPhrase, Ex.Message.ToString), LanguageItems.ErrorTitlePhrase, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
    End Sub

    Private Sub mngVirtualAccountCostKinds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Appends the virtual account's title to the form's existing caption.
            Me.Text += Zenrerix.Core.Access.VirtualAccounts.GetVirtualAccount(VirtualAccountId, PublicBLLCustomizations.DataAccessProvider.CurrentProvider.ConnectionString).Title
            ' Nodes are added inside an unbound load batch. Checked states are restored only after
            ' EndUnboundLoad, once the tree is complete.
            trlsCostsOfVirtualAccount.BeginUnboundLoad()
            trlsCostsOfVirtualAccount.ClearNodes()
            Dim trlsNodeCostType1, trlsNodeCostType2, trlsNodeCostType3, trlsNodeCostType5, _
                trlsNodeCostType6, trlsNodeCostType7, trlsNodeCostType8, trlsNodeCostType9 As Integer
            ' Each node's values are {type id, kind id, title, active}. Type nodes carry kind id 0
            ' and start inactive. The returned node Id is kept so that kinds can be appended under
            ' the right parent.
            trlsNodeCostType1 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {1, 0, Zenrerix.Core.CostTypes.SubscriptionCost.GetTitle(), False}).Id
            trlsNodeCostType2 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {2, 0, Zenrerix.Core.CostTypes.PeriodicCost.GetTitle(), False}).Id
            trlsNodeCostType3 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {3, 0, Zenrerix.Core.CostTypes.InstallationCost.GetTitle(), False}).Id
            trlsNodeCostType6 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {6, 0, Zenrerix.Core.CostTypes.CreditedBalance.GetTitle(), False}).Id
            trlsNodeCostType8 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {8, 0, Zenrerix.Core.CostTypes.TerminatedBalanceTransferred.GetTitle(), False}).Id
            trlsNodeCostType7 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {7, 0, Zenrerix.Core.CostTypes.TerminatedBalancePaid.GetTitle(), False}).Id
            trlsNodeCostType5 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {5, 0, Zenrerix.Core.CostTypes.AdditonalIncome.GetTitle(), False}).Id
            trlsNodeCostType9 = trlsCostsOfVirtualAccount.Nodes.Add(New Object() {9, 0, Zenrerix.Core.CostTypes.TransferredDente.GetTitle(), False}).Id
            ' Loads the cost kinds to place under the type nodes.
            Dim costkinds As List(Of Core.Access.CostKind) = Zenrerix.Core.Access.CostKinds.GetCostKinds(0, "", "", 3, PublicBLLCustomizations.DataAccessProvider.CurrentProvider.ConnectionString)
            For Each ck As Core.Access.CostKind In costkinds
                Dim CostKindTitle As String = ""
                ' Builds a title such as "Utilities - Water - Meter" from top group "Utilities",
                ' group "Water" and title "Meter". An empty group part is skipped along with its
                ' separator.
                If ck.TopGroup.Length > 0 And ck.TopGroup <> "" Then
                    CostKindTitle = ck.TopGroup & " - "
                End If
                If ck.Group.Length > 0 And ck.Group <> "" Then CostKindTitle = CostKindTitle & ck.Group & " - "
                CostKindTitle &= ck.Title
                ' A cost kind whose type id has no node above, such as 4, matches no case and is
                ' left out of the tree.
                Select Case ck.CostTypeId
                    Case 1
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType1)
                    Case 2
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType2)
                    Case 3
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType3)
                    Case 5
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType5)
                    Case 6
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType6)
                    Case 7
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType7)
                    Case 8
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType8)
                    Case 9
                        trlsCostsOfVirtualAccount.AppendNode(New Object() {ck.CostTypeId, ck.Id, CostKindTitle, False}, trlsNodeCostType9)
                End Select
            Next
            trlsCostsOfVirtualAccount.EndUnboundLoad()

            Dim vacostkinds As List(Of Core.Access.VirtualAccountForCostTypeAndKind) = Core.Access.VirtualAccounts.GetCostTypeAndKind(VirtualAccountId, PublicBLLCustomizations.DataAccessProvider.CurrentProvider.ConnectionString, False)
            For Each costTypeAndKind As Core.Access.VirtualAccountForCostTypeAndKind In vacostkinds
                ' A stored record names either a type or a kind, matching how btnSave_Click builds
                ' them. The type id is tested first.
                If costTypeAndKind.CostTypeID > 0 Then
                    Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsCostsOfVirtualAccount.FindNodeByFieldValue(trlscolDuesTypeId.FieldName, costTypeAndKind.CostTypeID)
                    nd.Checked = True
                    nd.SetValue(colActive.FieldName, costTypeAndKind.Active)
                ElseIf costTypeAndKind.CostKindID > 0 Then
                    Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsCostsOfVirtualAccount.FindNodeByFieldValue(trlscolDuesKindId.FieldName, costTypeAndKind.CostKindID)
                    ' A stored kind that has no node in the tree, for example one whose type was
                    ' filtered out, is skipped.
                    If Not IsNothing(nd) Then
                        nd.Checked = True
                        nd.SetValue(colActive.FieldName, costTypeAndKind.Active)
                    End If
                End If
            Next
            ' Expands every type so that the restored kind checks are visible.
            trlsCostsOfVirtualAccount.ExpandAll()
        Catch Ex As Exception
            XtraMessageBox.Show(String.Format(PublicBLLCustomizations.GeneralConstants.SaveErrorMessage, LanguageItems.NewOrUpdateFailedPhrase, Ex.Message.ToString), LanguageItems.ErrorTitlePhrase, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
    End Sub

    Private Sub trlsCostsOfVirtualAccount_AfterCheckNode(sender As Object, e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsCostsOfVirtualAccount.AfterCheckNode
        ' Only checking is handled; unchecking a node changes nothing else.
        If e.Node.Checked Then
            ' Checking a type node clears all of its children's checks, so the type as a whole
            ' replaces any single kinds chosen under it.
            If e.Node.HasChildren Then
                Dim masterRowId As Integer = e.Node.Id
                For i As Integer = 0 To e.Node.Nodes.Count - 1
                    If Not ((e.Node.Nodes.Item(i).ParentNode.Id <> masterRowId)) Then
                        e.Node.Nodes.Item(i).Checked = False
                    End If
                Next
            Else
                ' Checking a kind whose parent type is already checked is undone and a warning
                ' panel is shown instead.
                If Not IsNothing(e.Node.ParentNode) Then
                    If e.Node.ParentNode.Checked = True Then
                        e.Node.Checked = False
                        FlyoutPanel2.ShowPopup()
                    End If
                End If
            End If
            ' A newly checked node defaults to active.
            e.Node.SetValue(colActive, True)
        End If
    End Sub

End Class
