''' <summary>
''' The main window's jobs and the rules that they rest on.
''' </summary>
Public Class MainFormTests
    Inherits WindowTest

    <Fact>
    Public Sub StartShowsTheSplashThenTheFirstRecord()
        ' The application class is made directly, and its two protected start-up steps are invoked
        ' by reflection, without running a message loop.
        Dim Start As New Global.fcm.My.MyApplication
        For Each Step_ As String In {"OnCreateSplashScreen", "OnCreateMainForm"}
            GetType(Global.fcm.My.MyApplication).GetMethod(Step_, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Start, Nothing)
        Next
        Assert.IsType(Of SplashScreen)(Start.SplashScreen)
        ' MainForm is protected, so reflection reads it. It must be the same My.Forms default
        ' instance that the tests use. Settings must also be saved on exit, so the window's
        ' location is kept.
        Assert.Same(Forms.FCMMainForm, GetType(Global.fcm.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Start))
        Assert.True(Start.SaveMySettingsOnExit)

        Dim Main As FCMMainForm = ShowMain()

        ' Once loaded, the window shows the first seeded record, and the caption ends with its
        ' maker.
        Assert.Equal("RUGER", Main.MfgImporterTextBox.Text)
        Assert.Equal("of 2", Main.BindingNavigatorCountItem.Text)
        Assert.Equal(AppTitle & "-RUGER", Main.Text)
    End Sub

    <Fact>
    Public Sub BrowseMovesEveryFieldThroughTheRecords()
        Dim Main As FCMMainForm = ShowMain()

        Main.BindingNavigatorMoveNextItem.PerformClick()
        ' The second record shows each field, with the price as two-place currency text and the
        ' position as 2.
        Assert.Equal({"COLT", "1911", ".45 ACP", "C2", (900D).ToString("C2"), "2"}, {Main.MfgImporterTextBox.Text, Main.ModelTextBox.Text, Main.GaugeCaliberTextBox.Text, Main.SerialNumberTextBox.Text, Main.PurchasePriceTextBox.Text, Main.BindingNavigatorPositionItem.Text})
        Main.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal({"RUGER", "JONES", (199.99D).ToString("C2")}, {Main.MfgImporterTextBox.Text, Main.SoldToTextBox.Text, Main.PurchasePriceTextBox.Text})
        ' The sale date is compared by day only, so the picker's time of day plays no part.
        Assert.Equal(New Date(2005, 3, 4), Main.DateSoldDateTimePicker.Value.Date)
        Main.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("COLT", Main.MfgImporterTextBox.Text)
        Main.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("RUGER", Main.MfgImporterTextBox.Text)

        ' A typed position takes effect on Enter. The key is raised through the box's protected
        ' OnKeyDown, as a key press would raise it.
        Type(Main.BindingNavigatorPositionItem.Control, "2")
        Main.BindingNavigatorPositionItem.Control.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.BindingNavigatorPositionItem.Control, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal("COLT", Main.MfgImporterTextBox.Text)
    End Sub

    <Fact>
    Public Sub AddedRecordIsSavedAndAnIncompleteOneShowsAddRecordError()
        Dim Main As FCMMainForm = ShowMain()

        Main.BindingNavigatorAddNewItem.PerformClick()
        ' A new row shows blank fields and raises the count from two to three.
        Assert.Equal({"", "of 3"}, {Main.MfgImporterTextBox.Text, Main.BindingNavigatorCountItem.Text})
        Type(Main.MfgImporterTextBox, "SMITH")
        Type(Main.ModelTextBox, "M10")
        Type(Main.SerialNumberTextBox, "S3")
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()
        ' The saved row is read back from the database file, not from the dataset.
        Assert.Equal("M10", Execute("SELECT Model FROM FirearmInfo WHERE MfgImporter = 'SMITH' AND SerialNumber = 'S3'"))

        ' The second new row is left blank. Adding again is expected to show AddRecordError's
        ' message, and the main window must stay open afterwards.
        Main.BindingNavigatorAddNewItem.PerformClick()
        Assert.StartsWith(AppTitle & ": The record could not be added. The fields marked * must be filled in", MessageShownBy(AddressOf Main.BindingNavigatorAddNewItem.PerformClick))
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub EditedFieldsPricesAndDateOfSaleAreSaved()
        Dim Main As FCMMainForm = ShowMain()

        Type(Main.NotesTextBox, "SCOPE MOUNT")
        ' The price is typed in the currency form that the box displays, and it must be stored as
        ' its number.
        Type(Main.PurchasePriceTextBox, (1234.5D).ToString("C2"))
        Type(Main.EstimatedValueTextBox, "300")
        ' The picker gets the focus first, as Type gives it to a box, so the box edited before it
        ' has been left when the date changes.
        Main.ActiveControl = Main.DateSoldDateTimePicker
        Main.DateSoldDateTimePicker.Value = New Date(2007, 6, 1)
        Type(Main.SoldToTextBox, "BROWN")
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("SCOPE MOUNT", Execute("SELECT Notes FROM FirearmInfo WHERE SerialNumber = 'A1'"))
        Assert.Equal("BROWN", Execute("SELECT SoldTo FROM FirearmInfo WHERE SerialNumber = 'A1'"))
        Assert.Equal(1234.5D, Execute("SELECT PurchasePrice FROM FirearmInfo WHERE SerialNumber = 'A1'"))
        Assert.Equal(300D, Execute("SELECT EstimatedValue FROM FirearmInfo WHERE SerialNumber = 'A1'"))
        Assert.Equal(New Date(2007, 6, 1), CDate(Execute("SELECT DateSold FROM FirearmInfo WHERE SerialNumber = 'A1'")).Date)
        ' After the save, the price box still shows the currency form.
        Assert.Equal((1234.5D).ToString("C2"), Main.PurchasePriceTextBox.Text)
    End Sub

    <Fact>
    Public Sub RecordThatRepeatsAnothersKeyShowsApplicationError()
        Dim Main As FCMMainForm = ShowMain()

        ' COLT's key fields are rewritten to repeat RUGER's. The save must show ApplicationError's
        ' message, and each serial number must still have exactly one row.
        Main.BindingNavigatorMoveLastItem.PerformClick()
        Type(Main.MfgImporterTextBox, "RUGER")
        Type(Main.ModelTextBox, "10/22")
        Type(Main.SerialNumberTextBox, "A1")
        Dim Message As String = MessageShownBy(AddressOf Main.FirearmInfoBindingNavigatorSaveItem.PerformClick)

        Assert.StartsWith(AppTitle & ": An error has occurred: ", Message)
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM FirearmInfo WHERE SerialNumber = 'A1'"))
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM FirearmInfo WHERE SerialNumber = 'C2'"))
    End Sub

    <Fact>
    Public Sub DeletedRecordIsRemovedOnSave()
        Dim Main As FCMMainForm = ShowMain()

        ' Deleting the first record moves the window to COLT. group_concat joins every maker left,
        ' so a lone COLT means only that row remains.
        Main.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("COLT", Main.MfgImporterTextBox.Text)
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("COLT", Execute("SELECT group_concat(MfgImporter) FROM FirearmInfo"))
    End Sub

    <Fact>
    Public Sub ClosingSavesUnsavedEdits()
        Dim Main As FCMMainForm = ShowMain()

        Main.BindingNavigatorMoveLastItem.PerformClick()
        ' The edit is never saved by hand; closing must write it. The sale fields must stay NULL
        ' rather than be filled with blanks.
        Type(Main.YearMfgTextBox, "1968")
        Main.Close()

        Assert.True(Main.IsDisposed)
        Assert.Equal("1968", Execute("SELECT YearMfg FROM FirearmInfo WHERE SerialNumber = 'C2'"))
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM FirearmInfo WHERE SerialNumber = 'C2' AND DateSold IS NULL AND SoldTo IS NULL"))
    End Sub

    <Fact>
    Public Sub FailedSaveOnCloseAsksWhetherToExit()
        Dim Main As FCMMainForm = ShowMain()
        Main.BindingNavigatorAddNewItem.PerformClick()
        ' The new row has a maker but no model, so saving on close fails. Answering No keeps the
        ' window open. Answering Yes closes it without the row, leaving the two seeded records.
        Type(Main.MfgImporterTextBox, "FOXTROT")

        Assert.StartsWith(AppTitle & ": There was a problem saving the new data on exit: Column 'Model' does not allow nulls.", MessageShownBy(AddressOf Main.Close, DialogResult.No))
        Assert.False(Main.IsDisposed)
        MessageShownBy(AddressOf Main.Close, DialogResult.Yes)
        Assert.True(Main.IsDisposed)
        Assert.Equal(2L, Execute("SELECT COUNT(*) FROM FirearmInfo"))
    End Sub

    <Fact>
    Public Sub SuggestionsComeFromTheRecordsAndFollowASave()
        Dim Main As FCMMainForm = ShowMain()

        ' Suggestions hold the values already stored, the buyer's name among them. A sight type
        ' typed in and saved must join its box's list.
        Assert.Contains("COLT", Main.MfgImporterTextBox.AutoCompleteCustomSource.Cast(Of String))
        Assert.Contains(".22 LR", Main.GaugeCaliberTextBox.AutoCompleteCustomSource.Cast(Of String))
        Assert.Contains("JONES", Main.SoldToTextBox.AutoCompleteCustomSource.Cast(Of String))
        Type(Main.SightTypeTextBox, "PEEP")
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()
        Assert.Contains("PEEP", Main.SightTypeTextBox.AutoCompleteCustomSource.Cast(Of String))
    End Sub

    <Fact>
    Public Sub WindowOpensWhereTheSettingSaysAndTheSettingFollowsIt()
        ' The setting is set before the window is shown, so the binding that LoadFCMSettings adds
        ' places the window. That binding updates on each property change, so moving the window
        ' changes the setting at once.
        Global.fcm.My.MySettings.Default.FCMMainFormLocation = New Point(120, 80)
        Dim Main As FCMMainForm = ShowMain()
        Assert.Equal(New Point(120, 80), Main.Location)

        Main.Location = New Point(200, 90)
        Assert.Equal(New Point(200, 90), Global.fcm.My.MySettings.Default.FCMMainFormLocation)
    End Sub

    <Fact>
    Public Sub PriceTextThatIsNoNumberLeavesThePrice()
        Dim Main As FCMMainForm = ShowMain()

        Type(Main.PurchasePriceTextBox, "CHEAP")
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()

        ' Text that is not a number must not overwrite the price. The stored 199.99 survives the
        ' save.
        Assert.Equal(199.99D, Execute("SELECT PurchasePrice FROM FirearmInfo WHERE SerialNumber = 'A1'"))
    End Sub

End Class
