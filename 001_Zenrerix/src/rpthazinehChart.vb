' Charts cost amounts per item for one cost kind, one group and a date range, on a chart bound to
' the first table of DataSet1. Load fills the selectors, moves the start date back one year and
' restores the show-average checkbox from settings. Draw runs a stored procedure, copies each
' reader row into that table, sums the values and adds a single Y-axis constant line at their
' mean. The checkbox shows or hides that line and saves the choice per user, and closing the form
' writes its size or maximized state to the registry.
Imports DevExpress.XtraCharts
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Public Class rpthazinehChart
    ''' <summary>
    ''' Stays True until Load finishes without error, so the checkbox handler does not write the
    ''' setting while Load is restoring it. If Load fails, it stays True and checkbox changes are
    ''' never saved.
    ''' </summary>
    Private isform_Loading As Boolean = True
    ''' <summary>
    ''' A single shared font object is reused on every crosshair draw instead of creating a new one
    ''' each time.
    ''' </summary>
    Private Shared ReadOnly crosshairFont As New Font("Tahoma", 9.75F, FontStyle.Regular)
    Public Sub New()
        MyBase.New()


        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The same registry value holds either the name of the Maximized state or the width and height
    ''' formatted with RegistryFormWidthHeight. CreateSubKey opens the key if it exists and creates
    ''' it otherwise.
    ''' </summary>
    Private Sub rpthazinehChart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(SubKey)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue(rpthazinehChartFormWidth, [Enum].GetName(GetType(System.Windows.Forms.FormWindowState), FormWindowState.Maximized))
            Else
                regKey.SetValue(rpthazinehChartFormWidth, String.Format(RegistryFormWidthHeight, Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The printed title is built from the current cost kind, group, chart kind and both date
        ' texts.
        PrintControl(Me.ChartControl1, String.Format(ReportNameFormat, Me.slueCostKind.Text, GroupSelector1.GetSelectedGroupName, rsyError, Me.cmbKind.SelectedItem, PersianDatePickerStartDate.PersianText.Text, PersianDatePickerEndDate.PersianText.Text), 100, True)
    End Sub

    Private Sub rpthazinehChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim tblcostkind As DataTable = CostKinds.GetCostKindsAsDataTable("", "", ExpenseType.Cost, dbconnection.ConnectionString)
            Me.slueCostKind.Properties.DataSource = tblcostkind
            GroupSelector1.LoadData(False, False, 0, False)
            ' The year moves back by one, but the text is rebuilt separately. The new year
            ' replaces the first four characters, so "1402/05/10" becomes "1401/05/10". This
            ' assumes the text starts with a four-digit year.
            PersianDatePickerStartDate.PersianDate.year = PersianDatePickerStartDate.PersianDate.year - 1
            PersianDatePickerStartDate.PersianText.Text = PersianDatePickerStartDate.PersianDate.year & PersianDatePickerStartDate.PersianText.Text.Substring(4)

            ' A missing setting falls back to no. Any value other than yes leaves the box
            ' unchecked.
            Dim cshowaverage As String = GetSetting(StHazinehChartShowAverage, A.i.hh(14568))
            Select Case cshowaverage
                Case A.i.hh(14471)
                    chkShowAverage.Checked = True
                Case Else
                    chkShowAverage.Checked = False
            End Select

            isform_Loading = False
        Catch ex As Exception
            Dim [result] As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgError, rsyError, ex.Message), msgError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDraw.Click
        ' Or is not short-circuiting, so both conditions are evaluated. Drawing requires a cost
        ' kind and a group value other than 0.
        If slueCostKind.EditValue = Nothing Or GroupSelector1.EditValue = 0 Then
            Dim [result] As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(msgEmptyCostKind, msgEmptyCostKind_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        End If
        Dim objComm As New System.Data.OleDb.OleDbCommand
        Dim R As OleDb.OleDbDataReader
        objComm.Connection = dbconnection
        objComm.CommandType = CommandType.Text
        ' Clearing before the query means a failed query leaves the chart empty rather than
        ' showing stale data.
        Me.DataSet1.Clear()
        Try
            If dbconnection.State = ConnectionState.Closed Then
                dbconnection.Open()
            End If
            Dim sum As Double = 0
            ' OleDb binds the ? placeholders by position, not by name. The order of the
            ' AddWithValue calls must match the procedure's parameter order.
            objComm.CommandText = ReadSearchCostByGroupHeader_sp & " ?,?,?,?"
            objComm.Parameters.Clear()
            objComm.Parameters.AddWithValue("@GroupHeader", Me.GroupSelector1.EditValue)
            objComm.Parameters.AddWithValue("@CostKind", Me.slueCostKind.EditValue)
            objComm.Parameters.AddWithValue("@StartDate", Me.PersianDatePickerStartDate.PersianText.Text)
            objComm.Parameters.AddWithValue("@EndDate", Me.PersianDatePickerEndDate.PersianText.Text)
            R = objComm.ExecuteReader
            If R.HasRows Then
                While R.Read
                    Dim drow As DataRow = DataSet1.Tables(0).NewRow
                    drow("Text") = R.GetString(0)
                    ' When cmbKind is at index 0, column 1 is charted. Any other choice charts
                    ' column 4, with null or empty mapped to 0.
                    If cmbKind.SelectedIndex = 0 Then
                        drow("Value") = R.GetValue(1)
                    Else
                        If R.IsDBNull(4) OrElse R.GetValue(4) = "" Then
                            drow("Value") = 0
                        Else
                            drow("Value") = R.GetValue(4)
                        End If
                    End If

                    ' FullText becomes "column2-column3" when column 2 is non-empty, for example
                    ' "A" and "B" give "A-B". Otherwise it falls back to the column 0 text.
                    If R.IsDBNull(2) Then
                        drow("FullText") = R.GetString(0)
                    Else
                        If R.GetString(2).Length > 0 Then
                            drow("FullText") = String.Format("{0}-{1}", R.GetString(2), R.GetString(3))
                        Else
                            drow("FullText") = R.GetString(0)
                        End If
                    End If
                    ' The sum uses the value already stored in the row, so it matches whatever
                    ' column was charted.
                    sum += drow("Value")
                    DataSet1.Tables(0).Rows.Add(drow)
                End While
            End If
            R.Close()

            Dim [diagram] As XYDiagram = DirectCast(ChartControl1.Diagram, XYDiagram)
            ' Clearing keeps exactly one constant line at index 0, which the checkbox handler
            ' depends on.
            [diagram].AxisY.ConstantLines.Clear()

            ' The line sits at the mean of the charted values. For rows 10, 20 and 30, it is 60 /
            ' 3 = 20.
            Dim averagecostline As New ConstantLine(msg_averagecostline, sum / DataSet1.Tables(0).Rows.Count)
            Dim index As Integer = [diagram].AxisY.ConstantLines.Add(averagecostline)
            ' The line is added even when hidden, so ticking the box later shows it without
            ' drawing again.
            averagecostline.Visible = chkShowAverage.Checked

            Me.ChartControl1.RefreshData()
        Catch ex As Exception
            Dim [result] As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgError, rsyError, ex.Message), msgError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' The connection is closed whether or not the query succeeded.
            dbconnection.Close()
        End Try



    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            If dbconnection.State = ConnectionState.Open Then dbconnection.Close()
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    Private Sub slueCostKind_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slueCostKind.SizeChanged
        ' The popup width follows the editor's width while its height is kept.
        Me.slueCostKind.Properties.PopupFormSize = New Size(Me.slueCostKind.Width, Me.slueCostKind.Properties.PopupFormSize.Height)
    End Sub
    Private Sub ChartControl1_CustomDrawCrosshair(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawCrosshairEventArgs) Handles ChartControl1.CustomDrawCrosshair
        ' Applies the shared font to each group header and to every label within the group.
        For Each element As CrosshairElementGroup In e.CrosshairElementGroups
            element.HeaderElement.Font = crosshairFont
            For Each elem As CrosshairElement In element.CrosshairElements
                elem.LabelElement.Font = crosshairFont
            Next elem
        Next element
    End Sub

    Private Sub chkShowAverage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowAverage.CheckedChanged
        Try
            ' During Load, only the line visibility is updated and nothing is saved.
            If Not isform_Loading Then
                If chkShowAverage.Checked Then
                    Settings.SetSettingValue(StHazinehChartShowAverage, A.i.hh(14471), A.k.UserId, dbconnection.ConnectionString)
                Else
                    Settings.SetSettingValue(StHazinehChartShowAverage, A.i.hh(14568), A.k.UserId, dbconnection.ConnectionString)
                End If
                ' Reloads the cached settings so later reads see the value just written.
                A.l.LastReadSettings = Settings.GetAllSettingValues(dbconnection.ConnectionString)
            End If

            Dim [diagram] As XYDiagram = DirectCast(ChartControl1.Diagram, XYDiagram)
            ' Before the first Draw there is no constant line, so the count check avoids indexing
            ' an empty collection.
            If [diagram].AxisY.ConstantLines.Count > 0 Then [diagram].AxisY.ConstantLines(0).Visible = chkShowAverage.Checked
        Catch ex As Exception
            Dim [result] As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(msgError, rsyError, ex.Message), msgError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub
End Class
