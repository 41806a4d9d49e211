' A user control for choosing cost types and cost kinds from a checkable tree shown inside a popup
' editor. LoadCostKinds builds one root per cost type and hangs each cost kind from
' Core.Access.CostKinds under the root whose type id matches.
' PopupContainerEditSelectedCost_Closed takes a snapshot of the checked nodes, writes their titles
' into the editor text and raises SelectedItemsChanged. Loading, preselection and closing the
' popup all end in that handler. GetSelectedItems reads only that snapshot, so it reports the
' state as of the last refresh. AfterCheckNode stops a root and any of its children from being
' checked at the same time.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports Zenrerix.Core.Access

Public Class MultiCostKindSelector
    ''' <summary>
    ''' Filled only by PopupContainerEditSelectedCost_Closed, so it is empty until that first runs
    ''' and afterwards reflects the tree as of the last refresh.
    ''' </summary>
    Dim CheckedNodes As New List(Of TreeListNode)
    ''' <summary>
    ''' Raised at the end of every snapshot refresh, whether the popup was closed by the user or the
    ''' refresh came from LoadCostKinds or SelectCostTypeAndKind.
    ''' </summary>
    Public Event SelectedItemsChanged()
    ''' <summary>
    ''' Splits the snapshot by tree level: root nodes give type ids and child nodes give kind ids.
    ''' For example, a checked root for type 1 plus a checked child with kind id 42 gives types {1}
    ''' and kinds {42}. When nothing is checked, both lists come back empty.
    ''' </summary>
    Public Function GetSelectedItems() As MultiCostKindSelectedItems
        Try
            Dim SelectedCostTypes As New List(Of Integer)
            Dim SelectedCostKinds As New List(Of Integer)
            For Each CheckedNode As TreeListNode In CheckedNodes
                If IsNothing(CheckedNode.ParentNode) Then
                    SelectedCostTypes.Add(CInt(CheckedNode.GetValue("CostTypeId")))
                Else
                    SelectedCostKinds.Add(CInt(CheckedNode.GetValue("CostKindId")))
                End If
            Next
            Dim selectedItems As New MultiCostKindSelectedItems
            selectedItems.SelectedCostTypes = SelectedCostTypes
            selectedItems.SelectedCostKinds = SelectedCostKinds
            Return selectedItems
        Catch ex As Exception
            ' Callers receive a plain Exception that carries only the original message.
            Throw New Exception(ex.Message)
        End Try

    End Function
    Public Function GetSelectedItemsAsText() As String
        Return PopupContainerEditSelectedCost.Text
    End Function
    ''' <summary>
    ''' Each root row is {CostTypeId, 0, title}, so a root carries kind id 0. Each child row is
    ''' {CostTypeId, CostKindId, path, False}. Errors are shown in a message box instead of being
    ''' thrown, and in that case the tree may be left partly filled.
    ''' </summary>
    Public Sub LoadCostKinds(Optional ByVal SelectTransfer As Boolean = False, Optional ByVal SelectSystematic As Boolean = False)
        Try
            Dim nCostTypeMasterItemRoot As Integer
            Dim nCostTypeStatisticalItemRoot As Integer
            Dim nCostTypeReservedItemRoot As Integer
            Dim nCostTypeParametrizedItemRoot As Integer
            Dim nCostTypeOneTrialItemRoot As Integer
            trlsCostKinds.BeginUnboundLoad()
            ' The Finally block makes sure EndUnboundLoad always pairs with BeginUnboundLoad, even
            ' when the data fetch or a node append throws.
            Try
            trlsCostKinds.ClearNodes()

            nCostTypeMasterItemRoot = trlsCostKinds.Nodes.Add(New Object() {1, 0, "کارت اصلی"}).Id
            nCostTypeStatisticalItemRoot = trlsCostKinds.Nodes.Add(New Object() {2, 0, "کارت آماری"}).Id
            nCostTypeReservedItemRoot = trlsCostKinds.Nodes.Add(New Object() {3, 0, "ظرفیت"}).Id
            nCostTypeParametrizedItemRoot = trlsCostKinds.Nodes.Add(New Object() {6, 0, "ریالی"}).Id
            nCostTypeOneTrialItemRoot = trlsCostKinds.Nodes.Add(New Object() {8, 0, "آزمایشی"}).Id
            ' The order matters here: CheckAll runs after only the first five roots (types 1, 2,
            ' 3, 6 and 8) exist. Those five start out checked, and every root added later starts
            ' unchecked unless a flag below checks it.
            trlsCostKinds.CheckAll()
            Dim nCostTypeReceivedItemRoot As Integer = trlsCostKinds.Nodes.Add(New Object() {4, 0, "Received"}).Id
            ' SelectTransfer checks only the root for type 4.
            If SelectTransfer = True Then
                trlsCostKinds.SetNodeCheckState(trlsCostKinds.FindNodeByID(nCostTypeReceivedItemRoot), CheckState.Checked)
            End If

            Dim nCostTypeParameterizedOnReservedItemRoot As Integer = trlsCostKinds.Nodes.Add(New Object() {7, 0, "Parameterized on reserved"}).Id
            Dim nCostTypeFirstLevelParametrizedItemRoot As Integer = trlsCostKinds.Nodes.Add(New Object() {5, 0, "First-level parameterized"}).Id
            Dim nCostTypeSystematicItemRoot As Integer = trlsCostKinds.Nodes.Add(New Object() {9, 0, "داخلی"}).Id
            Dim nCostTypeParameterizedOnTransferItemRoot As Integer = trlsCostKinds.Nodes.Add(New Object() {10, 0, "Parameterized on transfer"}).Id
            ' SelectSystematic checks the roots for types 7, 5, 9 and 10 together.
            If SelectSystematic = True Then
                trlsCostKinds.SetNodeCheckState(trlsCostKinds.FindNodeByID(nCostTypeParameterizedOnReservedItemRoot), CheckState.Checked)
                trlsCostKinds.SetNodeCheckState(trlsCostKinds.FindNodeByID(nCostTypeFirstLevelParametrizedItemRoot), CheckState.Checked)
                trlsCostKinds.SetNodeCheckState(trlsCostKinds.FindNodeByID(nCostTypeSystematicItemRoot), CheckState.Checked)
                trlsCostKinds.SetNodeCheckState(trlsCostKinds.FindNodeByID(nCostTypeParameterizedOnTransferItemRoot), CheckState.Checked)
            End If

            Dim CostKinds As List(Of CostKind) = Core.Access.CostKinds.GetCostKinds(0, "", "", 3, A.l.Connection.ConnectionString)
            For Each Kind As CostKind In CostKinds
                Dim Path As String = ""
                ' The path joins the non-empty group levels with "-->". For example, TopGroup "A",
                ' Group "B" and Title "C" give "A-->B-->C". With an empty TopGroup the same kind
                ' gives "B-->C".
                If Kind.TopGroup.Length > 0 And Kind.TopGroup <> "" Then
                    Path = Kind.TopGroup & "-->"
                End If
                If Kind.Group.Length > 0 And Kind.Group <> "" Then
                    Path = Path & Kind.Group & "-->"
                End If
                Path &= Kind.Title
                Dim NewNode As TreeListNode
                ' A kind whose CostTypeId is outside 1 to 10 matches no case and gets no node.
                Select Case Kind.CostTypeId
                    Case 1
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeMasterItemRoot)
                    Case 2
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeStatisticalItemRoot)
                    Case 3
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeReservedItemRoot)
                    Case 4
                        trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeReceivedItemRoot)
                    Case 5
                        trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeFirstLevelParametrizedItemRoot)
                    Case 6
                        trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeParametrizedItemRoot)
                    Case 7
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeParameterizedOnReservedItemRoot)
                    Case 8
                        trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeOneTrialItemRoot)
                    Case 9
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeSystematicItemRoot)
                    Case 10
                        NewNode = trlsCostKinds.AppendNode(New Object() {Kind.CostTypeId, Kind.Id, Path, False}, nCostTypeParameterizedOnTransferItemRoot)

                End Select

            Next
            Finally
                trlsCostKinds.EndUnboundLoad()
            End Try
            trlsCostKinds.ExpandAll()
            ' The handler ignores its sender and event arguments, so calling it with Nothing
            ' refreshes the snapshot and the editor text right after loading.
            PopupContainerEditSelectedCost_Closed(Nothing, Nothing)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("عملیات بازیابی گروه ها و مشخصه های {0} با خطای '{1}' متوقف شد", "هزینه ها", ex.Message), "خطا در بازیابی اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Clears all checks, then checks root nodes whose type id is in the first list and child nodes
    ''' whose kind id is in the second. A child is matched by kind id alone, whatever its parent.
    ''' Passing Nothing for either list throws a NullReferenceException at IndexOf. The method ends
    ''' with a refresh so that GetSelectedItems and the editor text match the new checks.
    ''' </summary>
    Public Sub SelectCostTypeAndKind(ByVal preSelectedCostType As List(Of Integer), ByVal preSelectedCostKinds As List(Of Integer))
        trlsCostKinds.UncheckAll()
        For nodeID As Integer = 0 To trlsCostKinds.AllNodesCount - 1
            Dim node As TreeListNode = trlsCostKinds.FindNodeByID(nodeID)
            If IsNothing(node.ParentNode) Then

                If preSelectedCostType.IndexOf(CInt(node.GetValue("CostTypeId"))) > -1 Then
                    node.Checked = True
                End If
            Else
                If preSelectedCostKinds.IndexOf(CInt(node.GetValue("CostKindId"))) > -1 Then
                    node.Checked = True
                End If
            End If
        Next
        PopupContainerEditSelectedCost_Closed(Nothing, Nothing)
    End Sub
    Private Sub PopupContainerEditSelectedCost_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopupContainerEditSelectedCost.Closed
        Try
            ' Replaces the snapshot field that GetSelectedItems reads.
            CheckedNodes = trlsCostKinds.GetAllCheckedNodes()
            Dim strResult As String = ""
            Dim Node As TreeListNode
            ' Builds the editor text from the title column of each checked node, joined by ", ".
            ' For example, two checked nodes titled "X" and "Y" give "X, Y". When nothing is
            ' checked, the text is set to an empty string.
            For Each Node In CheckedNodes
                If strResult.Length > 0 Then strResult &= ", "
                strResult &= Node(trlsColCostTitle)
            Next
            Me.PopupContainerEditSelectedCost.Text = strResult
            RaiseEvent SelectedItemsChanged()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only the tree's checks change here. The snapshot and the editor text update when the popup
    ''' closes.
    ''' </summary>
    Private Sub Simple_ButtonDeSelectAllCostTypes_Click(sender As Object, e As EventArgs) Handles btnDeSelectAllCostTypes.Click
        trlsCostKinds.UncheckAll()
    End Sub

    ''' <summary>
    ''' Walks only the top-level Nodes collection, so only roots are checked and children are not
    ''' touched by this loop.
    ''' </summary>
    Private Sub Simple_ButtonCheckAllCostTypes_Click(sender As Object, e As EventArgs) Handles btnSelectAllCostTypes.Click
        For nodeindex As Integer = 0 To trlsCostKinds.Nodes.Count - 1 Step 1
            If IsNothing(trlsCostKinds.Nodes(nodeindex).ParentNode) Then
                trlsCostKinds.Nodes(nodeindex).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps a checked root and its checked children exclusive. Checking a root clears the checks
    ''' on all of its direct children. Checking a child whose root is already checked reverts that
    ''' check and opens FlyoutPanel2.
    ''' </summary>
    Private Sub trlsCostKinds_AfterCheckNode(sender As Object, e As NodeEventArgs) Handles trlsCostKinds.AfterCheckNode
        If e.Node.Checked = True Then
            If e.Node.HasChildren = True Then
                Dim parentid As Integer = e.Node.Id
                For nodeindex As Integer = 0 To e.Node.Nodes.Count - 1 Step 1
                    If e.Node.Nodes(nodeindex).ParentNode.Id = parentid Then
                        e.Node.Nodes(nodeindex).Checked = False
                    End If
                Next
            Else
                If Not IsNothing(e.Node.ParentNode) Then
                    If e.Node.ParentNode.Checked = True Then
                        e.Node.Checked = False
                        FlyoutPanel2.ShowPopup()
                    End If
                End If
            End If
        End If
    End Sub
End Class
