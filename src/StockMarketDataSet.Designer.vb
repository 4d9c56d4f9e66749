Option Strict Off
Option Explicit On

'''<summary>
'''Typed data set of the StockMarket database: the tables the forms bind and the adapters fill.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class StockMarketDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMainRecommendations As MainRecommendationsDataTable
    
    Private tableSubRecommendations As SubRecommendationsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tablesp_ret_Statistics As sp_ret_StatisticsDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "StockMarketDataSet"
        Me.tableMainRecommendations = New MainRecommendationsDataTable()
        Me.Tables.Add(Me.tableMainRecommendations)
        Me.tableSubRecommendations = New SubRecommendationsDataTable()
        Me.Tables.Add(Me.tableSubRecommendations)
        Me.tableUsers = New UsersDataTable()
        Me.Tables.Add(Me.tableUsers)
        Me.tablesp_ret_Statistics = New sp_ret_StatisticsDataTable()
        Me.Tables.Add(Me.tablesp_ret_Statistics)
    End Sub
    
    Public ReadOnly Property MainRecommendations() As MainRecommendationsDataTable
        Get
            Return Me.tableMainRecommendations
        End Get
    End Property
    
    Public ReadOnly Property SubRecommendations() As SubRecommendationsDataTable
        Get
            Return Me.tableSubRecommendations
        End Get
    End Property
    
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    Public ReadOnly Property sp_ret_Statistics() As sp_ret_StatisticsDataTable
        Get
            Return Me.tablesp_ret_Statistics
        End Get
    End Property
    
    '''<summary>
    '''Adds the columns, each name followed by its type, and makes ID the key when there is one.
    '''</summary>
    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal ParamArray columns() As Object)
        Dim i As Integer = 0
        Do While (i < columns.Length)
            table.Columns.Add(CType(columns(i),String), CType(columns((i + 1)),Global.System.Type))
            i = (i + 2)
        Loop
        If table.Columns.Contains("ID") Then
            table.PrimaryKey = New Global.System.Data.DataColumn() {table.Columns("ID")}
        End If
    End Sub
    
    Public Class MainRecommendationsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("MainRecommendations")
            AddColumns(Me, "ID", GetType(Long), "Name", GetType(String), "State", GetType(Boolean), "OpenDate", GetType(Date), "CloseDate", GetType(Date), "PurchasePrice", GetType(Decimal), "SellPrice", GetType(Decimal), "StopLoss", GetType(Decimal), "CurrentPrice", GetType(Decimal), "ChangeRatio", GetType(Decimal), "ClosePrice", GetType(Decimal), "CloseChangeRatio", GetType(Decimal), "Image", GetType(String), "Target", GetType(Decimal), "XAge", GetType(String))
        End Sub
    End Class
    
    Public Class SubRecommendationsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("SubRecommendations")
            AddColumns(Me, "ID", GetType(Long), "MainID", GetType(Long), "Image", GetType(String), "Description", GetType(String), "Date", GetType(Date), "UserID", GetType(Long))
        End Sub
    End Class
    
    Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("Users")
            AddColumns(Me, "ID", GetType(Long), "Name", GetType(String), "UserName", GetType(String), "Email", GetType(String), "Password", GetType(String), "Phone", GetType(String), "Devices", GetType(String), "IsActive", GetType(Boolean), "IsAdmin", GetType(Boolean))
        End Sub
    End Class
    
    Public Class sp_ret_StatisticsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("sp_ret_Statistics")
            AddColumns(Me, "NumberofWinnings", GetType(Integer), "NumberofLoss", GetType(Integer), "ProfitRatio", GetType(Decimal), "LossRatio", GetType(Decimal), "ProfitMargin", GetType(Decimal))
        End Sub
    End Class
End Class
