Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FattCliDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class FattCliDS
    Inherits Global.System.Data.DataSet
    
    Private tableFattCli As FattCliDataTable
    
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
    Public ReadOnly Property FattCli() As FattCliDataTable
        Get
            Return Me.tableFattCli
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
        Dim cln As FattCliDS = CType(MyBase.Clone,FattCliDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFattCli = CType(MyBase.Tables("FattCli"),FattCliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFattCli) Is Nothing) Then
                Me.tableFattCli.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "FattCliDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FattCliDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFattCli = New FattCliDataTable()
        MyBase.Tables.Add(Me.tableFattCli)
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
    Partial Public Class FattCliDataTable
        Inherits Global.System.Data.TypedTableBase(Of FattCliRow)
        
        Private columnIDdoc As Global.System.Data.DataColumn
        
        Private columnRifCliente As Global.System.Data.DataColumn
        
        Private columnRifNota As Global.System.Data.DataColumn
        
        Private columnFattCli As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FattCli"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDdoc
            End Get
        End Property
        
        Public ReadOnly Property RifClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifCliente
            End Get
        End Property
        
        Public ReadOnly Property RifNotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifNota
            End Get
        End Property
        
        Public ReadOnly Property FattCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattCli
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As FattCliRow
            Get
                Return CType(Me.Rows(index),FattCliRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FattCliDataTable = CType(MyBase.Clone,FattCliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FattCliDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDdoc = MyBase.Columns("IDdoc")
            Me.columnRifCliente = MyBase.Columns("RifCliente")
            Me.columnRifNota = MyBase.Columns("RifNota")
            Me.columnFattCli = MyBase.Columns("FattCli")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDdoc = New Global.System.Data.DataColumn("IDdoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDdoc)
            Me.columnRifCliente = New Global.System.Data.DataColumn("RifCliente", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifCliente)
            Me.columnRifNota = New Global.System.Data.DataColumn("RifNota", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifNota)
            Me.columnFattCli = New Global.System.Data.DataColumn("FattCli", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattCli)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDdoc}, true))
            Me.columnIDdoc.AllowDBNull = false
            Me.columnIDdoc.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FattCliRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FattCliRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FattCliRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
