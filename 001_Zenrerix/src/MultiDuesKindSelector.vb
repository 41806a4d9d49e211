' A drop-down picker lets the user choose dues by whole type (root node) or by individual kind
' (child node) in a checkable tree inside a popup. LoadDuesKinds builds the tree and
' SelectDuesTypeAndKind restores a saved selection. Both finish by running the popup's Closed
' handler. That handler snapshots the checked nodes into _list, writes their titles into the
' editor text and raises SelectedItemsChanged. GetSelectedItems then splits that snapshot into
' type ids and kind ids. The check handlers keep a root and its own children from being checked
' together.
Imports DevExpress.XtraEditors

Public Class MultiDuesKindSelector
    ''' <summary>
    ''' بوجود آمدن این رویداد بعد از انتخاب های جدید
    ''' </summary>
    Public Event SelectedItemsChanged()

    ''' <summary>
    ''' لیست گره های انتخاب شده
    ''' </summary>
    Dim _list As List(Of DevExpress.XtraTreeList.Nodes.TreeListNode)

    ''' <summary>
    ''' انتخابهای کاربر را بر می گرداند
    ''' </summary>
    Public Function GetSelectedItems() As MultiDuesKindSelectedItems
        Try
            Dim selectedDuesTypes As New List(Of Integer)
            Dim selectedDuesKinds As New List(Of Integer)

            For Each nod As DevExpress.XtraTreeList.Nodes.TreeListNode In _list
                ' A root node stands for a whole dues type, so its DuesTypeId is reported; a child
                ' stands for one kind, so its DuesKindId is reported instead.
                If IsNothing(nod.ParentNode) Then
                    selectedDuesTypes.Add(nod.GetValue("DuesTypeId"))
                Else
                    selectedDuesKinds.Add(nod.GetValue("DuesKindId"))
                End If
            Next

            Dim items As New MultiDuesKindSelectedItems
            items.SelectedDuesTypes = selectedDuesTypes
            items.SelectedDuesKinds = selectedDuesKinds
            Return items
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' متن انتخابها را بر میگرداند
    ''' </summary>
    Public Function GetSelectedItemsAsText() As String
        ' The text is the comma-joined titles built by the Closed handler, so it is stale until
        ' that handler runs again.
        Return PopupContainerEditSelectedDues.Text
    End Function
    ''' <summary>
    ''' تمامی انواع و جزئیات حق عضویت را لود می کند
    ''' </summary>
    Public Sub LoadDuesKinds()

        ' Tracks whether EndUnboundLoad already ran, so the Catch block closes the unbound load
        ' exactly once even when the failure comes after it.
        Dim unboundLoadEnded As Boolean = False
        Try
            trlsDuesKinds.BeginUnboundLoad()
            trlsDuesKinds.ClearNodes()

            ' Each root stores its type id in the first column and 0 as its kind id; its tree Id
            ' becomes the parent handle used when appending kinds below.
            Dim nFee As Integer = trlsDuesKinds.Nodes.Add(1, 0, "حق عضویت شهریه").Id
            Dim nEnteshar As Integer = trlsDuesKinds.Nodes.Add(2, 0, "انتشارات نفس و حق اشتراک خبرنامه").Id
            Dim nNezafatManzele As Integer = trlsDuesKinds.Nodes.Add(3, 0, "نظافت منزل").Id
            Dim nAyineNameh As Integer = trlsDuesKinds.Nodes.Add(4, 0, "آیین نامه سال آینده").Id
            Dim nMalek As Integer = trlsDuesKinds.Nodes.Add(7, 0, "مالک شدن در باشگاه ها").Id
            Dim nVahedeKeshavarzi As Integer = trlsDuesKinds.Nodes.Add(9, 0, "واحد کشاورزی لیدا").Id

            ' CheckAll runs before the miscellaneous root is added, so on first load those six
            ' types are selected and type 6 starts unchecked.
            trlsDuesKinds.CheckAll()

            Dim nMisc As Integer = trlsDuesKinds.Nodes.Add(6, 0, "متفرقه").Id


            Dim dueskinds = Zenrerix.Core.Access.DuesKinds.GetDuesKinds(, True, True, A.l.Connection.ConnectionString, "", "")
            Dim title As String
            For Each dk As Zenrerix.Core.Access.DuesKind In dueskinds
                title = ""
                ' Builds "TopGroup:Group:Title", dropping empty parts; e.g. TopGroup "A", Group
                ' "", Title "C" gives "A:C".
                If dk.TopGroup.Length > 0 And dk.TopGroup <> "" Then
                    title = dk.TopGroup & ":"
                End If
                If dk.Group.Length > 0 And dk.Group <> "" Then
                    title &= dk.Group & ":"
                End If
                title &= dk.Title

                ' Kinds are routed to their root by DuesTypeId; a kind whose type id is not 1, 2,
                ' 3, 4, 6, 7 or 9 gets no node and cannot be selected.
                Select Case dk.DuesTypeId
                    Case 1
                        Dim nod4 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                             New Object() {dk.DuesTypeId, dk.Id, title, False}, nFee)
                    Case 2
                        Dim nod4 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                            New Object() {dk.DuesTypeId, dk.Id, title, False}, nEnteshar)
                    Case 3
                        Dim nod5 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                            New Object() {dk.DuesTypeId, dk.Id, title, False}, nNezafatManzele)
                    Case 7
                        Dim nod2 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                            New Object() {dk.DuesTypeId, dk.Id, title, False}, nMalek)
                    Case 6
                        Dim nod6 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                           New Object() {dk.DuesTypeId, dk.Id, title, False}, nMisc)
                    Case 4
                        Dim nod6 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                         New Object() {dk.DuesTypeId, dk.Id, title, False}, nAyineNameh)
                    Case 9
                        Dim nod7 As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.AppendNode(
                         New Object() {dk.DuesTypeId, dk.Id, title, False}, nVahedeKeshavarzi)
                End Select
            Next
            trlsDuesKinds.EndUnboundLoad()
            unboundLoadEnded = True

            trlsDuesKinds.ExpandAll()

            ' Called directly with Nothing arguments to refresh _list, the editor text and the
            ' change event without the user opening the popup.
            PopupContainerEditSelectedDues_Closed(Nothing, Nothing)
        Catch ex As Exception
            If Not unboundLoadEnded Then trlsDuesKinds.EndUnboundLoad()
            XtraMessageBox.Show(String.Format(Core.MyError_ExceptionMsg, FlipPersianTexts.ExceptionText, ex.Message), FlipPersianTexts.ExceptionTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' انتخاب آیتم های پیشفرض را کنترل می کند
    ''' </summary>
    Public Sub SelectDuesTypeAndKind(preSelectedDuesType As List(Of Integer), preSelectedDuesKinds As List(Of Integer))
        ' Clears everything first so only the given ids end up checked, replacing the load-time
        ' defaults.
        trlsDuesKinds.UncheckAll()

        ' Walks node ids 0 to count-1 through FindNodeByID, relying on the ids assigned during
        ' LoadDuesKinds running without gaps.
        For i As Integer = 0 To trlsDuesKinds.AllNodesCount - 1
            Dim nod As DevExpress.XtraTreeList.Nodes.TreeListNode = trlsDuesKinds.FindNodeByID(i)
            If IsNothing(nod.ParentNode) Then
                If preSelectedDuesType.IndexOf(nod.GetValue("DuesTypeId")) > -1 Then
                    nod.Checked = True
                End If
            Else
                If preSelectedDuesKinds.IndexOf(nod.GetValue("DuesKindId")) > -1 Then
                    nod.Checked = True
                End If
            End If
        Next
        PopupContainerEditSelectedDues_Closed(Nothing, Nothing)
    End Sub

    Private Sub PopupContainerEditSelectedDues_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopupContainerEditSelectedDues.Closed
        Try
            ' Replaces the snapshot wholesale; GetSelectedItems reads only this list.
            _list = trlsDuesKinds.GetAllCheckedNodes

            Dim selectedItemsText As String = ""
            For Each nod As DevExpress.XtraTreeList.Nodes.TreeListNode In _list
                If selectedItemsText.Length > 0 Then selectedItemsText &= "، "
                selectedItemsText &= nod(trlsColDuesTitle)
            Next

            PopupContainerEditSelectedDues.Text = selectedItemsText

            RaiseEvent SelectedItemsChanged()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only the checkboxes change here; _list and the editor text update when the popup next
    ''' closes.
    ''' </summary>
    Private Sub btnDeSelectAllDuesTypes_Click(sender As Object, e As EventArgs) Handles btnDeSelectAllDuesTypes.Click
        trlsDuesKinds.UncheckAll()
    End Sub

    Private Sub btnSelectAllDuesTypes_Click(sender As Object, e As EventArgs) Handles btnSelectAllDuesTypes.Click
        ' Checking every type root while clearing its children selects all dues by type, matching
        ' the rule that a checked type replaces its individual kinds.
        For i As Integer = 0 To trlsDuesKinds.Nodes.Count - 1
            If IsNothing(trlsDuesKinds.Nodes(i).ParentNode) Then
                trlsDuesKinds.Nodes(i).Checked = True
                For j As Integer = 0 To trlsDuesKinds.Nodes(i).Nodes.Count - 1
                    trlsDuesKinds.Nodes(i).Nodes(j).Checked = False
                Next
            End If
        Next
    End Sub

    Private Sub trlsDuesKinds_AfterCheckNode1(sender As Object, e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsDuesKinds.AfterCheckNode
        If e.Node.Checked Then

            ' Checking a type supersedes its kinds, so any checked children of this node are
            ' cleared.
            If e.Node.HasChildren Then
                Dim parentID As Integer = e.Node.Id
                For i As Integer = 0 To e.Node.Nodes.Count - 1
                    If e.Node.Nodes(i).ParentNode.Id = parentID Then
                        e.Node.Nodes(i).Checked = False
                    End If
                Next
            Else
                If Not IsNothing(e.Node.ParentNode) Then
                    ' A kind cannot be picked while its type is already checked: the check is
                    ' reverted and the flyout panel is shown instead.
                    If e.Node.ParentNode.Checked Then
                        e.Node.Checked = False
                        FlyoutPanel2.ShowPopup()
                    End If

                End If
            End If


        End If

    End Sub


End Class
