' Builds a report form that lists members who have paid regularly for selected kinds of dues and
' have no outstanding dues, and lets the user print or export that list. On load, the form
' restores its filter values from stored settings and fills a two-level checklist tree, with dues
' types as roots and individual dues kinds as children. Checking nodes, then closing the popup
' that holds the tree, updates lstSelectedParents. The create button splits that list into type
' ids and kind ids and passes them, with the dates and counters, to Reporting.GoodDealers.
' Changing any filter clears the grid, so a shown result always matches the current inputs.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Microsoft.Win32
Imports DevExpress.Utils

Public Class rptGoodDealers

#Region "Declarations"
    ''' <summary>
    ''' Starts True so that the CheckedChanged handlers ignore the checkbox values set during Load
    ''' and do not write them back to the settings store. Load sets it to False as its last step.
    ''' </summary>
    Private m_AlreadyLoaded As Boolean = True
    ''' <summary>
    ''' The checked tree nodes, whether roots or children, taken when the dues popup closes.
    ''' btnCreateReport_Click reads this list and does not query the tree directly.
    ''' </summary>
    Private lstSelectedParents As List(Of DevExpress.XtraTreeList.Nodes.TreeListNode)

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Rebuilds the dues tree. Each root row holds its type number, 0 and a label. Each child row
    ''' holds DuesTypeId, the kind Id, a display title and False, so column "dt" identifies a type
    ''' and column "dk" identifies a kind.
    ''' </summary>
    Private Sub PopulateDuesKindsTree()
        Try

            trlsDuesKinds.BeginUnboundLoad()
            trlsDuesKinds.ClearNodes()

            Dim intBarg As Integer = trlsDuesKinds.Nodes.Add(1, 0, "عوارض برق").Id
            Dim intGaz As Integer = trlsDuesKinds.Nodes.Add(2, 0, "عوارض گاز").Id
            Dim intAb As Integer = trlsDuesKinds.Nodes.Add(3, 0, "عوارض آب").Id
            Dim intPhone As Integer = trlsDuesKinds.Nodes.Add(4, 0, "عوارض تلفن").Id
            Dim intCustom As Integer = trlsDuesKinds.Nodes.Add(7, 0, "سایر درآمدها").Id

            ' Runs before any children are appended, so only the five roots start checked and
            ' every type is selected by default.
            trlsDuesKinds.CheckAll()

            Dim dkDuesKinds As List(Of Core.Access.DuesKind) = Core.Access.DuesKinds.GetDuesKinds(,,, gAboutSoftware.ConnectionString)

            For Each dk As Core.Access.DuesKind In dkDuesKinds

                ' Joins the non-empty parts with ". " as separators. For example, TopGroup "A",
                ' Group "B" and Title "C" give "A. B. C", and an empty TopGroup gives "B. C".
                Dim strUpperGroup As String = ""
                If (dk.TopGroup.Length > 0 And dk.TopGroup <> "") Then
                    strUpperGroup = dk.TopGroup & ". "
                End If
                If (dk.Group.Length > 0 And dk.Group <> "") Then
                    strUpperGroup &= dk.Group & ". "
                End If


                strUpperGroup &= dk.Title

                ' A kind whose DuesTypeId is not 1, 2, 3, 4 or 7 matches no case and gets no node,
                ' so it cannot be selected.
                Select Case dk.DuesTypeId
                    Case 1
                        trlsDuesKinds.AppendNode(New Object() {dk.DuesTypeId, dk.Id, strUpperGroup, False}, intBarg)
                    Case 2
                        trlsDuesKinds.AppendNode(New Object() {dk.DuesTypeId, dk.Id, strUpperGroup, False}, intGaz)
                    Case 3
                        trlsDuesKinds.AppendNode(New Object() {dk.DuesTypeId, dk.Id, strUpperGroup, False}, intAb)
                    Case 4
                        trlsDuesKinds.AppendNode(New Object() {dk.DuesTypeId, dk.Id, strUpperGroup, False}, intPhone)
                    Case 7
                        trlsDuesKinds.AppendNode(New Object() {dk.DuesTypeId, dk.Id, strUpperGroup, False}, intCustom)

                End Select
            Next
            trlsDuesKinds.EndUnboundLoad()

            trlsDuesKinds.ExpandAll()

            ' Called directly with Nothing arguments so that lstSelectedParents and the popup text
            ' reflect the default selection before the user opens the popup.
            PopupContainerEditSelectedDues_Closed(Nothing, Nothing)

        Catch ex As Exception
            Dim msgresult As DialogResult = XtraMessageBox.Show(String.Format(My.Resources.StrMessageWithSystemDescription, My.Resources.StrOperation, ex.Message), My.Resources.StrError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub


    ''' <summary>
    ''' Builds a report heading from the group filter and a conditions sentence from every filter
    ''' value. It then passes both, through a format resource chosen by the unit kind in cmbUnits,
    ''' to LoadResultDirect2GRID.
    ''' </summary>
    Private Sub WriteMessage()

        Dim dBaseMessage As String = "فهرست اعضایی که حق و عوارض راکد ندارند"

        ' A group value of 0 or less adds no group name, so the heading covers all groups.
        If GroupSelector1.EditValue > 0 Then
            dBaseMessage &= " گروه  " & GroupSelector1.GetSelectedGroupName()
        End If

        Dim strConditionsMessage As String = My.Resources.StrOperation & PopupContainerEditSelectedDues.Text

        strConditionsMessage &= My.Resources.StrCommaInText & My.Resources.StrFromDate & " " & PersianDatePickerFromDate.PersianText.Text
        strConditionsMessage &= My.Resources.StrCommaInText & My.Resources.StrToDate & " " & PersianDatePickerEndDate.PersianText.Text
        strConditionsMessage &= " پرداخت از حداقل " & spnedtGoodDeallerTimes.Value & " بار و حداکثر " & spnedtGoodDeallerToDay.Value & " روز پیش انجام شده باشد"
        If chkPaidMustBeContinuously.Checked Then
            strConditionsMessage &= " و پرداخت باید متوالی بوده و رکورد آخرین پرداخت ملاک باشد"
        End If

        strConditionsMessage &= " هیچ عوارض راکد نداشته باشند."

        If chkOnlyWithoutDues.Checked Then
            strConditionsMessage &= " فقط اعضایی که فاقد حق و عوارض هستند."
        End If

        ' Values 1, 2 and 3 choose the owner, tenant or unit list format. Any other value matches
        ' no case, and nothing is printed.
        Select Case cmbUnits.EditValue
            Case 1
                LoadResultDirect2GRID(grdResult, String.Format(My.Resources.StrFullOwnerList, dBaseMessage, strConditionsMessage), 100, False)
            Case 2
                LoadResultDirect2GRID(grdResult, String.Format(My.Resources.StrFullTenantList, dBaseMessage, strConditionsMessage), 100, False)
            Case 3
                LoadResultDirect2GRID(grdResult, String.Format(My.Resources.StrFullUnitsList, dBaseMessage, strConditionsMessage), 100, False)
        End Select

    End Sub

    ''' <summary>
    ''' Called by every filter change handler, so stale results cannot be printed or exported under
    ''' a heading that shows different conditions.
    ''' </summary>
    Private Sub ClearResultGrid()
        grdResult.DataSource = Nothing
    End Sub

