''' <summary>
''' Fills the form's insert and update dates, and the names of the people behind them, for one
''' contract or one payment when it loads, fetching the record by objID and picking the entity by
''' objKind. The caller must set both public fields before showing the form, and a kind matching
''' neither case leaves every text box unchanged.
''' </summary>
Public Class optGeneralMoreInfo
    Public objID As Integer = 0, objKind As String
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub optGeneralMoreInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Select Case objKind
                Case strEntityContracts
                    Dim ThisContract As Core.Access.Contract
                    ThisContract = Core.Access.Contracts.Get(objID, cnn.ConnectionString)

                    Me.txtInsertDate.Text = ThisContract.InsertDate
                    ' The person's name is looked up only when an ID is present; otherwise the
                    ' text box keeps its current text.
                    If Not IsNothing(ThisContract.InsertPersonID) Then Me.txtInsertPerson.Text = Core.Access.Persons.GetNameOf(ThisContract.InsertPersonID, cnn.ConnectionString)
                    Me.txtUpdateDate.Text = ThisContract.UpdateDate
                    If Not IsNothing(ThisContract.UpdatePersonID) Then Me.txtUpdatePerson.Text = Core.Access.Persons.GetNameOf(ThisContract.UpdatePersonID, cnn.ConnectionString)

                Case strEntityPayments
                    Dim ThisPayment As Core.Access.Payment
                    ThisPayment = Core.Access.Payments.Get(objID, cnn.ConnectionString)

                    Me.txtInsertDate.Text = ThisPayment.InsertDate
                    If Not IsNothing(ThisPayment.InsertPersonID) Then Me.txtInsertPerson.Text = Core.Access.Persons.GetNameOf(ThisPayment.InsertPersonID, cnn.ConnectionString)
                    Me.txtUpdateDate.Text = ThisPayment.UpdateDate
                    If Not IsNothing(ThisPayment.UpdatePersonID) Then Me.txtUpdatePerson.Text = Core.Access.Persons.GetNameOf(ThisPayment.UpdatePersonID, cnn.ConnectionString)
            End Select
        Catch ex As Exception
            ' Any failure is shown in a message box, and the form stays open with whatever fields
            ' were filled before the error.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(strMsgErrorAndDescription, strError, ex.Message), strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
    End Sub
End Class
