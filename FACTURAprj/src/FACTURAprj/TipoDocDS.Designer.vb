Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TipoDocDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class TipoDocDS
    Inherits Global.System.Data.DataSet
    
    Private tableTipiDoc As TipiDocDataTable
    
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
    Public ReadOnly Property TipiDoc() As TipiDocDataTable
        Get
            Return Me.tableTipiDoc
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
        Dim cln As TipoDocDS = CType(MyBase.Clone,TipoDocDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipiDoc = CType(MyBase.Tables("TipiDoc"),TipiDocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipiDoc) Is Nothing) Then
                Me.tableTipiDoc.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "TipoDocDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TipoDocDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipiDoc = New TipiDocDataTable()
        MyBase.Tables.Add(Me.tableTipiDoc)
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
    Partial Public Class TipiDocDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipiDocRow)
        
        Private columnIDtd As Global.System.Data.DataColumn
        
        Private columnDesTipoDoc As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TipiDoc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDtd
            End Get
        End Property
        
        Public ReadOnly Property DesTipoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesTipoDoc
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipiDocRow
            Get
                Return CType(Me.Rows(index),TipiDocRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipiDocDataTable = CType(MyBase.Clone,TipiDocDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipiDocDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDtd = MyBase.Columns("IDtd")
            Me.columnDesTipoDoc = MyBase.Columns("DesTipoDoc")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDtd = New Global.System.Data.DataColumn("IDtd", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDtd)
            Me.columnDesTipoDoc = New Global.System.Data.DataColumn("DesTipoDoc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesTipoDoc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDtd}, true))
            Me.columnIDtd.AllowDBNull = false
            Me.columnIDtd.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipiDocRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipiDocRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TipiDocRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
