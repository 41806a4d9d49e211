Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The coefficient of each floor (stage) of a group, which floor-based charges multiply by. A
    ''' stage is used while a unit of the group lies on it.
    ''' </summary>
    Public Class CoefficientStage

        ''' <summary>
        ''' Lists only the given group's stages, ordered by stage number. StageNO is aliased to
        ''' StageNo for the grid's column name.
        ''' </summary>
        Public Shared Function List(ByVal groupId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT StageNO AS StageNo, StageValue, GroupID FROM CoefficientStage WHERE GroupID = ? ORDER BY StageNO", groupId)
        End Function

        ''' <summary>
        ''' The entity only carries GroupId, StageNo and StageValue into plain SQL. InsertDate is
        ''' stored as today's Persian date string.
        ''' </summary>
        Public Shared Sub Insert(ByVal stage As CoefficientStageEntity, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "INSERT INTO CoefficientStage (GroupID, StageNO, StageValue, InsertPersonID, InsertDate) VALUES (?, ?, ?, ?, ?)", stage.GroupId, stage.StageNo, stage.StageValue, userId, PersianTools.GetPersianDate(Date.Now))
        End Sub

        ''' <summary>
        ''' Rows are keyed by the group and stage number pair, and only StageValue changes. To
        ''' renumber a stage, delete it and insert it again.
        ''' </summary>
        Public Shared Sub Update(ByVal stage As CoefficientStageEntity, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE CoefficientStage SET StageValue = ?, UpdatePersonID = ?, UpdateDate = ? WHERE GroupID = ? AND StageNO = ?", stage.StageValue, userId, PersianTools.GetPersianDate(Date.Now), stage.GroupId, stage.StageNo)
        End Sub

        ''' <summary>
        ''' Removes the row by the group and stage pair without checking IsUsed, so a unit may be
        ''' left on a stage that has no coefficient.
        ''' </summary>
        Public Shared Sub Delete(ByVal groupId As Integer, ByVal stageNo As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM CoefficientStage WHERE GroupID = ? AND StageNO = ?", groupId, stageNo)
        End Sub

        ''' <summary>
        ''' Takes stageNo before groupId, the reverse of Delete's order. Counts the group's units
        ''' whose stage equals the number.
        ''' </summary>
        Public Shared Function IsUsed(ByVal stageNo As Integer, ByVal groupId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Unit WHERE GroupID = ? AND stage = ?", groupId, stageNo)) > 0
        End Function

    End Class

End Namespace
