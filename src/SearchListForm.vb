''' <summary>
''' Lists every row of the FirearmInfo table in FCMMainForm.FcmDataSet as one ListView item, filling
''' the list when the form loads and again from the Refresh List menu command. Both paths call
''' FillFirearmsListView, which clears the list and rebuilds it from the current rows, so repeated
''' refreshes never duplicate items. Any exception during the fill is passed to ApplicationError.
''' </summary>
Public Class SearchListForm

    Private Sub SearchListForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window caption is the shared AppTitle with " List" appended.
        Me.Text = AppTitle & " List"
        Call FillFirearmsListView()

    End Sub

    ''' <summary>
    ''' Fields are read by column position rather than by name. Gauge/caliber comes from column 16
    ''' but is shown third, right after model, so the display order differs from the table's column
    ''' order.
    ''' </summary>
    Private Sub FillFirearmsListView()

        Dim Mfg, Model, GaugeCaliber, SerialNumber, ActionType, FirearmType, StockType, FinishType, SightType, YearMfg, PurchasePrice, EstimatedValue As String
        Dim Rows As DataRowCollection
        Dim Counter As Integer

        Try

            FirearmsListView.Refresh()
            ' Clearing first makes each call a full rebuild instead of an append.
            FirearmsListView.Items.Clear()

            Rows = FCMMainForm.FcmDataSet.FirearmInfo.Rows

            For Counter = 0 To Rows.Count - 1

                ' A DBNull field is shown as "NA" so the list never shows an empty cell for a
                ' missing text value.
                If Rows(Counter)(0) Is DBNull.Value Then
                    Mfg = "NA"
                Else
                    Mfg = Rows(Counter)(0).ToString
                End If
                If Rows(Counter)(1) Is DBNull.Value Then
                    Model = "NA"
                Else
                    Model = Rows(Counter)(1).ToString
                End If
                If Rows(Counter)(16) Is DBNull.Value Then
                    GaugeCaliber = "NA"
                Else
                    GaugeCaliber = Rows(Counter)(16).ToString
                End If
                If Rows(Counter)(2) Is DBNull.Value Then
                    SerialNumber = "NA"
                Else
                    SerialNumber = Rows(Counter)(2).ToString
                End If
                If Rows(Counter)(3) Is DBNull.Value Then
                    ActionType = "NA"
                Else
                    ActionType = Rows(Counter)(3).ToString
                End If
                If Rows(Counter)(4) Is DBNull.Value Then
                    FirearmType = "NA"
                Else
                    FirearmType = Rows(Counter)(4).ToString
                End If
                If Rows(Counter)(5) Is DBNull.Value Then
                    StockType = "NA"
                Else
                    StockType = Rows(Counter)(5).ToString
                End If
                If Rows(Counter)(6) Is DBNull.Value Then
                    FinishType = "NA"
                Else
                    FinishType = Rows(Counter)(6).ToString
                End If
                If Rows(Counter)(7) Is DBNull.Value Then
                    SightType = "NA"
                Else
                    SightType = Rows(Counter)(7).ToString
                End If
                If Rows(Counter)(8) Is DBNull.Value Then
                    YearMfg = "NA"
                Else
                    YearMfg = Rows(Counter)(8).ToString
                End If
                ' The two price columns skip the DBNull check; DBNull.ToString returns an empty
                ' string, so a missing price shows as a blank cell rather than "NA".
                PurchasePrice = Rows(Counter)(9).ToString
                EstimatedValue = Rows(Counter)(10).ToString


                With FirearmsListView

                    ' Items.Add returns the new item, and its sub-items must be added in this
                    ' order to line up with the list's columns.
                    With .Items.Add(Mfg)
                        .SubItems.Add(Model)
                        .SubItems.Add(GaugeCaliber)
                        .SubItems.Add(SerialNumber)
                        .SubItems.Add(ActionType)
                        .SubItems.Add(FirearmType)
                        .SubItems.Add(StockType)
                        .SubItems.Add(FinishType)
                        .SubItems.Add(SightType)
                        .SubItems.Add(YearMfg)
                        .SubItems.Add(PurchasePrice)
                        .SubItems.Add(EstimatedValue)
                    End With
                End With
            Next

        Catch ex As Exception
            ' A failure stops the loop partway, and any items already added stay in the list.
            ApplicationError()
        End Try

    End Sub

    Private Sub RefreshListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshListToolStripMenuItem.Click

        ' Rebuilds from the dataset as it is now, so edits made elsewhere appear.
        FillFirearmsListView()

    End Sub
End Class
