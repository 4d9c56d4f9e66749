<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistorySearchForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HistorySearchForm))
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.HistorySearchButton = New System.Windows.Forms.Button()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.StateTextBox = New System.Windows.Forms.ComboBox()
        Me.ChangeRatioGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChangeRatioToTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeRatioFromTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeRatioFromLabel = New System.Windows.Forms.Label()
        Me.ChangeRatioToLabel = New System.Windows.Forms.Label()
        Me.CurrentPriceGroupBox = New System.Windows.Forms.GroupBox()
        Me.CurrentPriceToTextBox = New System.Windows.Forms.TextBox()
        Me.CurrentPriceFromTextBox = New System.Windows.Forms.TextBox()
        Me.CurrentPriceFromLabel = New System.Windows.Forms.Label()
        Me.CurrentPriceToLabel = New System.Windows.Forms.Label()
        Me.StopLossGroupBox = New System.Windows.Forms.GroupBox()
        Me.StopLossToTextBox = New System.Windows.Forms.TextBox()
        Me.StopLossFromTextBox = New System.Windows.Forms.TextBox()
        Me.StopLossFromLabel = New System.Windows.Forms.Label()
        Me.StopLossToLabel = New System.Windows.Forms.Label()
        Me.PurchasePriceGroupBox = New System.Windows.Forms.GroupBox()
        Me.PPToTextBox = New System.Windows.Forms.TextBox()
        Me.PPFromTextBox = New System.Windows.Forms.TextBox()
        Me.PPFromLabel = New System.Windows.Forms.Label()
        Me.PPToLabel = New System.Windows.Forms.Label()
        Me.ClosePriceGroupBox = New System.Windows.Forms.GroupBox()
        Me.ClosePriceToTextBox = New System.Windows.Forms.TextBox()
        Me.ClosePriceFromTextBox = New System.Windows.Forms.TextBox()
        Me.ClosePriceFromLabel = New System.Windows.Forms.Label()
        Me.ClosePriceToLabel = New System.Windows.Forms.Label()
        Me.CloseChangeRatioGroupBox = New System.Windows.Forms.GroupBox()
        Me.CloseChangeRatioToTextBox = New System.Windows.Forms.TextBox()
        Me.CloseChangeRatioFromTextBox = New System.Windows.Forms.TextBox()
        Me.CloseChangeRatioFromLabel = New System.Windows.Forms.Label()
        Me.CloseChangeRatioToLabel = New System.Windows.Forms.Label()
        Me.OpenDateGroupBox = New System.Windows.Forms.GroupBox()
        Me.OpenDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.OpenFromLabel = New System.Windows.Forms.Label()
        Me.OpenToLabel = New System.Windows.Forms.Label()
        Me.OpenDateFromTextBox = New System.Windows.Forms.DateTimePicker()
        Me.OpenDateToTextBox = New System.Windows.Forms.DateTimePicker()
        Me.CloseDateGroupBox = New System.Windows.Forms.GroupBox()
        Me.CloseDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.CloseFromLabel = New System.Windows.Forms.Label()
        Me.CloseToLabel = New System.Windows.Forms.Label()
        Me.CloseDateFromTextBox = New System.Windows.Forms.DateTimePicker()
        Me.CloseDateToTextBox = New System.Windows.Forms.DateTimePicker()
        Me.TargetGroupBox = New System.Windows.Forms.GroupBox()
        Me.TargetToTextBox = New System.Windows.Forms.TextBox()
        Me.TargetFromTextBox = New System.Windows.Forms.TextBox()
        Me.TargetFromLabel = New System.Windows.Forms.Label()
        Me.TargetToLabel = New System.Windows.Forms.Label()
        Me.XAgeComboBox = New System.Windows.Forms.ComboBox()
        Me.XAgeLabel = New System.Windows.Forms.Label()
        Me.ChangeRatioGroupBox.SuspendLayout()
        Me.CurrentPriceGroupBox.SuspendLayout()
        Me.StopLossGroupBox.SuspendLayout()
        Me.PurchasePriceGroupBox.SuspendLayout()
        Me.ClosePriceGroupBox.SuspendLayout()
        Me.CloseChangeRatioGroupBox.SuspendLayout()
        Me.OpenDateGroupBox.SuspendLayout()
        Me.CloseDateGroupBox.SuspendLayout()
        Me.TargetGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.NameLabel.Location = New System.Drawing.Point(21, 15)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(61, 23)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "Name:"
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ClearButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ClearButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Red
        Me.ClearButton.Location = New System.Drawing.Point(0, 628)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(858, 38)
        Me.ClearButton.TabIndex = 27
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'NameTextBox
        '
        Me.NameTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(95, 11)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(315, 28)
        Me.NameTextBox.TabIndex = 1
        '
        'HistorySearchButton
        '
        Me.HistorySearchButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.HistorySearchButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HistorySearchButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistorySearchButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.HistorySearchButton.Location = New System.Drawing.Point(0, 590)
        Me.HistorySearchButton.Name = "HistorySearchButton"
        Me.HistorySearchButton.Size = New System.Drawing.Size(858, 38)
        Me.HistorySearchButton.TabIndex = 26
        Me.HistorySearchButton.Text = "Search"
        Me.HistorySearchButton.UseVisualStyleBackColor = False
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StateLabel.Location = New System.Drawing.Point(21, 60)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(58, 23)
        Me.StateLabel.TabIndex = 25
        Me.StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.FormattingEnabled = True
        Me.StateTextBox.Items.AddRange(New Object() {"Open", "Close"})
        Me.StateTextBox.Location = New System.Drawing.Point(95, 56)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(315, 31)
        Me.StateTextBox.TabIndex = 2
        '
        'ChangeRatioGroupBox
        '
        Me.ChangeRatioGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioToTextBox)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioFromTextBox)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioFromLabel)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioToLabel)
        Me.ChangeRatioGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeRatioGroupBox.Location = New System.Drawing.Point(25, 344)
        Me.ChangeRatioGroupBox.Name = "ChangeRatioGroupBox"
        Me.ChangeRatioGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.ChangeRatioGroupBox.TabIndex = 31
        Me.ChangeRatioGroupBox.TabStop = False
        Me.ChangeRatioGroupBox.Text = "Change Ratio"
        '
        'ChangeRatioToTextBox
        '
        Me.ChangeRatioToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.ChangeRatioToTextBox.Name = "ChangeRatioToTextBox"
        Me.ChangeRatioToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ChangeRatioToTextBox.TabIndex = 12
        Me.ChangeRatioToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeRatioFromTextBox
        '
        Me.ChangeRatioFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.ChangeRatioFromTextBox.Name = "ChangeRatioFromTextBox"
        Me.ChangeRatioFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ChangeRatioFromTextBox.TabIndex = 11
        Me.ChangeRatioFromTextBox.Text = "0"
        Me.ChangeRatioFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeRatioFromLabel
        '
        Me.ChangeRatioFromLabel.AutoSize = True
        Me.ChangeRatioFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeRatioFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.ChangeRatioFromLabel.Name = "ChangeRatioFromLabel"
        Me.ChangeRatioFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.ChangeRatioFromLabel.TabIndex = 8
        Me.ChangeRatioFromLabel.Text = "From:"
        '
        'ChangeRatioToLabel
        '
        Me.ChangeRatioToLabel.AutoSize = True
        Me.ChangeRatioToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeRatioToLabel.Location = New System.Drawing.Point(203, 41)
        Me.ChangeRatioToLabel.Name = "ChangeRatioToLabel"
        Me.ChangeRatioToLabel.Size = New System.Drawing.Size(35, 23)
        Me.ChangeRatioToLabel.TabIndex = 7
        Me.ChangeRatioToLabel.Text = "To:"
        '
        'CurrentPriceGroupBox
        '
        Me.CurrentPriceGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceToTextBox)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceFromTextBox)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceFromLabel)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceToLabel)
        Me.CurrentPriceGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CurrentPriceGroupBox.Location = New System.Drawing.Point(451, 124)
        Me.CurrentPriceGroupBox.Name = "CurrentPriceGroupBox"
        Me.CurrentPriceGroupBox.Size = New System.Drawing.Size(385, 100)
        Me.CurrentPriceGroupBox.TabIndex = 30
        Me.CurrentPriceGroupBox.TabStop = False
        Me.CurrentPriceGroupBox.Text = "Current Price"
        '
        'CurrentPriceToTextBox
        '
        Me.CurrentPriceToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.CurrentPriceToTextBox.Name = "CurrentPriceToTextBox"
        Me.CurrentPriceToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CurrentPriceToTextBox.TabIndex = 16
        Me.CurrentPriceToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentPriceFromTextBox
        '
        Me.CurrentPriceFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.CurrentPriceFromTextBox.Name = "CurrentPriceFromTextBox"
        Me.CurrentPriceFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CurrentPriceFromTextBox.TabIndex = 15
        Me.CurrentPriceFromTextBox.Text = "0"
        Me.CurrentPriceFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentPriceFromLabel
        '
        Me.CurrentPriceFromLabel.AutoSize = True
        Me.CurrentPriceFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CurrentPriceFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.CurrentPriceFromLabel.Name = "CurrentPriceFromLabel"
        Me.CurrentPriceFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.CurrentPriceFromLabel.TabIndex = 8
        Me.CurrentPriceFromLabel.Text = "From:"
        '
        'CurrentPriceToLabel
        '
        Me.CurrentPriceToLabel.AutoSize = True
        Me.CurrentPriceToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CurrentPriceToLabel.Location = New System.Drawing.Point(203, 41)
        Me.CurrentPriceToLabel.Name = "CurrentPriceToLabel"
        Me.CurrentPriceToLabel.Size = New System.Drawing.Size(35, 23)
        Me.CurrentPriceToLabel.TabIndex = 7
        Me.CurrentPriceToLabel.Text = "To:"
        '
        'StopLossGroupBox
        '
        Me.StopLossGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StopLossGroupBox.Controls.Add(Me.StopLossToTextBox)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossFromTextBox)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossFromLabel)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossToLabel)
        Me.StopLossGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StopLossGroupBox.Location = New System.Drawing.Point(25, 438)
        Me.StopLossGroupBox.Name = "StopLossGroupBox"
        Me.StopLossGroupBox.Size = New System.Drawing.Size(385, 98)
        Me.StopLossGroupBox.TabIndex = 29
        Me.StopLossGroupBox.TabStop = False
        Me.StopLossGroupBox.Text = "Stop Loss"
        '
        'StopLossToTextBox
        '
        Me.StopLossToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.StopLossToTextBox.Name = "StopLossToTextBox"
        Me.StopLossToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.StopLossToTextBox.TabIndex = 22
        Me.StopLossToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StopLossFromTextBox
        '
        Me.StopLossFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.StopLossFromTextBox.Name = "StopLossFromTextBox"
        Me.StopLossFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.StopLossFromTextBox.TabIndex = 21
        Me.StopLossFromTextBox.Text = "0"
        Me.StopLossFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StopLossFromLabel
        '
        Me.StopLossFromLabel.AutoSize = True
        Me.StopLossFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StopLossFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.StopLossFromLabel.Name = "StopLossFromLabel"
        Me.StopLossFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.StopLossFromLabel.TabIndex = 8
        Me.StopLossFromLabel.Text = "From:"
        '
        'StopLossToLabel
        '
        Me.StopLossToLabel.AutoSize = True
        Me.StopLossToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StopLossToLabel.Location = New System.Drawing.Point(203, 41)
        Me.StopLossToLabel.Name = "StopLossToLabel"
        Me.StopLossToLabel.Size = New System.Drawing.Size(35, 23)
        Me.StopLossToLabel.TabIndex = 7
        Me.StopLossToLabel.Text = "To:"
        '
        'PurchasePriceGroupBox
        '
        Me.PurchasePriceGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PurchasePriceGroupBox.Controls.Add(Me.PPToTextBox)
        Me.PurchasePriceGroupBox.Controls.Add(Me.PPFromTextBox)
        Me.PurchasePriceGroupBox.Controls.Add(Me.PPFromLabel)
        Me.PurchasePriceGroupBox.Controls.Add(Me.PPToLabel)
        Me.PurchasePriceGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchasePriceGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.PurchasePriceGroupBox.Location = New System.Drawing.Point(451, 15)
        Me.PurchasePriceGroupBox.Name = "PurchasePriceGroupBox"
        Me.PurchasePriceGroupBox.Size = New System.Drawing.Size(385, 98)
        Me.PurchasePriceGroupBox.TabIndex = 27
        Me.PurchasePriceGroupBox.TabStop = False
        Me.PurchasePriceGroupBox.Text = "Purchase Price"
        '
        'PPToTextBox
        '
        Me.PPToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.PPToTextBox.Name = "PPToTextBox"
        Me.PPToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.PPToTextBox.TabIndex = 14
        Me.PPToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PPFromTextBox
        '
        Me.PPFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.PPFromTextBox.Name = "PPFromTextBox"
        Me.PPFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.PPFromTextBox.TabIndex = 13
        Me.PPFromTextBox.Text = "0"
        Me.PPFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PPFromLabel
        '
        Me.PPFromLabel.AutoSize = True
        Me.PPFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.PPFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.PPFromLabel.Name = "PPFromLabel"
        Me.PPFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.PPFromLabel.TabIndex = 8
        Me.PPFromLabel.Text = "From:"
        '
        'PPToLabel
        '
        Me.PPToLabel.AutoSize = True
        Me.PPToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.PPToLabel.Location = New System.Drawing.Point(203, 41)
        Me.PPToLabel.Name = "PPToLabel"
        Me.PPToLabel.Size = New System.Drawing.Size(35, 23)
        Me.PPToLabel.TabIndex = 7
        Me.PPToLabel.Text = "To:"
        '
        'ClosePriceGroupBox
        '
        Me.ClosePriceGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClosePriceGroupBox.Controls.Add(Me.ClosePriceToTextBox)
        Me.ClosePriceGroupBox.Controls.Add(Me.ClosePriceFromTextBox)
        Me.ClosePriceGroupBox.Controls.Add(Me.ClosePriceFromLabel)
        Me.ClosePriceGroupBox.Controls.Add(Me.ClosePriceToLabel)
        Me.ClosePriceGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ClosePriceGroupBox.Location = New System.Drawing.Point(451, 230)
        Me.ClosePriceGroupBox.Name = "ClosePriceGroupBox"
        Me.ClosePriceGroupBox.Size = New System.Drawing.Size(385, 97)
        Me.ClosePriceGroupBox.TabIndex = 29
        Me.ClosePriceGroupBox.TabStop = False
        Me.ClosePriceGroupBox.Text = "Close Price"
        '
        'ClosePriceToTextBox
        '
        Me.ClosePriceToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.ClosePriceToTextBox.Name = "ClosePriceToTextBox"
        Me.ClosePriceToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ClosePriceToTextBox.TabIndex = 18
        Me.ClosePriceToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClosePriceFromTextBox
        '
        Me.ClosePriceFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.ClosePriceFromTextBox.Name = "ClosePriceFromTextBox"
        Me.ClosePriceFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ClosePriceFromTextBox.TabIndex = 17
        Me.ClosePriceFromTextBox.Text = "0"
        Me.ClosePriceFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClosePriceFromLabel
        '
        Me.ClosePriceFromLabel.AutoSize = True
        Me.ClosePriceFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ClosePriceFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.ClosePriceFromLabel.Name = "ClosePriceFromLabel"
        Me.ClosePriceFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.ClosePriceFromLabel.TabIndex = 8
        Me.ClosePriceFromLabel.Text = "From:"
        '
        'ClosePriceToLabel
        '
        Me.ClosePriceToLabel.AutoSize = True
        Me.ClosePriceToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ClosePriceToLabel.Location = New System.Drawing.Point(203, 41)
        Me.ClosePriceToLabel.Name = "ClosePriceToLabel"
        Me.ClosePriceToLabel.Size = New System.Drawing.Size(35, 23)
        Me.ClosePriceToLabel.TabIndex = 7
        Me.ClosePriceToLabel.Text = "To:"
        '
        'CloseChangeRatioGroupBox
        '
        Me.CloseChangeRatioGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CloseChangeRatioGroupBox.Controls.Add(Me.CloseChangeRatioToTextBox)
        Me.CloseChangeRatioGroupBox.Controls.Add(Me.CloseChangeRatioFromTextBox)
        Me.CloseChangeRatioGroupBox.Controls.Add(Me.CloseChangeRatioFromLabel)
        Me.CloseChangeRatioGroupBox.Controls.Add(Me.CloseChangeRatioToLabel)
        Me.CloseChangeRatioGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseChangeRatioGroupBox.Location = New System.Drawing.Point(451, 333)
        Me.CloseChangeRatioGroupBox.Name = "CloseChangeRatioGroupBox"
        Me.CloseChangeRatioGroupBox.Size = New System.Drawing.Size(385, 99)
        Me.CloseChangeRatioGroupBox.TabIndex = 32
        Me.CloseChangeRatioGroupBox.TabStop = False
        Me.CloseChangeRatioGroupBox.Text = "Close Change Ratio"
        '
        'CloseChangeRatioToTextBox
        '
        Me.CloseChangeRatioToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.CloseChangeRatioToTextBox.Name = "CloseChangeRatioToTextBox"
        Me.CloseChangeRatioToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CloseChangeRatioToTextBox.TabIndex = 20
        Me.CloseChangeRatioToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseChangeRatioFromTextBox
        '
        Me.CloseChangeRatioFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.CloseChangeRatioFromTextBox.Name = "CloseChangeRatioFromTextBox"
        Me.CloseChangeRatioFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CloseChangeRatioFromTextBox.TabIndex = 19
        Me.CloseChangeRatioFromTextBox.Text = "0"
        Me.CloseChangeRatioFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseChangeRatioFromLabel
        '
        Me.CloseChangeRatioFromLabel.AutoSize = True
        Me.CloseChangeRatioFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseChangeRatioFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.CloseChangeRatioFromLabel.Name = "CloseChangeRatioFromLabel"
        Me.CloseChangeRatioFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.CloseChangeRatioFromLabel.TabIndex = 8
        Me.CloseChangeRatioFromLabel.Text = "From:"
        '
        'CloseChangeRatioToLabel
        '
        Me.CloseChangeRatioToLabel.AutoSize = True
        Me.CloseChangeRatioToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseChangeRatioToLabel.Location = New System.Drawing.Point(203, 41)
        Me.CloseChangeRatioToLabel.Name = "CloseChangeRatioToLabel"
        Me.CloseChangeRatioToLabel.Size = New System.Drawing.Size(35, 23)
        Me.CloseChangeRatioToLabel.TabIndex = 7
        Me.CloseChangeRatioToLabel.Text = "To:"
        '
        'OpenDateGroupBox
        '
        Me.OpenDateGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateCheckBox)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenFromLabel)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenToLabel)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateFromTextBox)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateToTextBox)
        Me.OpenDateGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenDateGroupBox.Location = New System.Drawing.Point(25, 93)
        Me.OpenDateGroupBox.Name = "OpenDateGroupBox"
        Me.OpenDateGroupBox.Size = New System.Drawing.Size(385, 119)
        Me.OpenDateGroupBox.TabIndex = 19
        Me.OpenDateGroupBox.TabStop = False
        Me.OpenDateGroupBox.Text = "Open Date"
        '
        'OpenDateCheckBox
        '
        Me.OpenDateCheckBox.AutoSize = True
        Me.OpenDateCheckBox.Location = New System.Drawing.Point(10, 31)
        Me.OpenDateCheckBox.Name = "OpenDateCheckBox"
        Me.OpenDateCheckBox.Size = New System.Drawing.Size(169, 27)
        Me.OpenDateCheckBox.TabIndex = 3
        Me.OpenDateCheckBox.Text = "Search With Date"
        Me.OpenDateCheckBox.UseVisualStyleBackColor = True
        '
        'OpenFromLabel
        '
        Me.OpenFromLabel.AutoSize = True
        Me.OpenFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenFromLabel.Location = New System.Drawing.Point(6, 68)
        Me.OpenFromLabel.Name = "OpenFromLabel"
        Me.OpenFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.OpenFromLabel.TabIndex = 8
        Me.OpenFromLabel.Text = "From:"
        '
        'OpenToLabel
        '
        Me.OpenToLabel.AutoSize = True
        Me.OpenToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenToLabel.Location = New System.Drawing.Point(203, 68)
        Me.OpenToLabel.Name = "OpenToLabel"
        Me.OpenToLabel.Size = New System.Drawing.Size(35, 23)
        Me.OpenToLabel.TabIndex = 7
        Me.OpenToLabel.Text = "To:"
        '
        'OpenDateFromTextBox
        '
        Me.OpenDateFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateFromTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpenDateFromTextBox.Location = New System.Drawing.Point(70, 65)
        Me.OpenDateFromTextBox.Name = "OpenDateFromTextBox"
        Me.OpenDateFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.OpenDateFromTextBox.TabIndex = 4
        '
        'OpenDateToTextBox
        '
        Me.OpenDateToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateToTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpenDateToTextBox.Location = New System.Drawing.Point(245, 65)
        Me.OpenDateToTextBox.Name = "OpenDateToTextBox"
        Me.OpenDateToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.OpenDateToTextBox.TabIndex = 5
        '
        'CloseDateGroupBox
        '
        Me.CloseDateGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CloseDateGroupBox.Controls.Add(Me.CloseDateCheckBox)
        Me.CloseDateGroupBox.Controls.Add(Me.CloseFromLabel)
        Me.CloseDateGroupBox.Controls.Add(Me.CloseToLabel)
        Me.CloseDateGroupBox.Controls.Add(Me.CloseDateFromTextBox)
        Me.CloseDateGroupBox.Controls.Add(Me.CloseDateToTextBox)
        Me.CloseDateGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDateGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseDateGroupBox.Location = New System.Drawing.Point(25, 218)
        Me.CloseDateGroupBox.Name = "CloseDateGroupBox"
        Me.CloseDateGroupBox.Size = New System.Drawing.Size(385, 119)
        Me.CloseDateGroupBox.TabIndex = 20
        Me.CloseDateGroupBox.TabStop = False
        Me.CloseDateGroupBox.Text = "Close Date"
        '
        'CloseDateCheckBox
        '
        Me.CloseDateCheckBox.AutoSize = True
        Me.CloseDateCheckBox.Location = New System.Drawing.Point(10, 31)
        Me.CloseDateCheckBox.Name = "CloseDateCheckBox"
        Me.CloseDateCheckBox.Size = New System.Drawing.Size(169, 27)
        Me.CloseDateCheckBox.TabIndex = 6
        Me.CloseDateCheckBox.Text = "Search With Date"
        Me.CloseDateCheckBox.UseVisualStyleBackColor = True
        '
        'CloseFromLabel
        '
        Me.CloseFromLabel.AutoSize = True
        Me.CloseFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseFromLabel.Location = New System.Drawing.Point(6, 68)
        Me.CloseFromLabel.Name = "CloseFromLabel"
        Me.CloseFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.CloseFromLabel.TabIndex = 8
        Me.CloseFromLabel.Text = "From:"
        '
        'CloseToLabel
        '
        Me.CloseToLabel.AutoSize = True
        Me.CloseToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseToLabel.Location = New System.Drawing.Point(203, 68)
        Me.CloseToLabel.Name = "CloseToLabel"
        Me.CloseToLabel.Size = New System.Drawing.Size(35, 23)
        Me.CloseToLabel.TabIndex = 7
        Me.CloseToLabel.Text = "To:"
        '
        'CloseDateFromTextBox
        '
        Me.CloseDateFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDateFromTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CloseDateFromTextBox.Location = New System.Drawing.Point(70, 65)
        Me.CloseDateFromTextBox.Name = "CloseDateFromTextBox"
        Me.CloseDateFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CloseDateFromTextBox.TabIndex = 7
        '
        'CloseDateToTextBox
        '
        Me.CloseDateToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDateToTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CloseDateToTextBox.Location = New System.Drawing.Point(245, 65)
        Me.CloseDateToTextBox.Name = "CloseDateToTextBox"
        Me.CloseDateToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CloseDateToTextBox.TabIndex = 8
        '
        'TargetGroupBox
        '
        Me.TargetGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TargetGroupBox.Controls.Add(Me.TargetToTextBox)
        Me.TargetGroupBox.Controls.Add(Me.TargetFromTextBox)
        Me.TargetGroupBox.Controls.Add(Me.TargetFromLabel)
        Me.TargetGroupBox.Controls.Add(Me.TargetToLabel)
        Me.TargetGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.TargetGroupBox.Location = New System.Drawing.Point(451, 448)
        Me.TargetGroupBox.Name = "TargetGroupBox"
        Me.TargetGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.TargetGroupBox.TabIndex = 34
        Me.TargetGroupBox.TabStop = False
        Me.TargetGroupBox.Text = "Target"
        '
        'TargetToTextBox
        '
        Me.TargetToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.TargetToTextBox.Name = "TargetToTextBox"
        Me.TargetToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.TargetToTextBox.TabIndex = 25
        Me.TargetToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetFromTextBox
        '
        Me.TargetFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.TargetFromTextBox.Name = "TargetFromTextBox"
        Me.TargetFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.TargetFromTextBox.TabIndex = 24
        Me.TargetFromTextBox.Text = "0"
        Me.TargetFromTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetFromLabel
        '
        Me.TargetFromLabel.AutoSize = True
        Me.TargetFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.TargetFromLabel.Location = New System.Drawing.Point(6, 41)
        Me.TargetFromLabel.Name = "TargetFromLabel"
        Me.TargetFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.TargetFromLabel.TabIndex = 8
        Me.TargetFromLabel.Text = "From:"
        '
        'TargetToLabel
        '
        Me.TargetToLabel.AutoSize = True
        Me.TargetToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.TargetToLabel.Location = New System.Drawing.Point(203, 41)
        Me.TargetToLabel.Name = "TargetToLabel"
        Me.TargetToLabel.Size = New System.Drawing.Size(35, 23)
        Me.TargetToLabel.TabIndex = 7
        Me.TargetToLabel.Text = "To:"
        '
        'XAgeComboBox
        '
        Me.XAgeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.XAgeComboBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeComboBox.FormattingEnabled = True
        Me.XAgeComboBox.Items.AddRange(New Object() {"Short-Age ", "Medium-Age"})
        Me.XAgeComboBox.Location = New System.Drawing.Point(91, 547)
        Me.XAgeComboBox.Name = "XAgeComboBox"
        Me.XAgeComboBox.Size = New System.Drawing.Size(745, 31)
        Me.XAgeComboBox.TabIndex = 23
        '
        'XAgeLabel
        '
        Me.XAgeLabel.AutoSize = True
        Me.XAgeLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.XAgeLabel.Location = New System.Drawing.Point(21, 551)
        Me.XAgeLabel.Name = "XAgeLabel"
        Me.XAgeLabel.Size = New System.Drawing.Size(62, 23)
        Me.XAgeLabel.TabIndex = 35
        Me.XAgeLabel.Text = "X-Age:"
        '
        'HistorySearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 666)
        Me.Controls.Add(Me.TargetGroupBox)
        Me.Controls.Add(Me.XAgeComboBox)
        Me.Controls.Add(Me.XAgeLabel)
        Me.Controls.Add(Me.CloseDateGroupBox)
        Me.Controls.Add(Me.OpenDateGroupBox)
        Me.Controls.Add(Me.CloseChangeRatioGroupBox)
        Me.Controls.Add(Me.ClosePriceGroupBox)
        Me.Controls.Add(Me.ChangeRatioGroupBox)
        Me.Controls.Add(Me.CurrentPriceGroupBox)
        Me.Controls.Add(Me.StopLossGroupBox)
        Me.Controls.Add(Me.PurchasePriceGroupBox)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.HistorySearchButton)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.NameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HistorySearchForm"
        Me.Text = "SearchForm"
        Me.ChangeRatioGroupBox.ResumeLayout(False)
        Me.ChangeRatioGroupBox.PerformLayout()
        Me.CurrentPriceGroupBox.ResumeLayout(False)
        Me.CurrentPriceGroupBox.PerformLayout()
        Me.StopLossGroupBox.ResumeLayout(False)
        Me.StopLossGroupBox.PerformLayout()
        Me.PurchasePriceGroupBox.ResumeLayout(False)
        Me.PurchasePriceGroupBox.PerformLayout()
        Me.ClosePriceGroupBox.ResumeLayout(False)
        Me.ClosePriceGroupBox.PerformLayout()
        Me.CloseChangeRatioGroupBox.ResumeLayout(False)
        Me.CloseChangeRatioGroupBox.PerformLayout()
        Me.OpenDateGroupBox.ResumeLayout(False)
        Me.OpenDateGroupBox.PerformLayout()
        Me.CloseDateGroupBox.ResumeLayout(False)
        Me.CloseDateGroupBox.PerformLayout()
        Me.TargetGroupBox.ResumeLayout(False)
        Me.TargetGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HistorySearchButton As System.Windows.Forms.Button
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents ChangeRatioGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeRatioToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeRatioFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeRatioFromLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeRatioToLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPriceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CurrentPriceToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPriceFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPriceFromLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPriceToLabel As System.Windows.Forms.Label
    Friend WithEvents StopLossGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StopLossToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopLossFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopLossFromLabel As System.Windows.Forms.Label
    Friend WithEvents StopLossToLabel As System.Windows.Forms.Label
    Friend WithEvents PurchasePriceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PPToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPFromLabel As System.Windows.Forms.Label
    Friend WithEvents PPToLabel As System.Windows.Forms.Label
    Friend WithEvents ClosePriceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ClosePriceToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClosePriceFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClosePriceFromLabel As System.Windows.Forms.Label
    Friend WithEvents ClosePriceToLabel As System.Windows.Forms.Label
    Friend WithEvents CloseChangeRatioGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CloseChangeRatioToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseChangeRatioFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseChangeRatioFromLabel As System.Windows.Forms.Label
    Friend WithEvents CloseChangeRatioToLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OpenDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFromLabel As System.Windows.Forms.Label
    Friend WithEvents OpenToLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateFromTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpenDateToTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents CloseDateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CloseDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CloseFromLabel As System.Windows.Forms.Label
    Friend WithEvents CloseToLabel As System.Windows.Forms.Label
    Friend WithEvents CloseDateFromTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents CloseDateToTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents TargetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TargetToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetFromLabel As System.Windows.Forms.Label
    Friend WithEvents TargetToLabel As System.Windows.Forms.Label
    Friend WithEvents XAgeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents XAgeLabel As System.Windows.Forms.Label
End Class
