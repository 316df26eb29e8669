' TableAdapterManager for Docregdata2DataSet, written in the style of the generated one: the properties that the
' forms' designers set. No form calls UpdateAll; each form saves through its own TableAdapters.
Namespace Docregdata2DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder As UpdateOrderOption
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedrijvenTableAdapter As BedrijvenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactenTableAdapter As ContactenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumsTableAdapter As DatumsTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GebruikersTableAdapter As GebruikersTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusTableAdapter As StatusTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekeningenTableAdapter As TekeningenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekeningenlijstTableAdapter As TekeningenlijstTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_TekeningenTableAdapter As Verzonden_TekeningenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_Tekeningen2TableAdapter As Verzonden_Tekeningen2TableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WerkenTableAdapter As WerkenTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
