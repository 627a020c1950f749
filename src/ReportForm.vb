''' <summary>
''' Shows the report of every row of FCMMainForm.FcmDataSet.FirearmInfo, one line a row in the
''' list window's columns, and prints it when asked.
''' </summary>
Public Class ReportForm

    ' The list window's columns and headings, in its order.
    Private ReadOnly ColumnNames() As String = {"MfgImporter", "Model", "GaugeCaliber", "SerialNumber", "TypeAction", "TypeFirearm", "TypeStock", "TypeFinish", "TypeSights", "YearMfg", "PurchasePrice", "EstimatedValue"}
    Private ReadOnly ColumnHeadings() As String = {"Mfg / Importer", "Model", "Gauge / Caliber", "Serial #", "Action Type", "Firearm Type", "Stock Type", "Finish Type", "Sight Type", "Year Mfg", "Purchase Price", "Est. Value"}
    ' A small font gives the twelve columns room on a page.
    Private ReadOnly ReportFont As New Font(Me.Font.FontFamily, 7)
    Private ReadOnly HeadingFont As New Font(ReportFont, FontStyle.Bold)
    ' The next record to print. Every print, the preview's included, starts at the first.
    Private NextRecord As Integer

    Private Sub ReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = AppTitle & " Report"

    End Sub

    Private Sub FirearmsPrintDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles FirearmsPrintDocument.BeginPrint

        NextRecord = 0

    End Sub

    ''' <summary>
    ''' Prints the headings, two lines high, then as many records as the page holds. The default
    ''' view leaves out the records that are deleted and not yet saved.
    ''' </summary>
    Private Sub FirearmsPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles FirearmsPrintDocument.PrintPage

        Dim Records As DataView = FCMMainForm.FcmDataSet.FirearmInfo.DefaultView
        Dim ColumnWidth As Single = e.MarginBounds.Width / ColumnNames.Length
        ' In the page's units, a hundred to the inch: Mono's preview Graphics counts 96 to the
        ' inch on a page of 100, and its printer Graphics is in points after the first page.
        Dim LineHeight As Single = ReportFont.GetHeight(100)
        Dim Top As Single = e.MarginBounds.Top
        Dim Value As Object
        Dim Text As String

        ' Mono's printer Graphics draws text in points and all else, the text's clip among them,
        ' in the page's units, so a cell's text fell outside its cell and was clipped away. In
        ' points scaled to hundredths of an inch, both agree. Mono keeps one Graphics for every
        ' page, so the scale is set, not added to.
        If Not FirearmsPrintDocument.PrintController.IsPreview Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.Transform = New Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
        End If

        For Column As Integer = 0 To ColumnNames.Length - 1
            e.Graphics.DrawString(ColumnHeadings(Column), HeadingFont, Brushes.Black, New RectangleF(e.MarginBounds.Left + Column * ColumnWidth, Top, ColumnWidth, HeadingFont.GetHeight(100) * 2))
        Next
        Top += LineHeight * 3

        Do While NextRecord < Records.Count AndAlso Top + LineHeight <= e.MarginBounds.Bottom
            For Column As Integer = 0 To ColumnNames.Length - 1
                Value = Records(NextRecord)(ColumnNames(Column))
                ' Prices print as currency; an empty price prints as empty text.
                If TypeOf Value Is Decimal Then
                    Text = FormatCurrency(Value)
                Else
                    Text = Value.ToString
                End If
                e.Graphics.DrawString(Text, ReportFont, Brushes.Black, New RectangleF(e.MarginBounds.Left + Column * ColumnWidth, Top, ColumnWidth, LineHeight))
            Next
            Top += LineHeight
            NextRecord += 1
        Loop

        e.HasMorePages = NextRecord < Records.Count

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        Try
            ' Mono's preview leaves its own controller on the document: printing goes through a
            ' standard one, as before any preview.
            FirearmsPrintDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            FirearmsPrintDocument.Print()
        Catch ex As Exception
            ApplicationError()
        End Try

    End Sub

    Private Sub PreviousPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPageToolStripMenuItem.Click

        If FirearmsPrintPreviewControl.StartPage > 0 Then FirearmsPrintPreviewControl.StartPage -= 1

    End Sub

    Private Sub NextPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPageToolStripMenuItem.Click

        FirearmsPrintPreviewControl.StartPage += 1

    End Sub

End Class
