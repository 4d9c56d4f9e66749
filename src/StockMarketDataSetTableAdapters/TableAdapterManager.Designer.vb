Option Strict Off
Option Explicit On

Namespace StockMarketDataSetTableAdapters
    
    '''<summary>
    '''Holds the table adapters of the data set, as the form designers set them.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property MainRecommendationsTableAdapter() As MainRecommendationsTableAdapter
        
        Public Property SubRecommendationsTableAdapter() As SubRecommendationsTableAdapter
        
        Public Property UsersTableAdapter() As UsersTableAdapter
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property Connection() As Global.System.Data.IDbConnection
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
