''' <summary>
''' The windows that the main window's toolbar opens: the list, the report, About and Help.
''' </summary>
Public Class ListAndReportTests
    Inherits WindowTest

    <Fact>
    Public Sub ShowListListsEveryRecordAndRefreshRebuildsIt()
        Dim Main As FCMMainForm = ShowMain()

        Main.SearchShowToolStripButton.PerformClick()
        Dim List As ListView = Forms.SearchListForm.FirearmsListView
        Assert.Equal(AppTitle & " List", Forms.SearchListForm.Text)
        ' The first line is the seeded RUGER record across the list's twelve columns. Fields the
        ' seed leaves unset read NA, the price shows as plain 199.99 rather than currency, and the
        ' unset estimated value is empty.
        Assert.Equal({"RUGER", "10/22", ".22 LR", "A1", "SEMI", "NA", "NA", "NA", "NA", "NA", "199.99", ""}, List.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(Cell) Cell.Text))

        ' The edit goes to the last record, COLT, and is saved before the refresh. The refreshed
        ' list must still hold two lines in seed order, with 1911A1 in COLT's Model column.
        Main.BindingNavigatorMoveLastItem.PerformClick()
        Type(Main.ModelTextBox, "1911A1")
        Main.FirearmInfoBindingNavigatorSaveItem.PerformClick()
        Forms.SearchListForm.RefreshListToolStripMenuItem.PerformClick()
        Assert.Equal({"RUGER", "COLT"}, List.Items.Cast(Of ListViewItem).Select(Function(Line) Line.Text))
        Assert.Equal("1911A1", List.Items(1).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleVersionCopyrightAndDescription()
        Dim Main As FCMMainForm = ShowMain()
        Dim Shown As String() = Nothing

        ' The texts are read inside Answer, while the box is open and its Load handler has filled
        ' them. OK then closes the box so that the click returns.
        WhileModal(AddressOf Main.AboutToolStripButton.PerformClick, Sub(Box)
                                                                         Dim About As AboutBox = Box
                                                                         Shown = {About.LabelTitle.Text, About.LabelVersion.Text, About.LabelCopyright.Text, About.TextBoxDescription.Text}
                                                                         About.OKButton.PerformClick()
                                                                     End Sub)

        ' The title label and AppTitle both come from the assembly's title, so they must agree.
        ' The version shows only major and minor, as AboutBox_Load formats them.
        Assert.Equal({AppTitle, "Version 1.00", "Copyright © 2006", "Keeps a collection of firearms, one record each."}, Shown)
        ' After OK, the default instance must be hidden.
        Assert.False(Forms.AboutBox.Visible)
    End Sub

    <Fact>
    Public Sub HelpShowsReadOnlyTextOfTheFieldsAndButtons()
        Dim Main As FCMMainForm = ShowMain()
        Dim Help As HelpForm = Nothing

        WhileModal(AddressOf Main.HelpToolStripButton.PerformClick, Sub(Box)
                                                                        Help = Box
                                                                        Help.CloseButton.PerformClick()
                                                                    End Sub)

        ' The text is checked after the window closes, through the instance that Answer kept. Each
        ' subject is a phrase the help must mention.
        Assert.True(Help.HelpTextBox.ReadOnly)
        For Each Subject As String In {"marked *", "Add Record", "Delete Record", "Save Record", "Print", "About", "Show List", "Refresh List", "suggest", "Closing the window saves"}
            Assert.Contains(Subject, Help.HelpTextBox.Text)
        Next
        Assert.False(Help.Visible)
    End Sub

    ''' <summary>
    ''' The pages that the report prints, through a PreviewPrintController as its preview does.
    ''' </summary>
    Private Shared Function ReportPages() As PreviewPageInfo()
        ' A PreviewPrintController keeps each page instead of sending it to a printer, so pages
        ' can be counted without CUPS. It also makes IsPreview true, so PrintPage leaves the
        ' Graphics' units alone.
        Dim Preview As New PreviewPrintController
        Forms.ReportForm.FirearmsPrintDocument.PrintController = Preview
        ' Print raises BeginPrint, which resets NextRecord, so each call counts pages from the
        ' first record.
        Forms.ReportForm.FirearmsPrintDocument.Print()
        Return Preview.GetPreviewPageInfo()
    End Function

    <Fact>
    Public Sub PrintShowsTheReportOverAsManyPagesAsTheRecordsTake()
        Dim Main As FCMMainForm = ShowMain()
        Main.PrintToolStripButton.PerformClick()
        ' DoEvents lets the report window finish showing; the two seeded records fit on one page.
        Application.DoEvents()
        Assert.True(Forms.ReportForm.Visible)
        Assert.Single(ReportPages())

        ' These rows go only into the dataset, unsaved. PrintPage reads the table's default view,
        ' so they still print, and they carry the report onto a second page.
        For Serial As Integer = 1 To 100
            Main.FcmDataSet.FirearmInfo.AddFirearmInfoRow("SAVAGE", "99", "N" & Serial, "LEVER", "RIFLE", "", "", "", "", 100D, 150D, "", "", "", Date.Today, "", ".300")
        Next
        Assert.Equal(2, ReportPages().Length)
    End Sub

    ''' <summary>
    ''' Runs Action, which prints the report, and returns the text that pdftotext's Options read
    ''' from the PDF that CUPS's PDF printer makes of it.
    ''' </summary>
    Private Shared Function PrintedText(ByVal Action As Action, ByVal Options As String) As String
        ' The PDF printer's output is looked for in this folder. It is made in case nothing has
        ' been printed yet, and the files already there are noted so that the new one can be told
        ' apart.
        Dim Printed As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(Printed)
        Dim Before As String() = Directory.GetFiles(Printed, "*.pdf")
        Action()
        ' Polls every tenth of a second for up to 300 tries, thirty seconds in all, then gives up.
        For Wait As Integer = 1 To 300
            Threading.Thread.Sleep(100)
            ' The PDF is whole once CUPS has no job left.
            If Run("lpstat", "-o") = "" AndAlso Directory.GetFiles(Printed, "*.pdf").Length > Before.Length Then
                ' Except(Before).Single() requires exactly one new PDF. The trailing dash sends
                ' pdftotext's text to standard output, which Run returns.
                Return Run("pdftotext", Options & " """ & Directory.GetFiles(Printed, "*.pdf").Except(Before).Single() & """ -")
            End If
        Next
        Throw New TimeoutException("nothing was printed")
    End Function

    Private Shared Function Run(ByVal Program As String, ByVal Arguments As String) As String
        ' UseShellExecute must be False for standard output to be redirected. ReadToEnd returns
        ' only once the program closes its output, so the text is whole.
        Using Started As Process = Process.Start(New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return Started.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub PrintPrintsEveryRecordOnALineOverAsManyPagesAsThePreview()
        ' The third record sets every report column, so one line shows each column filled. It is
        ' inserted before ShowMain so that the main window loads it.
        Execute("INSERT INTO FirearmInfo VALUES ('SAVAGE', '99', 'N0', 'LEVER', 'RIFLE', 'WOOD', 'BLUE', 'OPEN', '1950', 450.5, 1250.75, NULL, NULL, NULL, NULL, NULL, '.300')")
        Dim Main As FCMMainForm = ShowMain()
        Main.PrintToolStripButton.PerformClick()
        Application.DoEvents()

        ' The -layout option keeps each printed row on one text line. The lines are then rejoined
        ' with single spaces and blank lines dropped, so only words and their order count.
        ' Headings wrap onto two lines, as PrintPage gives them two lines of height, and the form
        ' feed ends the page.
        Dim Text As String = PrintedText(AddressOf Forms.ReportForm.PrintToolStripMenuItem.PerformClick, "-layout")
        Assert.Equal({"Mfg / Model Gauge / Serial # Action Firearm Stock Finish Sight Year Mfg Purchase Est. Value", "Importer Caliber Type Type Type Type Type Price", "RUGER 10/22 .22 LR A1 SEMI " & FormatCurrency(199.99), "COLT 1911 .45 ACP C2 SEMI " & FormatCurrency(900), "SAVAGE 99 .300 N0 LEVER RIFLE WOOD BLUE OPEN 1950 " & FormatCurrency(450.5) & " " & FormatCurrency(1250.75), ChrW(12)},
                     Text.Split(ChrW(10)).Select(Function(Line) String.Join(" ", Line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))).Where(Function(Line) Line <> ""))

        ' The unsaved rows push the report past one page. The -bbox option then reports each word
        ' with its position, inside one page element per page.
        For Serial As Integer = 1 To 81
            Main.FcmDataSet.FirearmInfo.AddFirearmInfoRow("SAVAGE", "99", "N" & Serial, "LEVER", "RIFLE", "", "", "", "", 100D, 150D, "", "", "", Date.Today, "", ".300")
        Next
        Text = PrintedText(AddressOf Forms.ReportForm.PrintToolStripMenuItem.PerformClick, "-bbox")
        ' The last row, N81, must appear, so every row reached the printer.
        Assert.Contains(">N81<", Text)
        ' The printer's page count must match the preview's for the same records.
        Assert.Equal(ReportPages().Length, Regex.Matches(Text, "<page ").Count)
        ' Every page draws alike: the maker stands in one place and size on each.
        Assert.Single(Regex.Matches(Text, "xMin=""([\d.]+)""[^>]*xMax=""([\d.]+)""[^>]*>SAVAGE<").Cast(Of Match).Select(Function(Word) CInt(Val(Word.Groups(1).Value)) & " " & CInt(Val(Word.Groups(2).Value))).Distinct())
    End Sub

    <Fact>
    Public Sub PrintWithoutAPrinterShowsApplicationError()
        ShowMain()
        ' Mono's PrinterName setter fails on a name that CUPS doesn't know, so the printer is set
        ' as it stands where CUPS has none. The report is not shown, so that its preview does not
        ' show Mono's own message about the printer.
        GetType(PrinterSettings).GetField("printer_name", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Forms.ReportForm.FirearmsPrintDocument.PrinterSettings, "")

        ' The failure is expected to be caught in PrintToolStripMenuItem_Click and shown through
        ' ApplicationError's message.
        Assert.StartsWith(AppTitle & ": An error has occurred: ", MessageShownBy(AddressOf Forms.ReportForm.PrintToolStripMenuItem.PerformClick))
    End Sub

End Class
