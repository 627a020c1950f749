''' <summary>
''' Captions the help window with the shared program title and Help.
''' </summary>
Public Class HelpForm

    Private Sub HelpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = AppTitle & " Help"

    End Sub

End Class
