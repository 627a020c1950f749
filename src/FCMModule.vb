''' <summary>
''' The title, messages and settings that the program's windows share.
''' </summary>
Module FCMModule

    ''' <summary>
    ''' The title of window captions and message boxes.
    ''' </summary>
    Public ReadOnly AppTitle As String = My.Application.Info.Title

    ''' <summary>
    ''' Called from a Catch block: shows the error that it caught.
    ''' </summary>
    Public Sub ApplicationError()
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Exclamation, AppTitle)
    End Sub

    ''' <summary>
    ''' Called when adding a record fails.
    ''' </summary>
    Public Sub AddRecordError()
        MsgBox("The record could not be added. The fields marked * must be filled in, and together they must differ from every other record. " & Err.Description, MsgBoxStyle.Exclamation, AppTitle)
    End Sub

    ''' <summary>
    ''' Puts the main window where it was when the program last closed, and keeps the setting
    ''' following the window so that it is saved on exit.
    ''' </summary>
    Public Sub LoadFCMSettings()
        FCMMainForm.DataBindings.Add(New Binding("Location", My.Settings, "FCMMainFormLocation", True, DataSourceUpdateMode.OnPropertyChanged))
    End Sub

End Module
