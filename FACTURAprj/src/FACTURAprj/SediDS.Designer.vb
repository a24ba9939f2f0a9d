Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SediDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class SediDS
    Inherits Global.System.Data.DataSet
    
    Private tableSedi As SediDataTable
    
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
    Public ReadOnly Property Sedi() As SediDataTable
        Get
            Return Me.tableSedi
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
        Dim cln As SediDS = CType(MyBase.Clone,SediDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSedi = CType(MyBase.Tables("Sedi"),SediDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSedi) Is Nothing) Then
                Me.tableSedi.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "SediDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SediDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSedi = New SediDataTable()
        MyBase.Tables.Add(Me.tableSedi)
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
    Partial Public Class SediDataTable
        Inherits Global.System.Data.TypedTableBase(Of SediRow)
        
        Private columnIDsede As Global.System.Data.DataColumn
        
        Private columnCodSede As Global.System.Data.DataColumn
        
        Private columnDescrSede As Global.System.Data.DataColumn
        
        Private columnSedeComp As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sedi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDsedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDsede
            End Get
        End Property
        
        Public ReadOnly Property CodSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSede
            End Get
        End Property
        
        Public ReadOnly Property DescrSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrSede
            End Get
        End Property
        
        Public ReadOnly Property SedeCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeComp
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As SediRow
            Get
                Return CType(Me.Rows(index),SediRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SediDataTable = CType(MyBase.Clone,SediDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SediDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDsede = MyBase.Columns("IDsede")
            Me.columnCodSede = MyBase.Columns("CodSede")
            Me.columnDescrSede = MyBase.Columns("DescrSede")
            Me.columnSedeComp = MyBase.Columns("SedeComp")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDsede = New Global.System.Data.DataColumn("IDsede", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDsede)
            Me.columnCodSede = New Global.System.Data.DataColumn("CodSede", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSede)
            Me.columnDescrSede = New Global.System.Data.DataColumn("DescrSede", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrSede)
            Me.columnSedeComp = New Global.System.Data.DataColumn("SedeComp", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeComp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDsede}, true))
            Me.columnIDsede.AutoIncrement = true
            Me.columnIDsede.AutoIncrementSeed = -1
            Me.columnIDsede.AutoIncrementStep = -1
            Me.columnIDsede.AllowDBNull = false
            Me.columnIDsede.Unique = true
            Me.columnCodSede.MaxLength = 3
            Me.columnDescrSede.MaxLength = 50
            Me.columnSedeComp.ReadOnly = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SediRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SediRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SediRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
