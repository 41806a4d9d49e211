' Lets the user choose which dues types and dues kinds a penalty profile covers within the group
' picked in GroupSelector1, using a two-level checked tree. LoadDuesType rebuilds the tree
' whenever the selector's value changes and after each save. It first adds fixed type roots, then
' each dues kind under its type, then checks the profile's stored selections. The check handler
' stops a type and its own kinds from being selected together. Saving walks the checked nodes,
' asks about conflicts with other profiles, confirms with the user if there are any, then writes
' the whole selection for the profile and group.
Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

Public Class mngPenaltyProfileDuesKinds

    ''' <summary>
    ''' Identifies the profile whose assignments are shown and saved; set it before the form loads,
    ''' since Load reads the profile title with it.
    ''' </summary>
    Public PenaltyProfileId As Integer

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub mngPenaltyProfileDuesKinds_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = " پروفایل جریمه: " & Core.Access.PenaltyProfiles.GetPenaltyProfile(PenaltyProfileId, My.Settings.ConnectionString).Title
            GroupSelector1.LoadData(False, True, 0, False)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.Messages.ErrorInMode, My.Resources.Titles.Load, ex.Message), My.Resources.Titles.LoadingError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Only a newly checked node is handled, so unchecking a node never changes Active or any other
    ''' node.
    ''' </summary>
    Private Sub trlsDuesOfPenaltyProfile_AfterCheckNode(sender As Object, e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsDuesOfPenaltyProfile.AfterCheckNode
        If e.Node.Checked Then
            'Security of checking
            'if node has childs, we can't have simultaneous check
            If e.Node.HasChildren Then
                Dim nodeId As Integer = e.Node.Id
                ' Unchecks each direct child of a checked type root, so a whole type and some of
                ' its kinds are not both selected; deeper levels are not visited.
                For i As Integer = 0 To e.Node.Nodes.Count - 1
                    If e.Node.Nodes(i).ParentNode.Id = nodeId Then
                        e.Node.Nodes(i).Checked = False
                    End If
                Next
            Else
                'if node has parent node, we can't check it while parent is checked.
                If Not IsNothing(e.Node.ParentNode) Then
                    If e.Node.ParentNode.Checked = True Then
                        ' A kind under a checked type is reverted to unchecked, and FlyoutPanel2
                        ' pops up in its place.
                        e.Node.Checked = False
                        Me.FlyoutPanel2.ShowPopup()
                    End If
                End If
            End If
            ' Marks the node Active each time it is checked; this line is also reached after the
            ' revert above.
            e.Node.SetValue(colActive, True)
        End If
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            ' Set when any checked item conflicts; the loop still builds the full list, so one
            ' confirmation covers every conflict.
            Dim hasDuesConflict As Boolean = False
            Dim PenaltyProfileForDuesTypeAndKinds As New List(Of Access.PenaltyProfileForDuesTypeAndKindInGroups)

            Dim checkedDues As List(Of TreeListNode) = Me.trlsDuesOfPenaltyProfile.GetAllCheckedNodes

            For Each __dues As TreeListNode In checkedDues

                Dim __penaltyProfileForDues As New Access.PenaltyProfileForDuesTypeAndKindInGroups
                __penaltyProfileForDues.Active = __dues.GetValue("Active")

                ' Roots have no parent and stand for whole dues types; only one id is filled on
                ' each record, and the unused id is passed to HasConflict as 0.
                If IsNothing(__dues.ParentNode) Then
                    'this is a dues type
                    __penaltyProfileForDues.DuesTypeID = __dues.GetValue("DuesTypeID")

                    'check for conflict with other penalty profiles
                    If Access.PenaltyProfiles.HasConflict(PenaltyProfileId, GroupSelector1.EditValue, My.Settings.ConnectionString, __penaltyProfileForDues.DuesTypeID, 0) Then
                        hasDuesConflict = True
                    End If
                Else
                    'this is a dues kind
                    __penaltyProfileForDues.DuesKindID = __dues.GetValue("DuesKindID")

                    'check for conflict with other penalty profiles
                    If Access.PenaltyProfiles.HasConflict(PenaltyProfileId, GroupSelector1.EditValue, My.Settings.ConnectionString, 0, __penaltyProfileForDues.DuesKindID) Then
                        hasDuesConflict = True
                    End If
                End If

                PenaltyProfileForDuesTypeAndKinds.Add(__penaltyProfileForDues)
            Next

            If hasDuesConflict Then
                ' Only Yes goes on to save; No, Cancel or closing the box (Cancel is the default
                ' button) returns without storing anything.
                If Not (XtraMessageBox.Show(My.Resources.Messages.HasConflictInActiveDuesWithOtherPenaltyProfile, My.Resources.Titles.Confirm, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes) Then
                    Exit Sub
                End If
            End If

            ' Sends the complete checked list for this profile and the group currently chosen in
            ' GroupSelector1 in a single call.
            Access.PenaltyProfiles.SetPenaltyProfileForDuesTypeAndKindInGroups(PenaltyProfileId, GroupSelector1.EditValue, PenaltyProfileForDuesTypeAndKinds, A.k.UserId, My.Settings.ConnectionString)

            'refresh data
            LoadDuesType()
            ' The tree is rebuilt from storage before FlyoutPanel1 pops up, so the shown checks
            ' reflect what was saved.
            Me.FlyoutPanel1.ShowPopup()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(My.Resources.Messages.ErrorInMode, My.Resources.Titles.Load, ex.Message),
                                            My.Resources.Titles.LoadingError,
                                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' بارگذاری پروفایل جریمه
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDuesType() Handles GroupSelector1.EditValueChanged
        ' Runs on every change of the group selector and after each save; it discards all nodes
        ' and rebuilds them, so the shown check states come from storage rather than from earlier
        ' clicks.
        Try

            ' Node additions are batched between BeginUnboundLoad and EndUnboundLoad; stored
            ' checks are applied only after the batch ends.
            Me.trlsDuesOfPenaltyProfile.BeginUnboundLoad()
            Me.trlsDuesOfPenaltyProfile.ClearNodes()

            'Add Dues Types
            'قانون های شهرداری
            Dim parentIdRTM As Integer = Me.trlsDuesOfPenaltyProfile.Nodes.Add({1, 0, "قوانین شهرداری", False}).Id 'قوانین شهرداری

            'تبصره های ماده 7 قانون نوسازی و عمران
            Dim parentId7RRBRRTM As Integer = Me.trlsDuesOfPenaltyProfile.Nodes.Add({2, 0, "تبصره های ماده 7 قانون نوسازی و عمران شهری", False}).Id


            'مقررات عمومی
            Dim parentIdGeneral As Integer = Me.trlsDuesOfPenaltyProfile.Nodes.Add({3, 0, "مقررات عمومی", False}).Id 'مقررات عمومی

            'شهرسازی
            Dim parentIdUrbanD As Integer = Me.trlsDuesOfPenaltyProfile.Nodes.Add({4, 0, "شهرسازی", False}).Id 'شهرسازی

            'متفرقه
            Dim parentIdMisc As Integer = Me.trlsDuesOfPenaltyProfile.Nodes.Add({7, 0, "متفرقه", False}).Id 'متفرقه

            'get all dues kinds
            Dim allDuesKindByProfile As List(Of Access.DuesKind) = Access.DuesKinds.GetDuesKinds(BaseDuesType.All, True, False, My.Settings.ConnectionString, "", "")
            ' Kind nodes use the same value layout as the roots (type id, kind id, caption, Active
            ' flag), but carry both their own type id and kind id, while roots have kind id 0.
            For Each duesKind As Access.DuesKind In allDuesKindByProfile
                Dim __Group As String = ""

                ' The caption joins only the non-empty parts; for example, TopGroup "A", Group "B"
                ' and Title "C" give "A: B: C", while an empty Group gives "A: C".
                If duesKind.TopGroup.Length > 0 And duesKind.TopGroup <> "" Then
                    __Group = duesKind.TopGroup & ": "
                End If

                If duesKind.Group.Length > 0 And duesKind.Group <> "" Then
                    __Group &= duesKind.Group & ": "
                End If

                'Add Title
                __Group &= duesKind.Title

                'Add Dues Types
                Select Case duesKind.DuesTypeId
                    ' Each kind is appended under the root matching its type id; a kind whose type
                    ' id is not 1, 2, 3, 4 or 7 matches no case and is not shown.
                    Case 3 ' General Dues
                        Dim nodeDuesKind As TreeListNode = Me.trlsDuesOfPenaltyProfile.AppendNode({duesKind.DuesTypeId, duesKind.Id, __Group, False}, parentIdGeneral) 'General Dues
                    Case 1 'Rule Town Macipality
                        Dim nodeDuesKind As TreeListNode = Me.trlsDuesOfPenaltyProfile.AppendNode({duesKind.DuesTypeId, duesKind.Id, __Group, False}, parentIdRTM) 'Rule Town Macipality
                    Case 4 'UrbanDevelopment
                        Me.trlsDuesOfPenaltyProfile.AppendNode({duesKind.DuesTypeId, duesKind.Id, __Group, False}, parentIdUrbanD) 'شهرسازی 
                    Case 7 ' Misc
                        Dim nodeDuesKind As TreeListNode = Me.trlsDuesOfPenaltyProfile.AppendNode({duesKind.DuesTypeId, duesKind.Id, __Group, False}, parentIdMisc) 'متفرقه
                    Case 2 '7 article
                        Me.trlsDuesOfPenaltyProfile.AppendNode({duesKind.DuesTypeId, duesKind.Id, __Group, False}, parentId7RRBRRTM) 'تبصره های ماده 7 قانون نوسازی و عمران شهری
                End Select
            Next

            Me.trlsDuesOfPenaltyProfile.EndUnboundLoad()

            'load active dues by profile
            Dim penaltyProfileDuesForGroup As List(Of Access.PenaltyProfileForDuesTypeAndKindInGroups) = Access.PenaltyProfiles.GetPenaltyProfileForDuesTypeAndKindInGroups(My.Settings.ConnectionString, PenaltyProfileId, GroupSelector1.EditValue, 0, 0)
            For Each __pdue As Access.PenaltyProfileForDuesTypeAndKindInGroups In penaltyProfileDuesForGroup
                Dim ___dueNode As TreeListNode
                ' A stored row with a type id checks the node found by that type id, otherwise the
                ' node found by its kind id; rows with neither id above zero are skipped, and the
                ' stored Active flag replaces the default False.
                If __pdue.DuesTypeID > 0 Then
                    ___dueNode = Me.trlsDuesOfPenaltyProfile.FindNodeByFieldValue("DuesTypeID", __pdue.DuesTypeID)
                    ___dueNode.Checked = True
                    ___dueNode.SetValue("Active", __pdue.Active)
                ElseIf __pdue.DuesKindID > 0 Then
                    ___dueNode = Me.trlsDuesOfPenaltyProfile.FindNodeByFieldValue("DuesKindID", __pdue.DuesKindID)
                    ___dueNode.Checked = True
                    ___dueNode.SetValue("Active", __pdue.Active)
                End If
            Next

            ' Expanding every root makes the checked kinds visible without opening each type by
            ' hand.
            Me.trlsDuesOfPenaltyProfile.ExpandAll()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.Messages.ErrorInMode, My.Resources.Titles.Load, ex.Message), My.Resources.Titles.LoadingError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
