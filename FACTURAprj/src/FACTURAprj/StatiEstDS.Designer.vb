Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StatiEstDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class StatiEstDS
    Inherits Global.System.Data.DataSet
    
    Private tableStatiEsteri As StatiEsteriDataTable
    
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
    Public ReadOnly Property StatiEsteri() As StatiEsteriDataTable
        Get
            Return Me.tableStatiEsteri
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
        Dim cln As StatiEstDS = CType(MyBase.Clone,StatiEstDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStatiEsteri = CType(MyBase.Tables("StatiEsteri"),StatiEsteriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatiEsteri) Is Nothing) Then
                Me.tableStatiEsteri.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "StatiEstDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StatiEstDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStatiEsteri = New StatiEsteriDataTable()
        MyBase.Tables.Add(Me.tableStatiEsteri)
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
    Partial Public Class StatiEsteriDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatiEsteriRow)
        
        Private columnIDStato As Global.System.Data.DataColumn
        
        Private columnCodStato As Global.System.Data.DataColumn
        
        Private columnDenominazione As Global.System.Data.DataColumn
        
        Private columnCodiceCat As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "StatiEsteri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDStato
            End Get
        End Property
        
        Public ReadOnly Property CodStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodStato
            End Get
        End Property
        
        Public ReadOnly Property DenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenominazione
            End Get
        End Property
        
        Public ReadOnly Property CodiceCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceCat
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatiEsteriRow
            Get
                Return CType(Me.Rows(index),StatiEsteriRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatiEsteriDataTable = CType(MyBase.Clone,StatiEsteriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatiEsteriDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDStato = MyBase.Columns("IDStato")
            Me.columnCodStato = MyBase.Columns("CodStato")
            Me.columnDenominazione = MyBase.Columns("Denominazione")
            Me.columnCodiceCat = MyBase.Columns("CodiceCat")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDStato = New Global.System.Data.DataColumn("IDStato", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDStato)
            Me.columnCodStato = New Global.System.Data.DataColumn("CodStato", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodStato)
            Me.columnDenominazione = New Global.System.Data.DataColumn("Denominazione", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenominazione)
            Me.columnCodiceCat = New Global.System.Data.DataColumn("CodiceCat", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDStato}, true))
            Me.columnIDStato.AutoIncrement = true
            Me.columnIDStato.AutoIncrementSeed = -1
            Me.columnIDStato.AutoIncrementStep = -1
            Me.columnIDStato.AllowDBNull = false
            Me.columnIDStato.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatiEsteriRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatiEsteriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StatiEsteriRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
