<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditMainRecommendationsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditMainRecommendationsForm))
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.OpenDateLabel = New System.Windows.Forms.Label()
        Me.PurchasePriceLabel = New System.Windows.Forms.Label()
        Me.ChangeRatioLabel = New System.Windows.Forms.Label()
        Me.CurrentPriceLabel = New System.Windows.Forms.Label()
        Me.StopLossLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.OpenDateTextBox = New System.Windows.Forms.DateTimePicker()
        Me.OpenTimeLabel = New System.Windows.Forms.Label()
        Me.TimeTextBox = New System.Windows.Forms.DateTimePicker()
        Me.PurchasePriceTextBox = New System.Windows.Forms.TextBox()
        Me.StopLossTextBox = New System.Windows.Forms.TextBox()
        Me.CurrentPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeRatioTextBox = New System.Windows.Forms.TextBox()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.StateComboBox = New System.Windows.Forms.ComboBox()
        Me.CloseTimeTextBox = New System.Windows.Forms.DateTimePicker()
        Me.CloseTimeLabel = New System.Windows.Forms.Label()
        Me.CloseDateTextBox = New System.Windows.Forms.DateTimePicker()
        Me.CloseDateLabel = New System.Windows.Forms.Label()
        Me.CloseChangeRatioTextBox = New System.Windows.Forms.TextBox()
        Me.CloseChangeRatioLabel = New System.Windows.Forms.Label()
        Me.ClosePriceTextBox = New System.Windows.Forms.TextBox()
        Me.ClosePriceLabel = New System.Windows.Forms.Label()
        Me.XAgeComboBox = New System.Windows.Forms.ComboBox()
        Me.TargetTextBox = New System.Windows.Forms.TextBox()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.XAgeLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.NameLabel.Location = New System.Drawing.Point(14, 25)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(61, 23)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "Name:"
        '
        'OpenDateLabel
        '
        Me.OpenDateLabel.AutoSize = True
        Me.OpenDateLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenDateLabel.Location = New System.Drawing.Point(14, 126)
        Me.OpenDateLabel.Name = "OpenDateLabel"
        Me.OpenDateLabel.Size = New System.Drawing.Size(99, 23)
        Me.OpenDateLabel.TabIndex = 1
        Me.OpenDateLabel.Text = "Open Date:"
        '
        'PurchasePriceLabel
        '
        Me.PurchasePriceLabel.AutoSize = True
        Me.PurchasePriceLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchasePriceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.PurchasePriceLabel.Location = New System.Drawing.Point(14, 224)
        Me.PurchasePriceLabel.Name = "PurchasePriceLabel"
        Me.PurchasePriceLabel.Size = New System.Drawing.Size(134, 23)
        Me.PurchasePriceLabel.TabIndex = 2
        Me.PurchasePriceLabel.Text = "Purchase Price:"
        '
        'ChangeRatioLabel
        '
        Me.ChangeRatioLabel.AutoSize = True
        Me.ChangeRatioLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangeRatioLabel.Location = New System.Drawing.Point(464, 74)
        Me.ChangeRatioLabel.Name = "ChangeRatioLabel"
        Me.ChangeRatioLabel.Size = New System.Drawing.Size(120, 23)
        Me.ChangeRatioLabel.TabIndex = 4
        Me.ChangeRatioLabel.Text = "Change Ratio:"
        '
        'CurrentPriceLabel
        '
        Me.CurrentPriceLabel.AutoSize = True
        Me.CurrentPriceLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CurrentPriceLabel.Location = New System.Drawing.Point(464, 25)
        Me.CurrentPriceLabel.Name = "CurrentPriceLabel"
        Me.CurrentPriceLabel.Size = New System.Drawing.Size(124, 23)
        Me.CurrentPriceLabel.TabIndex = 5
        Me.CurrentPriceLabel.Text = "Current Price:"
        '
        'StopLossLabel
        '
        Me.StopLossLabel.AutoSize = True
        Me.StopLossLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StopLossLabel.Location = New System.Drawing.Point(14, 272)
        Me.StopLossLabel.Name = "StopLossLabel"
        Me.StopLossLabel.Size = New System.Drawing.Size(92, 23)
        Me.StopLossLabel.TabIndex = 6
        Me.StopLossLabel.Text = "Stop Loss:"
        '
        'NameTextBox
        '
        Me.NameTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(155, 22)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(282, 28)
        Me.NameTextBox.TabIndex = 0
        '
        'OpenDateTextBox
        '
        Me.OpenDateTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenDateTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpenDateTextBox.Location = New System.Drawing.Point(155, 123)
        Me.OpenDateTextBox.Name = "OpenDateTextBox"
        Me.OpenDateTextBox.Size = New System.Drawing.Size(282, 28)
        Me.OpenDateTextBox.TabIndex = 2
        '
        'OpenTimeLabel
        '
        Me.OpenTimeLabel.AutoSize = True
        Me.OpenTimeLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenTimeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.OpenTimeLabel.Location = New System.Drawing.Point(14, 175)
        Me.OpenTimeLabel.Name = "OpenTimeLabel"
        Me.OpenTimeLabel.Size = New System.Drawing.Size(103, 23)
        Me.OpenTimeLabel.TabIndex = 9
        Me.OpenTimeLabel.Text = "Open Time:"
        '
        'TimeTextBox
        '
        Me.TimeTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeTextBox.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.TimeTextBox.Name = "TimeTextBox"
        Me.TimeTextBox.Size = New System.Drawing.Size(282, 28)
        Me.TimeTextBox.TabIndex = 3
        '
        'PurchasePriceTextBox
        '
        Me.PurchasePriceTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchasePriceTextBox.Location = New System.Drawing.Point(155, 221)
        Me.PurchasePriceTextBox.Name = "PurchasePriceTextBox"
        Me.PurchasePriceTextBox.Size = New System.Drawing.Size(282, 28)
        Me.PurchasePriceTextBox.TabIndex = 4
        Me.PurchasePriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StopLossTextBox
        '
        Me.StopLossTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLossTextBox.Location = New System.Drawing.Point(155, 269)
        Me.StopLossTextBox.Name = "StopLossTextBox"
        Me.StopLossTextBox.Size = New System.Drawing.Size(282, 28)
        Me.StopLossTextBox.TabIndex = 5
        Me.StopLossTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentPriceTextBox
        '
        Me.CurrentPriceTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPriceTextBox.Location = New System.Drawing.Point(637, 22)
        Me.CurrentPriceTextBox.Name = "CurrentPriceTextBox"
        Me.CurrentPriceTextBox.Size = New System.Drawing.Size(282, 28)
        Me.CurrentPriceTextBox.TabIndex = 7
        Me.CurrentPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeRatioTextBox
        '
        Me.ChangeRatioTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRatioTextBox.Location = New System.Drawing.Point(637, 71)
        Me.ChangeRatioTextBox.Name = "ChangeRatioTextBox"
        Me.ChangeRatioTextBox.Size = New System.Drawing.Size(282, 28)
        Me.ChangeRatioTextBox.TabIndex = 8
        Me.ChangeRatioTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EditButton
        '
        Me.EditButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.EditButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EditButton.Font = New System.Drawing.Font("Sitka Text", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.EditButton.Location = New System.Drawing.Point(0, 359)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(950, 44)
        Me.EditButton.TabIndex = 14
        Me.EditButton.Text = "Edit"
        Me.EditButton.UseVisualStyleBackColor = False
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.StateLabel.Location = New System.Drawing.Point(14, 74)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(58, 23)
        Me.StateLabel.TabIndex = 17
        Me.StateLabel.Text = "State:"
        '
        'StateComboBox
        '
        Me.StateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StateComboBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateComboBox.FormattingEnabled = True
        Me.StateComboBox.Items.AddRange(New Object() {"Open", "Close"})
        Me.StateComboBox.Location = New System.Drawing.Point(155, 70)
        Me.StateComboBox.Name = "StateComboBox"
        Me.StateComboBox.Size = New System.Drawing.Size(282, 31)
        Me.StateComboBox.TabIndex = 1
        '
        'CloseTimeTextBox
        '
        Me.CloseTimeTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseTimeTextBox.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.CloseTimeTextBox.Location = New System.Drawing.Point(637, 167)
        Me.CloseTimeTextBox.Name = "CloseTimeTextBox"
        Me.CloseTimeTextBox.Size = New System.Drawing.Size(282, 28)
        Me.CloseTimeTextBox.TabIndex = 10
        '
        'CloseTimeLabel
        '
        Me.CloseTimeLabel.AutoSize = True
        Me.CloseTimeLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseTimeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseTimeLabel.Location = New System.Drawing.Point(464, 170)
        Me.CloseTimeLabel.Name = "CloseTimeLabel"
        Me.CloseTimeLabel.Size = New System.Drawing.Size(104, 23)
        Me.CloseTimeLabel.TabIndex = 21
        Me.CloseTimeLabel.Text = "Close Time:"
        '
        'CloseDateTextBox
        '
        Me.CloseDateTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDateTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CloseDateTextBox.Location = New System.Drawing.Point(637, 121)
        Me.CloseDateTextBox.Name = "CloseDateTextBox"
        Me.CloseDateTextBox.Size = New System.Drawing.Size(282, 28)
        Me.CloseDateTextBox.TabIndex = 9
        '
        'CloseDateLabel
        '
        Me.CloseDateLabel.AutoSize = True
        Me.CloseDateLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseDateLabel.Location = New System.Drawing.Point(464, 124)
        Me.CloseDateLabel.Name = "CloseDateLabel"
        Me.CloseDateLabel.Size = New System.Drawing.Size(100, 23)
        Me.CloseDateLabel.TabIndex = 19
        Me.CloseDateLabel.Text = "Close Date:"
        '
        'CloseChangeRatioTextBox
        '
        Me.CloseChangeRatioTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioTextBox.Location = New System.Drawing.Point(637, 269)
        Me.CloseChangeRatioTextBox.Name = "CloseChangeRatioTextBox"
        Me.CloseChangeRatioTextBox.Size = New System.Drawing.Size(282, 28)
        Me.CloseChangeRatioTextBox.TabIndex = 12
        Me.CloseChangeRatioTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseChangeRatioLabel
        '
        Me.CloseChangeRatioLabel.AutoSize = True
        Me.CloseChangeRatioLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseChangeRatioLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.CloseChangeRatioLabel.Location = New System.Drawing.Point(464, 272)
        Me.CloseChangeRatioLabel.Name = "CloseChangeRatioLabel"
        Me.CloseChangeRatioLabel.Size = New System.Drawing.Size(167, 23)
        Me.CloseChangeRatioLabel.TabIndex = 23
        Me.CloseChangeRatioLabel.Text = "Close Change Ratio:"
        '
        'ClosePriceTextBox
        '
        Me.ClosePriceTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceTextBox.Location = New System.Drawing.Point(637, 221)
        Me.ClosePriceTextBox.Name = "ClosePriceTextBox"
        Me.ClosePriceTextBox.Size = New System.Drawing.Size(282, 28)
        Me.ClosePriceTextBox.TabIndex = 11
        Me.ClosePriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClosePriceLabel
        '
        Me.ClosePriceLabel.AutoSize = True
        Me.ClosePriceLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosePriceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ClosePriceLabel.Location = New System.Drawing.Point(464, 224)
        Me.ClosePriceLabel.Name = "ClosePriceLabel"
        Me.ClosePriceLabel.Size = New System.Drawing.Size(104, 23)
        Me.ClosePriceLabel.TabIndex = 25
        Me.ClosePriceLabel.Text = "Close Price:"
        '
        'XAgeComboBox
        '
        Me.XAgeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.XAgeComboBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeComboBox.FormattingEnabled = True
        Me.XAgeComboBox.Items.AddRange(New Object() {"Short-Age ", "Medium-Age"})
        Me.XAgeComboBox.Location = New System.Drawing.Point(637, 313)
        Me.XAgeComboBox.Name = "XAgeComboBox"
        Me.XAgeComboBox.Size = New System.Drawing.Size(282, 31)
        Me.XAgeComboBox.TabIndex = 13
        '
        'TargetTextBox
        '
        Me.TargetTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetTextBox.Location = New System.Drawing.Point(155, 313)
        Me.TargetTextBox.Name = "TargetTextBox"
        Me.TargetTextBox.Size = New System.Drawing.Size(282, 28)
        Me.TargetTextBox.TabIndex = 6
        Me.TargetTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.TargetLabel.Location = New System.Drawing.Point(14, 316)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(68, 23)
        Me.TargetLabel.TabIndex = 27
        Me.TargetLabel.Text = "Target:"
        '
        'XAgeLabel
        '
        Me.XAgeLabel.AutoSize = True
        Me.XAgeLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XAgeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.XAgeLabel.Location = New System.Drawing.Point(464, 317)
        Me.XAgeLabel.Name = "XAgeLabel"
        Me.XAgeLabel.Size = New System.Drawing.Size(62, 23)
        Me.XAgeLabel.TabIndex = 26
        Me.XAgeLabel.Text = "X-Age:"
        '
        'EditMainRecommendationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(950, 403)
        Me.Controls.Add(Me.XAgeComboBox)
        Me.Controls.Add(Me.TargetTextBox)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.XAgeLabel)
        Me.Controls.Add(Me.ClosePriceTextBox)
        Me.Controls.Add(Me.ClosePriceLabel)
        Me.Controls.Add(Me.CloseChangeRatioTextBox)
        Me.Controls.Add(Me.CloseChangeRatioLabel)
        Me.Controls.Add(Me.CloseTimeTextBox)
        Me.Controls.Add(Me.CloseTimeLabel)
        Me.Controls.Add(Me.CloseDateTextBox)
        Me.Controls.Add(Me.CloseDateLabel)
        Me.Controls.Add(Me.StateComboBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.ChangeRatioTextBox)
        Me.Controls.Add(Me.CurrentPriceTextBox)
        Me.Controls.Add(Me.StopLossTextBox)
        Me.Controls.Add(Me.PurchasePriceTextBox)
        Me.Controls.Add(Me.TimeTextBox)
        Me.Controls.Add(Me.OpenTimeLabel)
        Me.Controls.Add(Me.OpenDateTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.StopLossLabel)
        Me.Controls.Add(Me.CurrentPriceLabel)
        Me.Controls.Add(Me.ChangeRatioLabel)
        Me.Controls.Add(Me.PurchasePriceLabel)
        Me.Controls.Add(Me.OpenDateLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditMainRecommendationsForm"
        Me.Text = "Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents OpenDateLabel As System.Windows.Forms.Label
    Friend WithEvents PurchasePriceLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeRatioLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPriceLabel As System.Windows.Forms.Label
    Friend WithEvents StopLossLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenDateTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpenTimeLabel As System.Windows.Forms.Label
    Friend WithEvents TimeTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents PurchasePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopLossTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeRatioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CloseTimeTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents CloseTimeLabel As System.Windows.Forms.Label
    Friend WithEvents CloseDateTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents CloseDateLabel As System.Windows.Forms.Label
    Friend WithEvents CloseChangeRatioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseChangeRatioLabel As System.Windows.Forms.Label
    Friend WithEvents ClosePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClosePriceLabel As System.Windows.Forms.Label
    Friend WithEvents XAgeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents XAgeLabel As System.Windows.Forms.Label
End Class
