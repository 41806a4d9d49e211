Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The groups' assets, one a type, with their count in stock, the history of the actions that
    ''' changed it and the serials of their single items. Adding, getting back (Get) and returning
    ''' from use raise the count; consuming, lending, selling, wasting, disqualifying, handing over
    ''' and presenting lower it; a repair leaves it.
    ''' </summary>
    Public Class GroupAssets

        ''' <summary>
        ''' The message of the refusal to take the count below nothing.
        ''' </summary>
        Public Const StockIsSmall As String = "موجودی دارایی کمتر از تعداد درخواست شده است"

        ''' <summary>
        ''' Maps each action to the direction it moves the stock: Add, Get and Returned raise it
        ''' (+1), Repair leaves it (0), and every other member falls to Case Else and lowers it
        ''' (-1). AddHistory multiplies the count by this, and DeleteAssetHistory multiplies by its
        ''' negative to undo, so a Consume of 3 takes 3 off and deleting it puts 3 back.
        ''' </summary>
        Private Shared Function Sign(ByVal action As AssetActions) As Integer
            Select Case action
                Case AssetActions.Add, AssetActions.[Get], AssetActions.Returned
                    Return 1
                Case AssetActions.Repair
                    Return 0
                Case Else
                    Return -1
            End Select
        End Function

        ''' <summary>
        ''' A groupId of 0 lists the assets of every group; the id is passed twice because each ? is
        ''' bound by position. The LEFT JOIN keeps an asset whose type row is gone, with null
        ''' titles.
        ''' </summary>
        Public Shared Function List(ByVal groupId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT a.ID AS Id, a.AssetTypeID AS AssetTypeId, t.TopGroup AS TopGroupTitle, t.""Group"" AS GroupTitle, t.Title AS AssetTypeTitle, a.GroupID AS GroupId, a.CountAmount, a.Description, a.IsFund, IFNULL(a.StockThresholdAlarm, 0) AS StockThresholdAlarm " &
                "FROM Assets a LEFT JOIN AssetType t ON t.ID = a.AssetTypeID WHERE ? = 0 OR a.GroupID = ? ORDER BY t.Title, a.ID", groupId, groupId)
        End Function

        ''' <summary>
        ''' Reads the asset, then its type by AssetTypeId on the same adapter, only for the title.
        ''' Null numeric columns come back as 0, so a caller cannot tell an empty threshold from a
        ''' zero one.
        ''' </summary>
        Public Shared Function [Get](ByVal assetId As Integer, ByVal connectionString As String) As GroupAsset
            Dim entity As New AssetEntity(assetId)
            Dim type As AssetTypeEntity
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(entity)
                type = New AssetTypeEntity(entity.AssetTypeId.GetValueOrDefault())
                adapter.FetchEntity(type)
            End Using
            Dim asset As New GroupAsset()
            asset.Id = entity.Id
            asset.AssetTypeId = entity.AssetTypeId.GetValueOrDefault()
            asset.AssetTypeTitle = type.Title
            asset.GroupId = entity.GroupId.GetValueOrDefault()
            asset.Count = entity.CountAmount.GetValueOrDefault()
            asset.Description = entity.Description
            asset.IsFund = entity.IsFund
            asset.StockThresholdAlarm = entity.StockThresholdAlarm.GetValueOrDefault()
            Return asset
        End Function

        ''' <summary>
        ''' The asset of the type; 0 for none.
        ''' </summary>
        Public Shared Function GetAssetForType(ByVal typeId As Integer, ByVal connectionString As String) As Integer
            ' MIN over no rows is NULL, so IFNULL turns "no asset" into 0; with several assets of
            ' one type the lowest Id wins. The group is not part of the lookup.
            Return CInt(Sql.Scalar(connectionString, "SELECT IFNULL(MIN(ID), 0) FROM Assets WHERE AssetTypeID = ?", typeId))
        End Function

        ''' <summary>
        ''' The type itself when it has an asset; 0 when not.
        ''' </summary>
        Public Shared Function ExistAssetForType(ByVal typeId As Integer, ByVal connectionString As String) As Integer
            ' Returns the type id, not the asset id: type 7 with an asset gives 7, without one
            ' gives 0.
            Return If(GetAssetForType(typeId, connectionString) > 0, typeId, 0)
        End Function

        ''' <summary>
        ''' Adds the count to the type's asset, made in the group when the type has none yet, as
        ''' an Add action; a serial or number records the single item.
        ''' </summary>
        Public Shared Sub Insert(ByVal asset As GroupAsset, ByVal userId As Integer, ByVal connectionString As String)
            ' The asset is found by type alone, before the adapter opens, so asset.GroupId and
            ' asset.Description are used only when no asset of the type exists yet.
            Dim assetId As Integer = GetAssetForType(asset.AssetTypeId, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New AssetEntity()
                If assetId > 0 Then
                    entity = New AssetEntity(assetId)
                    adapter.FetchEntity(entity)
                Else
                    entity.AssetTypeId = asset.AssetTypeId
                    entity.GroupId = asset.GroupId
                    entity.Description = asset.Description
                    ' A new asset starts at 0 so that the Add history below raises it to exactly
                    ' asset.Count.
                    entity.CountAmount = 0
                    entity.InsertDate = Ledger.Today()
                    entity.InsertPersonId = userId
                    ' The True asks the adapter to read the row back after saving, so entity.Id is
                    ' filled before the serial and the history point at it.
                    adapter.SaveEntity(entity, True)
                End If
                ' Stays Nothing when both Serial and Number are empty, so the history is stored
                ' with no serial.
                Dim serialId As Integer? = Nothing
                If Not String.IsNullOrEmpty(asset.Serial) OrElse Not String.IsNullOrEmpty(asset.Number) Then
                    Dim serial As New AssetSerialEntity()
                    serial.AssetId = entity.Id
                    serial.SerialNumber = asset.Serial
                    serial.AssetNumber = asset.Number
                    serial.InsertDate = Ledger.Today()
                    serial.InsertPersonId = userId
                    adapter.SaveEntity(serial, True)
                    serialId = serial.Id
                End If
                ' Add has sign +1, so this raises the stock by asset.Count and records the action
                ' in the same commit as the new asset and serial.
                AddHistory(adapter, entity, AssetActions.Add, asset.ActionDate, asset.Count, serialId, Ledger.Id(asset.PersonId), userId)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Records the action on the count of the asset (or its serial), changing its stock.
        ''' </summary>
        Public Shared Sub SetAssetAction(ByVal assetId As Integer, ByVal action As AssetActions, ByVal actionDate As String, ByVal count As Double, ByVal serialId As Integer, ByVal personId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' The serial's Status takes the action's name, for example "Repair". The count is
            ' taken from the argument as given, even for a single serial, and lowering actions
            ' throw StockIsSmall through ChangeCount before anything is committed.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New AssetEntity(assetId)
                adapter.FetchEntity(entity)
                If serialId > 0 Then
                    Dim serial As New AssetSerialEntity(serialId)
                    adapter.FetchEntity(serial)
                    serial.Status = action.ToString()
                    adapter.SaveEntity(serial)
                End If
                AddHistory(adapter, entity, action, actionDate, count, Ledger.Id(serialId), Ledger.Id(personId), userId)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Changes the stock before saving the history, so a refused change throws and no history
        ''' row is written. The history keeps the count unsigned; its direction is read back from
        ''' the Action name. Stock 5 with a Consume of 2 becomes 3, while a Repair of 4 leaves 5 but
        ''' still records 4.
        ''' </summary>
        Private Shared Sub AddHistory(ByVal adapter As DataAccessAdapter, ByVal asset As AssetEntity, ByVal action As AssetActions, ByVal actionDate As String, ByVal count As Double, ByVal serialId As Integer?, ByVal personId As Integer?, ByVal userId As Integer)
            ChangeCount(adapter, asset, Sign(action) * count)
            Dim history As New AssetHistoryEntity()
            history.AssetId = asset.Id
            history.Action = action.ToString()
            history.ActionDate = actionDate
            history.CountAmount = count
            history.AssetserialId = serialId
            history.PersonId = personId
            history.InsertDate = Ledger.Today()
            history.InsertPersonId = userId
            adapter.SaveEntity(history)
        End Sub

        ''' <summary>
        ''' A null count is read as 0. The stock may reach exactly 0, but not below: stock 2 with
        ''' change -3 gives -1 and throws StockIsSmall, leaving CountAmount unchanged.
        ''' </summary>
        Private Shared Sub ChangeCount(ByVal adapter As DataAccessAdapter, ByVal asset As AssetEntity, ByVal change As Double)
            Dim count As Double = asset.CountAmount.GetValueOrDefault() + change
            If count < 0 Then Throw New Exception(StockIsSmall)
            asset.CountAmount = count
            adapter.SaveEntity(asset)
        End Sub

        ''' <summary>
        ''' Stores the asset's group, type, fund flag, low-stock threshold and description.
        ''' </summary>
        Public Shared Function Update(ByVal asset As GroupAsset, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            ' Returns False when no asset has the Id. The count and the history are never touched
            ' here; only actions change the stock.
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New AssetEntity(asset.Id)
                If Not adapter.FetchEntity(entity) Then Return False
                entity.GroupId = asset.GroupId
                entity.AssetTypeId = asset.AssetTypeId
                entity.IsFund = asset.IsFund
                entity.StockThresholdAlarm = asset.StockThresholdAlarm
                entity.Description = asset.Description
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = userId
                Return adapter.SaveEntity(entity)
            End Using
        End Function

        ''' <summary>
        ''' Deletes the asset with its history and serials.
        ''' </summary>
        Public Shared Sub DeleteAsset(ByVal assetId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' History and serials go first so no row is left pointing at a deleted asset. Each
            ' statement runs on its own, with no shared adapter.
            Sql.Execute(connectionString, "DELETE FROM AssetHistory WHERE AssetID = ?", assetId)
            Sql.Execute(connectionString, "DELETE FROM AssetSerial WHERE AssetID = ?", assetId)
            Sql.Execute(connectionString, "DELETE FROM Assets WHERE ID = ?", assetId)
        End Sub

        ''' <summary>
        ''' The actions on the asset, with the names of their person, cost kind and serial.
        ''' </summary>
        Public Shared Function AssetHistory(ByVal assetId As Integer, ByVal connectionString As String) As DataTable
            ' LEFT JOINs keep actions with no person, cost or serial, showing null names; the cost
            ' is titled by its cost kind, not by the cost itself.
            Return Sql.Table(connectionString,
                "SELECT h.ID AS Id, h.ActionDate AS ActionDateIranianString, h.Action, h.CountAmount, p.Name AS PersonTitle, k.Title AS CostTitle, s.SerialNumber AS AssetSerialNumber " &
                "FROM AssetHistory h LEFT JOIN Persons p ON p.ID = h.PersonID LEFT JOIN Cost c ON c.id = h.CostID LEFT JOIN CostKind k ON k.Id = c.CostKindID LEFT JOIN AssetSerial s ON s.ID = h.AssetserialID " &
                "WHERE h.AssetID = ? ORDER BY h.ActionDate, h.ID", assetId)
        End Function

        ''' <summary>
        ''' Null ids and counts come back as 0, the value UpdateHistory reads as none.
        ''' </summary>
        Public Shared Function GetHistory(ByVal historyId As Integer, ByVal connectionString As String) As GroupAssetHistory
            Dim entity As New AssetHistoryEntity(historyId)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(entity)
            End Using
            Dim history As New GroupAssetHistory()
            history.Id = entity.Id
            history.AssetId = entity.AssetId.GetValueOrDefault()
            history.Action = entity.Action
            history.ActionDate = entity.ActionDate
            history.Count = entity.CountAmount.GetValueOrDefault()
            history.PersonId = entity.PersonId.GetValueOrDefault()
            history.CostId = entity.CostId.GetValueOrDefault()
            history.SerialId = entity.AssetserialId.GetValueOrDefault()
            Return history
        End Function

        ''' <summary>
        ''' Stores the action's date, person, cost and serial; its count stays.
        ''' </summary>
        Public Shared Function UpdateHistory(ByVal history As GroupAssetHistory, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            ' Action and CountAmount are left out, so the stock stays equal to the sum of the
            ' signed history counts. True when a row with the Id was updated.
            Return Sql.Execute(connectionString, "UPDATE AssetHistory SET ActionDate = ?, PersonID = ?, CostID = ?, AssetserialID = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?",
                               history.ActionDate, Ledger.Id(history.PersonId), Ledger.Id(history.CostId), Ledger.Id(history.SerialId), Ledger.Today(), userId, history.Id) > 0
        End Function

        ''' <summary>
        ''' Deletes the action, undoing its change of the stock; deleting an Add also deletes the
        ''' serial it recorded.
        ''' </summary>
        Public Shared Sub DeleteAssetHistory(ByVal historyId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' Undoes the action by applying the opposite sign. Deleting a Consume of 2 adds 2
            ' back; deleting an Add of 5 when the stock is 3 would give -2, so ChangeCount throws
            ' and the delete is refused.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim history As New AssetHistoryEntity(historyId)
                adapter.FetchEntity(history)
                Dim asset As New AssetEntity(history.AssetId.GetValueOrDefault())
                adapter.FetchEntity(asset)
                ' The stored name comes from action.ToString() in AddHistory, so Enum.Parse turns
                ' it back into the same member.
                Dim action As AssetActions = CType([Enum].Parse(GetType(AssetActions), history.Action), AssetActions)
                ChangeCount(adapter, asset, -Sign(action) * history.CountAmount.GetValueOrDefault())
                adapter.DeleteEntity(history)
                ' Only an Add created its serial, so only an Add takes it along; a serial named by
                ' another action stays.
                If action = AssetActions.Add AndAlso history.AssetserialId.HasValue Then adapter.DeleteEntity(New AssetSerialEntity(history.AssetserialId.Value))
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The serials of the asset (of every asset for 0); the asset number also as AssetCode and
        ''' ActiveSerialNo and the serial as SerialNo, the names the action forms read.
        ''' </summary>
        Public Shared Function ListSerials(ByVal assetId As Integer, ByVal connectionString As String) As DataTable
            ' An assetId of 0 lists every asset's serials. The same column is repeated under other
            ' names for the forms that read them.
            Return Sql.Table(connectionString,
                "SELECT s.ID AS Id, s.AssetID AS AssetId, t.Title AS AssetTypeTitle, s.SerialNumber, s.AssetNumber, s.AssetNumber AS AssetCode, s.SerialNumber AS SerialNo, s.AssetNumber AS ActiveSerialNo, s.Status, s.Description, s.InstallDate, s.InstallPlace, s.ServiceAlarmDays, s.InitialValue, s.CurrentValue, s.WarrantyDate " &
                "FROM AssetSerial s LEFT JOIN Assets a ON a.ID = s.AssetID LEFT JOIN AssetType t ON t.ID = a.AssetTypeID WHERE ? = 0 OR s.AssetID = ? ORDER BY s.ID", assetId, assetId)
        End Function

        ''' <summary>
        ''' Deletes the serials of the first list and stores the fields of the second.
        ''' </summary>
        Public Shared Sub BatchEditSerials(ByVal deleted As List(Of AssetSerial), ByVal edited As List(Of AssetSerial), ByVal user As Object, ByVal connectionString As String)
            ' Deletions run before edits, all on one adapter and committed together at the end.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                For Each serial As AssetSerial In deleted
                    adapter.DeleteEntity(New AssetSerialEntity(serial.Id))
                Next
                For Each serial As AssetSerial In edited
                    Dim entity As New AssetSerialEntity(serial.Id)
                    adapter.FetchEntity(entity)
                    entity.SerialNumber = serial.SerialNumber
                    entity.AssetNumber = serial.AssetNumber
                    entity.Status = serial.Status
                    entity.Description = serial.Description
                    entity.InstallDate = serial.InstallDate
                    entity.InstallPlace = serial.InstallPlace
                    entity.InitialValue = serial.InitialValue
                    entity.CurrentValue = serial.CurrentValue
                    entity.WarrantyDate = serial.WarrantyDate
                    entity.UpdateDate = Ledger.Today()
                    ' The editing user is stored through Ledger.PersonId, which takes the user
                    ' object as given.
                    entity.UpdatePersonId = Ledger.PersonId(user)
                    adapter.SaveEntity(entity)
                Next
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The assets the cost brought, with their type's titles and serial.
        ''' </summary>
        Public Shared Function ListForCost(ByVal costId As Integer, ByVal connectionString As String) As DataTable
            ' One row per history row tied to the cost, so an asset brought in twice by one cost
            ' appears twice. Its id is returned under ID, and the dotted column names are quoted
            ' so they stay as single names.
            Return Sql.Table(connectionString,
                "SELECT h.AssetID AS ID, t.TopGroup AS ""TopAssetGroup.Title"", t.""Group"" AS ""AssetGroup.Title"", t.Title, h.CountAmount, s.AssetNumber, s.SerialNumber " &
                "FROM AssetHistory h LEFT JOIN Assets a ON a.ID = h.AssetID LEFT JOIN AssetType t ON t.ID = a.AssetTypeID LEFT JOIN AssetSerial s ON s.ID = h.AssetserialID " &
                "WHERE h.CostID = ? ORDER BY h.ID", costId)
        End Function

        ''' <summary>
        ''' The assets at or below their low-stock threshold, under the reminder's Name and
        ''' ReminderDate (their last action's date).
        ''' </summary>
        Public Shared Function ListForAlarm(ByVal connectionString As String) As DataTable
            ' A threshold of 0 or null leaves the asset out, so setting it to 0 turns the alarm
            ' off. A null count counts as 0: threshold 5 with count 5 is listed, with count 6 it
            ' is not. ReminderDate is the latest ActionDate, and it is null for an asset with no
            ' history.
            Return Sql.Table(connectionString,
                "SELECT a.ID, t.Title AS Name, (SELECT MAX(ActionDate) FROM AssetHistory h WHERE h.AssetID = a.ID) AS ReminderDate, a.CountAmount, a.StockThresholdAlarm " &
                "FROM Assets a LEFT JOIN AssetType t ON t.ID = a.AssetTypeID WHERE a.StockThresholdAlarm > 0 AND IFNULL(a.CountAmount, 0) <= a.StockThresholdAlarm ORDER BY t.Title")
        End Function

    End Class

End Namespace
