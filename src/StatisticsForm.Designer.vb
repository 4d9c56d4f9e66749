<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatisticsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatisticsForm))
        Me.ProfitMargin = New System.Windows.Forms.Label()
        Me.LossRatio = New System.Windows.Forms.Label()
        Me.ProfitRatio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProfitRatioC = New CircularProgressBar.CircularProgressBar()
        Me.LossRatioC = New CircularProgressBar.CircularProgressBar()
        Me.ProfitMarginC = New CircularProgressBar.CircularProgressBar()
        Me.NumberofWinnings = New System.Windows.Forms.Label()
        Me.LabelNumberofLoss = New System.Windows.Forms.Label()
        Me.NumberofLoss = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Sp_ret_StatisticsTableAdapter = New StockMarket.StockMarketDataSetTableAdapters.sp_ret_StatisticsTableAdapter()
        Me.StockMarketDataSet = New StockMarket.StockMarketDataSet()
        Me.TableAdapterManager = New StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager()
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProfitMargin
        '
        Me.ProfitMargin.AutoSize = True
        Me.ProfitMargin.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitMargin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitMargin.Location = New System.Drawing.Point(508, 157)
        Me.ProfitMargin.Name = "ProfitMargin"
        Me.ProfitMargin.Size = New System.Drawing.Size(140, 28)
        Me.ProfitMargin.TabIndex = 1
        Me.ProfitMargin.Text = "Profit Margin"
        '
        'LossRatio
        '
        Me.LossRatio.AutoSize = True
        Me.LossRatio.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LossRatio.Location = New System.Drawing.Point(283, 157)
        Me.LossRatio.Name = "LossRatio"
        Me.LossRatio.Size = New System.Drawing.Size(110, 28)
        Me.LossRatio.TabIndex = 2
        Me.LossRatio.Text = "Loss Ratio"
        '
        'ProfitRatio
        '
        Me.ProfitRatio.AutoSize = True
        Me.ProfitRatio.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitRatio.Location = New System.Drawing.Point(47, 157)
        Me.ProfitRatio.Name = "ProfitRatio"
        Me.ProfitRatio.Size = New System.Drawing.Size(122, 28)
        Me.ProfitRatio.TabIndex = 3
        Me.ProfitRatio.Text = "Profit Ratio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(364, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(259, 28)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Number of Lossing Trades"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(30, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(266, 28)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Number of Winning Trades"
        '
        'ProfitRatioC
        '
        Me.ProfitRatioC.AnimationFunction = WinFormAnimation.KnownAnimationFunctions.Liner
        Me.ProfitRatioC.AnimationSpeed = 500
        Me.ProfitRatioC.BackColor = System.Drawing.Color.Transparent
        Me.ProfitRatioC.Font = New System.Drawing.Font("Sitka Text", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitRatioC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitRatioC.InnerColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ProfitRatioC.InnerMargin = 2
        Me.ProfitRatioC.InnerWidth = -1
        Me.ProfitRatioC.Location = New System.Drawing.Point(21, 218)
        Me.ProfitRatioC.MarqueeAnimationSpeed = 2000
        Me.ProfitRatioC.Name = "ProfitRatioC"
        Me.ProfitRatioC.OuterColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ProfitRatioC.OuterMargin = -15
        Me.ProfitRatioC.OuterWidth = 15
        Me.ProfitRatioC.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitRatioC.ProgressWidth = 15
        Me.ProfitRatioC.SecondaryFont = New System.Drawing.Font("Tahoma", 36.0!)
        Me.ProfitRatioC.Size = New System.Drawing.Size(175, 140)
        Me.ProfitRatioC.StartAngle = 270
        Me.ProfitRatioC.SubscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ProfitRatioC.SubscriptMargin = New System.Windows.Forms.Padding(10, -35, 0, 0)
        Me.ProfitRatioC.SubscriptText = ""
        Me.ProfitRatioC.SuperscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ProfitRatioC.SuperscriptMargin = New System.Windows.Forms.Padding(10, 35, 0, 0)
        Me.ProfitRatioC.SuperscriptText = ""
        Me.ProfitRatioC.TabIndex = 6
        Me.ProfitRatioC.Text = "200%"
        Me.ProfitRatioC.TextMargin = New System.Windows.Forms.Padding(8, 8, 0, 0)
        Me.ProfitRatioC.Value = 20
        '
        'LossRatioC
        '
        Me.LossRatioC.AnimationFunction = WinFormAnimation.KnownAnimationFunctions.Liner
        Me.LossRatioC.AnimationSpeed = 500
        Me.LossRatioC.BackColor = System.Drawing.Color.Transparent
        Me.LossRatioC.Font = New System.Drawing.Font("Sitka Text", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRatioC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LossRatioC.InnerColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.LossRatioC.InnerMargin = 2
        Me.LossRatioC.InnerWidth = -1
        Me.LossRatioC.Location = New System.Drawing.Point(251, 218)
        Me.LossRatioC.MarqueeAnimationSpeed = 2000
        Me.LossRatioC.Name = "LossRatioC"
        Me.LossRatioC.OuterColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LossRatioC.OuterMargin = -15
        Me.LossRatioC.OuterWidth = 15
        Me.LossRatioC.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LossRatioC.ProgressWidth = 15
        Me.LossRatioC.SecondaryFont = New System.Drawing.Font("Tahoma", 36.0!)
        Me.LossRatioC.Size = New System.Drawing.Size(175, 140)
        Me.LossRatioC.StartAngle = 270
        Me.LossRatioC.SubscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.LossRatioC.SubscriptMargin = New System.Windows.Forms.Padding(10, -35, 0, 0)
        Me.LossRatioC.SubscriptText = ""
        Me.LossRatioC.SuperscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.LossRatioC.SuperscriptMargin = New System.Windows.Forms.Padding(10, 35, 0, 0)
        Me.LossRatioC.SuperscriptText = ""
        Me.LossRatioC.TabIndex = 7
        Me.LossRatioC.Text = "200%"
        Me.LossRatioC.TextMargin = New System.Windows.Forms.Padding(8, 8, 0, 0)
        Me.LossRatioC.Value = 20
        '
        'ProfitMarginC
        '
        Me.ProfitMarginC.AnimationFunction = WinFormAnimation.KnownAnimationFunctions.Liner
        Me.ProfitMarginC.AnimationSpeed = 500
        Me.ProfitMarginC.BackColor = System.Drawing.Color.Transparent
        Me.ProfitMarginC.Font = New System.Drawing.Font("Sitka Text", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitMarginC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitMarginC.InnerColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ProfitMarginC.InnerMargin = 2
        Me.ProfitMarginC.InnerWidth = -1
        Me.ProfitMarginC.Location = New System.Drawing.Point(491, 218)
        Me.ProfitMarginC.MarqueeAnimationSpeed = 2000
        Me.ProfitMarginC.Name = "ProfitMarginC"
        Me.ProfitMarginC.OuterColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ProfitMarginC.OuterMargin = -15
        Me.ProfitMarginC.OuterWidth = 15
        Me.ProfitMarginC.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ProfitMarginC.ProgressWidth = 15
        Me.ProfitMarginC.SecondaryFont = New System.Drawing.Font("Tahoma", 36.0!)
        Me.ProfitMarginC.Size = New System.Drawing.Size(175, 140)
        Me.ProfitMarginC.StartAngle = 270
        Me.ProfitMarginC.SubscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ProfitMarginC.SubscriptMargin = New System.Windows.Forms.Padding(10, -35, 0, 0)
        Me.ProfitMarginC.SubscriptText = ""
        Me.ProfitMarginC.SuperscriptColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ProfitMarginC.SuperscriptMargin = New System.Windows.Forms.Padding(10, 35, 0, 0)
        Me.ProfitMarginC.SuperscriptText = ""
        Me.ProfitMarginC.TabIndex = 9
        Me.ProfitMarginC.Text = "200%"
        Me.ProfitMarginC.TextMargin = New System.Windows.Forms.Padding(8, 8, 0, 0)
        Me.ProfitMarginC.Value = 100
        '
        'NumberofWinnings
        '
        Me.NumberofWinnings.AutoSize = True
        Me.NumberofWinnings.Font = New System.Drawing.Font("Sitka Text", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberofWinnings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.NumberofWinnings.Location = New System.Drawing.Point(125, 54)
        Me.NumberofWinnings.Name = "NumberofWinnings"
        Me.NumberofWinnings.Size = New System.Drawing.Size(77, 47)
        Me.NumberofWinnings.TabIndex = 10
        Me.NumberofWinnings.Text = "100"
        '
        'LabelNumberofLoss
        '
        Me.LabelNumberofLoss.AutoSize = True
        Me.LabelNumberofLoss.Font = New System.Drawing.Font("Sitka Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumberofLoss.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LabelNumberofLoss.Location = New System.Drawing.Point(364, 9)
        Me.LabelNumberofLoss.Name = "LabelNumberofLoss"
        Me.LabelNumberofLoss.Size = New System.Drawing.Size(259, 28)
        Me.LabelNumberofLoss.TabIndex = 4
        Me.LabelNumberofLoss.Text = "Number of Lossing Trades"
        '
        'NumberofLoss
        '
        Me.NumberofLoss.AutoSize = True
        Me.NumberofLoss.Font = New System.Drawing.Font("Sitka Text", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberofLoss.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.NumberofLoss.Location = New System.Drawing.Point(454, 54)
        Me.NumberofLoss.Name = "NumberofLoss"
        Me.NumberofLoss.Size = New System.Drawing.Size(77, 47)
        Me.NumberofLoss.TabIndex = 11
        Me.NumberofLoss.Text = "100"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(2, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(670, 2)
        Me.Label9.TabIndex = 12
        '
        'Sp_ret_StatisticsTableAdapter
        '
        Me.Sp_ret_StatisticsTableAdapter.ClearBeforeFill = True
        '
        'StockMarketDataSet
        '
        Me.StockMarketDataSet.DataSetName = "StockMarketDataSet"
        Me.StockMarketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.MainRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.SubRecommendationsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        '
        'StatisticsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(680, 392)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NumberofLoss)
        Me.Controls.Add(Me.NumberofWinnings)
        Me.Controls.Add(Me.ProfitMarginC)
        Me.Controls.Add(Me.LossRatioC)
        Me.Controls.Add(Me.ProfitRatioC)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelNumberofLoss)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProfitRatio)
        Me.Controls.Add(Me.LossRatio)
        Me.Controls.Add(Me.ProfitMargin)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "StatisticsForm"
        Me.Text = "Statistics"
        CType(Me.StockMarketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProfitMargin As System.Windows.Forms.Label
    Friend WithEvents LossRatio As System.Windows.Forms.Label
    Friend WithEvents ProfitRatio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProfitRatioC As CircularProgressBar.CircularProgressBar
    Friend WithEvents LossRatioC As CircularProgressBar.CircularProgressBar
    Friend WithEvents ProfitMarginC As CircularProgressBar.CircularProgressBar
    Friend WithEvents NumberofWinnings As System.Windows.Forms.Label
    Friend WithEvents LabelNumberofLoss As System.Windows.Forms.Label
    Friend WithEvents NumberofLoss As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Sp_ret_StatisticsTableAdapter As StockMarket.StockMarketDataSetTableAdapters.sp_ret_StatisticsTableAdapter
    Friend WithEvents StockMarketDataSet As StockMarket.StockMarketDataSet
    Friend WithEvents TableAdapterManager As StockMarket.StockMarketDataSetTableAdapters.TableAdapterManager
End Class
