Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TabScadenzeDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class TabScadenzeDS
    Inherits Global.System.Data.DataSet
    
    Private tableTabScadenze As TabScadenzeDataTable
    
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
    Public ReadOnly Property TabScadenze() As TabScadenzeDataTable
        Get
            Return Me.tableTabScadenze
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
        Dim cln As TabScadenzeDS = CType(MyBase.Clone,TabScadenzeDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTabScadenze = CType(MyBase.Tables("TabScadenze"),TabScadenzeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabScadenze) Is Nothing) Then
                Me.tableTabScadenze.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "TabScadenzeDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TabScadenzeDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTabScadenze = New TabScadenzeDataTable()
        MyBase.Tables.Add(Me.tableTabScadenze)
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
    Partial Public Class TabScadenzeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabScadenzeRow)
        
        Private columnCodScadenza As Global.System.Data.DataColumn
        
        Private columnDesScadenza As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TabScadenze"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property CodScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodScadenza
            End Get
        End Property
        
        Public ReadOnly Property DesScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesScadenza
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabScadenzeRow
            Get
                Return CType(Me.Rows(index),TabScadenzeRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabScadenzeDataTable = CType(MyBase.Clone,TabScadenzeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabScadenzeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnCodScadenza = MyBase.Columns("CodScadenza")
            Me.columnDesScadenza = MyBase.Columns("DesScadenza")
        End Sub
        
        Private Sub InitClass()
            Me.columnCodScadenza = New Global.System.Data.DataColumn("CodScadenza", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodScadenza)
            Me.columnDesScadenza = New Global.System.Data.DataColumn("DesScadenza", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesScadenza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodScadenza}, true))
            Me.columnCodScadenza.AllowDBNull = false
            Me.columnCodScadenza.Unique = true
            Me.columnCodScadenza.MaxLength = 2
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabScadenzeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabScadenzeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TabScadenzeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
