Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ClientiDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class ClientiDS
    Inherits Global.System.Data.DataSet
    
    Private tableClienti As ClientiDataTable
    
    Private tableContattiCli As ContattiCliDataTable
    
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
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContattiCli() As ContattiCliDataTable
        Get
            Return Me.tableContattiCli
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
        Dim cln As ClientiDS = CType(MyBase.Clone,ClientiDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableContattiCli = CType(MyBase.Tables("ContattiCli"),ContattiCliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContattiCli) Is Nothing) Then
                Me.tableContattiCli.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ClientiDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ClientiDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClienti = New ClientiDataTable()
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableContattiCli = New ContattiCliDataTable()
        MyBase.Tables.Add(Me.tableContattiCli)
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
    Partial Public Class ClientiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientiRow)
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnTitolo As Global.System.Data.DataColumn
        
        Private columnDescr1 As Global.System.Data.DataColumn
        
        Private columnDescr2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnRifComune As Global.System.Data.DataColumn
        
        Private columnCAPcli As Global.System.Data.DataColumn
        
        Private columnPROVcli As Global.System.Data.DataColumn
        
        Private columnComuneEstero As Global.System.Data.DataColumn
        
        Private columnRifNazione As Global.System.Data.DataColumn
        
        Private columnCodFis As Global.System.Data.DataColumn
        
        Private columnPIVA As Global.System.Data.DataColumn
        
        Private columnRifTipo As Global.System.Data.DataColumn
        
        Private columnTel1 As Global.System.Data.DataColumn
        
        Private columnTel2 As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnNoteCli As Global.System.Data.DataColumn
        
        Private columnBancaClie As Global.System.Data.DataColumn
        
        Private columnIBANclie As Global.System.Data.DataColumn
        
        Private columnComuneBancaClie As Global.System.Data.DataColumn
        
        Private columnIndirBancaClie As Global.System.Data.DataColumn
        
        Private columnCABclie As Global.System.Data.DataColumn
        
        Private columnABIClie As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnBirthDate As Global.System.Data.DataColumn
        
        Private columnLuogoNasc As Global.System.Data.DataColumn
        
        Private columnComuneNasc As Global.System.Data.DataColumn
        
        Private columnStatoEstNasc As Global.System.Data.DataColumn
        
        Private columnNominativo As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Clienti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property
        
        Public ReadOnly Property TitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitolo
            End Get
        End Property
        
        Public ReadOnly Property Descr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr1
            End Get
        End Property
        
        Public ReadOnly Property Descr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr2
            End Get
        End Property
        
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        Public ReadOnly Property RifComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifComune
            End Get
        End Property
        
        Public ReadOnly Property CAPcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPcli
            End Get
        End Property
        
        Public ReadOnly Property PROVcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROVcli
            End Get
        End Property
        
        Public ReadOnly Property ComuneEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneEstero
            End Get
        End Property
        
        Public ReadOnly Property RifNazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifNazione
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFis
            End Get
        End Property
        
        Public ReadOnly Property PIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIVA
            End Get
        End Property
        
        Public ReadOnly Property RifTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifTipo
            End Get
        End Property
        
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property
        
        Public ReadOnly Property Tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel2
            End Get
        End Property
        
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        Public ReadOnly Property NoteCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteCli
            End Get
        End Property
        
        Public ReadOnly Property BancaClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaClie
            End Get
        End Property
        
        Public ReadOnly Property IBANclieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBANclie
            End Get
        End Property
        
        Public ReadOnly Property ComuneBancaClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneBancaClie
            End Get
        End Property
        
        Public ReadOnly Property IndirBancaClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirBancaClie
            End Get
        End Property
        
        Public ReadOnly Property CABclieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCABclie
            End Get
        End Property
        
        Public ReadOnly Property ABIClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABIClie
            End Get
        End Property
        
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDate
            End Get
        End Property
        
        Public ReadOnly Property LuogoNascColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLuogoNasc
            End Get
        End Property
        
        Public ReadOnly Property ComuneNascColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneNasc
            End Get
        End Property
        
        Public ReadOnly Property StatoEstNascColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoEstNasc
            End Get
        End Property
        
        Public ReadOnly Property NominativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNominativo
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientiRow
            Get
                Return CType(Me.Rows(index),ClientiRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientiDataTable = CType(MyBase.Clone,ClientiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientiDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnTitolo = MyBase.Columns("Titolo")
            Me.columnDescr1 = MyBase.Columns("Descr1")
            Me.columnDescr2 = MyBase.Columns("Descr2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnRifComune = MyBase.Columns("RifComune")
            Me.columnCAPcli = MyBase.Columns("CAPcli")
            Me.columnPROVcli = MyBase.Columns("PROVcli")
            Me.columnComuneEstero = MyBase.Columns("ComuneEstero")
            Me.columnRifNazione = MyBase.Columns("RifNazione")
            Me.columnCodFis = MyBase.Columns("CodFis")
            Me.columnPIVA = MyBase.Columns("PIVA")
            Me.columnRifTipo = MyBase.Columns("RifTipo")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnNoteCli = MyBase.Columns("NoteCli")
            Me.columnBancaClie = MyBase.Columns("BancaClie")
            Me.columnIBANclie = MyBase.Columns("IBANclie")
            Me.columnComuneBancaClie = MyBase.Columns("ComuneBancaClie")
            Me.columnIndirBancaClie = MyBase.Columns("IndirBancaClie")
            Me.columnCABclie = MyBase.Columns("CABclie")
            Me.columnABIClie = MyBase.Columns("ABIClie")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnLuogoNasc = MyBase.Columns("LuogoNasc")
            Me.columnComuneNasc = MyBase.Columns("ComuneNasc")
            Me.columnStatoEstNasc = MyBase.Columns("StatoEstNasc")
            Me.columnNominativo = MyBase.Columns("Nominativo")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnTitolo = New Global.System.Data.DataColumn("Titolo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitolo)
            Me.columnDescr1 = New Global.System.Data.DataColumn("Descr1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr1)
            Me.columnDescr2 = New Global.System.Data.DataColumn("Descr2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnRifComune = New Global.System.Data.DataColumn("RifComune", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifComune)
            Me.columnCAPcli = New Global.System.Data.DataColumn("CAPcli", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPcli)
            Me.columnPROVcli = New Global.System.Data.DataColumn("PROVcli", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVcli)
            Me.columnComuneEstero = New Global.System.Data.DataColumn("ComuneEstero", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneEstero)
            Me.columnRifNazione = New Global.System.Data.DataColumn("RifNazione", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifNazione)
            Me.columnCodFis = New Global.System.Data.DataColumn("CodFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFis)
            Me.columnPIVA = New Global.System.Data.DataColumn("PIVA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIVA)
            Me.columnRifTipo = New Global.System.Data.DataColumn("RifTipo", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifTipo)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnNoteCli = New Global.System.Data.DataColumn("NoteCli", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteCli)
            Me.columnBancaClie = New Global.System.Data.DataColumn("BancaClie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaClie)
            Me.columnIBANclie = New Global.System.Data.DataColumn("IBANclie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBANclie)
            Me.columnComuneBancaClie = New Global.System.Data.DataColumn("ComuneBancaClie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneBancaClie)
            Me.columnIndirBancaClie = New Global.System.Data.DataColumn("IndirBancaClie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirBancaClie)
            Me.columnCABclie = New Global.System.Data.DataColumn("CABclie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCABclie)
            Me.columnABIClie = New Global.System.Data.DataColumn("ABIClie", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIClie)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnLuogoNasc = New Global.System.Data.DataColumn("LuogoNasc", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuogoNasc)
            Me.columnComuneNasc = New Global.System.Data.DataColumn("ComuneNasc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneNasc)
            Me.columnStatoEstNasc = New Global.System.Data.DataColumn("StatoEstNasc", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEstNasc)
            Me.columnNominativo = New Global.System.Data.DataColumn("Nominativo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCliente}, true))
            Me.columnIDCliente.AutoIncrement = true
            Me.columnIDCliente.AutoIncrementSeed = -1
            Me.columnIDCliente.AutoIncrementStep = -1
            Me.columnIDCliente.AllowDBNull = false
            Me.columnIDCliente.Unique = true
            Me.columnTitolo.MaxLength = 10
            Me.columnDescr1.MaxLength = 40
            Me.columnDescr2.MaxLength = 40
            Me.columnIndirizzo.MaxLength = 50
            Me.columnRifComune.MaxLength = 50
            Me.columnCAPcli.MaxLength = 5
            Me.columnPROVcli.MaxLength = 2
            Me.columnComuneEstero.MaxLength = 50
            Me.columnCodFis.MaxLength = 16
            Me.columnPIVA.MaxLength = 11
            Me.columnRifTipo.DefaultValue = false
            Me.columnTel1.MaxLength = 15
            Me.columnTel2.MaxLength = 15
            Me.columnCell.MaxLength = 15
            Me.columnFax.MaxLength = 15
            Me.columnEmail.MaxLength = 50
            Me.columnWeb.MaxLength = 50
            Me.columnBancaClie.MaxLength = 50
            Me.columnIBANclie.MaxLength = 27
            Me.columnComuneBancaClie.MaxLength = 50
            Me.columnIndirBancaClie.MaxLength = 50
            Me.columnCABclie.MaxLength = 5
            Me.columnABIClie.MaxLength = 5
            Me.columnSex.MaxLength = 1
            Me.columnComuneNasc.MaxLength = 50
            Me.columnNominativo.ReadOnly = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class ContattiCliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContattiCliRow)
        
        Private columnIDref As Global.System.Data.DataColumn
        
        Private columnNomRef As Global.System.Data.DataColumn
        
        Private columnTelRef As Global.System.Data.DataColumn
        
        Private columnCellRef As Global.System.Data.DataColumn
        
        Private columnRifCli As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ContattiCli"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDref
            End Get
        End Property
        
        Public ReadOnly Property NomRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomRef
            End Get
        End Property
        
        Public ReadOnly Property TelRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelRef
            End Get
        End Property
        
        Public ReadOnly Property CellRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellRef
            End Get
        End Property
        
        Public ReadOnly Property RifCliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifCli
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContattiCliRow
            Get
                Return CType(Me.Rows(index),ContattiCliRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContattiCliDataTable = CType(MyBase.Clone,ContattiCliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContattiCliDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDref = MyBase.Columns("IDref")
            Me.columnNomRef = MyBase.Columns("NomRef")
            Me.columnTelRef = MyBase.Columns("TelRef")
            Me.columnCellRef = MyBase.Columns("CellRef")
            Me.columnRifCli = MyBase.Columns("RifCli")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDref = New Global.System.Data.DataColumn("IDref", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDref)
            Me.columnNomRef = New Global.System.Data.DataColumn("NomRef", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomRef)
            Me.columnTelRef = New Global.System.Data.DataColumn("TelRef", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelRef)
            Me.columnCellRef = New Global.System.Data.DataColumn("CellRef", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellRef)
            Me.columnRifCli = New Global.System.Data.DataColumn("RifCli", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifCli)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDref}, true))
            Me.columnIDref.AutoIncrement = true
            Me.columnIDref.AutoIncrementSeed = -1
            Me.columnIDref.AutoIncrementStep = -1
            Me.columnIDref.AllowDBNull = false
            Me.columnIDref.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContattiCliRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContattiCliRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ContattiCliRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
