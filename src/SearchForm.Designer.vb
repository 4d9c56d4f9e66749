<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchForm))
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.OpenDateToLabel = New System.Windows.Forms.Label()
        Me.OpenDateFromLabel = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.FromTextBox = New System.Windows.Forms.DateTimePicker()
        Me.ToTextBox = New System.Windows.Forms.DateTimePicker()
        Me.OpenDateGroupBox = New System.Windows.Forms.GroupBox()
        Me.OpenDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.PPGroupBox = New System.Windows.Forms.GroupBox()
        Me.PPToTextBox = New System.Windows.Forms.TextBox()
        Me.PPFromTextBox = New System.Windows.Forms.TextBox()
        Me.PPFromLabel = New System.Windows.Forms.Label()
        Me.PPToLabel = New System.Windows.Forms.Label()
        Me.StopLossGroupBox = New System.Windows.Forms.GroupBox()
        Me.StopLossToTextBox = New System.Windows.Forms.TextBox()
        Me.StopLossFromTextBox = New System.Windows.Forms.TextBox()
        Me.StopLossFromLabel = New System.Windows.Forms.Label()
        Me.StopLossToLabel = New System.Windows.Forms.Label()
        Me.CurrentPriceGroupBox = New System.Windows.Forms.GroupBox()
        Me.CurrentPriceToTextBox = New System.Windows.Forms.TextBox()
        Me.CurrentPriceFromTextBox = New System.Windows.Forms.TextBox()
        Me.CurrentPriceFromLabel = New System.Windows.Forms.Label()
        Me.CurrentPriceToLabel = New System.Windows.Forms.Label()
        Me.ChangeRatioGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChangeRatioToTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeRatioFromTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeRatioFromLabel = New System.Windows.Forms.Label()
        Me.ChangeRatioToLabel = New System.Windows.Forms.Label()
        Me.XAgeComboBox = New System.Windows.Forms.ComboBox()
        Me.XAgeLabel = New System.Windows.Forms.Label()
        Me.TargetGroupBox = New System.Windows.Forms.GroupBox()
        Me.TargetToTextBox = New System.Windows.Forms.TextBox()
        Me.TargetFromTextBox = New System.Windows.Forms.TextBox()
        Me.TargetFromLabel = New System.Windows.Forms.Label()
        Me.TargetToLabel = New System.Windows.Forms.Label()
        Me.OpenDateGroupBox.SuspendLayout()
        Me.PPGroupBox.SuspendLayout()
        Me.StopLossGroupBox.SuspendLayout()
        Me.CurrentPriceGroupBox.SuspendLayout()
        Me.ChangeRatioGroupBox.SuspendLayout()
        Me.TargetGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.NameLabel.Location = New System.Drawing.Point(21, 16)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(61, 23)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "Name:"
        '
        'OpenDateToLabel
        '
        Me.OpenDateToLabel.AutoSize = True
        Me.OpenDateToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenDateToLabel.Location = New System.Drawing.Point(203, 68)
        Me.OpenDateToLabel.Name = "OpenDateToLabel"
        Me.OpenDateToLabel.Size = New System.Drawing.Size(35, 23)
        Me.OpenDateToLabel.TabIndex = 7
        Me.OpenDateToLabel.Text = "To:"
        '
        'OpenDateFromLabel
        '
        Me.OpenDateFromLabel.AutoSize = True
        Me.OpenDateFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenDateFromLabel.Location = New System.Drawing.Point(6, 68)
        Me.OpenDateFromLabel.Name = "OpenDateFromLabel"
        Me.OpenDateFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.OpenDateFromLabel.TabIndex = 8
        Me.OpenDateFromLabel.Text = "From:"
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ClearButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ClearButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Red
        Me.ClearButton.Location = New System.Drawing.Point(0, 427)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(855, 38)
        Me.ClearButton.TabIndex = 13
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'NameTextBox
        '
        Me.NameTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(91, 13)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(302, 28)
        Me.NameTextBox.TabIndex = 1
        '
        'FromTextBox
        '
        Me.FromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromTextBox.Location = New System.Drawing.Point(70, 65)
        Me.FromTextBox.Name = "FromTextBox"
        Me.FromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.FromTextBox.TabIndex = 6
        '
        'ToTextBox
        '
        Me.ToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToTextBox.Location = New System.Drawing.Point(245, 65)
        Me.ToTextBox.Name = "ToTextBox"
        Me.ToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ToTextBox.TabIndex = 7
        '
        'OpenDateGroupBox
        '
        Me.OpenDateGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateCheckBox)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateFromLabel)
        Me.OpenDateGroupBox.Controls.Add(Me.OpenDateToLabel)
        Me.OpenDateGroupBox.Controls.Add(Me.FromTextBox)
        Me.OpenDateGroupBox.Controls.Add(Me.ToTextBox)
        Me.OpenDateGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenDateGroupBox.Location = New System.Drawing.Point(439, 16)
        Me.OpenDateGroupBox.Name = "OpenDateGroupBox"
        Me.OpenDateGroupBox.Size = New System.Drawing.Size(385, 119)
        Me.OpenDateGroupBox.TabIndex = 18
        Me.OpenDateGroupBox.TabStop = False
        Me.OpenDateGroupBox.Text = "Open Date"
        '
        'OpenDateCheckBox
        '
        Me.OpenDateCheckBox.AutoSize = True
        Me.OpenDateCheckBox.Location = New System.Drawing.Point(10, 31)
        Me.OpenDateCheckBox.Name = "OpenDateCheckBox"
        Me.OpenDateCheckBox.Size = New System.Drawing.Size(169, 27)
        Me.OpenDateCheckBox.TabIndex = 13
        Me.OpenDateCheckBox.Text = "Search With Date"
        Me.OpenDateCheckBox.UseVisualStyleBackColor = True
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.SearchButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SearchButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.SearchButton.Location = New System.Drawing.Point(0, 389)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(855, 38)
        Me.SearchButton.TabIndex = 12
        Me.SearchButton.Text = "Search"
        Me.SearchButton.UseVisualStyleBackColor = False
        '
        'PPGroupBox
        '
        Me.PPGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PPGroupBox.Controls.Add(Me.PPToTextBox)
        Me.PPGroupBox.Controls.Add(Me.PPFromTextBox)
        Me.PPGroupBox.Controls.Add(Me.PPFromLabel)
        Me.PPGroupBox.Controls.Add(Me.PPToLabel)
        Me.PPGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.PPGroupBox.Location = New System.Drawing.Point(21, 141)
        Me.PPGroupBox.Name = "PPGroupBox"
        Me.PPGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.PPGroupBox.TabIndex = 19
        Me.PPGroupBox.TabStop = False
        Me.PPGroupBox.Text = "Purchase Price"
        '
        'PPToTextBox
        '
        Me.PPToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.PPToTextBox.Name = "PPToTextBox"
        Me.PPToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.PPToTextBox.TabIndex = 21
        Me.PPToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PPFromTextBox
        '
        Me.PPFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.PPFromTextBox.Name = "PPFromTextBox"
        Me.PPFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.PPFromTextBox.TabIndex = 20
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
        'StopLossGroupBox
        '
        Me.StopLossGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StopLossGroupBox.Controls.Add(Me.StopLossToTextBox)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossFromTextBox)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossFromLabel)
        Me.StopLossGroupBox.Controls.Add(Me.StopLossToLabel)
        Me.StopLossGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StopLossGroupBox.Location = New System.Drawing.Point(21, 47)
        Me.StopLossGroupBox.Name = "StopLossGroupBox"
        Me.StopLossGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.StopLossGroupBox.TabIndex = 23
        Me.StopLossGroupBox.TabStop = False
        Me.StopLossGroupBox.Text = "Stop Loss"
        '
        'StopLossToTextBox
        '
        Me.StopLossToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.StopLossToTextBox.Name = "StopLossToTextBox"
        Me.StopLossToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.StopLossToTextBox.TabIndex = 3
        Me.StopLossToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StopLossFromTextBox
        '
        Me.StopLossFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.StopLossFromTextBox.Name = "StopLossFromTextBox"
        Me.StopLossFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.StopLossFromTextBox.TabIndex = 2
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
        'CurrentPriceGroupBox
        '
        Me.CurrentPriceGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceToTextBox)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceFromTextBox)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceFromLabel)
        Me.CurrentPriceGroupBox.Controls.Add(Me.CurrentPriceToLabel)
        Me.CurrentPriceGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CurrentPriceGroupBox.Location = New System.Drawing.Point(439, 141)
        Me.CurrentPriceGroupBox.Name = "CurrentPriceGroupBox"
        Me.CurrentPriceGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.CurrentPriceGroupBox.TabIndex = 24
        Me.CurrentPriceGroupBox.TabStop = False
        Me.CurrentPriceGroupBox.Text = "Current Price"
        '
        'CurrentPriceToTextBox
        '
        Me.CurrentPriceToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.CurrentPriceToTextBox.Name = "CurrentPriceToTextBox"
        Me.CurrentPriceToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CurrentPriceToTextBox.TabIndex = 9
        Me.CurrentPriceToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentPriceFromTextBox
        '
        Me.CurrentPriceFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.CurrentPriceFromTextBox.Name = "CurrentPriceFromTextBox"
        Me.CurrentPriceFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.CurrentPriceFromTextBox.TabIndex = 8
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
        'ChangeRatioGroupBox
        '
        Me.ChangeRatioGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioToTextBox)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioFromTextBox)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioFromLabel)
        Me.ChangeRatioGroupBox.Controls.Add(Me.ChangeRatioToLabel)
        Me.ChangeRatioGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeRatioGroupBox.Location = New System.Drawing.Point(439, 235)
        Me.ChangeRatioGroupBox.Name = "ChangeRatioGroupBox"
        Me.ChangeRatioGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.ChangeRatioGroupBox.TabIndex = 25
        Me.ChangeRatioGroupBox.TabStop = False
        Me.ChangeRatioGroupBox.Text = "Change Ratio"
        '
        'ChangeRatioToTextBox
        '
        Me.ChangeRatioToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.ChangeRatioToTextBox.Name = "ChangeRatioToTextBox"
        Me.ChangeRatioToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ChangeRatioToTextBox.TabIndex = 11
        Me.ChangeRatioToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeRatioFromTextBox
        '
        Me.ChangeRatioFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.ChangeRatioFromTextBox.Name = "ChangeRatioFromTextBox"
        Me.ChangeRatioFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.ChangeRatioFromTextBox.TabIndex = 10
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
        'XAgeComboBox
        '
        Me.XAgeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.XAgeComboBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeComboBox.FormattingEnabled = True
        Me.XAgeComboBox.Items.AddRange(New Object() {"Short-Age ", "Medium-Age"})
        Me.XAgeComboBox.Location = New System.Drawing.Point(91, 341)
        Me.XAgeComboBox.Name = "XAgeComboBox"
        Me.XAgeComboBox.Size = New System.Drawing.Size(733, 31)
        Me.XAgeComboBox.TabIndex = 33
        '
        'XAgeLabel
        '
        Me.XAgeLabel.AutoSize = True
        Me.XAgeLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.XAgeLabel.Location = New System.Drawing.Point(21, 345)
        Me.XAgeLabel.Name = "XAgeLabel"
        Me.XAgeLabel.Size = New System.Drawing.Size(62, 23)
        Me.XAgeLabel.TabIndex = 30
        Me.XAgeLabel.Text = "X-Age:"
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
        Me.TargetGroupBox.Location = New System.Drawing.Point(21, 235)
        Me.TargetGroupBox.Name = "TargetGroupBox"
        Me.TargetGroupBox.Size = New System.Drawing.Size(385, 88)
        Me.TargetGroupBox.TabIndex = 26
        Me.TargetGroupBox.TabStop = False
        Me.TargetGroupBox.Text = "Target"
        '
        'TargetToTextBox
        '
        Me.TargetToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetToTextBox.Location = New System.Drawing.Point(245, 36)
        Me.TargetToTextBox.Name = "TargetToTextBox"
        Me.TargetToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.TargetToTextBox.TabIndex = 11
        Me.TargetToTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetFromTextBox
        '
        Me.TargetFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFromTextBox.Location = New System.Drawing.Point(70, 38)
        Me.TargetFromTextBox.Name = "TargetFromTextBox"
        Me.TargetFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.TargetFromTextBox.TabIndex = 10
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
        'SearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(855, 465)
        Me.Controls.Add(Me.TargetGroupBox)
        Me.Controls.Add(Me.XAgeComboBox)
        Me.Controls.Add(Me.XAgeLabel)
        Me.Controls.Add(Me.ChangeRatioGroupBox)
        Me.Controls.Add(Me.CurrentPriceGroupBox)
        Me.Controls.Add(Me.StopLossGroupBox)
        Me.Controls.Add(Me.PPGroupBox)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.OpenDateGroupBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.NameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "SearchForm"
        Me.Text = "SearchForm"
        Me.OpenDateGroupBox.ResumeLayout(False)
        Me.OpenDateGroupBox.PerformLayout()
        Me.PPGroupBox.ResumeLayout(False)
        Me.PPGroupBox.PerformLayout()
        Me.StopLossGroupBox.ResumeLayout(False)
        Me.StopLossGroupBox.PerformLayout()
        Me.CurrentPriceGroupBox.ResumeLayout(False)
        Me.CurrentPriceGroupBox.PerformLayout()
        Me.ChangeRatioGroupBox.ResumeLayout(False)
        Me.ChangeRatioGroupBox.PerformLayout()
        Me.TargetGroupBox.ResumeLayout(False)
        Me.TargetGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateToLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateFromLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpenDateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents PPGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PPToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPFromLabel As System.Windows.Forms.Label
    Friend WithEvents PPToLabel As System.Windows.Forms.Label
    Friend WithEvents StopLossGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StopLossToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopLossFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopLossFromLabel As System.Windows.Forms.Label
    Friend WithEvents StopLossToLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPriceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CurrentPriceToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPriceFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPriceFromLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPriceToLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeRatioGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeRatioToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeRatioFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeRatioFromLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeRatioToLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents XAgeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents XAgeLabel As System.Windows.Forms.Label
    Friend WithEvents TargetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TargetToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetFromLabel As System.Windows.Forms.Label
    Friend WithEvents TargetToLabel As System.Windows.Forms.Label
End Class
