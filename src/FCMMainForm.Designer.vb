<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCMMainForm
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
        Me.components = New System.ComponentModel.Container
        Dim MfgImporterLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim GuageCaliberLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim TypeActionLabel As System.Windows.Forms.Label
        Dim TypeFirearmLabel As System.Windows.Forms.Label
        Dim TypeStockLabel As System.Windows.Forms.Label
        Dim TypeFinishLabel As System.Windows.Forms.Label
        Dim TypeSightsLabel As System.Windows.Forms.Label
        Dim YearMfgLabel As System.Windows.Forms.Label
        Dim PurchasePriceLabel As System.Windows.Forms.Label
        Dim EstimatedValueLabel As System.Windows.Forms.Label
        Dim DistinguishingMarksLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim SoldToLabel As System.Windows.Forms.Label
        Dim DateSoldLabel As System.Windows.Forms.Label
        Dim DLNumberLabel As System.Windows.Forms.Label
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FCMMainForm))
        Me.FirearmInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FirearmInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FcmDataSet = New fcm.fcmDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.FirearmInfoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AboutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SearchShowToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.MfgImporterTextBox = New System.Windows.Forms.TextBox
        Me.ModelTextBox = New System.Windows.Forms.TextBox
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox
        Me.TypeStockTextBox = New System.Windows.Forms.TextBox
        Me.YearMfgTextBox = New System.Windows.Forms.TextBox
        Me.EstimatedValueTextBox = New System.Windows.Forms.TextBox
        Me.DistinguishingMarksTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.SoldToTextBox = New System.Windows.Forms.TextBox
        Me.DateSoldDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DLNumberTextBox = New System.Windows.Forms.TextBox
        Me.PurchasePriceTextBox = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GaugeCaliberTextBox = New System.Windows.Forms.TextBox
        Me.ActionTypeTextBox = New System.Windows.Forms.TextBox
        Me.FirearmTypeTextBox = New System.Windows.Forms.TextBox
        Me.FinishTypeTextBox = New System.Windows.Forms.TextBox
        Me.SightTypeTextBox = New System.Windows.Forms.TextBox
        Me.FirearmInfoTableAdapter = New fcm.fcmDataSetTableAdapters.FirearmInfoTableAdapter
        MfgImporterLabel = New System.Windows.Forms.Label
        ModelLabel = New System.Windows.Forms.Label
        GuageCaliberLabel = New System.Windows.Forms.Label
        SerialNumberLabel = New System.Windows.Forms.Label
        TypeActionLabel = New System.Windows.Forms.Label
        TypeFirearmLabel = New System.Windows.Forms.Label
        TypeStockLabel = New System.Windows.Forms.Label
        TypeFinishLabel = New System.Windows.Forms.Label
        TypeSightsLabel = New System.Windows.Forms.Label
        YearMfgLabel = New System.Windows.Forms.Label
        PurchasePriceLabel = New System.Windows.Forms.Label
        EstimatedValueLabel = New System.Windows.Forms.Label
        DistinguishingMarksLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        SoldToLabel = New System.Windows.Forms.Label
        DateSoldLabel = New System.Windows.Forms.Label
        DLNumberLabel = New System.Windows.Forms.Label
        CType(Me.FirearmInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirearmInfoBindingNavigator.SuspendLayout()
        CType(Me.FirearmInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FcmDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MfgImporterLabel
        '
        MfgImporterLabel.AutoSize = True
        MfgImporterLabel.Location = New System.Drawing.Point(12, 44)
        MfgImporterLabel.Name = "MfgImporterLabel"
        MfgImporterLabel.Size = New System.Drawing.Size(81, 13)
        MfgImporterLabel.TabIndex = 1
        MfgImporterLabel.Text = "*Mfg / Importer:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(12, 70)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(43, 13)
        ModelLabel.TabIndex = 3
        ModelLabel.Text = "*Model:"
        '
        'GuageCaliberLabel
        '
        GuageCaliberLabel.AutoSize = True
        GuageCaliberLabel.Location = New System.Drawing.Point(12, 96)
        GuageCaliberLabel.Name = "GuageCaliberLabel"
        GuageCaliberLabel.Size = New System.Drawing.Size(85, 13)
        GuageCaliberLabel.TabIndex = 5
        GuageCaliberLabel.Text = "Gauge / Caliber:"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(12, 122)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(80, 13)
        SerialNumberLabel.TabIndex = 7
        SerialNumberLabel.Text = "*Serial Number:"
        '
        'TypeActionLabel
        '
        TypeActionLabel.AutoSize = True
        TypeActionLabel.Location = New System.Drawing.Point(12, 148)
        TypeActionLabel.Name = "TypeActionLabel"
        TypeActionLabel.Size = New System.Drawing.Size(67, 13)
        TypeActionLabel.TabIndex = 9
        TypeActionLabel.Text = "Action Type:"
        '
        'TypeFirearmLabel
        '
        TypeFirearmLabel.AutoSize = True
        TypeFirearmLabel.Location = New System.Drawing.Point(12, 174)
        TypeFirearmLabel.Name = "TypeFirearmLabel"
        TypeFirearmLabel.Size = New System.Drawing.Size(71, 13)
        TypeFirearmLabel.TabIndex = 11
        TypeFirearmLabel.Text = "Firearm Type:"
        '
        'TypeStockLabel
        '
        TypeStockLabel.AutoSize = True
        TypeStockLabel.Location = New System.Drawing.Point(12, 200)
        TypeStockLabel.Name = "TypeStockLabel"
        TypeStockLabel.Size = New System.Drawing.Size(65, 13)
        TypeStockLabel.TabIndex = 13
        TypeStockLabel.Text = "Stock Type:"
        '
        'TypeFinishLabel
        '
        TypeFinishLabel.AutoSize = True
        TypeFinishLabel.Location = New System.Drawing.Point(12, 226)
        TypeFinishLabel.Name = "TypeFinishLabel"
        TypeFinishLabel.Size = New System.Drawing.Size(64, 13)
        TypeFinishLabel.TabIndex = 15
        TypeFinishLabel.Text = "Finish Type:"
        '
        'TypeSightsLabel
        '
        TypeSightsLabel.AutoSize = True
        TypeSightsLabel.Location = New System.Drawing.Point(12, 252)
        TypeSightsLabel.Name = "TypeSightsLabel"
        TypeSightsLabel.Size = New System.Drawing.Size(61, 13)
        TypeSightsLabel.TabIndex = 17
        TypeSightsLabel.Text = "Sight Type:"
        '
        'YearMfgLabel
        '
        YearMfgLabel.AutoSize = True
        YearMfgLabel.Location = New System.Drawing.Point(12, 278)
        YearMfgLabel.Name = "YearMfgLabel"
        YearMfgLabel.Size = New System.Drawing.Size(65, 13)
        YearMfgLabel.TabIndex = 19
        YearMfgLabel.Text = "Year of Mfg:"
        '
        'PurchasePriceLabel
        '
        PurchasePriceLabel.AutoSize = True
        PurchasePriceLabel.Location = New System.Drawing.Point(12, 304)
        PurchasePriceLabel.Name = "PurchasePriceLabel"
        PurchasePriceLabel.Size = New System.Drawing.Size(82, 13)
        PurchasePriceLabel.TabIndex = 21
        PurchasePriceLabel.Text = "Purchase Price:"
        '
        'EstimatedValueLabel
        '
        EstimatedValueLabel.AutoSize = True
        EstimatedValueLabel.Location = New System.Drawing.Point(12, 330)
        EstimatedValueLabel.Name = "EstimatedValueLabel"
        EstimatedValueLabel.Size = New System.Drawing.Size(86, 13)
        EstimatedValueLabel.TabIndex = 23
        EstimatedValueLabel.Text = "Estimated Value:"
        '
        'DistinguishingMarksLabel
        '
        DistinguishingMarksLabel.AutoSize = True
        DistinguishingMarksLabel.Location = New System.Drawing.Point(12, 356)
        DistinguishingMarksLabel.Name = "DistinguishingMarksLabel"
        DistinguishingMarksLabel.Size = New System.Drawing.Size(107, 13)
        DistinguishingMarksLabel.TabIndex = 25
        DistinguishingMarksLabel.Text = "Distinguishing Marks:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(386, 356)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 27
        NotesLabel.Text = "Notes:"
        '
        'SoldToLabel
        '
        SoldToLabel.AutoSize = True
        SoldToLabel.Location = New System.Drawing.Point(386, 44)
        SoldToLabel.Name = "SoldToLabel"
        SoldToLabel.Size = New System.Drawing.Size(47, 13)
        SoldToLabel.TabIndex = 32
        SoldToLabel.Text = "Sold To:"
        '
        'DateSoldLabel
        '
        DateSoldLabel.AutoSize = True
        DateSoldLabel.Location = New System.Drawing.Point(386, 70)
        DateSoldLabel.Name = "DateSoldLabel"
        DateSoldLabel.Size = New System.Drawing.Size(69, 13)
        DateSoldLabel.TabIndex = 34
        DateSoldLabel.Text = "Date of Sale:"
        '
        'DLNumberLabel
        '
        DLNumberLabel.AutoSize = True
        DLNumberLabel.Location = New System.Drawing.Point(386, 96)
        DLNumberLabel.Name = "DLNumberLabel"
        DLNumberLabel.Size = New System.Drawing.Size(61, 13)
        DLNumberLabel.TabIndex = 36
        DLNumberLabel.Text = "ID Number:"
        '
        'FirearmInfoBindingNavigator
        '
        Me.FirearmInfoBindingNavigator.AddNewItem = Nothing
        Me.FirearmInfoBindingNavigator.BindingSource = Me.FirearmInfoBindingSource
        Me.FirearmInfoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FirearmInfoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FirearmInfoBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FirearmInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FirearmInfoBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.AboutToolStripButton, Me.HelpToolStripButton, Me.toolStripSeparator, Me.SearchShowToolStripButton})
        Me.FirearmInfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FirearmInfoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FirearmInfoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FirearmInfoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FirearmInfoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FirearmInfoBindingNavigator.Name = "FirearmInfoBindingNavigator"
        Me.FirearmInfoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FirearmInfoBindingNavigator.Size = New System.Drawing.Size(717, 25)
        Me.FirearmInfoBindingNavigator.TabIndex = 0
        Me.FirearmInfoBindingNavigator.Text = "BindingNavigator1"
        '
        'FirearmInfoBindingSource
        '
        Me.FirearmInfoBindingSource.DataMember = "FirearmInfo"
        Me.FirearmInfoBindingSource.DataSource = Me.FcmDataSet
        '
        'FcmDataSet
        '
        Me.FcmDataSet.DataSetName = "fcmDataSet"
        Me.FcmDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of records"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(Resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete Record"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(Resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "First Record"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(Resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Previous Record"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(Resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Next Record"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(Resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Last Record"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(Resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add Record"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Add Record"
        '
        'FirearmInfoBindingNavigatorSaveItem
        '
        Me.FirearmInfoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FirearmInfoBindingNavigatorSaveItem.Image = CType(Resources.GetObject("FirearmInfoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FirearmInfoBindingNavigatorSaveItem.Name = "FirearmInfoBindingNavigatorSaveItem"
        Me.FirearmInfoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FirearmInfoBindingNavigatorSaveItem.Text = "Save Record"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(Resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'AboutToolStripButton
        '
        Me.AboutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AboutToolStripButton.Image = My.Resources.Resources.About
        Me.AboutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AboutToolStripButton.Name = "AboutToolStripButton"
        Me.AboutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.AboutToolStripButton.Text = "About"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(Resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SearchShowToolStripButton
        '
        Me.SearchShowToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SearchShowToolStripButton.Image = CType(Resources.GetObject("SearchShowToolStripButton.Image"), System.Drawing.Image)
        Me.SearchShowToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchShowToolStripButton.Name = "SearchShowToolStripButton"
        Me.SearchShowToolStripButton.Size = New System.Drawing.Size(56, 22)
        Me.SearchShowToolStripButton.Text = "Show List"
        '
        'MfgImporterTextBox
        '
        Me.MfgImporterTextBox.AcceptsReturn = True
        Me.MfgImporterTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MfgImporterTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.MfgImporterTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MfgImporterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "MfgImporter", True))
        Me.MfgImporterTextBox.Location = New System.Drawing.Point(125, 41)
        Me.MfgImporterTextBox.Name = "MfgImporterTextBox"
        Me.MfgImporterTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MfgImporterTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.MfgImporterTextBox, "Enter the Manufacture and/or Importer Name")
        '
        'ModelTextBox
        '
        Me.ModelTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ModelTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ModelTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "Model", True))
        Me.ModelTextBox.Location = New System.Drawing.Point(125, 67)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ModelTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ModelTextBox, "Enter the Model")
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SerialNumberTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.SerialNumberTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(125, 119)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SerialNumberTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.SerialNumberTextBox, "Enter the Serial Number and/or Importer Number")
        '
        'TypeStockTextBox
        '
        Me.TypeStockTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TypeStockTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TypeStockTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TypeStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "TypeStock", True))
        Me.TypeStockTextBox.Location = New System.Drawing.Point(125, 197)
        Me.TypeStockTextBox.Name = "TypeStockTextBox"
        Me.TypeStockTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TypeStockTextBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TypeStockTextBox, "Enter the Type of Stock")
        '
        'YearMfgTextBox
        '
        Me.YearMfgTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.YearMfgTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.YearMfgTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.YearMfgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "YearMfg", True))
        Me.YearMfgTextBox.Location = New System.Drawing.Point(125, 275)
        Me.YearMfgTextBox.Name = "YearMfgTextBox"
        Me.YearMfgTextBox.Size = New System.Drawing.Size(200, 20)
        Me.YearMfgTextBox.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.YearMfgTextBox, "Enter the Year of Manufacture")
        '
        'EstimatedValueTextBox
        '
        Me.EstimatedValueTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EstimatedValueTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EstimatedValueTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EstimatedValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "EstimatedValue", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "C2"))
        Me.EstimatedValueTextBox.Location = New System.Drawing.Point(125, 327)
        Me.EstimatedValueTextBox.Name = "EstimatedValueTextBox"
        Me.EstimatedValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EstimatedValueTextBox.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.EstimatedValueTextBox, "Enter the Estimated Value")
        '
        'DistinguishingMarksTextBox
        '
        Me.DistinguishingMarksTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DistinguishingMarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "DistinguishingMarks", True))
        Me.DistinguishingMarksTextBox.Location = New System.Drawing.Point(15, 372)
        Me.DistinguishingMarksTextBox.Multiline = True
        Me.DistinguishingMarksTextBox.Name = "DistinguishingMarksTextBox"
        Me.DistinguishingMarksTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DistinguishingMarksTextBox.Size = New System.Drawing.Size(310, 157)
        Me.DistinguishingMarksTextBox.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.DistinguishingMarksTextBox, "Enter any Distinguishing Marks")
        '
        'NotesTextBox
        '
        Me.NotesTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(389, 372)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(310, 157)
        Me.NotesTextBox.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.NotesTextBox, "Enter Notes")
        '
        'SoldToTextBox
        '
        Me.SoldToTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SoldToTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.SoldToTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SoldToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "SoldTo", True))
        Me.SoldToTextBox.Location = New System.Drawing.Point(461, 41)
        Me.SoldToTextBox.Name = "SoldToTextBox"
        Me.SoldToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SoldToTextBox.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.SoldToTextBox, "Enter the Purchasers Name")
        '
        'DateSoldDateTimePicker
        '
        Me.DateSoldDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FirearmInfoBindingSource, "DateSold", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "D"))
        Me.DateSoldDateTimePicker.Location = New System.Drawing.Point(461, 67)
        Me.DateSoldDateTimePicker.Name = "DateSoldDateTimePicker"
        Me.DateSoldDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateSoldDateTimePicker.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.DateSoldDateTimePicker, "Select the Date of the Sale")
        Me.DateSoldDateTimePicker.Value = New Date(2006, 11, 14, 0, 0, 0, 0)
        '
        'DLNumberTextBox
        '
        Me.DLNumberTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DLNumberTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DLNumberTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DLNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "DLNumber", True))
        Me.DLNumberTextBox.Location = New System.Drawing.Point(461, 94)
        Me.DLNumberTextBox.Name = "DLNumberTextBox"
        Me.DLNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DLNumberTextBox.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.DLNumberTextBox, "Enter the Purchasers ID Number (Drivers License or State ID)")
        '
        'PurchasePriceTextBox
        '
        Me.PurchasePriceTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PurchasePriceTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.PurchasePriceTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PurchasePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "PurchasePrice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "C2"))
        Me.PurchasePriceTextBox.Location = New System.Drawing.Point(125, 301)
        Me.PurchasePriceTextBox.Name = "PurchasePriceTextBox"
        Me.PurchasePriceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PurchasePriceTextBox.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.PurchasePriceTextBox, "Enter the Purchase Price")
        '
        'GaugeCaliberTextBox
        '
        Me.GaugeCaliberTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.GaugeCaliberTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.GaugeCaliberTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GaugeCaliberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "GaugeCaliber", True))
        Me.GaugeCaliberTextBox.Location = New System.Drawing.Point(125, 93)
        Me.GaugeCaliberTextBox.Name = "GaugeCaliberTextBox"
        Me.GaugeCaliberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GaugeCaliberTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.GaugeCaliberTextBox, "Enter the Gauge and/or Caliber")
        '
        'ActionTypeTextBox
        '
        Me.ActionTypeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ActionTypeTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ActionTypeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ActionTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "TypeAction", True))
        Me.ActionTypeTextBox.Location = New System.Drawing.Point(125, 145)
        Me.ActionTypeTextBox.Name = "ActionTypeTextBox"
        Me.ActionTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ActionTypeTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ActionTypeTextBox, "Enter the Action Type (Ex: Bolt, Lever, etc.)")
        '
        'FirearmTypeTextBox
        '
        Me.FirearmTypeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.FirearmTypeTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FirearmTypeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FirearmTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "TypeFirearm", True))
        Me.FirearmTypeTextBox.Location = New System.Drawing.Point(125, 171)
        Me.FirearmTypeTextBox.Name = "FirearmTypeTextBox"
        Me.FirearmTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FirearmTypeTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.FirearmTypeTextBox, "Enter the Firearm Type (Ex: Rifle, Pistol, etc.)")
        '
        'FinishTypeTextBox
        '
        Me.FinishTypeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.FinishTypeTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FinishTypeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FinishTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "TypeFinish", True))
        Me.FinishTypeTextBox.Location = New System.Drawing.Point(125, 223)
        Me.FinishTypeTextBox.Name = "FinishTypeTextBox"
        Me.FinishTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FinishTypeTextBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.FinishTypeTextBox, "Enter the type of Finish (Ex: Blued, Stainless, etc.)")
        '
        'SightTypeTextBox
        '
        Me.SightTypeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SightTypeTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.SightTypeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SightTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirearmInfoBindingSource, "TypeSights", True))
        Me.SightTypeTextBox.Location = New System.Drawing.Point(125, 249)
        Me.SightTypeTextBox.Name = "SightTypeTextBox"
        Me.SightTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SightTypeTextBox.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.SightTypeTextBox, "Enter the type of Sights")
        '
        'FirearmInfoTableAdapter
        '
        Me.FirearmInfoTableAdapter.ClearBeforeFill = True
        '
        'FCMMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 549)
        Me.Controls.Add(Me.SightTypeTextBox)
        Me.Controls.Add(Me.FinishTypeTextBox)
        Me.Controls.Add(Me.FirearmTypeTextBox)
        Me.Controls.Add(Me.ActionTypeTextBox)
        Me.Controls.Add(Me.GaugeCaliberTextBox)
        Me.Controls.Add(Me.FirearmInfoBindingNavigator)
        Me.Controls.Add(Me.PurchasePriceTextBox)
        Me.Controls.Add(DLNumberLabel)
        Me.Controls.Add(Me.DLNumberTextBox)
        Me.Controls.Add(DateSoldLabel)
        Me.Controls.Add(Me.DateSoldDateTimePicker)
        Me.Controls.Add(SoldToLabel)
        Me.Controls.Add(Me.SoldToTextBox)
        Me.Controls.Add(MfgImporterLabel)
        Me.Controls.Add(Me.MfgImporterTextBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelTextBox)
        Me.Controls.Add(GuageCaliberLabel)
        Me.Controls.Add(SerialNumberLabel)
        Me.Controls.Add(Me.SerialNumberTextBox)
        Me.Controls.Add(TypeActionLabel)
        Me.Controls.Add(TypeFirearmLabel)
        Me.Controls.Add(TypeStockLabel)
        Me.Controls.Add(Me.TypeStockTextBox)
        Me.Controls.Add(TypeFinishLabel)
        Me.Controls.Add(TypeSightsLabel)
        Me.Controls.Add(YearMfgLabel)
        Me.Controls.Add(Me.YearMfgTextBox)
        Me.Controls.Add(PurchasePriceLabel)
        Me.Controls.Add(EstimatedValueLabel)
        Me.Controls.Add(Me.EstimatedValueTextBox)
        Me.Controls.Add(DistinguishingMarksLabel)
        Me.Controls.Add(Me.DistinguishingMarksTextBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FCMMainForm"
        Me.Text = "FCMMainForm"
        CType(Me.FirearmInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FirearmInfoBindingNavigator.ResumeLayout(False)
        Me.FirearmInfoBindingNavigator.PerformLayout()
        CType(Me.FirearmInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FcmDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FcmDataSet As fcm.fcmDataSet
    Friend WithEvents FirearmInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirearmInfoTableAdapter As fcm.fcmDataSetTableAdapters.FirearmInfoTableAdapter
    Friend WithEvents FirearmInfoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FirearmInfoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MfgImporterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YearMfgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstimatedValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DistinguishingMarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SoldToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateSoldDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DLNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchasePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SearchShowToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GaugeCaliberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirearmTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FinishTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SightTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
End Class
