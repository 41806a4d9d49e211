' Lets the user choose which dues types and dues kinds belong to one encouragement profile within
' a selected group, using a two-level check tree. The caller sets EncouragementProfileId, the Load
' handler sets the caption and fills the group selector, and each change of group rebuilds the
' tree and re-checks the stored entries. Checking rules keep a type and its own kinds from being
' checked together. Save turns the checked nodes into one list, asks before going ahead when
' HasConflict reports the same choice in other groups, writes the list, and rebuilds the tree from
' the database.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.Core.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports Zenrerix.DALAccess

Public Class mngEncouragementProfileDuesKinds

    ''' <summary>
    ''' Must be set before the form is shown: the caption, the conflict check, the save and the
    ''' reload all query by this id.
    ''' </summary>
    Public EncouragementProfileId As Integer

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub mngEncouragementProfileDuesKinds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The title text comes from the profile record, so a wrong or unset id fails here and
            ' is caught below.
            Me.Text = "مشخصات و اطلاعات مربوط به حق عضویت ها نمایه تشویقی " & EncouragementProfiles.GetEncouragementProfile(EncouragementProfileId, _CoreDALAccessLayerDB.ConnectionString).Title

            ' The tree is not filled here; mngEncouragementProfileDuesKinds_Load1 fills it
            ' whenever the selector's value changes.
            GroupSelector1.LoadData(False, True, 0, False)

        Catch ex As Exception
            ' Any failure is shown to the user and the form stays open.
            XtraMessageBox.Show(String.Format(ServerGroupMessageShowFormat, DatabaseQueryError, ex.Message), _
                                ErrorCaption, _
                                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a type (root) and its kinds (children) from being checked at the same time: checking a
    ''' root clears its children, and checking a child under a checked root undoes that check and
    ''' shows FlyoutPanel2.
    ''' </summary>
    Private Sub trlsDuesOfEncouragementProfile_AfterCheckNode(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsDuesOfEncouragementProfile.AfterCheckNode
        If e.Node.Checked Then
            If e.Node.HasChildren Then
                Dim p As Integer = e.Node.Id
                ' Every child in e.Node.Nodes has e.Node as its parent, so each child is unchecked
                ' here.
                For i As Integer = 0 To e.Node.Nodes.Count - 1
                    If e.Node.Nodes(i).ParentNode.Id = p Then
                        e.Node.Nodes(i).Checked = False
                    End If
                Next
            Else
                If Not IsNothing(e.Node.ParentNode) Then
                    If e.Node.ParentNode.Checked Then
                        e.Node.Checked = False
                        FlyoutPanel2.ShowPopup()
                    End If
                End If
            End If

            ' Runs on any check, including a child check that was just undone above.
            e.Node.SetValue(trlscolActive, True)

        End If

    End Sub

    ''' <summary>
    ''' Builds one record per checked node. Checking in the tree is per node, so a checked child
    ''' does not make its root checked.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim encouragementProfileForDuesTypeAndKind As New List(Of EncouragementProfileForDuesTypeAndKindInGroups)
            Dim NodesChecked As List(Of TreeListNode) = trlsDuesOfEncouragementProfile.GetAllCheckedNodes()
            Dim IsConfilictDetect As Boolean = False

            ' Conflicts are checked for every node before anything is saved, so a single prompt
            ' covers all of them.
            For Each n As TreeListNode In NodesChecked
                Dim profileForDuesTypeAndKind As New EncouragementProfileForDuesTypeAndKindInGroups()
                profileForDuesTypeAndKind.Active = n.GetValue("Active")
                ' A root stands for a whole dues type and is stored by DuesTypeID; a child is
                ' stored by DuesKindID. In each HasConflict call the id that does not apply is
                ' passed as 0.
                If IsNothing(n.ParentNode) Then 'نوع حق عضویت
                    profileForDuesTypeAndKind.DuesTypeID = n.GetValue("trlscolDuesTypeId")
                    If EncouragementProfiles.HasConflict(EncouragementProfileId,
                                                         GroupSelector1.EditValue,
                                                         _CoreDALAccessLayerDB.ConnectionString,
                                                         profileForDuesTypeAndKind.DuesTypeID,
                                                         0) Then
                        IsConfilictDetect = True
                    End If
                Else
                    profileForDuesTypeAndKind.DuesKindID = n.GetValue("trlscolDuesKindId")
                    If EncouragementProfiles.HasConflict(EncouragementProfileId,
                                                         GroupSelector1.EditValue,
                                                         _CoreDALAccessLayerDB.ConnectionString,
                                                         0,
                                                         profileForDuesTypeAndKind.DuesKindID) Then
                        IsConfilictDetect = True
                    End If
                End If
                encouragementProfileForDuesTypeAndKind.Add(profileForDuesTypeAndKind)
            Next

            ' Only Yes goes on to save. No, Cancel and closing the box (Cancel is the default
            ' button) leave the database unchanged.
            If IsConfilictDetect Then
                If XtraMessageBox.Show("ترکیب انتخاب شده در گروه های دیگر تعریف شده است." & vbCrLf & " آیا مایلید که آن ترکیب در گزینه های دیگر پاک گردد؟", _
                       "سؤال", MessageBoxButtons.YesNoCancel, _
                       MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If

            End If

            EncouragementProfiles.SetEncouragementProfileForDuesTypeAndKindInGroups(EncouragementProfileId,
                                                                                    GroupSelector1.EditValue,
                                                                                    encouragementProfileForDuesTypeAndKind,
                                                                                    CurrentUserId,
                                                                                    _CoreDALAccessLayerDB.ConnectionString)

            ' Rebuilds the tree from what was just saved, so the checks shown match the stored
            ' records.
            mngEncouragementProfileDuesKinds_Load1()

            FlyoutPanel1.ShowPopup()

        Catch ex As Exception
            Dim result As DialogResult = _
               XtraMessageBox.Show(String.Format(ServerGroupMessageShowFormat, DatabaseQueryError, ex.Message), _
                                   ErrorCaption, _
                                   MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tree for the current group, then checks the nodes stored for this profile and
    ''' group. Btn save calls it as well.
    ''' </summary>
    Private Sub mngEncouragementProfileDuesKinds_Load1() Handles GroupSelector1.EditValueChanged
        Try

            Dim NodeEjtemaee As Integer
            Dim NodeRushd As Integer
            Dim NodeNewRushd As Integer
            Dim NodeWife As Integer
            Dim NodeBranch As Integer

            ' The Finally makes EndUnboundLoad run even if reading the dues kinds throws. The
            ' error still reaches the outer Catch.
            trlsDuesOfEncouragementProfile.BeginUnboundLoad()
            Try
            trlsDuesOfEncouragementProfile.ClearNodes()

            ' Each row's values are type id, kind id, caption and active flag. Roots have kind id
            ' 0 and use type ids 1, 2, 3, 4 and 7.
            NodeEjtemaee = trlsDuesOfEncouragementProfile.Nodes.Add(New Object() {1, 0, "جایگاه شغلی", False}).Id
            NodeRushd = trlsDuesOfEncouragementProfile.Nodes.Add(New Object() {2, 0, "نگاه", False}).Id
            NodeNewRushd = trlsDuesOfEncouragementProfile.Nodes.Add(New Object() {3, 0, "نگاه", False}).Id
            NodeWife = trlsDuesOfEncouragementProfile.Nodes.Add(New Object() {4, 0, "گام های فرزندان", False}).Id
            NodeBranch = trlsDuesOfEncouragementProfile.Nodes.Add(New Object() {7, 0, "معنادانی معاونت", False}).Id

            Dim dueskindList As List(Of DuesKind) = DuesKinds.GetDuesKinds(BaseDuesType.All, True, False, _CoreDALAccessLayerDB.ConnectionString, "", "")

            Dim pernode As TreeListNode
            For Each duesKind As DuesKind In dueskindList

                Dim ParentNodeName As String = ""

                ' The caption is built as a path. For example, TopGroup "A", Group "" and Title
                ' "T" give "A \ T".
                If duesKind.TopGroup.Length > 0 And (duesKind.TopGroup <> "") Then
                    ParentNodeName = duesKind.TopGroup & " \ "
                End If

                If duesKind.Group.Length > 0 And (duesKind.Group <> "") Then
                    ParentNodeName &= duesKind.Group & " \ "
                End If

                ParentNodeName &= duesKind.Title

                ' Each kind is placed under the root with its DuesTypeId. A kind whose type is not
                ' 1, 2, 3, 4 or 7 is not added to the tree.
                Select Case duesKind.DuesTypeId
                    Case 1
                        pernode = trlsDuesOfEncouragementProfile.AppendNode(New Object() {duesKind.DuesTypeId, duesKind.Id, ParentNodeName, False}, NodeEjtemaee)
                    Case 2
                        pernode = trlsDuesOfEncouragementProfile.AppendNode(New Object() {duesKind.DuesTypeId, duesKind.Id, ParentNodeName, False}, NodeRushd)
                    Case 3
                        pernode = trlsDuesOfEncouragementProfile.AppendNode(New Object() {duesKind.DuesTypeId, duesKind.Id, ParentNodeName, False}, NodeNewRushd)
                    Case 4
                        trlsDuesOfEncouragementProfile.AppendNode(New Object() {duesKind.DuesTypeId, duesKind.Id, ParentNodeName, False}, NodeWife)
                    Case 7
                        pernode = trlsDuesOfEncouragementProfile.AppendNode(New Object() {duesKind.DuesTypeId, duesKind.Id, ParentNodeName, False}, NodeBranch)
                End Select
            Next

            Finally
            trlsDuesOfEncouragementProfile.EndUnboundLoad()
            End Try

            ' Runs after the Finally block, so the tree is complete before the stored entries are
            ' matched to it.
            Dim encouragementProfileForDuesTypeAndKind As List(Of EncouragementProfileForDuesTypeAndKindInGroups) = EncouragementProfiles.GetEncouragementProfileForDuesTypeAndKindInGroups(_CoreDALAccessLayerDB.ConnectionString, EncouragementProfileId, GroupSelector1.EditValue, 0, 0)

            For Each profile As EncouragementProfileForDuesTypeAndKindInGroups In encouragementProfileForDuesTypeAndKind
                Dim node As TreeListNode
                ' A record with a DuesTypeID checks the root. Child rows also hold their type id
                ' in that field, so the lookup depends on the root being found first. A record
                ' with neither id above 0, or one with no matching node, is ignored.
                If profile.DuesTypeID > 0 Then
                    node = trlsDuesOfEncouragementProfile.FindNodeByFieldValue("trlscolDuesTypeId", profile.DuesTypeID)
                    If Not IsNothing(node) Then
                        node.Checked = True
                        node.SetValue("Active", profile.Active)
                    End If
                ElseIf profile.DuesKindID > 0 Then
                    node = trlsDuesOfEncouragementProfile.FindNodeByFieldValue("trlscolDuesKindId", profile.DuesKindID)
                    If Not IsNothing(node) Then
                        node.Checked = True
                        node.SetValue("Active", profile.Active)
                    End If
                End If
            Next

            ' Expanding every node shows the restored child checks without the user opening each
            ' root.
            trlsDuesOfEncouragementProfile.ExpandAll()

        Catch ex As Exception
            Dim result As DialogResult = _
               XtraMessageBox.Show(String.Format(ServerGroupMessageShowFormat, DatabaseQueryError, ex.Message), _
                                   ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
