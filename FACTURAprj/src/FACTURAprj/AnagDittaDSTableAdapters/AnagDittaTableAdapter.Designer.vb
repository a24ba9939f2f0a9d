Option Strict Off
Option Explicit On

Namespace FACTURAprj.AnagDittaDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AnagDittaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AnagDitta"
            tableMapping.ColumnMappings.Add("IDaz", "IDaz")
            tableMapping.ColumnMappings.Add("TipoAz", "TipoAz")
            tableMapping.ColumnMappings.Add("DescrAz1", "DescrAz1")
            tableMapping.ColumnMappings.Add("DescrAz2", "DescrAz2")
            tableMapping.ColumnMappings.Add("IndirizzoAz", "IndirizzoAz")
            tableMapping.ColumnMappings.Add("ComuneAz", "ComuneAz")
            tableMapping.ColumnMappings.Add("CAPAz", "CAPAz")
            tableMapping.ColumnMappings.Add("ProvAz", "ProvAz")
            tableMapping.ColumnMappings.Add("CodFisAz", "CodFisAz")
            tableMapping.ColumnMappings.Add("PivaAz", "PivaAz")
            tableMapping.ColumnMappings.Add("Tel1Az", "Tel1Az")
            tableMapping.ColumnMappings.Add("Tel2Az", "Tel2Az")
            tableMapping.ColumnMappings.Add("FaxAz", "FaxAz")
            tableMapping.ColumnMappings.Add("EmailAz", "EmailAz")
            tableMapping.ColumnMappings.Add("WebAz", "WebAz")
            tableMapping.ColumnMappings.Add("CassaPrev", "CassaPrev")
            tableMapping.ColumnMappings.Add("CassaPrevPC", "CassaPrevPC")
            tableMapping.ColumnMappings.Add("IvaCassaPrev", "IvaCassaPrev")
            tableMapping.ColumnMappings.Add("AliqCassaPrev", "AliqCassaPrev")
            tableMapping.ColumnMappings.Add("DescrCassaPrev", "DescrCassaPrev")
            tableMapping.ColumnMappings.Add("ContribInps", "ContribInps")
            tableMapping.ColumnMappings.Add("RivInpsPC", "RivInpsPC")
            tableMapping.ColumnMappings.Add("IvaRivInps", "IvaRivInps")
            tableMapping.ColumnMappings.Add("AliqRivInps", "AliqRivInps")
            tableMapping.ColumnMappings.Add("DescrRivInps", "DescrRivInps")
            tableMapping.ColumnMappings.Add("RitAcconto", "RitAcconto")
            tableMapping.ColumnMappings.Add("RitAccPC", "RitAccPC")
            tableMapping.ColumnMappings.Add("ImponRitAccPC", "ImponRitAccPC")
            tableMapping.ColumnMappings.Add("DescrRitAcc", "DescrRitAcc")
            tableMapping.ColumnMappings.Add("ImpPrevSoggettoRA", "ImpPrevSoggettoRA")
            tableMapping.ColumnMappings.Add("Enasarco", "Enasarco")
            tableMapping.ColumnMappings.Add("RitEnasarcoPC", "RitEnasarcoPC")
            tableMapping.ColumnMappings.Add("DescrEnasarco", "DescrEnasarco")
            tableMapping.ColumnMappings.Add("RegimeMinimi", "RegimeMinimi")
            tableMapping.ColumnMappings.Add("DesRegimeMin", "DesRegimeMin")
            tableMapping.ColumnMappings.Add("MarcaBollo", "MarcaBollo")
            tableMapping.ColumnMappings.Add("MarcaBolloImp", "MarcaBolloImp")
            tableMapping.ColumnMappings.Add("ImpMinMarca", "ImpMinMarca")
            tableMapping.ColumnMappings.Add("DesMarca", "DesMarca")
            tableMapping.ColumnMappings.Add("LogoAz", "LogoAz")
            tableMapping.ColumnMappings.Add("LogoPath", "LogoPath")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[AnagDitta] WHERE (([IDaz] = @Origina"& _ 
                "l_IDaz) AND ((@IsNull_TipoAz = 1 AND [TipoAz] IS NULL) OR ([TipoAz] = @Original_"& _ 
                "TipoAz)) AND ((@IsNull_DescrAz1 = 1 AND [DescrAz1] IS NULL) OR ([DescrAz1] = @Or"& _ 
                "iginal_DescrAz1)) AND ((@IsNull_DescrAz2 = 1 AND [DescrAz2] IS NULL) OR ([DescrA"& _ 
                "z2] = @Original_DescrAz2)) AND ((@IsNull_IndirizzoAz = 1 AND [IndirizzoAz] IS NU"& _ 
                "LL) OR ([IndirizzoAz] = @Original_IndirizzoAz)) AND ((@IsNull_ComuneAz = 1 AND ["& _ 
                "ComuneAz] IS NULL) OR ([ComuneAz] = @Original_ComuneAz)) AND ((@IsNull_CAPAz = 1"& _ 
                " AND [CAPAz] IS NULL) OR ([CAPAz] = @Original_CAPAz)) AND ((@IsNull_ProvAz = 1 A"& _ 
                "ND [ProvAz] IS NULL) OR ([ProvAz] = @Original_ProvAz)) AND ((@IsNull_CodFisAz = "& _ 
                "1 AND [CodFisAz] IS NULL) OR ([CodFisAz] = @Original_CodFisAz)) AND ((@IsNull_Pi"& _ 
                "vaAz = 1 AND [PivaAz] IS NULL) OR ([PivaAz] = @Original_PivaAz)) AND ((@IsNull_T"& _ 
                "el1Az = 1 AND [Tel1Az] IS NULL) OR ([Tel1Az] = @Original_Tel1Az)) AND ((@IsNull_"& _ 
                "Tel2Az = 1 AND [Tel2Az] IS NULL) OR ([Tel2Az] = @Original_Tel2Az)) AND ((@IsNull"& _ 
                "_FaxAz = 1 AND [FaxAz] IS NULL) OR ([FaxAz] = @Original_FaxAz)) AND ((@IsNull_Em"& _ 
                "ailAz = 1 AND [EmailAz] IS NULL) OR ([EmailAz] = @Original_EmailAz)) AND ((@IsNu"& _ 
                "ll_WebAz = 1 AND [WebAz] IS NULL) OR ([WebAz] = @Original_WebAz)) AND ((@IsNull_"& _ 
                "CassaPrev = 1 AND [CassaPrev] IS NULL) OR ([CassaPrev] = @Original_CassaPrev)) A"& _ 
                "ND ((@IsNull_CassaPrevPC = 1 AND [CassaPrevPC] IS NULL) OR ([CassaPrevPC] = @Ori"& _ 
                "ginal_CassaPrevPC)) AND ((@IsNull_IvaCassaPrev = 1 AND [IvaCassaPrev] IS NULL) O"& _ 
                "R ([IvaCassaPrev] = @Original_IvaCassaPrev)) AND ((@IsNull_AliqCassaPrev = 1 AND"& _ 
                " [AliqCassaPrev] IS NULL) OR ([AliqCassaPrev] = @Original_AliqCassaPrev)) AND (("& _ 
                "@IsNull_DescrCassaPrev = 1 AND [DescrCassaPrev] IS NULL) OR ([DescrCassaPrev] = "& _ 
                "@Original_DescrCassaPrev)) AND ((@IsNull_ContribInps = 1 AND [ContribInps] IS NU"& _ 
                "LL) OR ([ContribInps] = @Original_ContribInps)) AND ((@IsNull_RivInpsPC = 1 AND "& _ 
                "[RivInpsPC] IS NULL) OR ([RivInpsPC] = @Original_RivInpsPC)) AND ((@IsNull_IvaRi"& _ 
                "vInps = 1 AND [IvaRivInps] IS NULL) OR ([IvaRivInps] = @Original_IvaRivInps)) AN"& _ 
                "D ((@IsNull_AliqRivInps = 1 AND [AliqRivInps] IS NULL) OR ([AliqRivInps] = @Orig"& _ 
                "inal_AliqRivInps)) AND ((@IsNull_DescrRivInps = 1 AND [DescrRivInps] IS NULL) OR"& _ 
                " ([DescrRivInps] = @Original_DescrRivInps)) AND ((@IsNull_RitAcconto = 1 AND [Ri"& _ 
                "tAcconto] IS NULL) OR ([RitAcconto] = @Original_RitAcconto)) AND ((@IsNull_RitAc"& _ 
                "cPC = 1 AND [RitAccPC] IS NULL) OR ([RitAccPC] = @Original_RitAccPC)) AND ((@IsN"& _ 
                "ull_ImponRitAccPC = 1 AND [ImponRitAccPC] IS NULL) OR ([ImponRitAccPC] = @Origin"& _ 
                "al_ImponRitAccPC)) AND ((@IsNull_DescrRitAcc = 1 AND [DescrRitAcc] IS NULL) OR ("& _ 
                "[DescrRitAcc] = @Original_DescrRitAcc)) AND ((@IsNull_ImpPrevSoggettoRA = 1 AND "& _ 
                "[ImpPrevSoggettoRA] IS NULL) OR ([ImpPrevSoggettoRA] = @Original_ImpPrevSoggetto"& _ 
                "RA)) AND ((@IsNull_Enasarco = 1 AND [Enasarco] IS NULL) OR ([Enasarco] = @Origin"& _ 
                "al_Enasarco)) AND ((@IsNull_RitEnasarcoPC = 1 AND [RitEnasarcoPC] IS NULL) OR (["& _ 
                "RitEnasarcoPC] = @Original_RitEnasarcoPC)) AND ((@IsNull_DescrEnasarco = 1 AND ["& _ 
                "DescrEnasarco] IS NULL) OR ([DescrEnasarco] = @Original_DescrEnasarco)) AND ((@I"& _ 
                "sNull_RegimeMinimi = 1 AND [RegimeMinimi] IS NULL) OR ([RegimeMinimi] = @Origina"& _ 
                "l_RegimeMinimi)) AND ((@IsNull_DesRegimeMin = 1 AND [DesRegimeMin] IS NULL) OR ("& _ 
                "[DesRegimeMin] = @Original_DesRegimeMin)) AND ((@IsNull_MarcaBollo = 1 AND [Marc"& _ 
                "aBollo] IS NULL) OR ([MarcaBollo] = @Original_MarcaBollo)) AND ((@IsNull_MarcaBo"& _ 
                "lloImp = 1 AND [MarcaBolloImp] IS NULL) OR ([MarcaBolloImp] = @Original_MarcaBol"& _ 
                "loImp)) AND ((@IsNull_ImpMinMarca = 1 AND [ImpMinMarca] IS NULL) OR ([ImpMinMarc"& _ 
                "a] = @Original_ImpMinMarca)) AND ((@IsNull_DesMarca = 1 AND [DesMarca] IS NULL) "& _ 
                "OR ([DesMarca] = @Original_DesMarca)) AND ((@IsNull_LogoPath = 1 AND [LogoPath] "& _ 
                "IS NULL) OR ([LogoPath] = @Original_LogoPath)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDaz", Global.System.Data.DbType.Int64, "IDaz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoAz", Global.System.Data.DbType.Int16, "TipoAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrAz1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrAz1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrAz1", Global.System.Data.DbType.String, "DescrAz1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrAz2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrAz2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrAz2", Global.System.Data.DbType.String, "DescrAz2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IndirizzoAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndirizzoAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IndirizzoAz", Global.System.Data.DbType.String, "IndirizzoAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneAz", Global.System.Data.DbType.String, "ComuneAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CAPAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CAPAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CAPAz", Global.System.Data.DbType.String, "CAPAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ProvAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProvAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ProvAz", Global.System.Data.DbType.String, "ProvAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodFisAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodFisAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodFisAz", Global.System.Data.DbType.String, "CodFisAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PivaAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PivaAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PivaAz", Global.System.Data.DbType.String, "PivaAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel1Az", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel1Az", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel1Az", Global.System.Data.DbType.String, "Tel1Az", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel2Az", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel2Az", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel2Az", Global.System.Data.DbType.String, "Tel2Az", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_FaxAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_FaxAz", Global.System.Data.DbType.String, "FaxAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_EmailAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_EmailAz", Global.System.Data.DbType.String, "EmailAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_WebAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_WebAz", Global.System.Data.DbType.String, "WebAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CassaPrev", Global.System.Data.DbType.Boolean, "CassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CassaPrevPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CassaPrevPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CassaPrevPC", Global.System.Data.DbType.Double, "CassaPrevPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IvaCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IvaCassaPrev", Global.System.Data.DbType.Int64, "IvaCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AliqCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AliqCassaPrev", Global.System.Data.DbType.Int64, "AliqCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrCassaPrev", Global.System.Data.DbType.String, "DescrCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ContribInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContribInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContribInps", Global.System.Data.DbType.Boolean, "ContribInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RivInpsPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RivInpsPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RivInpsPC", Global.System.Data.DbType.Double, "RivInpsPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IvaRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IvaRivInps", Global.System.Data.DbType.Int64, "IvaRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AliqRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AliqRivInps", Global.System.Data.DbType.Int64, "AliqRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrRivInps", Global.System.Data.DbType.String, "DescrRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitAcconto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitAcconto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitAcconto", Global.System.Data.DbType.Boolean, "RitAcconto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitAccPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitAccPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitAccPC", Global.System.Data.DbType.Double, "RitAccPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImponRitAccPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImponRitAccPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImponRitAccPC", Global.System.Data.DbType.Double, "ImponRitAccPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrRitAcc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrRitAcc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrRitAcc", Global.System.Data.DbType.String, "DescrRitAcc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpPrevSoggettoRA", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpPrevSoggettoRA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpPrevSoggettoRA", Global.System.Data.DbType.Boolean, "ImpPrevSoggettoRA", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Enasarco", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enasarco", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Enasarco", Global.System.Data.DbType.Boolean, "Enasarco", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitEnasarcoPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitEnasarcoPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitEnasarcoPC", Global.System.Data.DbType.Double, "RitEnasarcoPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrEnasarco", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrEnasarco", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrEnasarco", Global.System.Data.DbType.String, "DescrEnasarco", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RegimeMinimi", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimeMinimi", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RegimeMinimi", Global.System.Data.DbType.Boolean, "RegimeMinimi", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesRegimeMin", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesRegimeMin", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesRegimeMin", Global.System.Data.DbType.String, "DesRegimeMin", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_MarcaBollo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaBollo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_MarcaBollo", Global.System.Data.DbType.Boolean, "MarcaBollo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_MarcaBolloImp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaBolloImp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_MarcaBolloImp", Global.System.Data.DbType.Decimal, "MarcaBolloImp", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpMinMarca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpMinMarca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpMinMarca", Global.System.Data.DbType.Decimal, "ImpMinMarca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesMarca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesMarca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesMarca", Global.System.Data.DbType.String, "DesMarca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_LogoPath", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_LogoPath", Global.System.Data.DbType.String, "LogoPath", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[AnagDitta] ([TipoAz], [DescrAz1], [D"& _ 
                "escrAz2], [IndirizzoAz], [ComuneAz], [CAPAz], [ProvAz], [CodFisAz], [PivaAz], [T"& _ 
                "el1Az], [Tel2Az], [FaxAz], [EmailAz], [WebAz], [CassaPrev], [CassaPrevPC], [IvaC"& _ 
                "assaPrev], [AliqCassaPrev], [DescrCassaPrev], [ContribInps], [RivInpsPC], [IvaRi"& _ 
                "vInps], [AliqRivInps], [DescrRivInps], [RitAcconto], [RitAccPC], [ImponRitAccPC]"& _ 
                ", [DescrRitAcc], [ImpPrevSoggettoRA], [Enasarco], [RitEnasarcoPC], [DescrEnasarc"& _ 
                "o], [RegimeMinimi], [DesRegimeMin], [MarcaBollo], [MarcaBolloImp], [ImpMinMarca]"& _ 
                ", [DesMarca], [LogoAz], [LogoPath]) VALUES (@TipoAz, @DescrAz1, @DescrAz2, @Indi"& _ 
                "rizzoAz, @ComuneAz, @CAPAz, @ProvAz, @CodFisAz, @PivaAz, @Tel1Az, @Tel2Az, @FaxA"& _ 
                "z, @EmailAz, @WebAz, @CassaPrev, @CassaPrevPC, @IvaCassaPrev, @AliqCassaPrev, @D"& _ 
                "escrCassaPrev, @ContribInps, @RivInpsPC, @IvaRivInps, @AliqRivInps, @DescrRivInp"& _ 
                "s, @RitAcconto, @RitAccPC, @ImponRitAccPC, @DescrRitAcc, @ImpPrevSoggettoRA, @En"& _ 
                "asarco, @RitEnasarcoPC, @DescrEnasarco, @RegimeMinimi, @DesRegimeMin, @MarcaBoll"& _ 
                "o, @MarcaBolloImp, @ImpMinMarca, @DesMarca, @LogoAz, @LogoPath)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoAz", Global.System.Data.DbType.Int16, "TipoAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrAz1", Global.System.Data.DbType.String, "DescrAz1"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrAz2", Global.System.Data.DbType.String, "DescrAz2"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IndirizzoAz", Global.System.Data.DbType.String, "IndirizzoAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneAz", Global.System.Data.DbType.String, "ComuneAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CAPAz", Global.System.Data.DbType.String, "CAPAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ProvAz", Global.System.Data.DbType.String, "ProvAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodFisAz", Global.System.Data.DbType.String, "CodFisAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PivaAz", Global.System.Data.DbType.String, "PivaAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel1Az", Global.System.Data.DbType.String, "Tel1Az"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel2Az", Global.System.Data.DbType.String, "Tel2Az"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@FaxAz", Global.System.Data.DbType.String, "FaxAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@EmailAz", Global.System.Data.DbType.String, "EmailAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@WebAz", Global.System.Data.DbType.String, "WebAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CassaPrev", Global.System.Data.DbType.Boolean, "CassaPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CassaPrevPC", Global.System.Data.DbType.Double, "CassaPrevPC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IvaCassaPrev", Global.System.Data.DbType.Int64, "IvaCassaPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AliqCassaPrev", Global.System.Data.DbType.Int64, "AliqCassaPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrCassaPrev", Global.System.Data.DbType.String, "DescrCassaPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContribInps", Global.System.Data.DbType.Boolean, "ContribInps"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RivInpsPC", Global.System.Data.DbType.Double, "RivInpsPC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IvaRivInps", Global.System.Data.DbType.Int64, "IvaRivInps"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AliqRivInps", Global.System.Data.DbType.Int64, "AliqRivInps"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrRivInps", Global.System.Data.DbType.String, "DescrRivInps"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitAcconto", Global.System.Data.DbType.Boolean, "RitAcconto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitAccPC", Global.System.Data.DbType.Double, "RitAccPC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImponRitAccPC", Global.System.Data.DbType.Double, "ImponRitAccPC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrRitAcc", Global.System.Data.DbType.String, "DescrRitAcc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpPrevSoggettoRA", Global.System.Data.DbType.Boolean, "ImpPrevSoggettoRA"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Enasarco", Global.System.Data.DbType.Boolean, "Enasarco"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitEnasarcoPC", Global.System.Data.DbType.Double, "RitEnasarcoPC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrEnasarco", Global.System.Data.DbType.String, "DescrEnasarco"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RegimeMinimi", Global.System.Data.DbType.Boolean, "RegimeMinimi"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesRegimeMin", Global.System.Data.DbType.String, "DesRegimeMin"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@MarcaBollo", Global.System.Data.DbType.Boolean, "MarcaBollo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@MarcaBolloImp", Global.System.Data.DbType.Decimal, "MarcaBolloImp"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpMinMarca", Global.System.Data.DbType.Decimal, "ImpMinMarca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesMarca", Global.System.Data.DbType.String, "DesMarca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LogoAz", Global.System.Data.DbType.Binary, "LogoAz"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LogoPath", Global.System.Data.DbType.String, "LogoPath"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[AnagDitta] SET [TipoAz] = @TipoAz, [Descr"& _ 
                "Az1] = @DescrAz1, [DescrAz2] = @DescrAz2, [IndirizzoAz] = @IndirizzoAz, [ComuneA"& _ 
                "z] = @ComuneAz, [CAPAz] = @CAPAz, [ProvAz] = @ProvAz, [CodFisAz] = @CodFisAz, [P"& _ 
                "ivaAz] = @PivaAz, [Tel1Az] = @Tel1Az, [Tel2Az] = @Tel2Az, [FaxAz] = @FaxAz, [Ema"& _ 
                "ilAz] = @EmailAz, [WebAz] = @WebAz, [CassaPrev] = @CassaPrev, [CassaPrevPC] = @C"& _ 
                "assaPrevPC, [IvaCassaPrev] = @IvaCassaPrev, [AliqCassaPrev] = @AliqCassaPrev, [D"& _ 
                "escrCassaPrev] = @DescrCassaPrev, [ContribInps] = @ContribInps, [RivInpsPC] = @R"& _ 
                "ivInpsPC, [IvaRivInps] = @IvaRivInps, [AliqRivInps] = @AliqRivInps, [DescrRivInp"& _ 
                "s] = @DescrRivInps, [RitAcconto] = @RitAcconto, [RitAccPC] = @RitAccPC, [ImponRi"& _ 
                "tAccPC] = @ImponRitAccPC, [DescrRitAcc] = @DescrRitAcc, [ImpPrevSoggettoRA] = @I"& _ 
                "mpPrevSoggettoRA, [Enasarco] = @Enasarco, [RitEnasarcoPC] = @RitEnasarcoPC, [Des"& _ 
                "crEnasarco] = @DescrEnasarco, [RegimeMinimi] = @RegimeMinimi, [DesRegimeMin] = @"& _ 
                "DesRegimeMin, [MarcaBollo] = @MarcaBollo, [MarcaBolloImp] = @MarcaBolloImp, [Imp"& _ 
                "MinMarca] = @ImpMinMarca, [DesMarca] = @DesMarca, [LogoAz] = @LogoAz, [LogoPath]"& _ 
                " = @LogoPath WHERE (([IDaz] = @Original_IDaz) AND ((@IsNull_TipoAz = 1 AND [Tipo"& _ 
                "Az] IS NULL) OR ([TipoAz] = @Original_TipoAz)) AND ((@IsNull_DescrAz1 = 1 AND [D"& _ 
                "escrAz1] IS NULL) OR ([DescrAz1] = @Original_DescrAz1)) AND ((@IsNull_DescrAz2 ="& _ 
                " 1 AND [DescrAz2] IS NULL) OR ([DescrAz2] = @Original_DescrAz2)) AND ((@IsNull_I"& _ 
                "ndirizzoAz = 1 AND [IndirizzoAz] IS NULL) OR ([IndirizzoAz] = @Original_Indirizz"& _ 
                "oAz)) AND ((@IsNull_ComuneAz = 1 AND [ComuneAz] IS NULL) OR ([ComuneAz] = @Origi"& _ 
                "nal_ComuneAz)) AND ((@IsNull_CAPAz = 1 AND [CAPAz] IS NULL) OR ([CAPAz] = @Origi"& _ 
                "nal_CAPAz)) AND ((@IsNull_ProvAz = 1 AND [ProvAz] IS NULL) OR ([ProvAz] = @Origi"& _ 
                "nal_ProvAz)) AND ((@IsNull_CodFisAz = 1 AND [CodFisAz] IS NULL) OR ([CodFisAz] ="& _ 
                " @Original_CodFisAz)) AND ((@IsNull_PivaAz = 1 AND [PivaAz] IS NULL) OR ([PivaAz"& _ 
                "] = @Original_PivaAz)) AND ((@IsNull_Tel1Az = 1 AND [Tel1Az] IS NULL) OR ([Tel1A"& _ 
                "z] = @Original_Tel1Az)) AND ((@IsNull_Tel2Az = 1 AND [Tel2Az] IS NULL) OR ([Tel2"& _ 
                "Az] = @Original_Tel2Az)) AND ((@IsNull_FaxAz = 1 AND [FaxAz] IS NULL) OR ([FaxAz"& _ 
                "] = @Original_FaxAz)) AND ((@IsNull_EmailAz = 1 AND [EmailAz] IS NULL) OR ([Emai"& _ 
                "lAz] = @Original_EmailAz)) AND ((@IsNull_WebAz = 1 AND [WebAz] IS NULL) OR ([Web"& _ 
                "Az] = @Original_WebAz)) AND ((@IsNull_CassaPrev = 1 AND [CassaPrev] IS NULL) OR "& _ 
                "([CassaPrev] = @Original_CassaPrev)) AND ((@IsNull_CassaPrevPC = 1 AND [CassaPre"& _ 
                "vPC] IS NULL) OR ([CassaPrevPC] = @Original_CassaPrevPC)) AND ((@IsNull_IvaCassa"& _ 
                "Prev = 1 AND [IvaCassaPrev] IS NULL) OR ([IvaCassaPrev] = @Original_IvaCassaPrev"& _ 
                ")) AND ((@IsNull_AliqCassaPrev = 1 AND [AliqCassaPrev] IS NULL) OR ([AliqCassaPr"& _ 
                "ev] = @Original_AliqCassaPrev)) AND ((@IsNull_DescrCassaPrev = 1 AND [DescrCassa"& _ 
                "Prev] IS NULL) OR ([DescrCassaPrev] = @Original_DescrCassaPrev)) AND ((@IsNull_C"& _ 
                "ontribInps = 1 AND [ContribInps] IS NULL) OR ([ContribInps] = @Original_ContribI"& _ 
                "nps)) AND ((@IsNull_RivInpsPC = 1 AND [RivInpsPC] IS NULL) OR ([RivInpsPC] = @Or"& _ 
                "iginal_RivInpsPC)) AND ((@IsNull_IvaRivInps = 1 AND [IvaRivInps] IS NULL) OR ([I"& _ 
                "vaRivInps] = @Original_IvaRivInps)) AND ((@IsNull_AliqRivInps = 1 AND [AliqRivIn"& _ 
                "ps] IS NULL) OR ([AliqRivInps] = @Original_AliqRivInps)) AND ((@IsNull_DescrRivI"& _ 
                "nps = 1 AND [DescrRivInps] IS NULL) OR ([DescrRivInps] = @Original_DescrRivInps)"& _ 
                ") AND ((@IsNull_RitAcconto = 1 AND [RitAcconto] IS NULL) OR ([RitAcconto] = @Ori"& _ 
                "ginal_RitAcconto)) AND ((@IsNull_RitAccPC = 1 AND [RitAccPC] IS NULL) OR ([RitAc"& _ 
                "cPC] = @Original_RitAccPC)) AND ((@IsNull_ImponRitAccPC = 1 AND [ImponRitAccPC] "& _ 
                "IS NULL) OR ([ImponRitAccPC] = @Original_ImponRitAccPC)) AND ((@IsNull_DescrRitA"& _ 
                "cc = 1 AND [DescrRitAcc] IS NULL) OR ([DescrRitAcc] = @Original_DescrRitAcc)) AN"& _ 
                "D ((@IsNull_ImpPrevSoggettoRA = 1 AND [ImpPrevSoggettoRA] IS NULL) OR ([ImpPrevS"& _ 
                "oggettoRA] = @Original_ImpPrevSoggettoRA)) AND ((@IsNull_Enasarco = 1 AND [Enasa"& _ 
                "rco] IS NULL) OR ([Enasarco] = @Original_Enasarco)) AND ((@IsNull_RitEnasarcoPC "& _ 
                "= 1 AND [RitEnasarcoPC] IS NULL) OR ([RitEnasarcoPC] = @Original_RitEnasarcoPC))"& _ 
                " AND ((@IsNull_DescrEnasarco = 1 AND [DescrEnasarco] IS NULL) OR ([DescrEnasarco"& _ 
                "] = @Original_DescrEnasarco)) AND ((@IsNull_RegimeMinimi = 1 AND [RegimeMinimi] "& _ 
                "IS NULL) OR ([RegimeMinimi] = @Original_RegimeMinimi)) AND ((@IsNull_DesRegimeMi"& _ 
                "n = 1 AND [DesRegimeMin] IS NULL) OR ([DesRegimeMin] = @Original_DesRegimeMin)) "& _ 
                "AND ((@IsNull_MarcaBollo = 1 AND [MarcaBollo] IS NULL) OR ([MarcaBollo] = @Origi"& _ 
                "nal_MarcaBollo)) AND ((@IsNull_MarcaBolloImp = 1 AND [MarcaBolloImp] IS NULL) OR"& _ 
                " ([MarcaBolloImp] = @Original_MarcaBolloImp)) AND ((@IsNull_ImpMinMarca = 1 AND "& _ 
                "[ImpMinMarca] IS NULL) OR ([ImpMinMarca] = @Original_ImpMinMarca)) AND ((@IsNull"& _ 
                "_DesMarca = 1 AND [DesMarca] IS NULL) OR ([DesMarca] = @Original_DesMarca)) AND "& _ 
                "((@IsNull_LogoPath = 1 AND [LogoPath] IS NULL) OR ([LogoPath] = @Original_LogoPa"& _ 
                "th)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoAz", Global.System.Data.DbType.Int16, "TipoAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrAz1", Global.System.Data.DbType.String, "DescrAz1"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrAz2", Global.System.Data.DbType.String, "DescrAz2"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IndirizzoAz", Global.System.Data.DbType.String, "IndirizzoAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneAz", Global.System.Data.DbType.String, "ComuneAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CAPAz", Global.System.Data.DbType.String, "CAPAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ProvAz", Global.System.Data.DbType.String, "ProvAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodFisAz", Global.System.Data.DbType.String, "CodFisAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PivaAz", Global.System.Data.DbType.String, "PivaAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel1Az", Global.System.Data.DbType.String, "Tel1Az"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel2Az", Global.System.Data.DbType.String, "Tel2Az"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@FaxAz", Global.System.Data.DbType.String, "FaxAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@EmailAz", Global.System.Data.DbType.String, "EmailAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@WebAz", Global.System.Data.DbType.String, "WebAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CassaPrev", Global.System.Data.DbType.Boolean, "CassaPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CassaPrevPC", Global.System.Data.DbType.Double, "CassaPrevPC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IvaCassaPrev", Global.System.Data.DbType.Int64, "IvaCassaPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AliqCassaPrev", Global.System.Data.DbType.Int64, "AliqCassaPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrCassaPrev", Global.System.Data.DbType.String, "DescrCassaPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContribInps", Global.System.Data.DbType.Boolean, "ContribInps"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RivInpsPC", Global.System.Data.DbType.Double, "RivInpsPC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IvaRivInps", Global.System.Data.DbType.Int64, "IvaRivInps"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AliqRivInps", Global.System.Data.DbType.Int64, "AliqRivInps"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrRivInps", Global.System.Data.DbType.String, "DescrRivInps"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitAcconto", Global.System.Data.DbType.Boolean, "RitAcconto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitAccPC", Global.System.Data.DbType.Double, "RitAccPC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImponRitAccPC", Global.System.Data.DbType.Double, "ImponRitAccPC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrRitAcc", Global.System.Data.DbType.String, "DescrRitAcc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpPrevSoggettoRA", Global.System.Data.DbType.Boolean, "ImpPrevSoggettoRA"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Enasarco", Global.System.Data.DbType.Boolean, "Enasarco"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RitEnasarcoPC", Global.System.Data.DbType.Double, "RitEnasarcoPC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrEnasarco", Global.System.Data.DbType.String, "DescrEnasarco"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RegimeMinimi", Global.System.Data.DbType.Boolean, "RegimeMinimi"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesRegimeMin", Global.System.Data.DbType.String, "DesRegimeMin"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@MarcaBollo", Global.System.Data.DbType.Boolean, "MarcaBollo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@MarcaBolloImp", Global.System.Data.DbType.Decimal, "MarcaBolloImp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpMinMarca", Global.System.Data.DbType.Decimal, "ImpMinMarca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesMarca", Global.System.Data.DbType.String, "DesMarca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LogoAz", Global.System.Data.DbType.Binary, "LogoAz"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LogoPath", Global.System.Data.DbType.String, "LogoPath"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDaz", Global.System.Data.DbType.Int64, "IDaz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoAz", Global.System.Data.DbType.Int16, "TipoAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrAz1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrAz1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrAz1", Global.System.Data.DbType.String, "DescrAz1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrAz2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrAz2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrAz2", Global.System.Data.DbType.String, "DescrAz2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IndirizzoAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndirizzoAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IndirizzoAz", Global.System.Data.DbType.String, "IndirizzoAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneAz", Global.System.Data.DbType.String, "ComuneAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CAPAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CAPAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CAPAz", Global.System.Data.DbType.String, "CAPAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ProvAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProvAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ProvAz", Global.System.Data.DbType.String, "ProvAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodFisAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodFisAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodFisAz", Global.System.Data.DbType.String, "CodFisAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PivaAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PivaAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PivaAz", Global.System.Data.DbType.String, "PivaAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel1Az", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel1Az", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel1Az", Global.System.Data.DbType.String, "Tel1Az", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel2Az", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel2Az", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel2Az", Global.System.Data.DbType.String, "Tel2Az", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_FaxAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_FaxAz", Global.System.Data.DbType.String, "FaxAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_EmailAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_EmailAz", Global.System.Data.DbType.String, "EmailAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_WebAz", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebAz", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_WebAz", Global.System.Data.DbType.String, "WebAz", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CassaPrev", Global.System.Data.DbType.Boolean, "CassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CassaPrevPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CassaPrevPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CassaPrevPC", Global.System.Data.DbType.Double, "CassaPrevPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IvaCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IvaCassaPrev", Global.System.Data.DbType.Int64, "IvaCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AliqCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AliqCassaPrev", Global.System.Data.DbType.Int64, "AliqCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrCassaPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrCassaPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrCassaPrev", Global.System.Data.DbType.String, "DescrCassaPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ContribInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContribInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContribInps", Global.System.Data.DbType.Boolean, "ContribInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RivInpsPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RivInpsPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RivInpsPC", Global.System.Data.DbType.Double, "RivInpsPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IvaRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IvaRivInps", Global.System.Data.DbType.Int64, "IvaRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AliqRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AliqRivInps", Global.System.Data.DbType.Int64, "AliqRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrRivInps", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrRivInps", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrRivInps", Global.System.Data.DbType.String, "DescrRivInps", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitAcconto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitAcconto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitAcconto", Global.System.Data.DbType.Boolean, "RitAcconto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitAccPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitAccPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitAccPC", Global.System.Data.DbType.Double, "RitAccPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImponRitAccPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImponRitAccPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImponRitAccPC", Global.System.Data.DbType.Double, "ImponRitAccPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrRitAcc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrRitAcc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrRitAcc", Global.System.Data.DbType.String, "DescrRitAcc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpPrevSoggettoRA", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpPrevSoggettoRA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpPrevSoggettoRA", Global.System.Data.DbType.Boolean, "ImpPrevSoggettoRA", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Enasarco", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enasarco", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Enasarco", Global.System.Data.DbType.Boolean, "Enasarco", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RitEnasarcoPC", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RitEnasarcoPC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RitEnasarcoPC", Global.System.Data.DbType.Double, "RitEnasarcoPC", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrEnasarco", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrEnasarco", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrEnasarco", Global.System.Data.DbType.String, "DescrEnasarco", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RegimeMinimi", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimeMinimi", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RegimeMinimi", Global.System.Data.DbType.Boolean, "RegimeMinimi", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesRegimeMin", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesRegimeMin", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesRegimeMin", Global.System.Data.DbType.String, "DesRegimeMin", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_MarcaBollo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaBollo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_MarcaBollo", Global.System.Data.DbType.Boolean, "MarcaBollo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_MarcaBolloImp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaBolloImp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_MarcaBolloImp", Global.System.Data.DbType.Decimal, "MarcaBolloImp", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpMinMarca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpMinMarca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpMinMarca", Global.System.Data.DbType.Decimal, "ImpMinMarca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesMarca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesMarca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesMarca", Global.System.Data.DbType.String, "DesMarca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_LogoPath", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_LogoPath", Global.System.Data.DbType.String, "LogoPath", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDaz], [TipoAz], [DescrAz1], [DescrAz2], [IndirizzoAz], [ComuneAz], [CAP"& _ 
                "Az], [ProvAz], [CodFisAz], [PivaAz], [Tel1Az], [Tel2Az], [FaxAz], [EmailAz], [We"& _ 
                "bAz], [CassaPrev], [CassaPrevPC], [IvaCassaPrev], [AliqCassaPrev], [DescrCassaPr"& _ 
                "ev], [ContribInps], [RivInpsPC], [IvaRivInps], [AliqRivInps], [DescrRivInps], [R"& _ 
                "itAcconto], [RitAccPC], [ImponRitAccPC], [DescrRitAcc], [ImpPrevSoggettoRA], [En"& _ 
                "asarco], [RitEnasarcoPC], [DescrEnasarco], [RegimeMinimi], [DesRegimeMin], [Marc"& _ 
                "aBollo], [MarcaBolloImp], [ImpMinMarca], [DesMarca], [LogoAz], [LogoPath] FROM ["& _ 
                "AnagDitta]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AnagDittaDS.AnagDittaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As AnagDittaDS.AnagDittaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As AnagDittaDS) As Integer
            Return Me.Adapter.Update(dataSet, "AnagDitta")
        End Function
        
    End Class
    
End Namespace
