<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LogIn))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UserNameText = New System.Windows.Forms.TextBox()
        Me.PasswordText = New System.Windows.Forms.TextBox()
        Me.LogInButton = New System.Windows.Forms.Button()
        Me.SignUpLabel = New System.Windows.Forms.LinkLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MainContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ChangePasswordLabel = New System.Windows.Forms.LinkLabel()
        Me.UsersTableAdapter = New StockMarket.StockMarketDataSetTableAdapters.UsersTableAdapter()
        Me.TableAdapterManager = New StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager()
        Me.StockMarketDataSet = New StockMarket.StockMarketDataSet()
        Me.SavePassCheck = New System.Windows.Forms.CheckBox()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainContextMenuStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(5, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Password:"
        '
        'UserNameText
        '
        Me.UserNameText.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameText.Location = New System.Drawing.Point(177, 25)
        Me.UserNameText.Name = "UserNameText"
        Me.UserNameText.Size = New System.Drawing.Size(208, 28)
        Me.UserNameText.TabIndex = 1
        '
        'PasswordText
        '
        Me.PasswordText.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordText.Location = New System.Drawing.Point(177, 71)
        Me.PasswordText.Name = "PasswordText"
        Me.PasswordText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordText.Size = New System.Drawing.Size(208, 28)
        Me.PasswordText.TabIndex = 2
        '
        'LogInButton
        '
        Me.LogInButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LogInButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LogInButton.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogInButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LogInButton.Location = New System.Drawing.Point(235, 120)
        Me.LogInButton.Name = "LogInButton"
        Me.LogInButton.Size = New System.Drawing.Size(92, 37)
        Me.LogInButton.TabIndex = 4
        Me.LogInButton.Text = "Log In"
        Me.LogInButton.UseVisualStyleBackColor = False
        '
        'SignUpLabel
        '
        Me.SignUpLabel.AutoSize = True
        Me.SignUpLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignUpLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.SignUpLabel.Location = New System.Drawing.Point(352, 387)
        Me.SignUpLabel.Name = "SignUpLabel"
        Me.SignUpLabel.Size = New System.Drawing.Size(72, 23)
        Me.SignUpLabel.TabIndex = 5
        Me.SignUpLabel.TabStop = True
        Me.SignUpLabel.Text = "Sign Up"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'MainContextMenuStrip
        '
        Me.MainContextMenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.MainContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeLanguageToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MainContextMenuStrip.Name = "MainContextMenuStrip"
        Me.MainContextMenuStrip.Size = New System.Drawing.Size(215, 130)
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
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(10, 204)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(414, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'ChangePasswordLabel
        '
        Me.ChangePasswordLabel.AutoSize = True
        Me.ChangePasswordLabel.Font = New System.Drawing.Font("Sitka Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePasswordLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ChangePasswordLabel.Location = New System.Drawing.Point(198, 169)
        Me.ChangePasswordLabel.Name = "ChangePasswordLabel"
        Me.ChangePasswordLabel.Size = New System.Drawing.Size(190, 23)
        Me.ChangePasswordLabel.TabIndex = 6
        Me.ChangePasswordLabel.TabStop = True
        Me.ChangePasswordLabel.Text = "Change Your Password"
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MainRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.SubRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Me.UsersTableAdapter
        '
        'StockMarketDataSet
        '
        Me.StockMarketDataSet.DataSetName = "StockMarketDataSet"
        Me.StockMarketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SavePassCheck
        '
        Me.SavePassCheck.AutoSize = True
        Me.SavePassCheck.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SavePassCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.SavePassCheck.Location = New System.Drawing.Point(10, 122)
        Me.SavePassCheck.Name = "SavePassCheck"
        Me.SavePassCheck.Size = New System.Drawing.Size(170, 32)
        Me.SavePassCheck.TabIndex = 3
        Me.SavePassCheck.Text = "Save Password"
        Me.SavePassCheck.UseVisualStyleBackColor = True
        '
        'LogIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(432, 420)
        Me.ContextMenuStrip = Me.MainContextMenuStrip
        Me.Controls.Add(Me.SavePassCheck)
        Me.Controls.Add(Me.ChangePasswordLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SignUpLabel)
        Me.Controls.Add(Me.LogInButton)
        Me.Controls.Add(Me.PasswordText)
        Me.Controls.Add(Me.UserNameText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "LogIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log In"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainContextMenuStrip.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UserNameText As System.Windows.Forms.TextBox
    Friend WithEvents PasswordText As System.Windows.Forms.TextBox
    Friend WithEvents LogInButton As System.Windows.Forms.Button
    Friend WithEvents SignUpLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents UsersTableAdapter As StockMarket.StockMarketDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManager As StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StockMarketDataSet As StockMarket.StockMarketDataSet
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents MainContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeLanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ChangePasswordLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SavePassCheck As System.Windows.Forms.CheckBox

End Class
