<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubSearchForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubSearchForm))
        Me.DateToLabel = New System.Windows.Forms.Label()
        Me.DateFromLabel = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.DateFromTextBox = New System.Windows.Forms.DateTimePicker()
        Me.DateToTextBox = New System.Windows.Forms.DateTimePicker()
        Me.DateGroupBox = New System.Windows.Forms.GroupBox()
        Me.DateCheckBox = New System.Windows.Forms.CheckBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.SubSearchButton = New System.Windows.Forms.Button()
        Me.DateGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateToLabel
        '
        Me.DateToLabel.AutoSize = True
        Me.DateToLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DateToLabel.Location = New System.Drawing.Point(202, 63)
        Me.DateToLabel.Name = "DateToLabel"
        Me.DateToLabel.Size = New System.Drawing.Size(35, 23)
        Me.DateToLabel.TabIndex = 7
        Me.DateToLabel.Text = "To:"
        '
        'DateFromLabel
        '
        Me.DateFromLabel.AutoSize = True
        Me.DateFromLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DateFromLabel.Location = New System.Drawing.Point(5, 63)
        Me.DateFromLabel.Name = "DateFromLabel"
        Me.DateFromLabel.Size = New System.Drawing.Size(58, 23)
        Me.DateFromLabel.TabIndex = 8
        Me.DateFromLabel.Text = "From:"
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ClearButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ClearButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Red
        Me.ClearButton.Location = New System.Drawing.Point(0, 203)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(408, 38)
        Me.ClearButton.TabIndex = 6
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'DateFromTextBox
        '
        Me.DateFromTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFromTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateFromTextBox.Location = New System.Drawing.Point(69, 60)
        Me.DateFromTextBox.Name = "DateFromTextBox"
        Me.DateFromTextBox.Size = New System.Drawing.Size(127, 28)
        Me.DateFromTextBox.TabIndex = 2
        '
        'DateToTextBox
        '
        Me.DateToTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateToTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateToTextBox.Location = New System.Drawing.Point(244, 60)
        Me.DateToTextBox.Name = "DateToTextBox"
        Me.DateToTextBox.Size = New System.Drawing.Size(127, 28)
        Me.DateToTextBox.TabIndex = 3
        '
        'DateGroupBox
        '
        Me.DateGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DateGroupBox.Controls.Add(Me.DateCheckBox)
        Me.DateGroupBox.Controls.Add(Me.DateFromLabel)
        Me.DateGroupBox.Controls.Add(Me.DateToLabel)
        Me.DateGroupBox.Controls.Add(Me.DateFromTextBox)
        Me.DateGroupBox.Controls.Add(Me.DateToTextBox)
        Me.DateGroupBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DateGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.DateGroupBox.Name = "DateGroupBox"
        Me.DateGroupBox.Size = New System.Drawing.Size(385, 106)
        Me.DateGroupBox.TabIndex = 18
        Me.DateGroupBox.TabStop = False
        Me.DateGroupBox.Text = "Date"
        '
        'DateCheckBox
        '
        Me.DateCheckBox.AutoSize = True
        Me.DateCheckBox.Location = New System.Drawing.Point(10, 27)
        Me.DateCheckBox.Name = "DateCheckBox"
        Me.DateCheckBox.Size = New System.Drawing.Size(169, 27)
        Me.DateCheckBox.TabIndex = 1
        Me.DateCheckBox.Text = "Search With Date"
        Me.DateCheckBox.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(159, 124)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(224, 28)
        Me.DescriptionTextBox.TabIndex = 4
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DescriptionLabel.Location = New System.Drawing.Point(14, 127)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(109, 23)
        Me.DescriptionLabel.TabIndex = 19
        Me.DescriptionLabel.Text = "Description:"
        '
        'SubSearchButton
        '
        Me.SubSearchButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.SubSearchButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SubSearchButton.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubSearchButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.SubSearchButton.Location = New System.Drawing.Point(0, 165)
        Me.SubSearchButton.Name = "SubSearchButton"
        Me.SubSearchButton.Size = New System.Drawing.Size(408, 38)
        Me.SubSearchButton.TabIndex = 5
        Me.SubSearchButton.Text = "Search"
        Me.SubSearchButton.UseVisualStyleBackColor = False
        '
        'SubSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(408, 241)
        Me.Controls.Add(Me.SubSearchButton)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DateGroupBox)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "SubSearchForm"
        Me.Text = "SearchForm"
        Me.DateGroupBox.ResumeLayout(False)
        Me.DateGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateToLabel As System.Windows.Forms.Label
    Friend WithEvents DateFromLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents DateFromTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateToTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SubSearchButton As System.Windows.Forms.Button
    Friend WithEvents DateCheckBox As System.Windows.Forms.CheckBox
End Class
