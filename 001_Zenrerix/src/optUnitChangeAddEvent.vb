' Records a change of residence status for the unit held in UnitId. On load it fills the grid with
' that unit's residence records, focuses the second-to-last row and prepares the unit and person
' selectors. Each focus change in the card view copies the focused record's person, head count and
' status into the editors and remembers its row handle. Saving checks the new entry against that
' remembered row, adds a record, then reloads the grid on the same row.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core

Public Class optUnitChangeAddEvent
    ''' <summary>
    ''' Must be set before the form loads, since Load uses it to query the grid and fill both
    ''' selectors, and Save uses it as the new unit.
    ''' </summary>
    Public UnitId As Integer
    ''' <summary>
    ''' Stays -1 until the first focus change, and every save reads the grid at this handle.
    ''' </summary>
    Dim currentPositionInGrid As Integer = -1
    Dim nexRowInGrid As Integer = -1
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The dates are compared as text, so the order is only right when both strings share
            ' one fixed-width layout.
            If PersianDatePicker1.PersianText.Text < CardView1.GetRowCellValue(currentPositionInGrid, "DateStr") Then
                XtraMessageBox.Show("تاریخ ثبت وضعیت سکونت نمی تواند از تاریخ آخرین ثبت کوچکتر باشد", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Only status 3 gets this check: saving status 3 again with the focused row's person
            ' count is refused as no change.
            If 3 = imgcmbStatus.EditValue Then
                If 3 = CardView1.GetRowCellValue(currentPositionInGrid, "StatusId") And SpinEdit1.EditValue = CardView1.GetRowCellValue(currentPositionInGrid, "PersonCount") Then
                    XtraMessageBox.Show("آخرین ثبت واحد فعلی، در این وضعیت و با این تعداد پرسنل ثبت شده است و نیازمند تغییر نیست.", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If
            Dim resRec As New Zenrerix.Core.Access.ResidenceRecord
            resRec.ChangeDate = PersianDatePicker1.PersianText.Text
            resRec.PersonCount = SpinEdit1.EditValue
            resRec.PersonID = PersonSelector1.EditValue
            ' The unit column of the focused row is stored beside UnitId as the new unit.
            resRec.PersonUnitID = CardView1.GetRowCellValue(currentPositionInGrid, "شناسه واحد")
            resRec.StatusId = imgcmbStatus.EditValue
            resRec.UnitIDNew = UnitId
            ResidenceRecords.Add(resRec, A.k.UserId, A.l.Connection.ConnectionString)
            ' Passing the remembered handle keeps focus on the same row instead of the default
            ' second-to-last row.
            Me.loadGrid(currentPositionInGrid)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub optUnitChangeAddEvent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadGrid()
        CardView1.Focus()
        UnitSelector1.LoadData(0)
        UnitSelector1.EditValue = UnitId
        PersonSelector1.LoadData(PersonListScheme.CustomScheme, False, UnitId, False, "LastName", 0, 0, 0, False, Zenrerix.Core.PersonType.Keshavarz, True, Zenrerix.Core.PersonType.Keshavarz, True, False)
    End Sub
    Private Sub loadGrid(Optional focusRowHandle As Integer = -1)
        Dim dt = ResidenceRecords.GetList(UnitId, A.l.Connection.ConnectionString, False, "", 0)
        grdResidenceRecords.DataSource = dt
        ' A handle of -1 counts as "not given"; any other handle, including 0, is focused as is.
        If focusRowHandle = -1 Then
            ' The last row is refused by FocusedRowChanged, so the default is the row before it.
            ' With 5 rows, focus goes to handle 3.
            CardView1.FocusedRowHandle = dt.Rows.Count - 2
        Else
            CardView1.FocusedRowHandle = focusRowHandle
        End If

    End Sub

    Private Sub CardView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles CardView1.FocusedRowChanged
        Try
            If CardView1.IsLastRow Then
                XtraMessageBox.Show("این واحد یک ثبت جدید را نیاز دارد.", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Moving focus back one row raises this handler again, which then loads the
                ' previous row.
                CardView1.FocusedRowHandle = CardView1.FocusedRowHandle - 1
            Else
                currentPositionInGrid = CardView1.FocusedRowHandle
                nexRowInGrid = currentPositionInGrid + 1
                PersonSelector1.EditValue = CInt(CardView1.GetRowCellValue(currentPositionInGrid, "شناسه متصدی"))
                SpinEdit1.EditValue = CardView1.GetRowCellValue(currentPositionInGrid, "PersonCount")
                ' A row with status 4 forces the first status item and locks the editor. Any other
                ' status unlocks it.
                If 4 = CardView1.GetRowCellValue(currentPositionInGrid, "StatusId") Then
                    imgcmbStatus.SelectedIndex = 0
                    imgcmbStatus.ReadOnly = True
                Else
                    imgcmbStatus.ReadOnly = False
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Messages.GeneralError, Messages.Row, ex.Message),
                    Messages.GeneralErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
