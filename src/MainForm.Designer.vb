<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainRecommendationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MainRecommendationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockMarketDataSet = New StockMarket.StockMarketDataSet()
        Me.MainContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainFormAddButton = New System.Windows.Forms.ToolStripButton()
        Me.MainFormDeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.MainFormEditButton = New System.Windows.Forms.ToolStripButton()
        Me.MainFormSearchButton = New System.Windows.Forms.ToolStripButton()
        Me.MainFormHistoryButton = New System.Windows.Forms.ToolStripButton()
        Me.StatisticsButton = New System.Windows.Forms.ToolStripButton()
        Me.ReloadButton = New System.Windows.Forms.ToolStripButton()
        Me.ChangeMainImage = New System.Windows.Forms.ToolStripButton()
        Me.MainRecommendationsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundLoadImages = New System.ComponentModel.BackgroundWorker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MainRecommendationsTableAdapter = New StockMarket.StockMarketDataSetTableAdapters.MainRecommendationsTableAdapter()
        Me.TableAdapterManager = New StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager()
        Me.OpenFileDialogImages = New System.Windows.Forms.OpenFileDialog()
        Me.MainIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsState = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MainRecommendationsOpenDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsCloseDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsPurchasePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsStopLoss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsCurrentPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsChangeRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsClosePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsCloseChangeRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsImage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsTarget = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainXAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainRecommendationsSellPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MainRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainRecommendationsBindingNavigator.SuspendLayout()
        CType(Me.MainRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainContextMenuStrip.SuspendLayout()
        CType(Me.MainRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainRecommendationsBindingNavigator
        '
        Me.MainRecommendationsBindingNavigator.AddNewItem = Nothing
        Me.MainRecommendationsBindingNavigator.BindingSource = Me.MainRecommendationsBindingSource
        Me.MainRecommendationsBindingNavigator.ContextMenuStrip = Me.MainContextMenuStrip
        Me.MainRecommendationsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainRecommendationsBindingNavigator.DeleteItem = Nothing
        Me.MainRecommendationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.MainFormAddButton, Me.MainFormDeleteButton, Me.MainFormEditButton, Me.MainFormSearchButton, Me.MainFormHistoryButton, Me.StatisticsButton, Me.ReloadButton, Me.ChangeMainImage})
        Me.MainRecommendationsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainRecommendationsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainRecommendationsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainRecommendationsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainRecommendationsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainRecommendationsBindingNavigator.Name = "MainRecommendationsBindingNavigator"
        Me.MainRecommendationsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainRecommendationsBindingNavigator.Size = New System.Drawing.Size(1212, 25)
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
        'MainContextMenuStrip
        '
        Me.MainContextMenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.MainContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeLanguageToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MainContextMenuStrip.Name = "MainContextMenuStrip"
        Me.MainContextMenuStrip.Size = New System.Drawing.Size(215, 108)
        '
        'ChangeLanguageToolStripMenuItem
        '
        Me.ChangeLanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARToolStripMenuItem, Me.ENToolStripMenuItem})
        Me.ChangeLanguageToolStripMenuItem.Font = New System.Drawing.Font("Sitka Text", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeLanguageToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeLanguageToolStripMenuItem.Image = CType(resources.GetObject("ChangeLanguageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeLanguageToolStripMenuItem.Name = "ChangeLanguageToolStripMenuItem"
        Me.ChangeLanguageToolStripMenuItem.Size = New System.Drawing.Size(214, 26)
        Me.ChangeLanguageToolStripMenuItem.Text = "Change Language"
        '
        'ARToolStripMenuItem
        '
        Me.ARToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ARToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ARToolStripMenuItem.Name = "ARToolStripMenuItem"
        Me.ARToolStripMenuItem.Size = New System.Drawing.Size(102, 26)
        Me.ARToolStripMenuItem.Text = "AR"
        '
        'ENToolStripMenuItem
        '
        Me.ENToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ENToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ENToolStripMenuItem.Name = "ENToolStripMenuItem"
        Me.ENToolStripMenuItem.Size = New System.Drawing.Size(102, 26)
        Me.ENToolStripMenuItem.Text = "EN"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Font = New System.Drawing.Font("Sitka Text", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForUpdatesToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CheckForUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckForUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(214, 26)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Font = New System.Drawing.Font("Sitka Text", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(214, 26)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Sitka Text", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(214, 26)
        Me.ExitToolStripMenuItem.Text = "Exit"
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
        'MainFormAddButton
        '
        Me.MainFormAddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainFormAddButton.Image = CType(resources.GetObject("MainFormAddButton.Image"), System.Drawing.Image)
        Me.MainFormAddButton.Name = "MainFormAddButton"
        Me.MainFormAddButton.RightToLeftAutoMirrorImage = True
        Me.MainFormAddButton.Size = New System.Drawing.Size(23, 22)
        Me.MainFormAddButton.Text = "Add New"
        '
        'MainFormDeleteButton
        '
        Me.MainFormDeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainFormDeleteButton.Image = CType(resources.GetObject("MainFormDeleteButton.Image"), System.Drawing.Image)
        Me.MainFormDeleteButton.Name = "MainFormDeleteButton"
        Me.MainFormDeleteButton.RightToLeftAutoMirrorImage = True
        Me.MainFormDeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.MainFormDeleteButton.Text = "Delete"
        '
        'MainFormEditButton
        '
        Me.MainFormEditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainFormEditButton.Image = CType(resources.GetObject("MainFormEditButton.Image"), System.Drawing.Image)
        Me.MainFormEditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MainFormEditButton.Name = "MainFormEditButton"
        Me.MainFormEditButton.Size = New System.Drawing.Size(23, 22)
        Me.MainFormEditButton.Text = "Edit"
        '
        'MainFormSearchButton
        '
        Me.MainFormSearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainFormSearchButton.Image = CType(resources.GetObject("MainFormSearchButton.Image"), System.Drawing.Image)
        Me.MainFormSearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MainFormSearchButton.Name = "MainFormSearchButton"
        Me.MainFormSearchButton.Size = New System.Drawing.Size(23, 22)
        Me.MainFormSearchButton.Text = "Search"
        '
        'MainFormHistoryButton
        '
        Me.MainFormHistoryButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainFormHistoryButton.Image = CType(resources.GetObject("MainFormHistoryButton.Image"), System.Drawing.Image)
        Me.MainFormHistoryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MainFormHistoryButton.Name = "MainFormHistoryButton"
        Me.MainFormHistoryButton.Size = New System.Drawing.Size(23, 22)
        Me.MainFormHistoryButton.Text = "History"
        '
        'StatisticsButton
        '
        Me.StatisticsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StatisticsButton.Image = CType(resources.GetObject("StatisticsButton.Image"), System.Drawing.Image)
        Me.StatisticsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StatisticsButton.Name = "StatisticsButton"
        Me.StatisticsButton.Size = New System.Drawing.Size(23, 22)
        Me.StatisticsButton.Text = "Statistics"
        '
        'ReloadButton
        '
        Me.ReloadButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReloadButton.Image = Global.StockMarket.My.Resources.Resources.reload
        Me.ReloadButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReloadButton.Name = "ReloadButton"
        Me.ReloadButton.Size = New System.Drawing.Size(23, 22)
        Me.ReloadButton.Text = "Reload"
        '
        'ChangeMainImage
        '
        Me.ChangeMainImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ChangeMainImage.Image = Global.StockMarket.My.Resources.Resources.Photos_icon
        Me.ChangeMainImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChangeMainImage.Name = "ChangeMainImage"
        Me.ChangeMainImage.Size = New System.Drawing.Size(23, 22)
        Me.ChangeMainImage.Text = "Insert a photo"
        '
        'MainRecommendationsDataGridView
        '
        Me.MainRecommendationsDataGridView.AllowUserToAddRows = False
        Me.MainRecommendationsDataGridView.AllowUserToDeleteRows = False
        Me.MainRecommendationsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainRecommendationsDataGridView.AutoGenerateColumns = False
        Me.MainRecommendationsDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.MainRecommendationsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Sitka Text", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MainRecommendationsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.MainRecommendationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainRecommendationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MainIDColumn, Me.MainRecommendationsName, Me.MainRecommendationsState, Me.MainRecommendationsOpenDate, Me.MainRecommendationsCloseDate, Me.MainRecommendationsPurchasePrice, Me.MainRecommendationsStopLoss, Me.MainRecommendationsCurrentPrice, Me.MainRecommendationsChangeRatio, Me.MainRecommendationsClosePrice, Me.MainRecommendationsCloseChangeRatio, Me.MainRecommendationsImage, Me.MainRecommendationsTarget, Me.MainXAge, Me.MainRecommendationsSellPrice})
        Me.MainRecommendationsDataGridView.ContextMenuStrip = Me.MainContextMenuStrip
        Me.MainRecommendationsDataGridView.DataSource = Me.MainRecommendationsBindingSource
        Me.MainRecommendationsDataGridView.EnableHeadersVisualStyles = False
        Me.MainRecommendationsDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.MainRecommendationsDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.MainRecommendationsDataGridView.Name = "MainRecommendationsDataGridView"
        Me.MainRecommendationsDataGridView.ReadOnly = True
        Me.MainRecommendationsDataGridView.Size = New System.Drawing.Size(1205, 339)
        Me.MainRecommendationsDataGridView.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 900000
        '
        'BackgroundLoadImages
        '
        Me.BackgroundLoadImages.WorkerSupportsCancellation = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.StockMarket.My.Resources.Resources.StockEmpty
        Me.PictureBox1.Location = New System.Drawing.Point(0, 373)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1212, 191)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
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
        'OpenFileDialogImages
        '
        Me.OpenFileDialogImages.Filter = "All Files|*.*|Image Files|*.jpg;*.jpeg;*.gif;*.png;*.bmp"
        Me.OpenFileDialogImages.FilterIndex = 2
        '
        'MainIDColumn
        '
        Me.MainIDColumn.DataPropertyName = "ID"
        Me.MainIDColumn.HeaderText = "ID"
        Me.MainIDColumn.Name = "MainIDColumn"
        Me.MainIDColumn.ReadOnly = True
        Me.MainIDColumn.Visible = False
        Me.MainIDColumn.Width = 150
        '
        'MainRecommendationsName
        '
        Me.MainRecommendationsName.DataPropertyName = "Name"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        Me.MainRecommendationsName.DefaultCellStyle = DataGridViewCellStyle18
        Me.MainRecommendationsName.HeaderText = "Name"
        Me.MainRecommendationsName.Name = "MainRecommendationsName"
        Me.MainRecommendationsName.ReadOnly = True
        Me.MainRecommendationsName.Width = 200
        '
        'MainRecommendationsState
        '
        Me.MainRecommendationsState.DataPropertyName = "State"
        Me.MainRecommendationsState.HeaderText = "State"
        Me.MainRecommendationsState.Name = "MainRecommendationsState"
        Me.MainRecommendationsState.ReadOnly = True
        Me.MainRecommendationsState.Visible = False
        '
        'MainRecommendationsOpenDate
        '
        Me.MainRecommendationsOpenDate.DataPropertyName = "OpenDate"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Format = "g"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.MainRecommendationsOpenDate.DefaultCellStyle = DataGridViewCellStyle19
        Me.MainRecommendationsOpenDate.HeaderText = "Open Date"
        Me.MainRecommendationsOpenDate.Name = "MainRecommendationsOpenDate"
        Me.MainRecommendationsOpenDate.ReadOnly = True
        Me.MainRecommendationsOpenDate.Width = 200
        '
        'MainRecommendationsCloseDate
        '
        Me.MainRecommendationsCloseDate.DataPropertyName = "CloseDate"
        Me.MainRecommendationsCloseDate.HeaderText = "CloseDate"
        Me.MainRecommendationsCloseDate.Name = "MainRecommendationsCloseDate"
        Me.MainRecommendationsCloseDate.ReadOnly = True
        Me.MainRecommendationsCloseDate.Visible = False
        '
        'MainRecommendationsPurchasePrice
        '
        Me.MainRecommendationsPurchasePrice.DataPropertyName = "PurchasePrice"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.MainRecommendationsPurchasePrice.DefaultCellStyle = DataGridViewCellStyle20
        Me.MainRecommendationsPurchasePrice.HeaderText = "Buy Price"
        Me.MainRecommendationsPurchasePrice.Name = "MainRecommendationsPurchasePrice"
        Me.MainRecommendationsPurchasePrice.ReadOnly = True
        Me.MainRecommendationsPurchasePrice.Width = 150
        '
        'MainRecommendationsStopLoss
        '
        Me.MainRecommendationsStopLoss.DataPropertyName = "StopLoss"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Format = "N2"
        Me.MainRecommendationsStopLoss.DefaultCellStyle = DataGridViewCellStyle21
        Me.MainRecommendationsStopLoss.HeaderText = "Stop Loss"
        Me.MainRecommendationsStopLoss.Name = "MainRecommendationsStopLoss"
        Me.MainRecommendationsStopLoss.ReadOnly = True
        Me.MainRecommendationsStopLoss.Width = 150
        '
        'MainRecommendationsCurrentPrice
        '
        Me.MainRecommendationsCurrentPrice.DataPropertyName = "CurrentPrice"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Format = "N2"
        Me.MainRecommendationsCurrentPrice.DefaultCellStyle = DataGridViewCellStyle22
        Me.MainRecommendationsCurrentPrice.HeaderText = "Current Price"
        Me.MainRecommendationsCurrentPrice.Name = "MainRecommendationsCurrentPrice"
        Me.MainRecommendationsCurrentPrice.ReadOnly = True
        Me.MainRecommendationsCurrentPrice.Width = 150
        '
        'MainRecommendationsChangeRatio
        '
        Me.MainRecommendationsChangeRatio.DataPropertyName = "ChangeRatio"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Format = "N2"
        Me.MainRecommendationsChangeRatio.DefaultCellStyle = DataGridViewCellStyle23
        Me.MainRecommendationsChangeRatio.HeaderText = "Change Ratio"
        Me.MainRecommendationsChangeRatio.Name = "MainRecommendationsChangeRatio"
        Me.MainRecommendationsChangeRatio.ReadOnly = True
        Me.MainRecommendationsChangeRatio.Width = 150
        '
        'MainRecommendationsClosePrice
        '
        Me.MainRecommendationsClosePrice.DataPropertyName = "ClosePrice"
        Me.MainRecommendationsClosePrice.HeaderText = "ClosePrice"
        Me.MainRecommendationsClosePrice.Name = "MainRecommendationsClosePrice"
        Me.MainRecommendationsClosePrice.ReadOnly = True
        Me.MainRecommendationsClosePrice.Visible = False
        '
        'MainRecommendationsCloseChangeRatio
        '
        Me.MainRecommendationsCloseChangeRatio.DataPropertyName = "CloseChangeRatio"
        Me.MainRecommendationsCloseChangeRatio.HeaderText = "CloseChangeRatio"
        Me.MainRecommendationsCloseChangeRatio.Name = "MainRecommendationsCloseChangeRatio"
        Me.MainRecommendationsCloseChangeRatio.ReadOnly = True
        Me.MainRecommendationsCloseChangeRatio.Visible = False
        '
        'MainRecommendationsImage
        '
        Me.MainRecommendationsImage.DataPropertyName = "Image"
        Me.MainRecommendationsImage.HeaderText = "Image"
        Me.MainRecommendationsImage.Name = "MainRecommendationsImage"
        Me.MainRecommendationsImage.ReadOnly = True
        Me.MainRecommendationsImage.Visible = False
        '
        'MainRecommendationsTarget
        '
        Me.MainRecommendationsTarget.DataPropertyName = "Target"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Format = "N2"
        Me.MainRecommendationsTarget.DefaultCellStyle = DataGridViewCellStyle24
        Me.MainRecommendationsTarget.HeaderText = "Target"
        Me.MainRecommendationsTarget.Name = "MainRecommendationsTarget"
        Me.MainRecommendationsTarget.ReadOnly = True
        '
        'MainXAge
        '
        Me.MainXAge.DataPropertyName = "XAge"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        Me.MainXAge.DefaultCellStyle = DataGridViewCellStyle25
        Me.MainXAge.HeaderText = "X-Age"
        Me.MainXAge.Name = "MainXAge"
        Me.MainXAge.ReadOnly = True
        Me.MainXAge.Visible = False
        Me.MainXAge.Width = 200
        '
        'MainRecommendationsSellPrice
        '
        Me.MainRecommendationsSellPrice.DataPropertyName = "SellPrice"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Format = "N2"
        Me.MainRecommendationsSellPrice.DefaultCellStyle = DataGridViewCellStyle26
        Me.MainRecommendationsSellPrice.HeaderText = "Sell Price"
        Me.MainRecommendationsSellPrice.Name = "MainRecommendationsSellPrice"
        Me.MainRecommendationsSellPrice.ReadOnly = True
        Me.MainRecommendationsSellPrice.Visible = False
        Me.MainRecommendationsSellPrice.Width = 150
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1212, 564)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MainRecommendationsDataGridView)
        Me.Controls.Add(Me.MainRecommendationsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Recommendations"
        CType(Me.MainRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainRecommendationsBindingNavigator.ResumeLayout(False)
        Me.MainRecommendationsBindingNavigator.PerformLayout()
        CType(Me.MainRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainContextMenuStrip.ResumeLayout(False)
        CType(Me.MainRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StockMarketDataSet As StockMarketDataSet
    Friend WithEvents MainRecommendationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainRecommendationsTableAdapter As StockMarketDataSetTableAdapters.MainRecommendationsTableAdapter
    Friend WithEvents TableAdapterManager As StockMarketDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainRecommendationsBindingNavigator As BindingNavigator
    Friend WithEvents MainFormAddButton As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents MainFormDeleteButton As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents MainRecommendationsDataGridView As DataGridView
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MainFormSearchButton As ToolStripButton
    Friend WithEvents MainFormEditButton As ToolStripButton
    Friend WithEvents MainFormHistoryButton As ToolStripButton
    Friend WithEvents MainContextMenuStrip As ContextMenuStrip
    Friend WithEvents ChangeLanguageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ENToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatisticsButton As ToolStripButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ReloadButton As ToolStripButton
    Friend WithEvents BackgroundLoadImages As System.ComponentModel.BackgroundWorker
    Friend WithEvents ChangeMainImage As ToolStripButton
    Friend WithEvents OpenFileDialogImages As OpenFileDialog
    Friend WithEvents MainIDColumn As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsName As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsState As DataGridViewCheckBoxColumn
    Friend WithEvents MainRecommendationsOpenDate As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsCloseDate As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsPurchasePrice As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsStopLoss As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsCurrentPrice As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsChangeRatio As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsClosePrice As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsCloseChangeRatio As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsImage As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsTarget As DataGridViewTextBoxColumn
    Friend WithEvents MainXAge As DataGridViewTextBoxColumn
    Friend WithEvents MainRecommendationsSellPrice As DataGridViewTextBoxColumn
End Class
