Option Strict Off
Option Explicit On

Namespace FACTURAprj.RicevuteDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class RfisTestataTableAdapter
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
            tableMapping.DataSetTable = "RfisTestata"
            tableMapping.ColumnMappings.Add("IDdoc", "IDdoc")
            tableMapping.ColumnMappings.Add("TipoDoc", "TipoDoc")
            tableMapping.ColumnMappings.Add("RifCliente", "RifCliente")
            tableMapping.ColumnMappings.Add("NrDoc", "NrDoc")
            tableMapping.ColumnMappings.Add("NrDocExt", "NrDocExt")
            tableMapping.ColumnMappings.Add("DataDoc", "DataDoc")
            tableMapping.ColumnMappings.Add("AnnoDoc", "AnnoDoc")
            tableMapping.ColumnMappings.Add("NoteAgg", "NoteAgg")
            tableMapping.ColumnMappings.Add("RifTipoPag", "RifTipoPag")
            tableMapping.ColumnMappings.Add("Pagato", "Pagato")
            tableMapping.ColumnMappings.Add("ImpTotale", "ImpTotale")
            tableMapping.ColumnMappings.Add("RifSede", "RifSede")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[RfisTestata] WHERE (([IDdoc] = @Orig"& _ 
                "inal_IDdoc) AND ((@IsNull_TipoDoc = 1 AND [TipoDoc] IS NULL) OR ([TipoDoc] = @Or"& _ 
                "iginal_TipoDoc)) AND ((@IsNull_RifCliente = 1 AND [RifCliente] IS NULL) OR ([Rif"& _ 
                "Cliente] = @Original_RifCliente)) AND ((@IsNull_NrDoc = 1 AND [NrDoc] IS NULL) O"& _ 
                "R ([NrDoc] = @Original_NrDoc)) AND ((@IsNull_NrDocExt = 1 AND [NrDocExt] IS NULL"& _ 
                ") OR ([NrDocExt] = @Original_NrDocExt)) AND ((@IsNull_DataDoc = 1 AND [DataDoc] "& _ 
                "IS NULL) OR ([DataDoc] = @Original_DataDoc)) AND ((@IsNull_AnnoDoc = 1 AND [Anno"& _ 
                "Doc] IS NULL) OR ([AnnoDoc] = @Original_AnnoDoc)) AND ((@IsNull_NoteAgg = 1 AND "& _ 
                "[NoteAgg] IS NULL) OR ([NoteAgg] = @Original_NoteAgg)) AND ((@IsNull_RifTipoPag "& _ 
                "= 1 AND [RifTipoPag] IS NULL) OR ([RifTipoPag] = @Original_RifTipoPag)) AND ((@I"& _ 
                "sNull_Pagato = 1 AND [Pagato] IS NULL) OR ([Pagato] = @Original_Pagato)) AND ((@"& _ 
                "IsNull_ImpTotale = 1 AND [ImpTotale] IS NULL) OR ([ImpTotale] = @Original_ImpTot"& _ 
                "ale)) AND ((@IsNull_RifSede = 1 AND [RifSede] IS NULL) OR ([RifSede] = @Original"& _ 
                "_RifSede)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDdoc", Global.System.Data.DbType.Int64, "IDdoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifCliente", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifCliente", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifCliente", Global.System.Data.DbType.Int64, "RifCliente", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrDoc", Global.System.Data.DbType.Int64, "NrDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrDocExt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrDocExt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrDocExt", Global.System.Data.DbType.String, "NrDocExt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DataDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DataDoc", Global.System.Data.DbType.DateTime, "DataDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AnnoDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnnoDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteAgg", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteAgg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteAgg", Global.System.Data.DbType.String, "NoteAgg", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifTipoPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifTipoPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifTipoPag", Global.System.Data.DbType.Int64, "RifTipoPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Pagato", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagato", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Pagato", Global.System.Data.DbType.Boolean, "Pagato", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpTotale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpTotale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifSede", Global.System.Data.DbType.Int64, "RifSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[RfisTestata] ([TipoDoc], [RifCliente"& _ 
                "], [NrDoc], [NrDocExt], [DataDoc], [AnnoDoc], [NoteAgg], [RifTipoPag], [Pagato],"& _ 
                " [ImpTotale], [RifSede]) VALUES (@TipoDoc, @RifCliente, @NrDoc, @NrDocExt, @Data"& _ 
                "Doc, @AnnoDoc, @NoteAgg, @RifTipoPag, @Pagato, @ImpTotale, @RifSede)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifCliente", Global.System.Data.DbType.Int64, "RifCliente"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDoc", Global.System.Data.DbType.Int64, "NrDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDocExt", Global.System.Data.DbType.String, "NrDocExt"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataDoc", Global.System.Data.DbType.DateTime, "DataDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteAgg", Global.System.Data.DbType.String, "NoteAgg"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifTipoPag", Global.System.Data.DbType.Int64, "RifTipoPag"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Pagato", Global.System.Data.DbType.Boolean, "Pagato"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifSede", Global.System.Data.DbType.Int64, "RifSede"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[RfisTestata] SET [TipoDoc] = @TipoDoc, [R"& _ 
                "ifCliente] = @RifCliente, [NrDoc] = @NrDoc, [NrDocExt] = @NrDocExt, [DataDoc] = "& _ 
                "@DataDoc, [AnnoDoc] = @AnnoDoc, [NoteAgg] = @NoteAgg, [RifTipoPag] = @RifTipoPag"& _ 
                ", [Pagato] = @Pagato, [ImpTotale] = @ImpTotale, [RifSede] = @RifSede WHERE (([ID"& _ 
                "doc] = @Original_IDdoc) AND ((@IsNull_TipoDoc = 1 AND [TipoDoc] IS NULL) OR ([Ti"& _ 
                "poDoc] = @Original_TipoDoc)) AND ((@IsNull_RifCliente = 1 AND [RifCliente] IS NU"& _ 
                "LL) OR ([RifCliente] = @Original_RifCliente)) AND ((@IsNull_NrDoc = 1 AND [NrDoc"& _ 
                "] IS NULL) OR ([NrDoc] = @Original_NrDoc)) AND ((@IsNull_NrDocExt = 1 AND [NrDoc"& _ 
                "Ext] IS NULL) OR ([NrDocExt] = @Original_NrDocExt)) AND ((@IsNull_DataDoc = 1 AN"& _ 
                "D [DataDoc] IS NULL) OR ([DataDoc] = @Original_DataDoc)) AND ((@IsNull_AnnoDoc ="& _ 
                " 1 AND [AnnoDoc] IS NULL) OR ([AnnoDoc] = @Original_AnnoDoc)) AND ((@IsNull_Note"& _ 
                "Agg = 1 AND [NoteAgg] IS NULL) OR ([NoteAgg] = @Original_NoteAgg)) AND ((@IsNull"& _ 
                "_RifTipoPag = 1 AND [RifTipoPag] IS NULL) OR ([RifTipoPag] = @Original_RifTipoPa"& _ 
                "g)) AND ((@IsNull_Pagato = 1 AND [Pagato] IS NULL) OR ([Pagato] = @Original_Paga"& _ 
                "to)) AND ((@IsNull_ImpTotale = 1 AND [ImpTotale] IS NULL) OR ([ImpTotale] = @Ori"& _ 
                "ginal_ImpTotale)) AND ((@IsNull_RifSede = 1 AND [RifSede] IS NULL) OR ([RifSede]"& _ 
                " = @Original_RifSede)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifCliente", Global.System.Data.DbType.Int64, "RifCliente"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDoc", Global.System.Data.DbType.Int64, "NrDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDocExt", Global.System.Data.DbType.String, "NrDocExt"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataDoc", Global.System.Data.DbType.DateTime, "DataDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteAgg", Global.System.Data.DbType.String, "NoteAgg"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifTipoPag", Global.System.Data.DbType.Int64, "RifTipoPag"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Pagato", Global.System.Data.DbType.Boolean, "Pagato"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifSede", Global.System.Data.DbType.Int64, "RifSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDdoc", Global.System.Data.DbType.Int64, "IDdoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifCliente", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifCliente", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifCliente", Global.System.Data.DbType.Int64, "RifCliente", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrDoc", Global.System.Data.DbType.Int64, "NrDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrDocExt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrDocExt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrDocExt", Global.System.Data.DbType.String, "NrDocExt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DataDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DataDoc", Global.System.Data.DbType.DateTime, "DataDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AnnoDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnnoDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteAgg", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteAgg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteAgg", Global.System.Data.DbType.String, "NoteAgg", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifTipoPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifTipoPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifTipoPag", Global.System.Data.DbType.Int64, "RifTipoPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Pagato", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagato", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Pagato", Global.System.Data.DbType.Boolean, "Pagato", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpTotale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpTotale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifSede", Global.System.Data.DbType.Int64, "RifSede", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDdoc], [TipoDoc], [RifCliente], [NrDoc], [NrDocExt], [DataDoc], [AnnoDo"& _ 
                "c], [NoteAgg], [RifTipoPag], [Pagato], [ImpTotale], [RifSede] FROM [RfisTestata]"& _ 
                " ORDER BY [DataDoc], [NrDoc]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As RicevuteDS.RfisTestataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RicevuteDS.RfisTestataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As RicevuteDS) As Integer
            Return Me.Adapter.Update(dataSet, "RfisTestata")
        End Function
        
        Public  Sub InitEvents()
            AddHandler _adapter.RowUpdated, AddressOf _adapter_RowUpdated
        End Sub
        
        Private  Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            SQLiteIDHelper.SetPrimaryKey(_transaction, e)
        End Sub
        
    End Class
    
End Namespace
