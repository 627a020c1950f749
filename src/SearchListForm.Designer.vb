<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchListForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchListForm))
        Me.FirearmsListView = New System.Windows.Forms.ListView
        Me.MfgImporter = New System.Windows.Forms.ColumnHeader
        Me.Model = New System.Windows.Forms.ColumnHeader
        Me.GaugeCaliber = New System.Windows.Forms.ColumnHeader
        Me.SerialNumber = New System.Windows.Forms.ColumnHeader
        Me.ActionType = New System.Windows.Forms.ColumnHeader
        Me.FirearmType = New System.Windows.Forms.ColumnHeader
        Me.StockType = New System.Windows.Forms.ColumnHeader
        Me.FinishType = New System.Windows.Forms.ColumnHeader
        Me.SightType = New System.Windows.Forms.ColumnHeader
        Me.YearMfg = New System.Windows.Forms.ColumnHeader
        Me.PurchasePrice = New System.Windows.Forms.ColumnHeader
        Me.EstimatedValue = New System.Windows.Forms.ColumnHeader
        Me.SearchListMenuStrip = New System.Windows.Forms.MenuStrip
        Me.RefreshListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchListMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirearmsListView
        '
        Me.FirearmsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.MfgImporter, Me.Model, Me.GaugeCaliber, Me.SerialNumber, Me.ActionType, Me.FirearmType, Me.StockType, Me.FinishType, Me.SightType, Me.YearMfg, Me.PurchasePrice, Me.EstimatedValue})
        Me.FirearmsListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirearmsListView.Location = New System.Drawing.Point(0, 24)
        Me.FirearmsListView.Name = "FirearmsListView"
        Me.FirearmsListView.Size = New System.Drawing.Size(784, 321)
        Me.FirearmsListView.TabIndex = 4
        Me.FirearmsListView.UseCompatibleStateImageBehavior = False
        Me.FirearmsListView.View = System.Windows.Forms.View.Details
        '
        'MfgImporter
        '
        Me.MfgImporter.Text = "Mfg / Importer"
        Me.MfgImporter.Width = 100
        '
        'Model
        '
        Me.Model.Text = "Model"
        Me.Model.Width = 75
        '
        'GaugeCaliber
        '
        Me.GaugeCaliber.Text = "Gauge / Caliber"
        Me.GaugeCaliber.Width = 75
        '
        'SerialNumber
        '
        Me.SerialNumber.Text = "Serial #"
        Me.SerialNumber.Width = 100
        '
        'ActionType
        '
        Me.ActionType.Text = "Action Type"
        Me.ActionType.Width = 75
        '
        'FirearmType
        '
        Me.FirearmType.Text = "Firearm Type"
        Me.FirearmType.Width = 100
        '
        'StockType
        '
        Me.StockType.Text = "Stock Type"
        Me.StockType.Width = 75
        '
        'FinishType
        '
        Me.FinishType.Text = "Finish Type"
        Me.FinishType.Width = 75
        '
        'SightType
        '
        Me.SightType.Text = "Sight Type"
        Me.SightType.Width = 75
        '
        'YearMfg
        '
        Me.YearMfg.Text = "Year Mfg"
        '
        'PurchasePrice
        '
        Me.PurchasePrice.Text = "Purchase Price"
        '
        'EstimatedValue
        '
        Me.EstimatedValue.Text = "Est. Value"
        '
        'SearchListMenuStrip
        '
        Me.SearchListMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshListToolStripMenuItem})
        Me.SearchListMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.SearchListMenuStrip.Name = "SearchListMenuStrip"
        Me.SearchListMenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.SearchListMenuStrip.TabIndex = 5
        Me.SearchListMenuStrip.Text = "MenuStrip1"
        '
        'RefreshListToolStripMenuItem
        '
        Me.RefreshListToolStripMenuItem.Name = "RefreshListToolStripMenuItem"
        Me.RefreshListToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.RefreshListToolStripMenuItem.Text = "&Refresh List"
        '
        'SearchListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 345)
        Me.Controls.Add(Me.FirearmsListView)
        Me.Controls.Add(Me.SearchListMenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.SearchListMenuStrip
        Me.Name = "SearchListForm"
        Me.Text = "SearchListForm"
        Me.SearchListMenuStrip.ResumeLayout(False)
        Me.SearchListMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirearmsListView As System.Windows.Forms.ListView
    Friend WithEvents MfgImporter As System.Windows.Forms.ColumnHeader
    Friend WithEvents Model As System.Windows.Forms.ColumnHeader
    Friend WithEvents GaugeCaliber As System.Windows.Forms.ColumnHeader
    Friend WithEvents SerialNumber As System.Windows.Forms.ColumnHeader
    Friend WithEvents ActionType As System.Windows.Forms.ColumnHeader
    Friend WithEvents FirearmType As System.Windows.Forms.ColumnHeader
    Friend WithEvents StockType As System.Windows.Forms.ColumnHeader
    Friend WithEvents FinishType As System.Windows.Forms.ColumnHeader
    Friend WithEvents SightType As System.Windows.Forms.ColumnHeader
    Friend WithEvents YearMfg As System.Windows.Forms.ColumnHeader
    Friend WithEvents PurchasePrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents EstimatedValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents SearchListMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents RefreshListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
