Namespace FACTURAprj
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AnagDittaDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AnagDittaDS
    Inherits Global.System.Data.DataSet
    
    Private tableAnagDitta As AnagDittaDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AnagDitta")) Is Nothing) Then
                MyBase.Tables.Add(New AnagDittaDataTable(ds.Tables("AnagDitta")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnagDitta() As AnagDittaDataTable
        Get
            Return Me.tableAnagDitta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AnagDittaDS = CType(MyBase.Clone,AnagDittaDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("AnagDitta")) Is Nothing) Then
                MyBase.Tables.Add(New AnagDittaDataTable(ds.Tables("AnagDitta")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnagDitta = CType(MyBase.Tables("AnagDitta"),AnagDittaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagDitta) Is Nothing) Then
                Me.tableAnagDitta.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AnagDittaDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AnagDittaDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnagDitta = New AnagDittaDataTable
        MyBase.Tables.Add(Me.tableAnagDitta)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagDitta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AnagDittaDS = New AnagDittaDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnagDittaRowChangeEventHandler(ByVal sender As Object, ByVal e As AnagDittaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AnagDittaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagDittaRow)
        
        Private columnIDaz As Global.System.Data.DataColumn
        
        Private columnTipoAz As Global.System.Data.DataColumn
        
        Private columnDescrAz1 As Global.System.Data.DataColumn
        
        Private columnDescrAz2 As Global.System.Data.DataColumn
        
        Private columnIndirizzoAz As Global.System.Data.DataColumn
        
        Private columnComuneAz As Global.System.Data.DataColumn
        
        Private columnCAPAz As Global.System.Data.DataColumn
        
        Private columnProvAz As Global.System.Data.DataColumn
        
        Private columnCodFisAz As Global.System.Data.DataColumn
        
        Private columnPivaAz As Global.System.Data.DataColumn
        
        Private columnTel1Az As Global.System.Data.DataColumn
        
        Private columnTel2Az As Global.System.Data.DataColumn
        
        Private columnFaxAz As Global.System.Data.DataColumn
        
        Private columnEmailAz As Global.System.Data.DataColumn
        
        Private columnWebAz As Global.System.Data.DataColumn
        
        Private columnCassaPrev As Global.System.Data.DataColumn
        
        Private columnCassaPrevPC As Global.System.Data.DataColumn
        
        Private columnIvaCassaPrev As Global.System.Data.DataColumn
        
        Private columnAliqCassaPrev As Global.System.Data.DataColumn
        
        Private columnDescrCassaPrev As Global.System.Data.DataColumn
        
        Private columnContribInps As Global.System.Data.DataColumn
        
        Private columnRivInpsPC As Global.System.Data.DataColumn
        
        Private columnIvaRivInps As Global.System.Data.DataColumn
        
        Private columnAliqRivInps As Global.System.Data.DataColumn
        
        Private columnDescrRivInps As Global.System.Data.DataColumn
        
        Private columnRitAcconto As Global.System.Data.DataColumn
        
        Private columnRitAccPC As Global.System.Data.DataColumn
        
        Private columnImponRitAccPC As Global.System.Data.DataColumn
        
        Private columnDescrRitAcc As Global.System.Data.DataColumn
        
        Private columnImpPrevSoggettoRA As Global.System.Data.DataColumn
        
        Private columnEnasarco As Global.System.Data.DataColumn
        
        Private columnRitEnasarcoPC As Global.System.Data.DataColumn
        
        Private columnDescrEnasarco As Global.System.Data.DataColumn
        
        Private columnRegimeMinimi As Global.System.Data.DataColumn
        
        Private columnDesRegimeMin As Global.System.Data.DataColumn
        
        Private columnMarcaBollo As Global.System.Data.DataColumn
        
        Private columnMarcaBolloImp As Global.System.Data.DataColumn
        
        Private columnImpMinMarca As Global.System.Data.DataColumn
        
        Private columnDesMarca As Global.System.Data.DataColumn
        
        Private columnLogoAz As Global.System.Data.DataColumn
        
        Private columnLogoPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnagDitta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrAz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrAz1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrAz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrAz2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndirizzoAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzoAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComuneAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAPAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodFisAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFisAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PivaAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPivaAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tel1AzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1Az
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tel2AzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel2Az
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CassaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCassaPrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CassaPrevPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCassaPrevPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IvaCassaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaCassaPrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AliqCassaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliqCassaPrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrCassaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrCassaPrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContribInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContribInps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RivInpsPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRivInpsPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IvaRivInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaRivInps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AliqRivInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliqRivInps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrRivInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrRivInps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitAccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitAcconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitAccPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitAccPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImponRitAccPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponRitAccPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrRitAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrRitAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpPrevSoggettoRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPrevSoggettoRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnasarcoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnasarco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitEnasarcoPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitEnasarcoPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrEnasarcoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrEnasarco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegimeMinimiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimeMinimi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesRegimeMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesRegimeMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarcaBolloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaBollo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarcaBolloImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaBolloImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpMinMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMinMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoAzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoAz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnagDittaRow
            Get
                Return CType(Me.Rows(index),AnagDittaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagDittaRowChanging As AnagDittaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagDittaRowChanged As AnagDittaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagDittaRowDeleting As AnagDittaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagDittaRowDeleted As AnagDittaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnagDittaRow(ByVal row As AnagDittaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagDittaRow( _
                    ByVal TipoAz As Short,  _
                    ByVal DescrAz1 As String,  _
                    ByVal DescrAz2 As String,  _
                    ByVal IndirizzoAz As String,  _
                    ByVal ComuneAz As String,  _
                    ByVal CAPAz As String,  _
                    ByVal ProvAz As String,  _
                    ByVal CodFisAz As String,  _
                    ByVal PivaAz As String,  _
                    ByVal Tel1Az As String,  _
                    ByVal Tel2Az As String,  _
                    ByVal FaxAz As String,  _
                    ByVal EmailAz As String,  _
                    ByVal WebAz As String,  _
                    ByVal CassaPrev As Boolean,  _
                    ByVal CassaPrevPC As Double,  _
                    ByVal IvaCassaPrev As Long,  _
                    ByVal AliqCassaPrev As Long,  _
                    ByVal DescrCassaPrev As String,  _
                    ByVal ContribInps As Boolean,  _
                    ByVal RivInpsPC As Double,  _
                    ByVal IvaRivInps As Long,  _
                    ByVal AliqRivInps As Long,  _
                    ByVal DescrRivInps As String,  _
                    ByVal RitAcconto As Boolean,  _
                    ByVal RitAccPC As Double,  _
                    ByVal ImponRitAccPC As Double,  _
                    ByVal DescrRitAcc As String,  _
                    ByVal ImpPrevSoggettoRA As Boolean,  _
                    ByVal Enasarco As Boolean,  _
                    ByVal RitEnasarcoPC As Double,  _
                    ByVal DescrEnasarco As String,  _
                    ByVal RegimeMinimi As Boolean,  _
                    ByVal DesRegimeMin As String,  _
                    ByVal MarcaBollo As Boolean,  _
                    ByVal MarcaBolloImp As Decimal,  _
                    ByVal ImpMinMarca As Decimal,  _
                    ByVal DesMarca As String,  _
                    ByVal LogoAz() As Byte,  _
                    ByVal LogoPath As String) As AnagDittaRow
            Dim rowAnagDittaRow As AnagDittaRow = CType(Me.NewRow,AnagDittaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoAz, DescrAz1, DescrAz2, IndirizzoAz, ComuneAz, CAPAz, ProvAz, CodFisAz, PivaAz, Tel1Az, Tel2Az, FaxAz, EmailAz, WebAz, CassaPrev, CassaPrevPC, IvaCassaPrev, AliqCassaPrev, DescrCassaPrev, ContribInps, RivInpsPC, IvaRivInps, AliqRivInps, DescrRivInps, RitAcconto, RitAccPC, ImponRitAccPC, DescrRitAcc, ImpPrevSoggettoRA, Enasarco, RitEnasarcoPC, DescrEnasarco, RegimeMinimi, DesRegimeMin, MarcaBollo, MarcaBolloImp, ImpMinMarca, DesMarca, LogoAz, LogoPath}
            rowAnagDittaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagDittaRow)
            Return rowAnagDittaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDaz(ByVal IDaz As Long) As AnagDittaRow
            Return CType(Me.Rows.Find(New Object() {IDaz}),AnagDittaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagDittaDataTable = CType(MyBase.Clone,AnagDittaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagDittaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDaz = MyBase.Columns("IDaz")
            Me.columnTipoAz = MyBase.Columns("TipoAz")
            Me.columnDescrAz1 = MyBase.Columns("DescrAz1")
            Me.columnDescrAz2 = MyBase.Columns("DescrAz2")
            Me.columnIndirizzoAz = MyBase.Columns("IndirizzoAz")
            Me.columnComuneAz = MyBase.Columns("ComuneAz")
            Me.columnCAPAz = MyBase.Columns("CAPAz")
            Me.columnProvAz = MyBase.Columns("ProvAz")
            Me.columnCodFisAz = MyBase.Columns("CodFisAz")
            Me.columnPivaAz = MyBase.Columns("PivaAz")
            Me.columnTel1Az = MyBase.Columns("Tel1Az")
            Me.columnTel2Az = MyBase.Columns("Tel2Az")
            Me.columnFaxAz = MyBase.Columns("FaxAz")
            Me.columnEmailAz = MyBase.Columns("EmailAz")
            Me.columnWebAz = MyBase.Columns("WebAz")
            Me.columnCassaPrev = MyBase.Columns("CassaPrev")
            Me.columnCassaPrevPC = MyBase.Columns("CassaPrevPC")
            Me.columnIvaCassaPrev = MyBase.Columns("IvaCassaPrev")
            Me.columnAliqCassaPrev = MyBase.Columns("AliqCassaPrev")
            Me.columnDescrCassaPrev = MyBase.Columns("DescrCassaPrev")
            Me.columnContribInps = MyBase.Columns("ContribInps")
            Me.columnRivInpsPC = MyBase.Columns("RivInpsPC")
            Me.columnIvaRivInps = MyBase.Columns("IvaRivInps")
            Me.columnAliqRivInps = MyBase.Columns("AliqRivInps")
            Me.columnDescrRivInps = MyBase.Columns("DescrRivInps")
            Me.columnRitAcconto = MyBase.Columns("RitAcconto")
            Me.columnRitAccPC = MyBase.Columns("RitAccPC")
            Me.columnImponRitAccPC = MyBase.Columns("ImponRitAccPC")
            Me.columnDescrRitAcc = MyBase.Columns("DescrRitAcc")
            Me.columnImpPrevSoggettoRA = MyBase.Columns("ImpPrevSoggettoRA")
            Me.columnEnasarco = MyBase.Columns("Enasarco")
            Me.columnRitEnasarcoPC = MyBase.Columns("RitEnasarcoPC")
            Me.columnDescrEnasarco = MyBase.Columns("DescrEnasarco")
            Me.columnRegimeMinimi = MyBase.Columns("RegimeMinimi")
            Me.columnDesRegimeMin = MyBase.Columns("DesRegimeMin")
            Me.columnMarcaBollo = MyBase.Columns("MarcaBollo")
            Me.columnMarcaBolloImp = MyBase.Columns("MarcaBolloImp")
            Me.columnImpMinMarca = MyBase.Columns("ImpMinMarca")
            Me.columnDesMarca = MyBase.Columns("DesMarca")
            Me.columnLogoAz = MyBase.Columns("LogoAz")
            Me.columnLogoPath = MyBase.Columns("LogoPath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDaz = New Global.System.Data.DataColumn("IDaz", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDaz)
            Me.columnTipoAz = New Global.System.Data.DataColumn("TipoAz", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAz)
            Me.columnDescrAz1 = New Global.System.Data.DataColumn("DescrAz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrAz1)
            Me.columnDescrAz2 = New Global.System.Data.DataColumn("DescrAz2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrAz2)
            Me.columnIndirizzoAz = New Global.System.Data.DataColumn("IndirizzoAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoAz)
            Me.columnComuneAz = New Global.System.Data.DataColumn("ComuneAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneAz)
            Me.columnCAPAz = New Global.System.Data.DataColumn("CAPAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPAz)
            Me.columnProvAz = New Global.System.Data.DataColumn("ProvAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvAz)
            Me.columnCodFisAz = New Global.System.Data.DataColumn("CodFisAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFisAz)
            Me.columnPivaAz = New Global.System.Data.DataColumn("PivaAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPivaAz)
            Me.columnTel1Az = New Global.System.Data.DataColumn("Tel1Az", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1Az)
            Me.columnTel2Az = New Global.System.Data.DataColumn("Tel2Az", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2Az)
            Me.columnFaxAz = New Global.System.Data.DataColumn("FaxAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxAz)
            Me.columnEmailAz = New Global.System.Data.DataColumn("EmailAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAz)
            Me.columnWebAz = New Global.System.Data.DataColumn("WebAz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebAz)
            Me.columnCassaPrev = New Global.System.Data.DataColumn("CassaPrev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassaPrev)
            Me.columnCassaPrevPC = New Global.System.Data.DataColumn("CassaPrevPC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassaPrevPC)
            Me.columnIvaCassaPrev = New Global.System.Data.DataColumn("IvaCassaPrev", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaCassaPrev)
            Me.columnAliqCassaPrev = New Global.System.Data.DataColumn("AliqCassaPrev", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliqCassaPrev)
            Me.columnDescrCassaPrev = New Global.System.Data.DataColumn("DescrCassaPrev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrCassaPrev)
            Me.columnContribInps = New Global.System.Data.DataColumn("ContribInps", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContribInps)
            Me.columnRivInpsPC = New Global.System.Data.DataColumn("RivInpsPC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRivInpsPC)
            Me.columnIvaRivInps = New Global.System.Data.DataColumn("IvaRivInps", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaRivInps)
            Me.columnAliqRivInps = New Global.System.Data.DataColumn("AliqRivInps", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliqRivInps)
            Me.columnDescrRivInps = New Global.System.Data.DataColumn("DescrRivInps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrRivInps)
            Me.columnRitAcconto = New Global.System.Data.DataColumn("RitAcconto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitAcconto)
            Me.columnRitAccPC = New Global.System.Data.DataColumn("RitAccPC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitAccPC)
            Me.columnImponRitAccPC = New Global.System.Data.DataColumn("ImponRitAccPC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponRitAccPC)
            Me.columnDescrRitAcc = New Global.System.Data.DataColumn("DescrRitAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrRitAcc)
            Me.columnImpPrevSoggettoRA = New Global.System.Data.DataColumn("ImpPrevSoggettoRA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPrevSoggettoRA)
            Me.columnEnasarco = New Global.System.Data.DataColumn("Enasarco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnasarco)
            Me.columnRitEnasarcoPC = New Global.System.Data.DataColumn("RitEnasarcoPC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitEnasarcoPC)
            Me.columnDescrEnasarco = New Global.System.Data.DataColumn("DescrEnasarco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrEnasarco)
            Me.columnRegimeMinimi = New Global.System.Data.DataColumn("RegimeMinimi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimeMinimi)
            Me.columnDesRegimeMin = New Global.System.Data.DataColumn("DesRegimeMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesRegimeMin)
            Me.columnMarcaBollo = New Global.System.Data.DataColumn("MarcaBollo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaBollo)
            Me.columnMarcaBolloImp = New Global.System.Data.DataColumn("MarcaBolloImp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaBolloImp)
            Me.columnImpMinMarca = New Global.System.Data.DataColumn("ImpMinMarca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMinMarca)
            Me.columnDesMarca = New Global.System.Data.DataColumn("DesMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesMarca)
            Me.columnLogoAz = New Global.System.Data.DataColumn("LogoAz", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoAz)
            Me.columnLogoPath = New Global.System.Data.DataColumn("LogoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoPath)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDaz}, true))
            Me.columnIDaz.AutoIncrement = true
            Me.columnIDaz.AutoIncrementSeed = -1
            Me.columnIDaz.AutoIncrementStep = -1
            Me.columnIDaz.AllowDBNull = false
            Me.columnIDaz.Unique = true
            Me.columnDescrAz1.MaxLength = 40
            Me.columnDescrAz2.MaxLength = 40
            Me.columnIndirizzoAz.MaxLength = 50
            Me.columnComuneAz.MaxLength = 50
            Me.columnCAPAz.MaxLength = 5
            Me.columnProvAz.MaxLength = 2
            Me.columnCodFisAz.MaxLength = 16
            Me.columnPivaAz.MaxLength = 11
            Me.columnTel1Az.MaxLength = 15
            Me.columnTel2Az.MaxLength = 15
            Me.columnFaxAz.MaxLength = 15
            Me.columnEmailAz.MaxLength = 50
            Me.columnWebAz.MaxLength = 50
            Me.columnCassaPrev.DefaultValue = CType(false,Boolean)
            Me.columnCassaPrevPC.DefaultValue = CType(0,Double)
            Me.columnIvaCassaPrev.DefaultValue = CType(0,Long)
            Me.columnAliqCassaPrev.DefaultValue = CType(0,Long)
            Me.columnDescrCassaPrev.MaxLength = 50
            Me.columnContribInps.DefaultValue = CType(false,Boolean)
            Me.columnRivInpsPC.DefaultValue = CType(0,Double)
            Me.columnIvaRivInps.DefaultValue = CType(0,Long)
            Me.columnAliqRivInps.DefaultValue = CType(0,Long)
            Me.columnDescrRivInps.MaxLength = 50
            Me.columnRitAcconto.DefaultValue = CType(false,Boolean)
            Me.columnRitAccPC.DefaultValue = CType(0,Double)
            Me.columnImponRitAccPC.DefaultValue = CType(0,Double)
            Me.columnDescrRitAcc.MaxLength = 50
            Me.columnImpPrevSoggettoRA.DefaultValue = CType(false,Boolean)
            Me.columnEnasarco.DefaultValue = CType(false,Boolean)
            Me.columnRitEnasarcoPC.DefaultValue = CType(0,Double)
            Me.columnDescrEnasarco.MaxLength = 50
            Me.columnRegimeMinimi.DefaultValue = CType(false,Boolean)
            Me.columnDesRegimeMin.MaxLength = 2147483647
            Me.columnMarcaBollo.DefaultValue = CType(false,Boolean)
            Me.columnImpMinMarca.DefaultValue = CType(0,Decimal)
            Me.columnDesMarca.MaxLength = 50
            Me.columnLogoPath.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnagDittaRow() As AnagDittaRow
            Return CType(Me.NewRow,AnagDittaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagDittaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagDittaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnagDittaRowChanged(Me, New AnagDittaRowChangeEvent(CType(e.Row,AnagDittaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnagDittaRowChanging(Me, New AnagDittaRowChangeEvent(CType(e.Row,AnagDittaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnagDittaRowDeleted(Me, New AnagDittaRowChangeEvent(CType(e.Row,AnagDittaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnagDittaRowDeleting(Me, New AnagDittaRowChangeEvent(CType(e.Row,AnagDittaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnagDittaRow(ByVal row As AnagDittaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AnagDittaDS = New AnagDittaDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AnagDittaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AnagDittaRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnagDitta As AnagDittaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnagDitta = CType(Me.Table,AnagDittaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDaz() As Long
            Get
                Return CType(Me(Me.tableAnagDitta.IDazColumn),Long)
            End Get
            Set
                Me(Me.tableAnagDitta.IDazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoAz() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.TipoAzColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.TipoAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrAz1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrAz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrAz1' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrAz1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrAz2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrAz2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrAz2' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrAz2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.IndirizzoAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.IndirizzoAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComuneAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ComuneAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ComuneAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ComuneAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAPAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.CAPAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAPAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.CAPAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ProvAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ProvAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodFisAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.CodFisAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodFisAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.CodFisAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PivaAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.PivaAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PivaAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.PivaAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel1Az() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.Tel1AzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel1Az' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.Tel1AzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel2Az() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.Tel2AzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel2Az' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.Tel2AzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.FaxAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FaxAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.FaxAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.EmailAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmailAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.EmailAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WebAz() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.WebAzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WebAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.WebAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CassaPrev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.CassaPrevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CassaPrev' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.CassaPrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CassaPrevPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.CassaPrevPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CassaPrevPC' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.CassaPrevPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IvaCassaPrev() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.IvaCassaPrevColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IvaCassaPrev' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.IvaCassaPrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AliqCassaPrev() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.AliqCassaPrevColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliqCassaPrev' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.AliqCassaPrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrCassaPrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrCassaPrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrCassaPrev' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrCassaPrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContribInps() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ContribInpsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContribInps' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ContribInpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RivInpsPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.RivInpsPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RivInpsPC' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.RivInpsPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IvaRivInps() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.IvaRivInpsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IvaRivInps' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.IvaRivInpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AliqRivInps() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.AliqRivInpsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliqRivInps' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.AliqRivInpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrRivInps() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrRivInpsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrRivInps' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrRivInpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitAcconto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.RitAccontoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitAcconto' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.RitAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitAccPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.RitAccPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitAccPC' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.RitAccPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImponRitAccPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ImponRitAccPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImponRitAccPC' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ImponRitAccPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrRitAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrRitAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrRitAcc' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrRitAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpPrevSoggettoRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ImpPrevSoggettoRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPrevSoggettoRA' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ImpPrevSoggettoRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enasarco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.EnasarcoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Enasarco' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.EnasarcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitEnasarcoPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.RitEnasarcoPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitEnasarcoPC' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.RitEnasarcoPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrEnasarco() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DescrEnasarcoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrEnasarco' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DescrEnasarcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegimeMinimi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.RegimeMinimiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RegimeMinimi' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.RegimeMinimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DesRegimeMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DesRegimeMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DesRegimeMin' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DesRegimeMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarcaBollo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.MarcaBolloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MarcaBollo' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.MarcaBolloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarcaBolloImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.MarcaBolloImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MarcaBolloImp' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.MarcaBolloImpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpMinMarca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.ImpMinMarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMinMarca' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.ImpMinMarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DesMarca() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.DesMarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DesMarca' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.DesMarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LogoAz() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.LogoAzColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LogoAz' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.LogoAzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LogoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagDitta.LogoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LogoPath' nella tabella 'AnagDitta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagDitta.LogoPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.TipoAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoAzNull()
            Me(Me.tableAnagDitta.TipoAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrAz1Null() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrAz1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrAz1Null()
            Me(Me.tableAnagDitta.DescrAz1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrAz2Null() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrAz2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrAz2Null()
            Me(Me.tableAnagDitta.DescrAz2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndirizzoAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.IndirizzoAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndirizzoAzNull()
            Me(Me.tableAnagDitta.IndirizzoAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComuneAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ComuneAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComuneAzNull()
            Me(Me.tableAnagDitta.ComuneAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAPAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.CAPAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAPAzNull()
            Me(Me.tableAnagDitta.CAPAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProvAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ProvAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProvAzNull()
            Me(Me.tableAnagDitta.ProvAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodFisAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.CodFisAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodFisAzNull()
            Me(Me.tableAnagDitta.CodFisAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPivaAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.PivaAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPivaAzNull()
            Me(Me.tableAnagDitta.PivaAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTel1AzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.Tel1AzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTel1AzNull()
            Me(Me.tableAnagDitta.Tel1AzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTel2AzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.Tel2AzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTel2AzNull()
            Me(Me.tableAnagDitta.Tel2AzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaxAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.FaxAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaxAzNull()
            Me(Me.tableAnagDitta.FaxAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.EmailAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailAzNull()
            Me(Me.tableAnagDitta.EmailAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWebAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.WebAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWebAzNull()
            Me(Me.tableAnagDitta.WebAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCassaPrevNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.CassaPrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCassaPrevNull()
            Me(Me.tableAnagDitta.CassaPrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCassaPrevPCNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.CassaPrevPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCassaPrevPCNull()
            Me(Me.tableAnagDitta.CassaPrevPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIvaCassaPrevNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.IvaCassaPrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIvaCassaPrevNull()
            Me(Me.tableAnagDitta.IvaCassaPrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAliqCassaPrevNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.AliqCassaPrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAliqCassaPrevNull()
            Me(Me.tableAnagDitta.AliqCassaPrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrCassaPrevNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrCassaPrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrCassaPrevNull()
            Me(Me.tableAnagDitta.DescrCassaPrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContribInpsNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ContribInpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContribInpsNull()
            Me(Me.tableAnagDitta.ContribInpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRivInpsPCNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.RivInpsPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRivInpsPCNull()
            Me(Me.tableAnagDitta.RivInpsPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIvaRivInpsNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.IvaRivInpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIvaRivInpsNull()
            Me(Me.tableAnagDitta.IvaRivInpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAliqRivInpsNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.AliqRivInpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAliqRivInpsNull()
            Me(Me.tableAnagDitta.AliqRivInpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrRivInpsNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrRivInpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrRivInpsNull()
            Me(Me.tableAnagDitta.DescrRivInpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRitAccontoNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.RitAccontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRitAccontoNull()
            Me(Me.tableAnagDitta.RitAccontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRitAccPCNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.RitAccPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRitAccPCNull()
            Me(Me.tableAnagDitta.RitAccPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImponRitAccPCNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ImponRitAccPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImponRitAccPCNull()
            Me(Me.tableAnagDitta.ImponRitAccPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrRitAccNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrRitAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrRitAccNull()
            Me(Me.tableAnagDitta.DescrRitAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImpPrevSoggettoRANull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ImpPrevSoggettoRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImpPrevSoggettoRANull()
            Me(Me.tableAnagDitta.ImpPrevSoggettoRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnasarcoNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.EnasarcoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnasarcoNull()
            Me(Me.tableAnagDitta.EnasarcoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRitEnasarcoPCNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.RitEnasarcoPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRitEnasarcoPCNull()
            Me(Me.tableAnagDitta.RitEnasarcoPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrEnasarcoNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DescrEnasarcoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrEnasarcoNull()
            Me(Me.tableAnagDitta.DescrEnasarcoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRegimeMinimiNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.RegimeMinimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRegimeMinimiNull()
            Me(Me.tableAnagDitta.RegimeMinimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesRegimeMinNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DesRegimeMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesRegimeMinNull()
            Me(Me.tableAnagDitta.DesRegimeMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarcaBolloNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.MarcaBolloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarcaBolloNull()
            Me(Me.tableAnagDitta.MarcaBolloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarcaBolloImpNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.MarcaBolloImpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarcaBolloImpNull()
            Me(Me.tableAnagDitta.MarcaBolloImpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImpMinMarcaNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.ImpMinMarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImpMinMarcaNull()
            Me(Me.tableAnagDitta.ImpMinMarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesMarcaNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.DesMarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesMarcaNull()
            Me(Me.tableAnagDitta.DesMarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLogoAzNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.LogoAzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLogoAzNull()
            Me(Me.tableAnagDitta.LogoAzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLogoPathNull() As Boolean
            Return Me.IsNull(Me.tableAnagDitta.LogoPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLogoPathNull()
            Me(Me.tableAnagDitta.LogoPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AnagDittaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AnagDittaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AnagDittaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AnagDittaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
