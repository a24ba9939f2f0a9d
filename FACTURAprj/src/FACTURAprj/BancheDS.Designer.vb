Option Strict Off
Option Explicit On

Namespace FACTURAprj

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BancheDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Partial Public Class BancheDS
    Inherits Global.System.Data.DataSet
    
    Private tableBanche As BancheDataTable
    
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
    Public ReadOnly Property Banche() As BancheDataTable
        Get
            Return Me.tableBanche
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
        Dim cln As BancheDS = CType(MyBase.Clone,BancheDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBanche = CType(MyBase.Tables("Banche"),BancheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanche) Is Nothing) Then
                Me.tableBanche.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "BancheDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BancheDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBanche = New BancheDataTable()
        MyBase.Tables.Add(Me.tableBanche)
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
    Partial Public Class BancheDataTable
        Inherits Global.System.Data.TypedTableBase(Of BancheRow)
        
        Private columnIDbanca As Global.System.Data.DataColumn
        
        Private columnCodABI As Global.System.Data.DataColumn
        
        Private columnCodCAB As Global.System.Data.DataColumn
        
        Private columnDesBanca As Global.System.Data.DataColumn
        
        Private columnIndirBanca As Global.System.Data.DataColumn
        
        Private columnComuneBanca As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnImpEntrate As Global.System.Data.DataColumn
        
        Private columnImpUscite As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Banche"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDbancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDbanca
            End Get
        End Property
        
        Public ReadOnly Property CodABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodABI
            End Get
        End Property
        
        Public ReadOnly Property CodCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCAB
            End Get
        End Property
        
        Public ReadOnly Property DesBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesBanca
            End Get
        End Property
        
        Public ReadOnly Property IndirBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirBanca
            End Get
        End Property
        
        Public ReadOnly Property ComuneBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneBanca
            End Get
        End Property
        
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property
        
        Public ReadOnly Property ImpEntrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpEntrate
            End Get
        End Property
        
        Public ReadOnly Property ImpUsciteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpUscite
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancheRow
            Get
                Return CType(Me.Rows(index),BancheRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancheDataTable = CType(MyBase.Clone,BancheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancheDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIDbanca = MyBase.Columns("IDbanca")
            Me.columnCodABI = MyBase.Columns("CodABI")
            Me.columnCodCAB = MyBase.Columns("CodCAB")
            Me.columnDesBanca = MyBase.Columns("DesBanca")
            Me.columnIndirBanca = MyBase.Columns("IndirBanca")
            Me.columnComuneBanca = MyBase.Columns("ComuneBanca")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnImpEntrate = MyBase.Columns("ImpEntrate")
            Me.columnImpUscite = MyBase.Columns("ImpUscite")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDbanca = New Global.System.Data.DataColumn("IDbanca", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDbanca)
            Me.columnCodABI = New Global.System.Data.DataColumn("CodABI", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodABI)
            Me.columnCodCAB = New Global.System.Data.DataColumn("CodCAB", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCAB)
            Me.columnDesBanca = New Global.System.Data.DataColumn("DesBanca", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesBanca)
            Me.columnIndirBanca = New Global.System.Data.DataColumn("IndirBanca", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirBanca)
            Me.columnComuneBanca = New Global.System.Data.DataColumn("ComuneBanca", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneBanca)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnImpEntrate = New Global.System.Data.DataColumn("ImpEntrate", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpEntrate)
            Me.columnImpUscite = New Global.System.Data.DataColumn("ImpUscite", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpUscite)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDbanca}, true))
            Me.columnIDbanca.AutoIncrement = true
            Me.columnIDbanca.AutoIncrementSeed = -1
            Me.columnIDbanca.AutoIncrementStep = -1
            Me.columnIDbanca.AllowDBNull = false
            Me.columnIDbanca.Unique = true
            Me.columnCodABI.MaxLength = 5
            Me.columnCodCAB.MaxLength = 5
            Me.columnDesBanca.AllowDBNull = false
            Me.columnDesBanca.MaxLength = 50
            Me.columnIndirBanca.MaxLength = 50
            Me.columnComuneBanca.MaxLength = 50
            Me.columnIBAN.MaxLength = 27
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancheRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancheRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BancheRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
