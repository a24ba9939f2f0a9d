Option Strict Off
Option Explicit On

Namespace FACTURAprj.RicevuteDSTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _rfisDettaglioTableAdapter As RfisDettaglioTableAdapter
        
        Private _rfisTestataTableAdapter As RfisTestataTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property RfisDettaglioTableAdapter() As RfisDettaglioTableAdapter
            Get
                Return Me._rfisDettaglioTableAdapter
            End Get
            Set
                Me._rfisDettaglioTableAdapter = value
            End Set
        End Property
        
        Public Property RfisTestataTableAdapter() As RfisTestataTableAdapter
            Get
                Return Me._rfisTestataTableAdapter
            End Get
            Set
                Me._rfisTestataTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
