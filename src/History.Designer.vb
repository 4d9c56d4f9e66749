<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class History
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(History))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainRecommendationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MainRecommendationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockMarketDataSet = New StockMarket.StockMarketDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HDeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.HEditButton = New System.Windows.Forms.ToolStripButton()
        Me.HSearchButton = New System.Windows.Forms.ToolStripButton()
        Me.MainRecommendationsDataGridView = New System.Windows.Forms.DataGridView()
        Me.MainRecommendationsTableAdapter = New StockMarket.StockMarketDataSetTableAdapters.MainRecommendationsTableAdapter()
        Me.TableAdapterManager = New StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager()
        Me.MainIDColumnH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHState = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MainRecommendationsHOpenDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHCloseDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHPurchasePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHStopLoss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TargetMainRecommendation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHCurrentPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHClosePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHChangeRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHCloseChangeRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHImage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XAgeMainRecommendation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsHSellPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MainRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainRecommendationsBindingNavigator.SuspendLayout()
        CType(Me.MainRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainRecommendationsBindingNavigator
        '
        Me.MainRecommendationsBindingNavigator.AddNewItem = Nothing
        Me.MainRecommendationsBindingNavigator.BindingSource = Me.MainRecommendationsBindingSource
        Me.MainRecommendationsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainRecommendationsBindingNavigator.DeleteItem = Nothing
        Me.MainRecommendationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.HDeleteButton, Me.HEditButton, Me.HSearchButton})
        Me.MainRecommendationsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainRecommendationsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainRecommendationsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainRecommendationsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainRecommendationsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainRecommendationsBindingNavigator.Name = "MainRecommendationsBindingNavigator"
        Me.MainRecommendationsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainRecommendationsBindingNavigator.Size = New System.Drawing.Size(1284, 25)
        Me.MainRecommendationsBindingNavigator.TabIndex = 0
        Me.MainRecommendationsBindingNavigator.Text = "BindingNavigator1"
        '
        'MainRecommendationsBindingSource
        '
        Me.MainRecommendationsBindingSource.DataMember = "MainRecommendations"
        Me.MainRecommendationsBindingSource.DataSource = Me.StockMarketDataSet
        '
        'StockMarketDataSet
        '
        Me.StockMarketDataSet.DataSetName = "StockMarketDataSet"
        Me.StockMarketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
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
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HDeleteButton
        '
        Me.HDeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HDeleteButton.Image = CType(resources.GetObject("HDeleteButton.Image"), System.Drawing.Image)
        Me.HDeleteButton.Name = "HDeleteButton"
        Me.HDeleteButton.RightToLeftAutoMirrorImage = True
        Me.HDeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.HDeleteButton.Text = "Delete"
        '
        'HEditButton
        '
        Me.HEditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HEditButton.Image = CType(resources.GetObject("HEditButton.Image"), System.Drawing.Image)
        Me.HEditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HEditButton.Name = "HEditButton"
        Me.HEditButton.Size = New System.Drawing.Size(23, 22)
        Me.HEditButton.Text = "Edit"
        '
        'HSearchButton
        '
        Me.HSearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HSearchButton.Image = CType(resources.GetObject("HSearchButton.Image"), System.Drawing.Image)
        Me.HSearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HSearchButton.Name = "HSearchButton"
        Me.HSearchButton.Size = New System.Drawing.Size(23, 22)
        Me.HSearchButton.Text = "ToolStripButton1"
        '
        'MainRecommendationsDataGridView
        '
        Me.MainRecommendationsDataGridView.AllowUserToAddRows = False
        Me.MainRecommendationsDataGridView.AllowUserToDeleteRows = False
        Me.MainRecommendationsDataGridView.AutoGenerateColumns = False
        Me.MainRecommendationsDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.MainRecommendationsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Sitka Text", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MainRecommendationsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.MainRecommendationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainRecommendationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MainIDColumnH, Me.MainRecommendationsHName, Me.MainRecommendationsHState, Me.MainRecommendationsHOpenDate, Me.MainRecommendationsHCloseDate, Me.MainRecommendationsHPurchasePrice, Me.MainRecommendationsHStopLoss, Me.TargetMainRecommendation, Me.MainRecommendationsHCurrentPrice, Me.MainRecommendationsHClosePrice, Me.MainRecommendationsHChangeRatio, Me.MainRecommendationsHCloseChangeRatio, Me.MainRecommendationsHImage, Me.XAgeMainRecommendation, Me.MainRecommendationsHSellPrice})
        Me.MainRecommendationsDataGridView.DataSource = Me.MainRecommendationsBindingSource
        Me.MainRecommendationsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainRecommendationsDataGridView.EnableHeadersVisualStyles = False
        Me.MainRecommendationsDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.MainRecommendationsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.MainRecommendationsDataGridView.Name = "MainRecommendationsDataGridView"
        Me.MainRecommendationsDataGridView.ReadOnly = True
        Me.MainRecommendationsDataGridView.Size = New System.Drawing.Size(1284, 536)
        Me.MainRecommendationsDataGridView.TabIndex = 2
        '
        'MainRecommendationsTableAdapter
        '
        Me.MainRecommendationsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MainRecommendationsTableAdapter = Me.MainRecommendationsTableAdapter
        Me.TableAdapterManager.SubRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        '
        'MainIDColumnH
        '
        Me.MainIDColumnH.DataPropertyName = "ID"
        Me.MainIDColumnH.HeaderText = "ID"
        Me.MainIDColumnH.Name = "MainIDColumnH"
        Me.MainIDColumnH.ReadOnly = True
        Me.MainIDColumnH.Visible = False
        Me.MainIDColumnH.Width = 150
        '
        'MainRecommendationsHName
        '
        Me.MainRecommendationsHName.DataPropertyName = "Name"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        Me.MainRecommendationsHName.DefaultCellStyle = DataGridViewCellStyle6
        Me.MainRecommendationsHName.HeaderText = "Name"
        Me.MainRecommendationsHName.Name = "MainRecommendationsHName"
        Me.MainRecommendationsHName.ReadOnly = True
        Me.MainRecommendationsHName.Width = 200
        '
        'MainRecommendationsHState
        '
        Me.MainRecommendationsHState.DataPropertyName = "State"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.NullValue = False
        Me.MainRecommendationsHState.DefaultCellStyle = DataGridViewCellStyle7
        Me.MainRecommendationsHState.HeaderText = "State"
        Me.MainRecommendationsHState.Name = "MainRecommendationsHState"
        Me.MainRecommendationsHState.ReadOnly = True
        '
        'MainRecommendationsHOpenDate
        '
        Me.MainRecommendationsHOpenDate.DataPropertyName = "OpenDate"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Format = "g"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.MainRecommendationsHOpenDate.DefaultCellStyle = DataGridViewCellStyle8
        Me.MainRecommendationsHOpenDate.HeaderText = "Open Date"
        Me.MainRecommendationsHOpenDate.Name = "MainRecommendationsHOpenDate"
        Me.MainRecommendationsHOpenDate.ReadOnly = True
        Me.MainRecommendationsHOpenDate.Width = 200
        '
        'MainRecommendationsHCloseDate
        '
        Me.MainRecommendationsHCloseDate.DataPropertyName = "CloseDate"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Format = "g"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.MainRecommendationsHCloseDate.DefaultCellStyle = DataGridViewCellStyle9
        Me.MainRecommendationsHCloseDate.HeaderText = "Close Date"
        Me.MainRecommendationsHCloseDate.Name = "MainRecommendationsHCloseDate"
        Me.MainRecommendationsHCloseDate.ReadOnly = True
        Me.MainRecommendationsHCloseDate.Width = 150
        '
        'MainRecommendationsHPurchasePrice
        '
        Me.MainRecommendationsHPurchasePrice.DataPropertyName = "PurchasePrice"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.MainRecommendationsHPurchasePrice.DefaultCellStyle = DataGridViewCellStyle10
        Me.MainRecommendationsHPurchasePrice.HeaderText = "Buy Price"
        Me.MainRecommendationsHPurchasePrice.Name = "MainRecommendationsHPurchasePrice"
        Me.MainRecommendationsHPurchasePrice.ReadOnly = True
        Me.MainRecommendationsHPurchasePrice.Width = 150
        '
        'MainRecommendationsHStopLoss
        '
        Me.MainRecommendationsHStopLoss.DataPropertyName = "StopLoss"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Format = "N2"
        Me.MainRecommendationsHStopLoss.DefaultCellStyle = DataGridViewCellStyle11
        Me.MainRecommendationsHStopLoss.HeaderText = "Stop Loss"
        Me.MainRecommendationsHStopLoss.Name = "MainRecommendationsHStopLoss"
        Me.MainRecommendationsHStopLoss.ReadOnly = True
        Me.MainRecommendationsHStopLoss.Width = 150
        '
        'TargetMainRecommendation
        '
        Me.TargetMainRecommendation.DataPropertyName = "Target"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.TargetMainRecommendation.DefaultCellStyle = DataGridViewCellStyle1
        Me.TargetMainRecommendation.HeaderText = "Target"
        Me.TargetMainRecommendation.Name = "TargetMainRecommendation"
        Me.TargetMainRecommendation.ReadOnly = True
        '
        'MainRecommendationsHCurrentPrice
        '
        Me.MainRecommendationsHCurrentPrice.DataPropertyName = "CurrentPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Format = "N2"
        Me.MainRecommendationsHCurrentPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.MainRecommendationsHCurrentPrice.HeaderText = "Current Price"
        Me.MainRecommendationsHCurrentPrice.Name = "MainRecommendationsHCurrentPrice"
        Me.MainRecommendationsHCurrentPrice.ReadOnly = True
        Me.MainRecommendationsHCurrentPrice.Visible = False
        Me.MainRecommendationsHCurrentPrice.Width = 150
        '
        'MainRecommendationsHClosePrice
        '
        Me.MainRecommendationsHClosePrice.DataPropertyName = "ClosePrice"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Format = "N2"
        Me.MainRecommendationsHClosePrice.DefaultCellStyle = DataGridViewCellStyle3
        Me.MainRecommendationsHClosePrice.HeaderText = "Close Price"
        Me.MainRecommendationsHClosePrice.Name = "MainRecommendationsHClosePrice"
        Me.MainRecommendationsHClosePrice.ReadOnly = True
        Me.MainRecommendationsHClosePrice.Width = 150
        '
        'MainRecommendationsHChangeRatio
        '
        Me.MainRecommendationsHChangeRatio.DataPropertyName = "ChangeRatio"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Format = "N2"
        Me.MainRecommendationsHChangeRatio.DefaultCellStyle = DataGridViewCellStyle4
        Me.MainRecommendationsHChangeRatio.HeaderText = "Change Ratio"
        Me.MainRecommendationsHChangeRatio.Name = "MainRecommendationsHChangeRatio"
        Me.MainRecommendationsHChangeRatio.ReadOnly = True
        Me.MainRecommendationsHChangeRatio.Width = 150
        '
        'MainRecommendationsHCloseChangeRatio
        '
        Me.MainRecommendationsHCloseChangeRatio.DataPropertyName = "CloseChangeRatio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        Me.MainRecommendationsHCloseChangeRatio.DefaultCellStyle = DataGridViewCellStyle12
        Me.MainRecommendationsHCloseChangeRatio.HeaderText = "CloseChangeRatio"
        Me.MainRecommendationsHCloseChangeRatio.Name = "MainRecommendationsHCloseChangeRatio"
        Me.MainRecommendationsHCloseChangeRatio.ReadOnly = True
        Me.MainRecommendationsHCloseChangeRatio.Visible = False
        Me.MainRecommendationsHCloseChangeRatio.Width = 150
        '
        'MainRecommendationsHImage
        '
        Me.MainRecommendationsHImage.DataPropertyName = "Image"
        Me.MainRecommendationsHImage.HeaderText = "Image"
        Me.MainRecommendationsHImage.Name = "MainRecommendationsHImage"
        Me.MainRecommendationsHImage.ReadOnly = True
        Me.MainRecommendationsHImage.Visible = False
        '
        'XAgeMainRecommendation
        '
        Me.XAgeMainRecommendation.DataPropertyName = "XAge"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        Me.XAgeMainRecommendation.DefaultCellStyle = DataGridViewCellStyle13
        Me.XAgeMainRecommendation.HeaderText = "XAge"
        Me.XAgeMainRecommendation.Name = "XAgeMainRecommendation"
        Me.XAgeMainRecommendation.ReadOnly = True
        Me.XAgeMainRecommendation.Visible = False
        '
        'MainRecommendationsHSellPrice
        '
        Me.MainRecommendationsHSellPrice.DataPropertyName = "SellPrice"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Format = "N2"
        Me.MainRecommendationsHSellPrice.DefaultCellStyle = DataGridViewCellStyle14
        Me.MainRecommendationsHSellPrice.HeaderText = "Sell Price"
        Me.MainRecommendationsHSellPrice.Name = "MainRecommendationsHSellPrice"
        Me.MainRecommendationsHSellPrice.ReadOnly = True
        Me.MainRecommendationsHSellPrice.Visible = False
        Me.MainRecommendationsHSellPrice.Width = 150
        '
        'History
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 561)
        Me.Controls.Add(Me.MainRecommendationsDataGridView)
        Me.Controls.Add(Me.MainRecommendationsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "History"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "History"
        CType(Me.MainRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainRecommendationsBindingNavigator.ResumeLayout(False)
        Me.MainRecommendationsBindingNavigator.PerformLayout()
        CType(Me.MainRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StockMarketDataSet As StockMarket.StockMarketDataSet
    Friend WithEvents MainRecommendationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainRecommendationsTableAdapter As StockMarketDataSetTableAdapters.MainRecommendationsTableAdapter
    Friend WithEvents TableAdapterManager As StockMarketDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainRecommendationsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents HDeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainRecommendationsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents HEditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HSearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainIDColumnH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHState As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MainRecommendationsHOpenDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHCloseDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHPurchasePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHStopLoss As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetMainRecommendation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHCurrentPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHClosePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHChangeRatio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHCloseChangeRatio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHImage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XAgeMainRecommendation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsHSellPrice As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
