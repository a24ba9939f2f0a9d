Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrestazioniDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class PrestazioniDS
    Inherits Global.System.Data.DataSet
    
    Private tablePrestazioni As PrestazioniDataTable
    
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
    Public ReadOnly Property Prestazioni() As PrestazioniDataTable
        Get
            Return Me.tablePrestazioni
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
        Dim cln As PrestazioniDS = CType(MyBase.Clone,PrestazioniDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePrestazioni = CType(MyBase.Tables("Prestazioni"),PrestazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrestazioni) Is Nothing) Then
                Me.tablePrestazioni.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "PrestazioniDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrestazioniDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePrestazioni = New PrestazioniDataTable()
        MyBase.Tables.Add(Me.tablePrestazioni)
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
    Partial Public Class PrestazioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrestazioniRow)
        
        Private columnIDprest As Global.System.Data.DataColumn
        
        Private columnDescrPrest As Global.System.Data.DataColumn
        
        Private columnRifUm As Global.System.Data.DataColumn
        
        Private columnDefPrezzo As Global.System.Data.DataColumn
        
        Private columnDefIvaRif As Global.System.Data.DataColumn
        
        Private columnSegno As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Prestazioni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDprestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDprest
            End Get
        End Property
        
        Public ReadOnly Property DescrPrestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrPrest
            End Get
        End Property
        
        Public ReadOnly Property RifUmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifUm
            End Get
        End Property
        
        Public ReadOnly Property DefPrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefPrezzo
            End Get
        End Property
        
        Public ReadOnly Property DefIvaRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefIvaRif
            End Get
        End Property
        
        Public ReadOnly Property SegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegno
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrestazioniRow
            Get
                Return CType(Me.Rows(index),PrestazioniRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrestazioniDataTable = CType(MyBase.Clone,PrestazioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrestazioniDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDprest = MyBase.Columns("IDprest")
            Me.columnDescrPrest = MyBase.Columns("DescrPrest")
            Me.columnRifUm = MyBase.Columns("RifUm")
            Me.columnDefPrezzo = MyBase.Columns("DefPrezzo")
            Me.columnDefIvaRif = MyBase.Columns("DefIvaRif")
            Me.columnSegno = MyBase.Columns("Segno")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDprest = New Global.System.Data.DataColumn("IDprest", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDprest)
            Me.columnDescrPrest = New Global.System.Data.DataColumn("DescrPrest", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrPrest)
            Me.columnRifUm = New Global.System.Data.DataColumn("RifUm", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifUm)
            Me.columnDefPrezzo = New Global.System.Data.DataColumn("DefPrezzo", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefPrezzo)
            Me.columnDefIvaRif = New Global.System.Data.DataColumn("DefIvaRif", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefIvaRif)
            Me.columnSegno = New Global.System.Data.DataColumn("Segno", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDprest}, true))
            Me.columnIDprest.AutoIncrement = true
            Me.columnIDprest.AutoIncrementSeed = -1
            Me.columnIDprest.AutoIncrementStep = -1
            Me.columnIDprest.AllowDBNull = false
            Me.columnIDprest.Unique = true
            Me.columnSegno.AllowDBNull = false
            Me.columnSegno.MaxLength = 1
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrestazioniRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrestazioniRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrestazioniRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
