<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FirearmsPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.FirearmsPrintPreviewControl = New System.Windows.Forms.PrintPreviewControl
        Me.ReportMenuStrip = New System.Windows.Forms.MenuStrip
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviousPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NextPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirearmsPrintDocument
        '
        Me.FirearmsPrintDocument.DocumentName = "Firearms"
        '
        'FirearmsPrintPreviewControl
        '
        Me.FirearmsPrintPreviewControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirearmsPrintPreviewControl.Document = Me.FirearmsPrintDocument
        Me.FirearmsPrintPreviewControl.Location = New System.Drawing.Point(0, 24)
        Me.FirearmsPrintPreviewControl.Name = "FirearmsPrintPreviewControl"
        Me.FirearmsPrintPreviewControl.Size = New System.Drawing.Size(784, 537)
        Me.FirearmsPrintPreviewControl.TabIndex = 1
        '
        'ReportMenuStrip
        '
        Me.ReportMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.PreviousPageToolStripMenuItem, Me.NextPageToolStripMenuItem})
        Me.ReportMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.ReportMenuStrip.Name = "ReportMenuStrip"
        Me.ReportMenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.ReportMenuStrip.TabIndex = 0
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PreviousPageToolStripMenuItem
        '
        Me.PreviousPageToolStripMenuItem.Name = "PreviousPageToolStripMenuItem"
        Me.PreviousPageToolStripMenuItem.Text = "P&revious Page"
        '
        'NextPageToolStripMenuItem
        '
        Me.NextPageToolStripMenuItem.Name = "NextPageToolStripMenuItem"
        Me.NextPageToolStripMenuItem.Text = "&Next Page"
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.FirearmsPrintPreviewControl)
        Me.Controls.Add(Me.ReportMenuStrip)
        Me.MainMenuStrip = Me.ReportMenuStrip
        Me.Name = "ReportForm"
        Me.Text = "ReportForm"
        Me.ReportMenuStrip.ResumeLayout(False)
        Me.ReportMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirearmsPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents FirearmsPrintPreviewControl As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents ReportMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
