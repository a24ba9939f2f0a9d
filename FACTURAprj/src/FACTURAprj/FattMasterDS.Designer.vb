Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FattMasterDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class FattMasterDS
    Inherits Global.System.Data.DataSet
    
    Private tableDocTestata As DocTestataDataTable
    
    Private tableDocDettaglio As DocDettaglioDataTable
    
    Private tablePagamenti As PagamentiDataTable
    
    Private relationFK_DocDettaglio_1_0 As Global.System.Data.DataRelation
    
    Private relationFK_Pagamenti_0_0 As Global.System.Data.DataRelation
    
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
    Public ReadOnly Property DocTestata() As DocTestataDataTable
        Get
            Return Me.tableDocTestata
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocDettaglio() As DocDettaglioDataTable
        Get
            Return Me.tableDocDettaglio
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pagamenti() As PagamentiDataTable
        Get
            Return Me.tablePagamenti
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
        Dim cln As FattMasterDS = CType(MyBase.Clone,FattMasterDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDocTestata = CType(MyBase.Tables("DocTestata"),DocTestataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocTestata) Is Nothing) Then
                Me.tableDocTestata.InitVars
            End If
        End If
        Me.tableDocDettaglio = CType(MyBase.Tables("DocDettaglio"),DocDettaglioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocDettaglio) Is Nothing) Then
                Me.tableDocDettaglio.InitVars
            End If
        End If
        Me.tablePagamenti = CType(MyBase.Tables("Pagamenti"),PagamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagamenti) Is Nothing) Then
                Me.tablePagamenti.InitVars
            End If
        End If
        Me.relationFK_DocDettaglio_1_0 = Me.Relations("FK_DocDettaglio_1_0")
        Me.relationFK_Pagamenti_0_0 = Me.Relations("FK_Pagamenti_0_0")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "FattMasterDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FattMasterDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDocTestata = New DocTestataDataTable()
        MyBase.Tables.Add(Me.tableDocTestata)
        Me.tableDocDettaglio = New DocDettaglioDataTable()
        MyBase.Tables.Add(Me.tableDocDettaglio)
        Me.tablePagamenti = New PagamentiDataTable()
        MyBase.Tables.Add(Me.tablePagamenti)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DocDettaglio_1_0", New Global.System.Data.DataColumn() {Me.tableDocTestata.IDdocColumn}, New Global.System.Data.DataColumn() {Me.tableDocDettaglio.RifDocColumn})
        Me.tableDocDettaglio.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pagamenti_0_0", New Global.System.Data.DataColumn() {Me.tableDocTestata.IDdocColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.RifDocColumn})
        Me.tablePagamenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DocDettaglio_1_0 = New Global.System.Data.DataRelation("FK_DocDettaglio_1_0", New Global.System.Data.DataColumn() {Me.tableDocTestata.IDdocColumn}, New Global.System.Data.DataColumn() {Me.tableDocDettaglio.RifDocColumn}, false)
        Me.Relations.Add(Me.relationFK_DocDettaglio_1_0)
        Me.relationFK_Pagamenti_0_0 = New Global.System.Data.DataRelation("FK_Pagamenti_0_0", New Global.System.Data.DataColumn() {Me.tableDocTestata.IDdocColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.RifDocColumn}, false)
        Me.Relations.Add(Me.relationFK_Pagamenti_0_0)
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
    Partial Public Class DocTestataDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocTestataRow)
        
        Private columnIDdoc As Global.System.Data.DataColumn
        
        Private columnTipoDoc As Global.System.Data.DataColumn
        
        Private columnRifCliente As Global.System.Data.DataColumn
        
        Private columnNrDoc As Global.System.Data.DataColumn
        
        Private columnNrDocExt As Global.System.Data.DataColumn
        
        Private columnDataDoc As Global.System.Data.DataColumn
        
        Private columnAnnoDoc As Global.System.Data.DataColumn
        
        Private columnRifSede As Global.System.Data.DataColumn
        
        Private columnImpTotale As Global.System.Data.DataColumn
        
        Private columnNoteAgg As Global.System.Data.DataColumn
        
        Private columnRifBanca As Global.System.Data.DataColumn
        
        Private columnCpag1 As Global.System.Data.DataColumn
        
        Private columnCpag2 As Global.System.Data.DataColumn
        
        Private columnCpag3 As Global.System.Data.DataColumn
        
        Private columnDesPag As Global.System.Data.DataColumn
        
        Private columnCodPag As Global.System.Data.DataColumn
        
        Private columnRifNota As Global.System.Data.DataColumn
        
        Private columnDefinitivo As Global.System.Data.DataColumn
        
        Private columnTotPag As Global.System.Data.DataColumn
        
        Private columnTotRes As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DocTestata"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDdoc
            End Get
        End Property
        
        Public ReadOnly Property TipoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDoc
            End Get
        End Property
        
        Public ReadOnly Property RifClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifCliente
            End Get
        End Property
        
        Public ReadOnly Property NrDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrDoc
            End Get
        End Property
        
        Public ReadOnly Property NrDocExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrDocExt
            End Get
        End Property
        
        Public ReadOnly Property DataDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataDoc
            End Get
        End Property
        
        Public ReadOnly Property AnnoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoDoc
            End Get
        End Property
        
        Public ReadOnly Property RifSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifSede
            End Get
        End Property
        
        Public ReadOnly Property ImpTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTotale
            End Get
        End Property
        
        Public ReadOnly Property NoteAggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteAgg
            End Get
        End Property
        
        Public ReadOnly Property RifBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifBanca
            End Get
        End Property
        
        Public ReadOnly Property Cpag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpag1
            End Get
        End Property
        
        Public ReadOnly Property Cpag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpag2
            End Get
        End Property
        
        Public ReadOnly Property Cpag3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpag3
            End Get
        End Property
        
        Public ReadOnly Property DesPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPag
            End Get
        End Property
        
        Public ReadOnly Property CodPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPag
            End Get
        End Property
        
        Public ReadOnly Property RifNotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifNota
            End Get
        End Property
        
        Public ReadOnly Property DefinitivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinitivo
            End Get
        End Property
        
        Public ReadOnly Property TotPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotPag
            End Get
        End Property
        
        Public ReadOnly Property TotResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotRes
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocTestataRow
            Get
                Return CType(Me.Rows(index),DocTestataRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocTestataDataTable = CType(MyBase.Clone,DocTestataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocTestataDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDdoc = MyBase.Columns("IDdoc")
            Me.columnTipoDoc = MyBase.Columns("TipoDoc")
            Me.columnRifCliente = MyBase.Columns("RifCliente")
            Me.columnNrDoc = MyBase.Columns("NrDoc")
            Me.columnNrDocExt = MyBase.Columns("NrDocExt")
            Me.columnDataDoc = MyBase.Columns("DataDoc")
            Me.columnAnnoDoc = MyBase.Columns("AnnoDoc")
            Me.columnRifSede = MyBase.Columns("RifSede")
            Me.columnImpTotale = MyBase.Columns("ImpTotale")
            Me.columnNoteAgg = MyBase.Columns("NoteAgg")
            Me.columnRifBanca = MyBase.Columns("RifBanca")
            Me.columnCpag1 = MyBase.Columns("Cpag1")
            Me.columnCpag2 = MyBase.Columns("Cpag2")
            Me.columnCpag3 = MyBase.Columns("Cpag3")
            Me.columnDesPag = MyBase.Columns("DesPag")
            Me.columnCodPag = MyBase.Columns("CodPag")
            Me.columnRifNota = MyBase.Columns("RifNota")
            Me.columnDefinitivo = MyBase.Columns("Definitivo")
            Me.columnTotPag = MyBase.Columns("TotPag")
            Me.columnTotRes = MyBase.Columns("TotRes")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDdoc = New Global.System.Data.DataColumn("IDdoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDdoc)
            Me.columnTipoDoc = New Global.System.Data.DataColumn("TipoDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDoc)
            Me.columnRifCliente = New Global.System.Data.DataColumn("RifCliente", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifCliente)
            Me.columnNrDoc = New Global.System.Data.DataColumn("NrDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrDoc)
            Me.columnNrDocExt = New Global.System.Data.DataColumn("NrDocExt", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrDocExt)
            Me.columnDataDoc = New Global.System.Data.DataColumn("DataDoc", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDoc)
            Me.columnAnnoDoc = New Global.System.Data.DataColumn("AnnoDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoDoc)
            Me.columnRifSede = New Global.System.Data.DataColumn("RifSede", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifSede)
            Me.columnImpTotale = New Global.System.Data.DataColumn("ImpTotale", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTotale)
            Me.columnNoteAgg = New Global.System.Data.DataColumn("NoteAgg", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteAgg)
            Me.columnRifBanca = New Global.System.Data.DataColumn("RifBanca", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifBanca)
            Me.columnCpag1 = New Global.System.Data.DataColumn("Cpag1", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpag1)
            Me.columnCpag2 = New Global.System.Data.DataColumn("Cpag2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpag2)
            Me.columnCpag3 = New Global.System.Data.DataColumn("Cpag3", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpag3)
            Me.columnDesPag = New Global.System.Data.DataColumn("DesPag", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPag)
            Me.columnCodPag = New Global.System.Data.DataColumn("CodPag", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPag)
            Me.columnRifNota = New Global.System.Data.DataColumn("RifNota", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifNota)
            Me.columnDefinitivo = New Global.System.Data.DataColumn("Definitivo", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinitivo)
            Me.columnTotPag = New Global.System.Data.DataColumn("TotPag", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotPag)
            Me.columnTotRes = New Global.System.Data.DataColumn("TotRes", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotRes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDdoc}, true))
            Me.columnIDdoc.AutoIncrement = true
            Me.columnIDdoc.AutoIncrementSeed = -1
            Me.columnIDdoc.AutoIncrementStep = -1
            Me.columnIDdoc.AllowDBNull = false
            Me.columnIDdoc.Unique = true
            Me.columnNrDocExt.MaxLength = 15
            Me.columnCpag2.MaxLength = 2
            Me.columnCodPag.MaxLength = 4
            Me.columnDefinitivo.DefaultValue = false
            Me.columnTotPag.ReadOnly = true
            Me.columnTotRes.ReadOnly = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocTestataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocTestataRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocTestataRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class DocDettaglioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocDettaglioRow)
        
        Private columnIDdet As Global.System.Data.DataColumn
        
        Private columnRifDoc As Global.System.Data.DataColumn
        
        Private columnDescRiga As Global.System.Data.DataColumn
        
        Private columnRifUms As Global.System.Data.DataColumn
        
        Private columnQuant As Global.System.Data.DataColumn
        
        Private columnImpUn As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnInpNetto As Global.System.Data.DataColumn
        
        Private columnRifIva As Global.System.Data.DataColumn
        
        Private columnImpIva As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        Private columnTRiga As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DocDettaglio"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDdetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDdet
            End Get
        End Property
        
        Public ReadOnly Property RifDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifDoc
            End Get
        End Property
        
        Public ReadOnly Property DescRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescRiga
            End Get
        End Property
        
        Public ReadOnly Property RifUmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifUms
            End Get
        End Property
        
        Public ReadOnly Property QuantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuant
            End Get
        End Property
        
        Public ReadOnly Property ImpUnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpUn
            End Get
        End Property
        
        Public ReadOnly Property ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto
            End Get
        End Property
        
        Public ReadOnly Property InpNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInpNetto
            End Get
        End Property
        
        Public ReadOnly Property RifIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifIva
            End Get
        End Property
        
        Public ReadOnly Property ImpIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva
            End Get
        End Property
        
        Public ReadOnly Property TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale
            End Get
        End Property
        
        Public ReadOnly Property TRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRiga
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocDettaglioRow
            Get
                Return CType(Me.Rows(index),DocDettaglioRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocDettaglioDataTable = CType(MyBase.Clone,DocDettaglioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocDettaglioDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDdet = MyBase.Columns("IDdet")
            Me.columnRifDoc = MyBase.Columns("RifDoc")
            Me.columnDescRiga = MyBase.Columns("DescRiga")
            Me.columnRifUms = MyBase.Columns("RifUms")
            Me.columnQuant = MyBase.Columns("Quant")
            Me.columnImpUn = MyBase.Columns("ImpUn")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnInpNetto = MyBase.Columns("InpNetto")
            Me.columnRifIva = MyBase.Columns("RifIva")
            Me.columnImpIva = MyBase.Columns("ImpIva")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnTRiga = MyBase.Columns("TRiga")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDdet = New Global.System.Data.DataColumn("IDdet", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDdet)
            Me.columnRifDoc = New Global.System.Data.DataColumn("RifDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifDoc)
            Me.columnDescRiga = New Global.System.Data.DataColumn("DescRiga", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescRiga)
            Me.columnRifUms = New Global.System.Data.DataColumn("RifUms", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifUms)
            Me.columnQuant = New Global.System.Data.DataColumn("Quant", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuant)
            Me.columnImpUn = New Global.System.Data.DataColumn("ImpUn", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpUn)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnInpNetto = New Global.System.Data.DataColumn("InpNetto", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInpNetto)
            Me.columnRifIva = New Global.System.Data.DataColumn("RifIva", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifIva)
            Me.columnImpIva = New Global.System.Data.DataColumn("ImpIva", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnTRiga = New Global.System.Data.DataColumn("TRiga", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRiga)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDdet}, true))
            Me.columnIDdet.AutoIncrement = true
            Me.columnIDdet.AutoIncrementSeed = -1
            Me.columnIDdet.AutoIncrementStep = -1
            Me.columnIDdet.AllowDBNull = false
            Me.columnIDdet.Unique = true
            Me.columnTRiga.MaxLength = 2
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocDettaglioRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocDettaglioRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocDettaglioRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class PagamentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of PagamentiRow)
        
        Private columnIDpag As Global.System.Data.DataColumn
        
        Private columnRifDoc As Global.System.Data.DataColumn
        
        Private columnDataScad As Global.System.Data.DataColumn
        
        Private columnImporto As Global.System.Data.DataColumn
        
        Private columnFlgPagato As Global.System.Data.DataColumn
        
        Private columnImpPagato As Global.System.Data.DataColumn
        
        Private columnImpAccred As Global.System.Data.DataColumn
        
        Private columnImpResiduo As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Pagamenti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpag
            End Get
        End Property
        
        Public ReadOnly Property RifDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifDoc
            End Get
        End Property
        
        Public ReadOnly Property DataScadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataScad
            End Get
        End Property
        
        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
            End Get
        End Property
        
        Public ReadOnly Property FlgPagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgPagato
            End Get
        End Property
        
        Public ReadOnly Property ImpPagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPagato
            End Get
        End Property
        
        Public ReadOnly Property ImpAccredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAccred
            End Get
        End Property
        
        Public ReadOnly Property ImpResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpResiduo
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PagamentiRow
            Get
                Return CType(Me.Rows(index),PagamentiRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagamentiDataTable = CType(MyBase.Clone,PagamentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagamentiDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDpag = MyBase.Columns("IDpag")
            Me.columnRifDoc = MyBase.Columns("RifDoc")
            Me.columnDataScad = MyBase.Columns("DataScad")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnFlgPagato = MyBase.Columns("FlgPagato")
            Me.columnImpPagato = MyBase.Columns("ImpPagato")
            Me.columnImpAccred = MyBase.Columns("ImpAccred")
            Me.columnImpResiduo = MyBase.Columns("ImpResiduo")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDpag = New Global.System.Data.DataColumn("IDpag", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDpag)
            Me.columnRifDoc = New Global.System.Data.DataColumn("RifDoc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifDoc)
            Me.columnDataScad = New Global.System.Data.DataColumn("DataScad", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataScad)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnFlgPagato = New Global.System.Data.DataColumn("FlgPagato", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlgPagato)
            Me.columnImpPagato = New Global.System.Data.DataColumn("ImpPagato", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPagato)
            Me.columnImpAccred = New Global.System.Data.DataColumn("ImpAccred", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAccred)
            Me.columnImpResiduo = New Global.System.Data.DataColumn("ImpResiduo", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpResiduo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDpag}, true))
            Me.columnIDpag.AutoIncrement = true
            Me.columnIDpag.AutoIncrementSeed = -1
            Me.columnIDpag.AutoIncrementStep = -1
            Me.columnIDpag.AllowDBNull = false
            Me.columnIDpag.Unique = true
            Me.columnFlgPagato.DefaultValue = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PagamentiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PagamentiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PagamentiRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
