<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubRecommendationsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubRecommendationsForm))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StockMarketDataSet = New StockMarket.StockMarketDataSet()
        Me.SubRecommendationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubRecommendationsTableAdapter = New StockMarket.StockMarketDataSetTableAdapters.SubRecommendationsTableAdapter()
        Me.TableAdapterManager = New StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager()
        Me.SubRecommendationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SubAddButton = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.SubDeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SubEditButton = New System.Windows.Forms.ToolStripButton()
        Me.SubSearchButton = New System.Windows.Forms.ToolStripButton()
        Me.SubRecommendationsDataGridView = New System.Windows.Forms.DataGridView()
        Me.SubID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubMainID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubImage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BackgroundLoadImages = New System.ComponentModel.BackgroundWorker()
        Me.ChangeSubImage = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialogImages = New System.Windows.Forms.OpenFileDialog()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubRecommendationsBindingNavigator.SuspendLayout()
        CType(Me.SubRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StockMarketDataSet
        '
        Me.StockMarketDataSet.DataSetName = "StockMarketDataSet"
        Me.StockMarketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SubRecommendationsBindingSource
        '
        Me.SubRecommendationsBindingSource.DataMember = "SubRecommendations"
        Me.SubRecommendationsBindingSource.DataSource = Me.StockMarketDataSet
        '
        'SubRecommendationsTableAdapter
        '
        Me.SubRecommendationsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MainRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.SubRecommendationsTableAdapter = Me.SubRecommendationsTableAdapter
        Me.TableAdapterManager.UpdateOrder = StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        '
        'SubRecommendationsBindingNavigator
        '
        Me.SubRecommendationsBindingNavigator.AddNewItem = Nothing
        Me.SubRecommendationsBindingNavigator.BindingSource = Me.SubRecommendationsBindingSource
        Me.SubRecommendationsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SubRecommendationsBindingNavigator.DeleteItem = Nothing
        Me.SubRecommendationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.SubAddButton, Me.SubDeleteButton, Me.SubEditButton, Me.SubSearchButton, Me.ChangeSubImage})
        Me.SubRecommendationsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SubRecommendationsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SubRecommendationsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SubRecommendationsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SubRecommendationsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SubRecommendationsBindingNavigator.Name = "SubRecommendationsBindingNavigator"
        Me.SubRecommendationsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SubRecommendationsBindingNavigator.Size = New System.Drawing.Size(579, 25)
        Me.SubRecommendationsBindingNavigator.TabIndex = 0
        Me.SubRecommendationsBindingNavigator.Text = "BindingNavigator1"
        '
        'SubAddButton
        '
        Me.SubAddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SubAddButton.Image = CType(resources.GetObject("SubAddButton.Image"), System.Drawing.Image)
        Me.SubAddButton.Name = "SubAddButton"
        Me.SubAddButton.RightToLeftAutoMirrorImage = True
        Me.SubAddButton.Size = New System.Drawing.Size(23, 22)
        Me.SubAddButton.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'SubDeleteButton
        '
        Me.SubDeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SubDeleteButton.Image = CType(resources.GetObject("SubDeleteButton.Image"), System.Drawing.Image)
        Me.SubDeleteButton.Name = "SubDeleteButton"
        Me.SubDeleteButton.RightToLeftAutoMirrorImage = True
        Me.SubDeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.SubDeleteButton.Text = "Delete"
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        'SubEditButton
        '
        Me.SubEditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SubEditButton.Image = CType(resources.GetObject("SubEditButton.Image"), System.Drawing.Image)
        Me.SubEditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SubEditButton.Name = "SubEditButton"
        Me.SubEditButton.Size = New System.Drawing.Size(23, 22)
        Me.SubEditButton.Text = "Edit"
        '
        'SubSearchButton
        '
        Me.SubSearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SubSearchButton.Image = CType(resources.GetObject("SubSearchButton.Image"), System.Drawing.Image)
        Me.SubSearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SubSearchButton.Name = "SubSearchButton"
        Me.SubSearchButton.Size = New System.Drawing.Size(23, 22)
        Me.SubSearchButton.Text = "Search"
        '
        'SubRecommendationsDataGridView
        '
        Me.SubRecommendationsDataGridView.AllowUserToAddRows = False
        Me.SubRecommendationsDataGridView.AllowUserToDeleteRows = False
        Me.SubRecommendationsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubRecommendationsDataGridView.AutoGenerateColumns = False
        Me.SubRecommendationsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.SubRecommendationsDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SubRecommendationsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.SubRecommendationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SubRecommendationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SubID, Me.SubMainID, Me.SubImage, Me.SubDate, Me.SubDescription})
        Me.SubRecommendationsDataGridView.DataSource = Me.SubRecommendationsBindingSource
        Me.SubRecommendationsDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.SubRecommendationsDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.SubRecommendationsDataGridView.Name = "SubRecommendationsDataGridView"
        Me.SubRecommendationsDataGridView.ReadOnly = True
        Me.SubRecommendationsDataGridView.Size = New System.Drawing.Size(574, 277)
        Me.SubRecommendationsDataGridView.TabIndex = 1
        '
        'SubID
        '
        Me.SubID.DataPropertyName = "ID"
        Me.SubID.HeaderText = "ID"
        Me.SubID.Name = "SubID"
        Me.SubID.ReadOnly = True
        Me.SubID.Visible = False
        '
        'SubMainID
        '
        Me.SubMainID.DataPropertyName = "MainID"
        Me.SubMainID.HeaderText = "MainID"
        Me.SubMainID.Name = "SubMainID"
        Me.SubMainID.ReadOnly = True
        Me.SubMainID.Visible = False
        '
        'SubImage
        '
        Me.SubImage.DataPropertyName = "Image"
        Me.SubImage.HeaderText = "Image"
        Me.SubImage.Name = "SubImage"
        Me.SubImage.ReadOnly = True
        Me.SubImage.Visible = False
        '
        'SubDate
        '
        Me.SubDate.DataPropertyName = "Date"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Format = "g"
        Me.SubDate.DefaultCellStyle = DataGridViewCellStyle8
        Me.SubDate.HeaderText = "Date"
        Me.SubDate.Name = "SubDate"
        Me.SubDate.ReadOnly = True
        '
        'SubDescription
        '
        Me.SubDescription.DataPropertyName = "Description"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(80, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        Me.SubDescription.DefaultCellStyle = DataGridViewCellStyle9
        Me.SubDescription.HeaderText = "Description"
        Me.SubDescription.Name = "SubDescription"
        Me.SubDescription.ReadOnly = True
        Me.SubDescription.Width = 400
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 311)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(574, 181)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'BackgroundLoadImages
        '
        Me.BackgroundLoadImages.WorkerSupportsCancellation = True
        '
        'ChangeSubImage
        '
        Me.ChangeSubImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ChangeSubImage.Image = My.Resources.Photos_icon
        Me.ChangeSubImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChangeSubImage.Name = "ChangeSubImage"
        Me.ChangeSubImage.Size = New System.Drawing.Size(23, 22)
        Me.ChangeSubImage.Text = "Insert a photo"
        '
        'OpenFileDialogImages
        '
        Me.OpenFileDialogImages.Filter = "All Files|*.*|Image Files|*.jpg;*.jpeg;*.gif;*.png;*.bmp"
        Me.OpenFileDialogImages.FilterIndex = 2
        '
        'SubRecommendationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(579, 492)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SubRecommendationsDataGridView)
        Me.Controls.Add(Me.SubRecommendationsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SubRecommendationsForm"
        Me.Text = "Sub Recommendations"
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubRecommendationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubRecommendationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubRecommendationsBindingNavigator.ResumeLayout(False)
        Me.SubRecommendationsBindingNavigator.PerformLayout()
        CType(Me.SubRecommendationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StockMarketDataSet As StockMarketDataSet
    Friend WithEvents SubRecommendationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubRecommendationsTableAdapter As StockMarketDataSetTableAdapters.SubRecommendationsTableAdapter
    Friend WithEvents TableAdapterManager As StockMarketDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SubRecommendationsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents SubAddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SubDeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SubRecommendationsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SubEditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SubSearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SubID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubMainID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubImage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackgroundLoadImages As System.ComponentModel.BackgroundWorker
    Friend WithEvents ChangeSubImage As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialogImages As System.Windows.Forms.OpenFileDialog
End Class
