Public Class FCMMainForm

    Private Sub FirearmInfoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirearmInfoBindingNavigatorSaveItem.Click
        Try
            ' Validate pushes the focused control's text into its binding, which matters for the
            ' price fields that update only on validation. EndEdit then commits the current row so
            ' Update sends it.
            Me.Validate()
            Me.FirearmInfoBindingSource.EndEdit()
            Me.FirearmInfoTableAdapter.Update(Me.FcmDataSet.FirearmInfo)
            'add data to autsource text lists as new records are saved
            FillAutosourceTextLists()
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    Private Sub FCMMainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Validate()
            FirearmInfoBindingSource.EndEdit()
            FirearmInfoTableAdapter.Update(Me.FcmDataSet.FirearmInfo)
        Catch ex As Exception
            ' Answering Yes leaves e.Cancel False, so the form closes and unsaved changes are
            ' lost. No keeps the form open.
            Select Case MsgBox("There was a problem saving the new data on exit: " & Err.Description & " Do you want to exit anyway. Any new records that have not been saved will be deleted.", MsgBoxStyle.YesNo, AppTitle)
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    e.Cancel = True
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing. Like the .NET Framework's, this writes the
    ''' focused control's text into its binding, so that Save Record and closing keep the edit of
    ''' a field that the user has not left.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        If ActiveControl IsNot Nothing Then
            For Each FieldBinding As Binding In ActiveControl.DataBindings
                FieldBinding.WriteValue()
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Mono's Form validates every control when it closes, so that every binding writes its
    ''' control into the record. Like the .NET Framework's, this validates only the focused one.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    Sub LoadRecords()
        Try
            Me.FirearmInfoTableAdapter.Fill(Me.FcmDataSet.FirearmInfo)
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the window title showing the current record's maker or importer.
    ''' </summary>
    Private Sub MfgImporterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfgImporterTextBox.TextChanged
        If MfgImporterTextBox.Text Is Nothing Then
            Me.Text = AppTitle
        Else
            Me.Text = AppTitle & "-" & MfgImporterTextBox.Text
        End If
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Try
            HelpForm.ShowDialog()
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    ''' <summary>
    ''' The navigator's AddNewItem is set to Nothing, so this handler adds the row itself and routes
    ''' failures to AddRecordError.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            FirearmInfoBindingSource.AddNew()
            ' Mono's BindingSource stays on the record it was on; the new record is the last.
            FirearmInfoBindingSource.MoveLast()
        Catch ex As Exception
            AddRecordError()
        End Try
    End Sub

    ''' <summary>
    ''' Mono's BindingNavigator does not read its position box. As the .NET Framework's does, this
    ''' goes to the record whose number is typed there when Enter is pressed.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        If e.KeyCode = Keys.Enter AndAlso IsNumeric(BindingNavigatorPositionItem.Text) Then
            FirearmInfoBindingSource.Position = CInt(BindingNavigatorPositionItem.Text) - 1
        End If
    End Sub

    Private Sub SearchShowToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchShowToolStripButton.Click
        Try
            SearchListForm.Show()
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    Private Sub AboutToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripButton.Click
        Try
            AboutBox.ShowDialog()
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    ''' <summary>
    ''' Records must be loaded before the lists are filled, because the lists are read from the
    ''' loaded table.
    ''' </summary>
    Private Sub FCMMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnableFormatting()
        'Load The Records
        LoadRecords()
        'Load the Settings
        LoadFCMSettings()
        'Fill the StringCollections with data from the database for the AutoComplete/AutoSuggest feature
        FillAutosourceTextLists()
    End Sub

    ''' <summary>
    ''' Mono's Binding drops the designer's formattingEnabled argument. This sets it again, so that
    ''' the prices show as currency and an empty date of sale leaves the picker as it is, and reads
    ''' a price back from its currency text, as the .NET Framework's Binding does.
    ''' </summary>
    Private Sub EnableFormatting()
        For Each FieldBinding As Binding In New Binding() {PurchasePriceTextBox.DataBindings(0), EstimatedValueTextBox.DataBindings(0), DateSoldDateTimePicker.DataBindings(0)}
            FieldBinding.FormattingEnabled = True
        Next
        AddHandler PurchasePriceTextBox.DataBindings(0).Parse, AddressOf ParsePrice
        AddHandler EstimatedValueTextBox.DataBindings(0).Parse, AddressOf ParsePrice
    End Sub

    Private Sub ParsePrice(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = Decimal.Parse(e.Value, Globalization.NumberStyles.Any)
    End Sub

    ''' <summary>
    ''' Builds the AutoComplete suggestion lists from every row in the FirearmInfo table. Items are
    ''' read by column position, so changing the column order in the dataset schema changes which
    ''' values are suggested for each field.
    ''' </summary>
    Private Sub FillAutosourceTextLists()
        Try
            Dim rows As System.Data.DataRowCollection
            rows = FcmDataSet.FirearmInfo.Rows
            Dim strMfgImporter, strModel, strCaliber, strAction, strFirearm, strStock, strFinish, strSights, strSoldTo As String
            For i As Integer = 0 To rows.Count - 1
                strMfgImporter = rows(i).Item(0).ToString
                strModel = rows(i).Item(1).ToString
                ' Caliber suggestions come from column 16, not column 2.
                strCaliber = rows(i).Item(16).ToString
                strAction = rows(i).Item(3).ToString
                strFirearm = rows(i).Item(4).ToString
                strStock = rows(i).Item(5).ToString
                strFinish = rows(i).Item(6).ToString
                strSights = rows(i).Item(7).ToString
                ' Column 13 feeds the Sold To suggestions.
                strSoldTo = rows(i).Item(13).ToString
                If strMfgImporter IsNot Nothing Then MfgImporterTextBox.AutoCompleteCustomSource.Add(strMfgImporter)
                If strModel IsNot Nothing Then ModelTextBox.AutoCompleteCustomSource.Add(strModel)
                If strCaliber IsNot Nothing Then GaugeCaliberTextBox.AutoCompleteCustomSource.Add(strCaliber)
                If strAction IsNot Nothing Then ActionTypeTextBox.AutoCompleteCustomSource.Add(strAction)
                If strFirearm IsNot Nothing Then FirearmTypeTextBox.AutoCompleteCustomSource.Add(strFirearm)
                If strStock IsNot Nothing Then TypeStockTextBox.AutoCompleteCustomSource.Add(strStock)
                If strFinish IsNot Nothing Then FinishTypeTextBox.AutoCompleteCustomSource.Add(strFinish)
                If strSights IsNot Nothing Then SightTypeTextBox.AutoCompleteCustomSource.Add(strSights)
                If strSoldTo IsNot Nothing Then SoldToTextBox.AutoCompleteCustomSource.Add(strSoldTo)
            Next
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            ReportForm.Show()
        Catch ex As Exception
            ApplicationError()
        End Try
    End Sub
End Class
