Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrimaNotaDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class PrimaNotaDS
    Inherits Global.System.Data.DataSet
    
    Private tablePrimaNota As PrimaNotaDataTable
    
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
    Public ReadOnly Property PrimaNota() As PrimaNotaDataTable
        Get
            Return Me.tablePrimaNota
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
        Dim cln As PrimaNotaDS = CType(MyBase.Clone,PrimaNotaDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePrimaNota = CType(MyBase.Tables("PrimaNota"),PrimaNotaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrimaNota) Is Nothing) Then
                Me.tablePrimaNota.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "PrimaNotaDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrimaNotaDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePrimaNota = New PrimaNotaDataTable()
        MyBase.Tables.Add(Me.tablePrimaNota)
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
    Partial Public Class PrimaNotaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrimaNotaRow)
        
        Private columnIDprnota As Global.System.Data.DataColumn
        
        Private columnDataPrNota As Global.System.Data.DataColumn
        
        Private columnAnnoPN As Global.System.Data.DataColumn
        
        Private columnDestinazione As Global.System.Data.DataColumn
        
        Private columnTipoOp As Global.System.Data.DataColumn
        
        Private columnImporto As Global.System.Data.DataColumn
        
        Private columnImpECassa As Global.System.Data.DataColumn
        
        Private columnImUCassa As Global.System.Data.DataColumn
        
        Private columnImpEBanca As Global.System.Data.DataColumn
        
        Private columnImpUBanca As Global.System.Data.DataColumn
        
        Private columnRifBanca As Global.System.Data.DataColumn
        
        Private columnRifDoc As Global.System.Data.DataColumn
        
        Private columnDescrOp As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PrimaNota"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDprnotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDprnota
            End Get
        End Property
        
        Public ReadOnly Property DataPrNotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPrNota
            End Get
        End Property
        
        Public ReadOnly Property AnnoPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoPN
            End Get
        End Property
        
        Public ReadOnly Property DestinazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinazione
            End Get
        End Property
        
        Public ReadOnly Property TipoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOp
            End Get
        End Property
        
        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
            End Get
        End Property
        
        Public ReadOnly Property ImpECassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpECassa
            End Get
        End Property
        
        Public ReadOnly Property ImUCassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImUCassa
            End Get
        End Property
        
        Public ReadOnly Property ImpEBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpEBanca
            End Get
        End Property
        
        Public ReadOnly Property ImpUBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpUBanca
            End Get
        End Property
        
        Public ReadOnly Property RifBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifBanca
            End Get
        End Property
        
        Public ReadOnly Property RifDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifDoc
            End Get
        End Property
        
        Public ReadOnly Property DescrOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOp
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrimaNotaRow
            Get
                Return CType(Me.Rows(index),PrimaNotaRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrimaNotaDataTable = CType(MyBase.Clone,PrimaNotaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrimaNotaDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDprnota = MyBase.Columns("IDprnota")
            Me.columnDataPrNota = MyBase.Columns("DataPrNota")
            Me.columnAnnoPN = MyBase.Columns("AnnoPN")
            Me.columnDestinazione = MyBase.Columns("Destinazione")
            Me.columnTipoOp = MyBase.Columns("TipoOp")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnImpECassa = MyBase.Columns("ImpECassa")
            Me.columnImUCassa = MyBase.Columns("ImUCassa")
            Me.columnImpEBanca = MyBase.Columns("ImpEBanca")
            Me.columnImpUBanca = MyBase.Columns("ImpUBanca")
            Me.columnRifBanca = MyBase.Columns("RifBanca")
            Me.columnRifDoc = MyBase.Columns("RifDoc")
            Me.columnDescrOp = MyBase.Columns("DescrOp")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDprnota = New Global.System.Data.DataColumn("IDprnota", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDprnota)
            Me.columnDataPrNota = New Global.System.Data.DataColumn("DataPrNota", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPrNota)
            Me.columnAnnoPN = New Global.System.Data.DataColumn("AnnoPN", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoPN)
            Me.columnDestinazione = New Global.System.Data.DataColumn("Destinazione", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinazione)
            Me.columnTipoOp = New Global.System.Data.DataColumn("TipoOp", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOp)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnImpECassa = New Global.System.Data.DataColumn("ImpECassa", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpECassa)
            Me.columnImUCassa = New Global.System.Data.DataColumn("ImUCassa", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImUCassa)
            Me.columnImpEBanca = New Global.System.Data.DataColumn("ImpEBanca", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpEBanca)
            Me.columnImpUBanca = New Global.System.Data.DataColumn("ImpUBanca", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpUBanca)
            Me.columnRifBanca = New Global.System.Data.DataColumn("RifBanca", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifBanca)
            Me.columnRifDoc = New Global.System.Data.DataColumn("RifDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifDoc)
            Me.columnDescrOp = New Global.System.Data.DataColumn("DescrOp", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDprnota}, true))
            Me.columnIDprnota.AutoIncrement = true
            Me.columnIDprnota.AutoIncrementSeed = -1
            Me.columnIDprnota.AutoIncrementStep = -1
            Me.columnIDprnota.AllowDBNull = false
            Me.columnIDprnota.Unique = true
            Me.columnDestinazione.MaxLength = 1
            Me.columnTipoOp.MaxLength = 1
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrimaNotaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrimaNotaRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrimaNotaRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
