Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TipoPagamentoDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class TipoPagamentoDS
    Inherits Global.System.Data.DataSet
    
    Private tableTipoPagamento As TipoPagamentoDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoPagamento() As TipoPagamentoDataTable
        Get
            Return Me.tableTipoPagamento
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TipoPagamentoDS = CType(MyBase.Clone,TipoPagamentoDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipoPagamento = CType(MyBase.Tables("TipoPagamento"),TipoPagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoPagamento) Is Nothing) Then
                Me.tableTipoPagamento.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "TipoPagamentoDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TipoPagamentoDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipoPagamento = New TipoPagamentoDataTable()
        MyBase.Tables.Add(Me.tableTipoPagamento)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class TipoPagamentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoPagamentoRow)
        
        Private columnIDpag As Global.System.Data.DataColumn
        
        Private columnCODpag As Global.System.Data.DataColumn
        
        Private columnDESpag As Global.System.Data.DataColumn
        
        Private columnCodRid As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TipoPagamento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpag
            End Get
        End Property
        
        Public ReadOnly Property CODpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODpag
            End Get
        End Property
        
        Public ReadOnly Property DESpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESpag
            End Get
        End Property
        
        Public ReadOnly Property CodRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRid
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoPagamentoRow
            Get
                Return CType(Me.Rows(index),TipoPagamentoRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipoPagamentoDataTable = CType(MyBase.Clone,TipoPagamentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoPagamentoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDpag = MyBase.Columns("IDpag")
            Me.columnCODpag = MyBase.Columns("CODpag")
            Me.columnDESpag = MyBase.Columns("DESpag")
            Me.columnCodRid = MyBase.Columns("CodRid")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDpag = New Global.System.Data.DataColumn("IDpag", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDpag)
            Me.columnCODpag = New Global.System.Data.DataColumn("CODpag", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODpag)
            Me.columnDESpag = New Global.System.Data.DataColumn("DESpag", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESpag)
            Me.columnCodRid = New Global.System.Data.DataColumn("CodRid", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDpag}, true))
            Me.columnIDpag.AutoIncrement = true
            Me.columnIDpag.AutoIncrementSeed = -1
            Me.columnIDpag.AutoIncrementStep = -1
            Me.columnIDpag.AllowDBNull = false
            Me.columnIDpag.Unique = true
            Me.columnCODpag.AllowDBNull = false
            Me.columnDESpag.AllowDBNull = false
            Me.columnDESpag.MaxLength = 30
            Me.columnCodRid.AllowDBNull = false
            Me.columnCodRid.MaxLength = 5
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoPagamentoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoPagamentoRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TipoPagamentoRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
