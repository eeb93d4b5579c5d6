Namespace edbDataSetTableAdapters
    
    '''<summary>
    '''Holds the table adapters of edbDataSet and the order in which they save.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property calendarTableAdapter() As calendarTableAdapter
        
        Public Property jobwebsitesTableAdapter() As jobwebsitesTableAdapter
        
        Public Property leadsTableAdapter() As leadsTableAdapter
        
        Public Property miscTableAdapter() As miscTableAdapter
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
    End Class
    
End Namespace
