' Repairs account-related columns across many tables by running a fixed list of UPDATE statements
' on the shared OleDb connection from a background thread, repeated as a chain of runs. The
' Correct button loads one of two column mappings into four form fields, resets the run counter
' and starts the first worker. Each worker runs every statement in one transaction, then in its
' Finally block starts the next worker until nineteen runs have finished. After the last run the
' worker calls back onto the UI thread to stop the marquee and re-enable the button. The Back
' button will not close the form while the current worker reports Running.
Imports System.Data.OleDb
Imports ZenrerixBlockADO.clsCore
Imports DevExpress.XtraEditors

Public Class toolsKBCorrect
    ''' <summary>
    ''' The four column fields are filled by btnCorrect_Click before any worker starts and are only
    ''' read by DoTheJob. They are spliced verbatim into SQL, so each must hold a column name or
    ''' expression, never a quoted value.
    ''' </summary>
    Dim firstSetColumn As String = ""
    Dim secondSetColumn As String = ""
    Dim firstWhereColumn As String = ""
    Dim secondWhereColumn As String = ""
    ''' <summary>
    ''' Counts the runs in the current chain. It is reset to 1 per click and goes up once per
    ''' finished run, so runs happen at values 1 through 19 and the chain stops when it reaches 20.
    ''' </summary>
    Dim progBarThrdCount As Integer = 1

    ''' <summary>
    ''' Always points at the newest worker, because each run replaces it before it ends. The Load
    ''' handler sets it to an unstarted thread, so btnBack_Click can read its state before any run
    ''' has begun.
    ''' </summary>
    Dim myThread As Threading.Thread

    ''' <summary>
    ''' Lets the worker thread hand ThreadFinished to the form's UI thread through Invoke, because
    ''' controls may only be touched on the thread that created them.
    ''' </summary>
    Public Delegate Sub SetProgress()
    Public myDelegate As SetProgress

    ''' <summary>
    ''' One run of the chain. It sends 86 UPDATEs over 24 tables: for each listed field, the
    ''' first-mapping statement and then the second-mapping statement. All of them run inside one
    ''' transaction, so a run either commits completely or rolls back completely. Runs already
    ''' committed earlier in the chain stay in place.
    ''' </summary>
    Private Sub DoTheJob()
        Dim cmd As New OleDbCommand
        cmd.Connection = ZenrerixBlockADO.clsCore.CurentDatabase.BlockDB
        cmd.CommandType = CommandType.Text
        Dim tran As OleDbTransaction = Nothing
        Try
            ' The connection is shared and is closed at the end of every run, so each run must
            ' reopen it here.
            If CurentDatabase.BlockDB.State = ConnectionState.Closed Then CurentDatabase.BlockDB.Open()
            ' Every ExecuteNonQuery below needs cmd.Transaction set to this transaction. On OleDb,
            ' a command on a connection with an open transaction fails without it.
            tran = CurentDatabase.BlockDB.BeginTransaction
            cmd.Transaction = tran

            ' Within a table, all first-mapping statements run before the second-mapping ones.
            ' Because they share the transaction, a later statement sees rows already changed by
            ' an earlier one, so reordering these calls can change the result.
            cmd.CommandText = CreateSQLStatment("Table01", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table01", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table02", "Field02", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table02", "Field03", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table02", "Field04", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table02", "Field02", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table02", "Field03", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table02", "Field04", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table03", "Field04", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table03", "Field03", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table03", "Field02", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table03", "Field04", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table03", "Field03", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table03", "Field02", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table04", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table04", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table05", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table05", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table06", "Field05", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table06", "Field06", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table06", "Field05", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table06", "Field06", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table07", "Field04", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table07", "Field03", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table07", "Field02", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table07", "Field04", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table07", "Field03", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table07", "Field02", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table08", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table08", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table09", "Field07", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table09", "Field07", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table10", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table10", "Field08", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table10", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table10", "Field08", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table11", "Field04", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table11", "Field09", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table11", "Field04", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table11", "Field09", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table12", "Field10", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table12", "Field10", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table13", "Field04", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table13", "Field11", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table13", "Field04", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table13", "Field11", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table14", "Field12", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table14", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table14", "Field12", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table14", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table15", "Field10", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table15", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table15", "Field10", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table15", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table16", "Field10", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field13", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field14", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field15", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field10", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field13", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field14", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table16", "Field15", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table17", "Field16", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table17", "Field07", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table17", "Field16", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table17", "Field07", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table18", "Field17", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table18", "Field18", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table18", "Field17", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table18", "Field18", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table19", "Field07", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table19", "Field07", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table20", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table20", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table21", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table21", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table22", "Field05", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table22", "Field06", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table22", "Field05", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table22", "Field06", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table23", "Field19", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table23", "Field19", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            cmd.CommandText = CreateSQLStatment("Table24", "Field01", firstSetColumn, firstWhereColumn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = CreateSQLStatment("Table24", "Field01", secondSetColumn, secondWhereColumn)
            cmd.ExecuteNonQuery()

            ' Commit happens only after all statements succeed. Any exception jumps to the Catch
            ' block, and none of this run's changes are kept.
            tran.Commit()
            ' The success message is shown only on the run whose counter is 19, which is the last
            ' run of the chain. Earlier successful runs stay silent.
            If progBarThrdCount = 19 Then
                XtraMessageBox.Show("اصلاح اطلاعات حساب ها با موفقیت به پایان رسید", "اتمام عملیات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' tran is still Nothing if opening the connection or BeginTransaction failed, and then
            ' there is nothing to roll back.
            If tran IsNot Nothing Then tran.Rollback()
            ' A failed run reports its error, but the Finally block still starts the next run. One
            ' failure therefore does not stop the chain.
            XtraMessageBox.Show(String.Format("در اصلاح {0} اطلاعات خطايي رخ داده است :" & vbCrLf & "{1}", "1922", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Closing the connection after every run, whether it succeeded or failed, gives the
            ' next run a closed connection that it reopens at its start.
            CurentDatabase.BlockDB.Close()
            ' Trace: the click sets the counter to 1. Run 1 ends with 2, which is below 20, so run
            ' 2 starts. Run 19 ends with 20, which is not below 20, so the chain ends after
            ' exactly 19 runs.
            progBarThrdCount += 1
            If progBarThrdCount < 20 Then
                ' The next worker is started from inside the current worker's Finally block. The
                ' runs are therefore sequential, and myThread is switched to the new thread just
                ' before the old one exits.
                myThread = New Threading.Thread(AddressOf DoTheJob)
                myThread.Start()
            Else
                ' Invoke blocks this worker until ThreadFinished has run on the UI thread. It is
                ' called only when InvokeRequired reports a different thread, which is the case
                ' here because this code runs on a worker.
                myDelegate = New SetProgress(AddressOf ThreadFinished)
                If Me.InvokeRequired = True Then
                    Me.Invoke(myDelegate)
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds one UPDATE by plain string formatting, with no parameters. The WHERE clause always
    ''' compares the fixed TafsiliType column against whereColumn. Shared because it uses no form
    ''' state.
    ''' </summary>
    Private Shared Function CreateSQLStatment(ByVal tableName As String, ByVal fieldName As String, ByVal setColumn As String, ByVal whereColumn As String) As String
        ' Example: ("Table01", "Field01", "ShomareHesab", "ShenasehHesab") gives "UPDATE Table01
        ' SET Field01=ShomareHesab WHERE TafsiliType=ShenasehHesab".
        Return String.Format("UPDATE {0} SET {1}={2} WHERE TafsiliType={3}", tableName, fieldName, setColumn, whereColumn)
    End Function

    ''' <summary>
    ''' Runs on the UI thread once the chain ends. It stops the marquee and re-enables the button
    ''' that btnCorrect_Click disabled.
    ''' </summary>
    Private Sub ThreadFinished()
        MarqueeProgressBarControl1.Properties.Stopped = True
        btnCorrect.Enabled = True
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Only the newest worker is checked. Before the first click that worker is the unstarted
        ' thread from the Load handler, so the form can be closed.
        If myThread.ThreadState = Threading.ThreadState.Running Then
            XtraMessageBox.Show("صبر کنید تا اصلاح اطلاعات به پایان برسد", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        Else
            Try
                ' The shared connection is closed before the form closes. The empty Catch block
                ' lets the form close even if Close throws.
                If CurentDatabase.BlockDB.State = ConnectionState.Open Then
                    CurentDatabase.BlockDB.Close()
                End If
            Catch ex As Exception

            End Try

            Close()
        End If
    End Sub

    Private Sub btnCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrect.Click
        ' Cancel is the default button, and only an explicit Yes goes on. No and Cancel both leave
        ' without changing any state.
        Dim dr As DialogResult = XtraMessageBox.Show("عمليات تصحيح حساب ها، چندين بار تکرار خواهد شد" & vbCrLf & vbCrLf & "آيا مايل به ادامه عمليات هستيد؟", "تاييد", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
        If dr = Windows.Forms.DialogResult.Yes Then
        Else
            Exit Sub
        End If
        ' Any index other than 0, including no selection, takes the second mapping.
        If rdrWhatToChange.SelectedIndex = 0 Then
            ' With index 0, the first statement of each pair becomes "... SET
            ' <field>=ShomareHesab WHERE TafsiliType=ShenasehHesab".
            firstSetColumn = "ShomareHesab"
            firstWhereColumn = "ShenasehHesab"
            ' With index 0, the second statement becomes "SET <field>=ShenasehHesab WHERE
            ' TafsiliType=TafsiliType". That compares the column with itself, so it matches every
            ' row whose TafsiliType is not NULL.
            secondSetColumn = "ShenasehHesab"
            secondWhereColumn = "TafsiliType"
        Else
            ' With the other index, the second statement of each pair becomes "... SET
            ' <field>=TafsiliType WHERE TafsiliType=ShenasehHesab".
            firstSetColumn = "ShenasehHesab"
            ' With this mapping, the first statement becomes "SET <field>=ShenasehHesab WHERE
            ' TafsiliType=ShomareHesab".
            firstWhereColumn = "ShomareHesab"
            secondSetColumn = "TafsiliType"
            secondWhereColumn = "ShenasehHesab"
        End If

        ' The marquee runs for the whole chain and is stopped only by ThreadFinished.
        MarqueeProgressBarControl1.Properties.Stopped = False

        ' Resetting the counter to 1 makes each click start a full new chain of 19 runs, whatever
        ' an earlier chain left behind.
        progBarThrdCount = 1
        myThread = New Threading.Thread(AddressOf DoTheJob)
        myThread.Start()

        ' Disabling the button stops a second chain from starting while this one runs.
        ' ThreadFinished turns it back on.
        btnCorrect.Enabled = False
    End Sub

    Private Sub toolkb_correct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Closing any open connection on load means the first run always opens the connection
            ' itself. myThread is given an unstarted thread so it is never Nothing when
            ' btnBack_Click reads its state. Errors are ignored so the form still loads.
            If CurentDatabase.BlockDB.State = ConnectionState.Open Then
                CurentDatabase.BlockDB.Close()
            End If
            myThread = New Threading.Thread(AddressOf DoTheJob)
        Catch ex As Exception

        End Try
    End Sub
End Class