#End Region

#Region "Window Messages"

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCreateReport_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateReport.Click

        ' The wait dialog is hidden in the Catch block before the error box appears. It is closed
        ' after the Try block on both the success path and the failure path.
        Dim wai As New WaitDialogForm("در حال بازیابی اطلاعات", "لطفا صبر کنید")
        Try

            Dim lstSearchableParents As New List(Of Integer)
            Dim lstSearchableChildIds As New List(Of Integer)


            ' A checked root adds its type number from "dt", and a checked child adds its kind id
            ' from "dk". trlsDuesKinds_AfterCheckNode stops a child from being checked while its
            ' root is checked, so a kind id is never sent together with its own type.
            For Each tn As DevExpress.XtraTreeList.Nodes.TreeListNode In lstSelectedParents

                If IsNothing(tn.ParentNode) Then
                    lstSearchableParents.Add(tn.GetValue("dt"))
                Else
                    lstSearchableChildIds.Add(tn.GetValue("dk"))
                End If


            Next

            Dim dt As DataTable = Reporting.GoodDealers(cmbUnits.EditValue, GroupSelector1.EditValue, PersianDatePickerFromDate.PersianText.Text, PersianDatePickerEndDate.PersianText.Text, lstSearchableParents, lstSearchableChildIds, Convert.ToInt32(spnedtGoodDeallerToDay.Value), Convert.ToInt32(spnedtGoodDeallerTimes.Value), chkPaidMustBeContinuously.Checked, chkOnlyWithoutDues.Checked, chkShowPhoneNumber.Checked, gAboutSoftware.ConnectionString)


            Me.grdResult.DataSource = dt
            Me.grdviewResult.BestFitColumns()

            ' The from-date is saved only when date persistence is turned on. This matches Load,
            ' which reads "GoodDealers-FromDate" only under the same setting.
            Dim strUseDaysDiffFromLast As String = GetAppSetting("UseLastPayment-DB-ReportDates", YesNoStatus.No)
            If strUseDaysDiffFromLast = YesNoStatus.Yes Then
                Settings.SetSettingValue("GoodDealers-FromDate", PersianDatePickerFromDate.PersianText.Text, gCurrentUserId, gAboutSoftware.ConnectionString)
            End If

            Settings.SetSettingValue("GoodDealers-TimesCount", spnedtGoodDeallerTimes.Value, gCurrentUserId, gAboutSoftware.ConnectionString)
            Settings.SetSettingValue("GoodDealers-ToDay", spnedtGoodDeallerToDay.Value, gCurrentUserId, gAboutSoftware.ConnectionString)

            ' Reloads the cached settings from the database after the writes above, so the new
            ' values are seen there during the rest of the session.
            gAppSettings = Core.Access.Settings.GetAllSettingValues(gAboutSoftware.ConnectionString)

        Catch ex As Exception
            wai.Hide()
            XtraMessageBox.Show(String.Format(My.Resources.StrMessageWithSystemDescription, My.Resources.StrOperation, ex.Message), My.Resources.StrError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
        wai.Close()
    End Sub

    Private Sub cmbUnits_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbUnits.SelectedIndexChanged
        ClearResultGrid()
    End Sub

    Private Sub rptGoodDealers_Load(sender As Object, e As System.EventArgs) Handles Me.Load


        ' When only one group exists, the group picker, the group column and the grid grouping by
        ' that column are removed because they would carry no information.
        GroupSelector1.LoadData(True, True, 0, False)

        If GroupSelector1.GetGroupsCount = 1 Then
            Me.lciGroups.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.colGroup.Visible = False
            Me.colGroup.GroupIndex = -1
        End If


        ' Fills the grid's group combo editor with Id-to-Name pairs, so group ids in the result
        ' table are shown as names.
        Dim objList As List(Of Group) = Groups.GetGroups(gAboutSoftware.ConnectionString, 0)

        Dim desc As DevExpress.XtraEditors.Controls.ImageComboBoxItem

        For i As Integer = 0 To objList.Count - 1
            desc = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            desc.Description = objList(i).Name
            desc.Value = objList(i).Id
            RepositoryItemImageComboBoxGroup.Items.Add(desc)
        Next

        PopulateDuesKindsTree()

        ' The defaults used when no setting is stored are 1 payment and 60 days.
        spnedtGoodDeallerTimes.Value = Convert.ToInt32(GetAppSetting("GoodDealers-TimesCount", "1"))
        spnedtGoodDeallerToDay.Value = Convert.ToInt32(GetAppSetting("GoodDealers-ToDay", "60"))

        ' The checkboxes are set here while m_AlreadyLoaded is still True, so their CheckedChanged
        ' handlers do not save these values back.
        Dim strUseNumberOfDebtPayment As String = GetAppSetting("UseLastPayment-Continuously", YesNoStatus.No)
        If strUseNumberOfDebtPayment = YesNoStatus.Yes Then
            chkPaidMustBeContinuously.Checked = True
        Else
            chkPaidMustBeContinuously.Checked = False
        End If

        Dim strOnlyDebtors As String = GetAppSetting("MustBeDebtor", YesNoStatus.No)
        If strOnlyDebtors = YesNoStatus.Yes Then
            chkOnlyWithoutDues.Checked = True
        Else
            chkOnlyWithoutDues.Checked = False
        End If
        Dim strShowPhone As String = GetAppSetting("ShowPhoneNumber", YesNoStatus.No)
        If strShowPhone = YesNoStatus.Yes Then
            chkShowPhoneNumber.Checked = True
        Else
            chkShowPhoneNumber.Checked = False

        End If
        Dim strUseDaysDiffFromLast As String = GetAppSetting("UseLastPayment-DB-ReportDates", YesNoStatus.No)
        If strUseDaysDiffFromLast = YesNoStatus.Yes Then
            ' When date persistence is on, the saved from-date is used. If none is saved, the
            ' minimum transaction date is used as the fallback.
            PersianDatePickerFromDate.PersianText.Text = GetAppSetting("GoodDealers-FromDate", Database.GetMinimumTransactionDate(PersianDatePickerEndDate.PersianText.Text, gAboutSoftware))
        Else
            PersianDatePickerFromDate.PersianText.Text = Database.GetMinimumTransactionDate(PersianDatePickerEndDate.PersianText.Text, gAboutSoftware)
            ' Keeps the first 8 characters and appends "01", which moves the date to the first of
            ' its month. For example, "1400/05/17" becomes "1400/05/01". The text must be at least
            ' 8 characters long, or Substring throws.
            PersianDatePickerFromDate.PersianText.Text = String.Format("{0}01", PersianDatePickerFromDate.PersianText.Text.Substring(0, 8))

        End If

        m_AlreadyLoaded = False
    End Sub

    ''' <summary>
    ''' Captures the checked nodes and shows their titles as a list joined with the comma resource.
    ''' Any exception is swallowed, which leaves the earlier list and text in place.
    ''' </summary>
    Private Sub PopupContainerEditSelectedDues_Closed(sender As System.Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopupContainerEditSelectedDues.Closed
        Try

            lstSelectedParents = Me.trlsDuesKinds.GetAllCheckedNodes

            Dim str As String = ""
            For Each nodedues As DevExpress.XtraTreeList.Nodes.TreeListNode In lstSelectedParents
                If (str.Length > 0) Then
                    str &= My.Resources.StrCommaInText
                End If
                str &= nodedues.Item(trlsColDuesTitle)
            Next

            PopupContainerEditSelectedDues.Text = str
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the window state in the current user's registry under the "rptGoodDealers" value: a
    ''' maximized marker, or the width and height formatted by StrPositionSize.
    ''' </summary>
    Private Sub rptGoodDealers_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.StrSubKey)
                key.SetValue("rptGoodDealers", My.Resources.StrMaximized)
            End Using
        Else
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.StrSubKey)
                key.SetValue("rptGoodDealers", String.Format(My.Resources.StrPositionSize, Me.Width, Me.Height))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' This handler and the two like it below save the checkbox state as a Yes/No setting for the
    ''' current user, refresh gAppSettings and clear the grid. The m_AlreadyLoaded flag blocks them
    ''' during Load.
    ''' </summary>
    Private Sub CheckEditShowPhone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkShowPhoneNumber.CheckedChanged

        If m_AlreadyLoaded = False Then
            If chkShowPhoneNumber.Checked Then
                Zenrerix.Core.Access.Settings.SetSettingValue("ShowPhoneNumber", YesNoStatus.Yes, gCurrentUserId, gAboutSoftware.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue("ShowPhoneNumber", YesNoStatus.No, gCurrentUserId, gAboutSoftware.ConnectionString)
            End If
            gAppSettings = Core.Access.Settings.GetAllSettingValues(gAboutSoftware.ConnectionString)

            ClearResultGrid()
        End If
    End Sub


    Private Sub btnDeSelectAllDuesTypes_Click(sender As System.Object, e As System.EventArgs) Handles btnDeSelectAllDuesTypes.Click

        trlsDuesKinds.UncheckAll()

    End Sub

    ''' <summary>
    ''' Clears every check first, then checks only the roots. This selects every type as a whole and
    ''' leaves no individual kind checked.
    ''' </summary>
    Private Sub btnSelectAllDuesTypes_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAllDuesTypes.Click
        trlsDuesKinds.UncheckAll()
        For i As Integer = 0 To trlsDuesKinds.Nodes.Count - 1
            If IsNothing(Me.trlsDuesKinds.Nodes(i).ParentNode) Then
                Me.trlsDuesKinds.Nodes(i).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps a root and its children from being checked together. Checking a root unchecks all of
    ''' its children. Checking a child under a checked root reverts that check and shows
    ''' FlyoutPanel2.
    ''' </summary>
    Private Sub trlsDuesKinds_AfterCheckNode(sender As System.Object, e As DevExpress.XtraTreeList.NodeEventArgs) Handles trlsDuesKinds.AfterCheckNode
        If e.Node.Checked Then
            If e.Node.HasChildren Then
                Dim intMain As Integer = e.Node.Id
                For i As Integer = 0 To e.Node.Nodes.Count - 1
                    ' Compares each child's parent Id with the Id of the node just checked.
                    If e.Node.Nodes(i).ParentNode.Id = intMain Then
                        e.Node.Nodes(i).Checked = False
                    End If

                Next
            Else
                If Not IsNothing(e.Node.ParentNode) Then
                    If e.Node.ParentNode.Checked Then
                        e.Node.Checked = False

                        Me.FlyoutPanel2.ShowPopup()
                    End If
                End If

            End If
        End If
    End Sub


    Private Sub CheckEditPaidMustBeContinuously_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPaidMustBeContinuously.CheckedChanged
        If m_AlreadyLoaded = False Then

            If chkPaidMustBeContinuously.Checked Then
                Zenrerix.Core.Access.Settings.SetSettingValue("UseLastPayment-Continuously", YesNoStatus.Yes, gCurrentUserId, gAboutSoftware.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue("UseLastPayment-Continuously", YesNoStatus.No, gCurrentUserId, gAboutSoftware.ConnectionString)
            End If
            gAppSettings = Core.Access.Settings.GetAllSettingValues(gAboutSoftware.ConnectionString)
            ClearResultGrid()
        End If
    End Sub
    ''' <summary>
    ''' The chkOnlyWithoutDues checkbox is stored under the "MustBeDebtor" setting key, and Load
    ''' reads the same key back into this checkbox.
    ''' </summary>
    Private Sub CheckEditOnlyWithoutDues_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkOnlyWithoutDues.CheckedChanged
        If m_AlreadyLoaded = False Then
            If chkOnlyWithoutDues.Checked Then
                Zenrerix.Core.Access.Settings.SetSettingValue("MustBeDebtor", YesNoStatus.Yes, gCurrentUserId, gAboutSoftware.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue("MustBeDebtor", YesNoStatus.No, gCurrentUserId, gAboutSoftware.ConnectionString)
            End If
            gAppSettings = Core.Access.Settings.GetAllSettingValues(gAboutSoftware.ConnectionString)
            ClearResultGrid()

        End If
    End Sub

    Private Sub PersianDatePickerFromDate_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerFromDate.DateChanged
        ClearResultGrid()
    End Sub
    Private Sub PersianDatePickerEndDate_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerEndDate.DateChanged
        ClearResultGrid()
    End Sub


#End Region

    ''' <summary>
    ''' The print button only builds and sends the heading. The grid must already hold results from
    ''' btnCreateReport_Click, because WriteMessage does not run the query.
    ''' </summary>
    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        WriteMessage()
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick

        ' The export writes what grdResult currently shows. Write errors are reported in a message
        ' box, and the form stays open.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Try
                grdResult.ExportToXlsx(SaveFileDialog1.FileName)
            Catch ex As Exception
                XtraMessageBox.Show(String.Format(My.Resources.StrMessageWithSystemDescription, My.Resources.StrOperation, ex.Message), My.Resources.StrError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try

        End If


    End Sub
End Class
