' Checks several data sources for due items, shows an alert pop-up for each and logs it in a
' notifications table; also drives a few ribbon actions: dialogs sized from a saved registry
' value, and a skin picker gallery. ShowReminders covers user notes with reminder dates, issued
' and received cheques, unit rents, contract types, delayed contracts and group assets. Apart from
' the notes, each source runs only when its control variable is Active. Every hit adds a
' subject/date row to dtNotifications. LoadSkinsGallery renders a preview per installed skin
' through GetEnhancedImage, and rgbiSkins_InitDropDownGallery copies that gallery into the
' drop-down.
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.Core
Imports DevExpress.XtraCharts
Imports Zenrerix.Core.Access
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Alerter
Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ShowReminders()
        ' The Persian date string for today is the first argument to every day-count call in the
        ' note loop and to the unit rents report.
        Dim dateToday As String = PersianTools.GetPersianDate(Date.Now)

        Dim entEvents As EntityCollection(Of NoteEntity) = Zenrerix.Core.Access.Events.LoadEvents(A.l.Connection.ConnectionString)
        For i As Integer = 0 To entEvents.Count - 1
            ' Notes with an empty ReminderDate are skipped, so only notes that carry a reminder
            ' can raise an alert.
            If entEvents(i).ReminderDate.Length > 0 Then
                Dim daysNumberPassed As Double = PersianTools.GetDaysNumberBetweenTwoDate(dateToday, entEvents(i).ReminderDate)
                Dim daysBefore As Double? = entEvents(i).ReminderDaysBefore
                ' ReminderDaysBefore is nullable, so when it is Nothing the comparison yields
                ' Nothing and the If below treats it as False, so no alert. Example: if the day
                ' count returns 5 and ReminderDaysBefore is 7, 5 <= 7 gives True and the note is
                ' shown.
                Dim pagerTime As Boolean? = daysNumberPassed <= daysBefore
                If pagerTime Then
                    ' The Chr(2) control character is stripped from title and body both here and
                    ' in the logged subject, so the pop-up and the notifications table show the
                    ' same text.
                    AlertControl1.Show(Parent, entEvents(i).Title.Replace(Chr(2), ""), entEvents(i).Body.Replace(Chr(2), ""))

                    ' dtNotifications is not cleared in this method, so each call appends to rows
                    ' already present.
                    Dim dr As DataRow = dtNotifications.NewRow
                    dr(FieldName._Subject) = entEvents(i).Title.Replace(Chr(2), "") & "," & entEvents(i).Body.Replace(Chr(2), "")
                    dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                    dtNotifications.Rows.Add(dr)
                End If
            End If
        Next

        ' Each block from here on runs only if its control variable resolves to Active, so each
        ' reminder kind can be switched off on its own.
        If co.controlVariables(Var._Reminder_OutComingIssuedCheques, controlSetState.Active) = controlSetState.Active Then
            Dim entOutComingIssuedCheques As EntityCollection(Of IssuedChequeEntity) = IssuedCheques.LoadIncomingIssuedCheques(A.l.Connection.ConnectionString)
            For i As Integer = 0 To entOutComingIssuedCheques.Count - 1
                ' The format template gets five arguments: cheque number, a comma, cheque date, an
                ' empty string and the amount. "n0" rounds the amount to a whole number with group
                ' separators, e.g. 1234567 as "1,234,567" under a culture that groups with commas.
                AlertControl1.Show(Parent, msg.Text(1522), String.Format(msg.Text(1523), entOutComingIssuedCheques(i).Number.Replace(Chr(2), ""), ",", entOutComingIssuedCheques(i).ChequeDate, "", Convert.ToDouble(entOutComingIssuedCheques(i).Amount).ToString("n0")))

                Dim dr As DataRow = dtNotifications.NewRow
                ' The logged subject uses a different template from the pop-up text, though it is
                ' filled with the same five arguments.
                dr(FieldName._Subject) = String.Format(msg.Text(1524), entOutComingIssuedCheques(i).Number.Replace(Chr(2), ""), ",", entOutComingIssuedCheques(i).ChequeDate, "", Convert.ToDouble(entOutComingIssuedCheques(i).Amount).ToString("n0"))
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            Next
        End If
        ' Same flow as the issued cheques, with a different pop-up title and subject template.
        If co.controlVariables(Var._Reminder_InComingReceivedCheques, controlSetState.Active) = controlSetState.Active Then
            Dim entInComingReceivedCheques As EntityCollection(Of ReceivedChequeEntity) = Zenrerix.Core.Access.ReceivedCheques.LoadIncomingReceivedCheques(A.l.Connection.ConnectionString)
            For i As Integer = 0 To entInComingReceivedCheques.Count - 1
                AlertControl1.Show(Parent, msg.Text(1525), String.Format(msg.Text(1523), entInComingReceivedCheques(i).Number.Replace(Chr(2), ""), ",", entInComingReceivedCheques(i).ChequeDate, "", Convert.ToDouble(entInComingReceivedCheques(i).Amount).ToString("n0")))

                Dim dr As DataRow = dtNotifications.NewRow
                dr(FieldName._Subject) = String.Format(msg.Text(1526), entInComingReceivedCheques(i).Number.Replace(Chr(2), ""), ",", entInComingReceivedCheques(i).ChequeDate, "", Convert.ToDouble(entInComingReceivedCheques(i).Amount).ToString("n0"))
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            Next
        End If


        ' Unlike the other checks, this one passes controlSetState.Inactive as the second argument
        ' to controlVariables.
        If co.controlVariables(Var._Reminder_UnitRents, controlSetState.Inactive) = controlSetState.Active Then
            Dim entGroups As List(Of Access.Group) = Access.Groups.GetGroups(A.l.Connection.ConnectionString, 0)
            Dim dt As DataTable = Reporting.UnitRentsReport(dateToday, A.l.Connection.ConnectionString)
            For Each row As DataRow In dt.Rows
                ' Only rows whose SanadTypeID equals one of these two SanadType values raise a
                ' rent reminder; every other row is ignored.
                If row(FieldsSanads._SanadTypeID) = SanadType._Daryafti Or row(FieldsSanads._SanadTypeID) = SanadType._Pardakhti Then
                    ' With more than one group, the alert names the row's group; with one or no
                    ' group, the else branch builds the text without a group name.
                    If entGroups.Count > 1 Then

                        For Each g As Access.Group In entGroups
                            If g.Id = row(FieldsSanads._GroupID) Then
                                AlertControl1.Show(Parent, msg.Text(1527), "حساب: " & g.Name & vbNewLine _
                                 & "شماره قرارداد: " & row("NumberOfContract") & "," & msg.Text(1528) & ": " & row("ContractorName") & "," & msg.Text(1531) & ": " & row("ContractObject") & "," & "" & row(""))

                                Dim dr As DataRow = dtNotifications.NewRow
                                dr(FieldName._Subject) = "حساب: " & g.Name & vbNewLine _
                                            & "شماره قرارداد: " & row("NumberOfContract") & "," & msg.Text(1528) & ": " & row("ContractorName") & "," & msg.Text(1531) & ": " & row("ContractObject") & "," & "" & row("")
                                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                                dtNotifications.Rows.Add(dr)
                                ' Stops at the first group whose Id matches, so a row raises at
                                ' most one alert. If no group matches, the row produces nothing.
                                Exit For
                            End If
                        Next
                    Else
                        AlertControl1.Show(Parent, msg.Text(1527), "حساب: " & row("NumberOfContract") & "," & msg.Text(1528) & ": " & row("ContractorName") & "," & msg.Text(1531) & ": " & row("ContractObject") & "," & "" & row(""))

                        Dim dr As DataRow = dtNotifications.NewRow
                        dr(FieldName._Subject) = "حساب: " & row("NumberOfContract") & "," & msg.Text(1528) & ": " & row("ContractorName") & "," & msg.Text(1531) & ": " & row("ContractObject") & "," & "" & row("")
                        dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                        dtNotifications.Rows.Add(dr)
                    End If


                End If
            Next
        End If


        If co.controlVariables(Var._Reminder_ContractsTypesMabna, controlSetState.Active) = controlSetState.Active Then
            Dim entContractTypeMandatoryOrNotExist As List(Of ContractType) = ContractTypes.ListOfMandatoryOrNotExist(A.l.Connection.ConnectionString)

            ' Holds the display title; " (الزامی)" is appended when the type is Mandatory. The
            ' pop-up shows the plain Title, and only the logged subject uses typeTitle.
            Dim typeTitle = ""
            For i As Integer = 0 To entContractTypeMandatoryOrNotExist.Count - 1
                typeTitle = entContractTypeMandatoryOrNotExist(i).Title
                If entContractTypeMandatoryOrNotExist(i).Mandatory Then
                    typeTitle = typeTitle & " (الزامی)"
                End If
                AlertControl1.Show(Parent, "فاقد قرارداد", entContractTypeMandatoryOrNotExist(i).Title)

                Dim dr As DataRow = dtNotifications.NewRow
                dr(FieldName._Subject) = "نوع قرارداد " & typeTitle & " :  ندارد"
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            Next
        End If


        ' Same pattern as the block above, for contract types listed by
        ' ListOfCommingSoonExpiration.
        If co.controlVariables(Var._Reminder_ContractsTypesCommingSoonExpire, controlSetState.Active) = controlSetState.Active Then
            Dim entContractTypeCommingSoonExpire As List(Of ContractType) = ContractTypes.ListOfCommingSoonExpiration(A.l.Connection.ConnectionString)

            Dim typeTitle = ""
            For i As Integer = 0 To entContractTypeCommingSoonExpire.Count - 1
                typeTitle = entContractTypeCommingSoonExpire(i).Title
                If entContractTypeCommingSoonExpire(i).Mandatory Then
                    typeTitle = typeTitle & " (الزامی)"
                End If
                AlertControl1.Show(Parent, "مهلت انقضای قرارداد", entContractTypeCommingSoonExpire(i).Title)

                Dim dr As DataRow = dtNotifications.NewRow
                dr(FieldName._Subject) = "نوع قرارداد " & typeTitle & " : دات موعد مقرر می باشد"
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            Next
        End If

        If co.controlVariables(Var._Reminder_ContractsWithDelayStartDate, controlSetState.Active) = controlSetState.Active Then
            Dim entContractsWithDelayInService As List(Of Access.Contract) = Contracts.ListOfContractsWithDelayInService(A.l.Connection.ConnectionString)

            For i As Integer = 0 To entContractsWithDelayInService.Count - 1
                ' Each contract makes two more lookups, one for its type title and one for the
                ' contractor name. The text takes the form type-title-contractor.
                Dim contractTitle As String = ContractTypes.Get(entContractsWithDelayInService(i).ContractTypeID.Value, A.l.Connection.ConnectionString).Title & "-" & entContractsWithDelayInService(i).Title
                contractTitle = contractTitle & "-" & Persons.GetNameOf(entContractsWithDelayInService(i).ContractorID.Value, A.l.Connection.ConnectionString)
                AlertControl1.Show(Parent, "توقف قرارداد در شروع کار", contractTitle)

                Dim dr As DataRow = dtNotifications.NewRow
                dr(FieldName._Subject) = "توقف کار قرارداد : " & contractTitle
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            Next
        End If


        ' Unlike the other blocks, every due asset is merged into one string, so this raises at
        ' most one pop-up and one notification row.
        If co.controlVariables(Var._Reminder_GroupAssets, controlSetState.Active) = controlSetState.Active Then
            Dim dtGA As DataTable = GroupAssets.ListForAlarm(A.l.Connection.ConnectionString)
            Dim strReminders As String = ""
            For Each row As DataRow In dtGA.Rows
                ' A comma goes in before every entry except the first. Example: assets A and B
                ' give "A سررسید <date>,B سررسید <date>".
                If strReminders.Length > 0 Then
                    strReminders = strReminders & ","
                End If
                strReminders &= row(FieldName.GroupAssets._Name) & " سررسید " & row(FieldName.GroupAssets._RrminderDate)
            Next
            ' When the query returns no rows the string stays empty, and no alert or row is added.
            If strReminders.Length > 0 Then
                AlertControl1.Show(Parent, "تکالیف سررسید شده اصول فناوری اطلاعات", strReminders)
                Dim dr As DataRow = dtNotifications.NewRow
                dr(FieldName._Subject) = "تکالیف سررسید شده اصول فناوری اطلاعات: " & strReminders
                dr(FieldName._Date) = PersianTools.GetPersianDateTime(Date.Now)
                dtNotifications.Rows.Add(dr)
            End If
        End If

        ' Opens the notifications dock panel only when the table holds more than one row.
        If dtNotifications.Rows.Count > 1 Then
            DockPanelNotifications.Show()
        End If

    End Sub

    Private Sub btnSodourGhabz_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSodourGhabz.ItemClick
        Using frm As New optGhabzCharge
            Dim valueString As String
            ' CreateSubKey opens the key, creating it first if it does not exist, so GetValue
            ' always has a key to read. A missing value comes back as Nothing.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(str.FormSizesRegPath)
                valueString = key.GetValue(str.Frm_WindowSize)
            End Using
            ' In VB a Nothing string equals "", so a missing value and the saved maximized marker
            ' both leave the form at its default size. Example: a value of "800", then the
            ' separator, then "600" sets Width to 800 and Height to 600. Both parts are split at
            ' the first separator and converted implicitly from string to Integer.
            If valueString <> str.Frm_Max And valueString <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = valueString.Substring(0, valueString.IndexOf(str.Seperator))
                frm.Height = valueString.Substring(valueString.IndexOf(str.Seperator) + 1)
            End If
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnBackupRestore_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBackupRestore.ItemClick
        ' Only shows the demo-version message; no backup or restore runs from this button.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub


    Private Sub LoadSkinsGallery()
        ' One button is reused for every skin: its skin style is switched before each preview, and
        ' the painters it exposes then draw in that skin.
        Dim btn As New SimpleButton()

        For Each skin As SkinContainer In SkinManager.Default.Skins
            btn.LookAndFeel.SetSkinStyle(skin.SkinName)

            Dim item As New GalleryItem()

            ' Items go into the first group of the gallery, so that group must already exist.
            Me.rgbiSkins.Gallery.Groups(0).Items.Add(item)

            item.Caption = skin.SkinName

            ' Two separate calls give the normal and hover images their own bitmaps of the same
            ' 70x36 preview.
            item.Image = GetEnhancedImage(btn, 70, 36, 5)
            item.HoverImage = GetEnhancedImage(btn, 70, 36, 5)


            item.Caption = skin.SkinName
            item.Hint = skin.SkinName

        Next
    End Sub
    ''' <summary>
    ''' Draws a skin preview into a new bitmap. The group panel and its border fill the whole area,
    ''' then a button is painted inset by offset on every side. Example: 70x36 with offset 5 puts
    ''' the button at (5,5) with size 60x26. The caller owns the returned bitmap.
    ''' </summary>
    Private Function GetEnhancedImage(ByVal btn As SimpleButton, ByVal imageWidth As Integer, ByVal imageHeight As Integer, ByVal offset As Integer) As Bitmap
        Dim bmp As New Bitmap(imageWidth, imageHeight)
        ' The Graphics is disposed at the end of the Using block, but the bitmap it drew on lives
        ' on and is returned.
        Using g As Graphics = Graphics.FromImage(bmp)
            Dim args As New StyleObjectInfoArgs(New GraphicsCache(g))
            args.Bounds = New Rectangle(0, 0, imageWidth, imageHeight)
            With args
                btn.LookAndFeel.Painter.GroupPanel.DrawObject(args)
                btn.LookAndFeel.Painter.Border.DrawObject(args)
                args.Bounds = New Rectangle(offset, offset, imageWidth - offset * 2, imageHeight - offset * 2)
                btn.LookAndFeel.Painter.Button.DrawObject(args)
            End With
        End Using
        Return bmp
    End Function
    Private Sub rgbiSkins_InitDropDownGallery(sender As System.Object, e As DevExpress.XtraBars.Ribbon.InplaceGalleryEventArgs) Handles rgbiSkins.InitDropDownGallery
        ' The drop-down is rebuilt from the ribbon gallery each time it opens, so it lists the
        ' same skins LoadSkinsGallery added.
        e.PopupGallery.CreateFrom(Me.rgbiSkins.Gallery)
        ' DirectCast throws an InvalidCastException if the popup gallery is not a
        ' StandaloneGallery.
        DirectCast(e.PopupGallery, StandaloneGallery).AllowFilter = False
        e.PopupGallery.ShowItemText = True
        e.PopupGallery.ShowGroupCaption = True
        ' Hover images are turned off and each item's Image is set to its HoverImage, so the popup
        ' always shows the hover bitmap.
        e.PopupGallery.AllowHoverImages = False
        For Each group As GalleryItemGroup In e.PopupGallery.Groups
            For Each item As GalleryItem In group.Items
                item.Image = item.HoverImage
            Next item
        Next group
        e.PopupGallery.ColumnCount = 2
        ' Matches the 70x36 size the previews were drawn at, so they are shown at that size.
        e.PopupGallery.ImageSize = New Size(70, 36)

    End Sub


    Private Sub btnFormula_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormula.ItemClick
        Using f As New mngFormula
            f.ShowDialog()
        End Using
    End Sub
    Private Sub btnUnits_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnits.ItemClick
        Dim f As New mngUnit
        Dim valueString As String
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(str.FormSizesRegPath)
            ' Reads Frm_WindowSize2, a different value from the one the charge dialog uses, so
            ' each dialog keeps its own size.
            valueString = key.GetValue(str.Frm_WindowSize2)
        End Using
        If valueString <> str.Frm_Max And valueString <> "" Then
            f.WindowState = FormWindowState.Normal
            f.Width = valueString.Substring(0, valueString.IndexOf(str.Seperator))
            f.Height = valueString.Substring(valueString.IndexOf(str.Seperator) + 1)
        End If
        f.ShowDialog()
        ' The form is disposed by hand here instead of through a Using block.
        f.Dispose()
        ' Runs after the unit dialog closes, reloading the unit selector and the statistic charts.
        UnitSelector1.LoadData(0)
        ShowStatisticCharts()
    End Sub
End Class
