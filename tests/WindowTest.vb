<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's windows as the program joins them (My.Forms' default instances) over a
''' fresh database in a folder of the test's own, and answers the modal windows that they show.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ' Closes a modal window that the test doesn't answer, so that the test fails instead of
    ' waiting for a click.
    Private ReadOnly Watchdog As New Timer With {.Interval = 2000}
    Private Unanswered As String

    Shared Sub New()
        ' An error that the program doesn't catch fails the test, instead of waiting in Mono's dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
    End Sub

    Protected Sub New()
        AddHandler Watchdog.Tick, Sub()
                                      For Each Shown As Form In Application.OpenForms.Cast(Of Form)().Where(Function(Form) Form.Modal).ToList()
                                          Unanswered = Shown.Text
                                          Shown.DialogResult = DialogResult.Cancel
                                      Next
                                  End Sub
        Watchdog.Start()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(File.ReadAllText("fcm.sql"))
        Execute("INSERT INTO FirearmInfo (MfgImporter, Model, SerialNumber, TypeAction, PurchasePrice, SoldTo, DateSold, GaugeCaliber) VALUES ('RUGER', '10/22', 'A1', 'SEMI', 199.99, 'JONES', '2005-03-04 00:00:00', '.22 LR'), ('COLT', '1911', 'C2', 'SEMI', 900, NULL, NULL, '.45 ACP')")
    End Sub

    Friend Shared ReadOnly Property Forms As Global.fcm.My.MyProject.MyForms
        Get
            Return Global.fcm.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window, which loads the records.
    ''' </summary>
    Friend Shared Function ShowMain() As FCMMainForm
        Forms.FCMMainForm.Show()
        Application.DoEvents()
        Return Forms.FCMMainForm
    End Function

    ''' <summary>
    ''' Runs Sql on the test's database and returns the first value that it selects.
    ''' </summary>
    Protected Function Execute(ByVal Sql As String) As Object
        Using Connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "fcm.db")), Command As New SqliteCommand(Sql, Connection)
            Connection.Open()
            Return Command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Types Text into Box as a user does: the box gets the focus, and the one that had it is
    ''' left.
    ''' </summary>
    Friend Shared Sub Type(ByVal Box As Control, ByVal Text As String)
        Box.FindForm().ActiveControl = Box
        Box.Text = Text
    End Sub

    ''' <summary>
    ''' Runs Action, which shows a modal window, and hands that window to Answer, which must close
    ''' it.
    ''' </summary>
    Protected Shared Sub WhileModal(ByVal Action As Action, ByVal Answer As Action(Of Form))
        Dim Answered As Boolean
        Using Timer As New Timer With {.Interval = 50}
            AddHandler Timer.Tick, Sub()
                                       Dim Shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(Form) Form.Modal)
                                       If Shown IsNot Nothing AndAlso Not Answered Then
                                           Answered = True
                                           Answer(Shown)
                                       End If
                                   End Sub
            Timer.Start()
            Action()
        End Using
        Assert.True(Answered, "no modal window was shown")
    End Sub

    ''' <summary>
    ''' Runs Action, which shows a message box, answers it and returns its text.
    ''' </summary>
    Protected Shared Function MessageShownBy(ByVal Action As Action, Optional ByVal Reply As DialogResult = DialogResult.OK) As String
        Dim Text As String = Nothing
        WhileModal(Action, Sub(Box)
                               Text = Box.Text & ": " & CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
                               Box.DialogResult = Reply
                           End Sub)
        Return Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Watchdog.Dispose()
        For Each Form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Form.Dispose()
        Next
        ' The report's default instance may be made and never shown.
        Forms.ReportForm = Nothing
        Directory.Delete(Folder, True)
        Assert.Null(Unanswered)
    End Sub

End Class
