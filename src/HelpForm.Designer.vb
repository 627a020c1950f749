<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HelpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HelpTextBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'HelpTextBox
        '
        Me.HelpTextBox.Lines = New String() {"Each record holds one firearm.", "", "The fields marked * (Mfg / Importer, Model and Serial Number) must be filled in. Together they tell one record from another: no two records may have all three the same.", "", "The toolbar:", "  First, Previous, Next and Last Record move through the records; type a number in the position box to go to that record.", "  Add Record adds an empty record to fill in.", "  Delete Record deletes the record shown.", "  Save Record saves every change to the database.", "  Print shows the report of the collection, one line a record, ready to print.", "  About shows the version of the program.", "  Help shows this text.", "  Show List opens the list window, one line a record; its Refresh List rebuilds the list from the current records.", "", "As you type, the text fields suggest the values of the records already saved.", "", "Closing the window saves the changes that have not been saved yet."}
        Me.HelpTextBox.Location = New System.Drawing.Point(12, 12)
        Me.HelpTextBox.Multiline = True
        Me.HelpTextBox.Name = "HelpTextBox"
        Me.HelpTextBox.ReadOnly = True
        Me.HelpTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HelpTextBox.Size = New System.Drawing.Size(460, 300)
        Me.HelpTextBox.TabIndex = 1
        Me.HelpTextBox.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.Location = New System.Drawing.Point(397, 322)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 0
        Me.CloseButton.Text = "&Close"
        '
        'HelpForm
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(484, 357)
        Me.Controls.Add(Me.HelpTextBox)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "HelpForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
