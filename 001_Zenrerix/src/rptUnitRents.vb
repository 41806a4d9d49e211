' Displays a grid of unit rents, computed for today's Persian calendar date, with a group lookup
' column plus print preview and Excel export. Loading fills the group lookup items first and then
' binds the report table to the grid. Closing saves the window state to the current user's
' registry so the size is kept between sessions.
Imports Microsoft.Win32
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class rptUnitRents
#Region "Context Menu"


#End Region
#Region "Form Events"
    Private Sub rptUnitRents_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it. The stored value is either "max" or the pixel
        ' size, so an 800x600 window stores "w:800:h:600".
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Zenrerix")
            If WindowState = FormWindowState.Maximized Then
                regKey.SetValue("rptUnitRents", "max")
            Else
                regKey.SetValue("rptUnitRents", String.Format("w:{0}:h:{1}", Width, Height))
            End If
        End Using
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub rptUnitRents_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only an exact "1" turns the filter row on; a missing or other value hides it.
        If A.l.SettingValue(SoftRegSec & "\Settings", "ShowAutoFilterRow") = "1" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        Dim gs = Groups.GetGroups(MainConnection.ConnectionString, 0)
        For i = 0 To gs.Count - 1
            ' Each item shows the group's Name in the grid while the cell's underlying value
            ' matches against the group's Id.
            Dim comboBoxItem1 As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            comboBoxItem1.Description = gs(i).Name
            comboBoxItem1.Value = gs(i).Id
            RepositoryItemImageComboBoxGroups.Items.Add(comboBoxItem1)
        Next
        Try
            ' If building or binding the report fails, the grid stays unbound and the error
            ' message names this method.
            Dim dt = Reporting.UnitRentsReport(Core.PersianTools.GetPersianDate(Date.Now), MainConnection.ConnectionString)
            gridUnit.DataSource = dt
            GridView1.BestFitColumns()
        Catch ex As Exception
            Dim msg As String = String.Format("Err in: {0}" & Chr(10) & "{1}",
                                              "rptUnitRents_Load", ex.Message)
            XtraMessageBox.Show(msg, "Err Trk", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        A.l.ShowPrintPreview(gridUnit, "شماره تماس دار", 100, False)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Cancelling the dialog skips the export entirely.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            gridUnit.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

#End Region

End Class
