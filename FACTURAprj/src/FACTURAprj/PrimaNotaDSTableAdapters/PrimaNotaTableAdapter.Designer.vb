Option Strict Off
Option Explicit On

Namespace FACTURAprj.PrimaNotaDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PrimaNotaTableAdapter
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
            tableMapping.DataSetTable = "PrimaNota"
            tableMapping.ColumnMappings.Add("IDprnota", "IDprnota")
            tableMapping.ColumnMappings.Add("DataPrNota", "DataPrNota")
            tableMapping.ColumnMappings.Add("AnnoPN", "AnnoPN")
            tableMapping.ColumnMappings.Add("Destinazione", "Destinazione")
            tableMapping.ColumnMappings.Add("TipoOp", "TipoOp")
            tableMapping.ColumnMappings.Add("Importo", "Importo")
            tableMapping.ColumnMappings.Add("ImpECassa", "ImpECassa")
            tableMapping.ColumnMappings.Add("ImUCassa", "ImUCassa")
            tableMapping.ColumnMappings.Add("ImpEBanca", "ImpEBanca")
            tableMapping.ColumnMappings.Add("ImpUBanca", "ImpUBanca")
            tableMapping.ColumnMappings.Add("RifBanca", "RifBanca")
            tableMapping.ColumnMappings.Add("RifDoc", "RifDoc")
            tableMapping.ColumnMappings.Add("DescrOp", "DescrOp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[PrimaNota] WHERE (([IDprnota] = @Ori"& _ 
                "ginal_IDprnota) AND ((@IsNull_DataPrNota = 1 AND [DataPrNota] IS NULL) OR ([Data"& _ 
                "PrNota] = @Original_DataPrNota)) AND ((@IsNull_AnnoPN = 1 AND [AnnoPN] IS NULL) "& _ 
                "OR ([AnnoPN] = @Original_AnnoPN)) AND ((@IsNull_Destinazione = 1 AND [Destinazio"& _ 
                "ne] IS NULL) OR ([Destinazione] = @Original_Destinazione)) AND ((@IsNull_TipoOp "& _ 
                "= 1 AND [TipoOp] IS NULL) OR ([TipoOp] = @Original_TipoOp)) AND ((@IsNull_Import"& _ 
                "o = 1 AND [Importo] IS NULL) OR ([Importo] = @Original_Importo)) AND ((@IsNull_I"& _ 
                "mpECassa = 1 AND [ImpECassa] IS NULL) OR ([ImpECassa] = @Original_ImpECassa)) AN"& _ 
                "D ((@IsNull_ImUCassa = 1 AND [ImUCassa] IS NULL) OR ([ImUCassa] = @Original_ImUC"& _ 
                "assa)) AND ((@IsNull_ImpEBanca = 1 AND [ImpEBanca] IS NULL) OR ([ImpEBanca] = @O"& _ 
                "riginal_ImpEBanca)) AND ((@IsNull_ImpUBanca = 1 AND [ImpUBanca] IS NULL) OR ([Im"& _ 
                "pUBanca] = @Original_ImpUBanca)) AND ((@IsNull_RifBanca = 1 AND [RifBanca] IS NU"& _ 
                "LL) OR ([RifBanca] = @Original_RifBanca)) AND ((@IsNull_RifDoc = 1 AND [RifDoc] "& _ 
                "IS NULL) OR ([RifDoc] = @Original_RifDoc)) AND ((@IsNull_DescrOp = 1 AND [DescrO"& _ 
                "p] IS NULL) OR ([DescrOp] = @Original_DescrOp)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDprnota", Global.System.Data.DbType.Int64, "IDprnota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DataPrNota", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataPrNota", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DataPrNota", Global.System.Data.DbType.DateTime, "DataPrNota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AnnoPN", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnnoPN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoPN", Global.System.Data.DbType.Int64, "AnnoPN", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Destinazione", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destinazione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Destinazione", Global.System.Data.DbType.String, "Destinazione", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoOp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoOp", Global.System.Data.DbType.String, "TipoOp", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Importo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Importo", Global.System.Data.DbType.Decimal, "Importo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpECassa", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpECassa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpECassa", Global.System.Data.DbType.Decimal, "ImpECassa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImUCassa", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImUCassa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImUCassa", Global.System.Data.DbType.Decimal, "ImUCassa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpEBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpEBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpEBanca", Global.System.Data.DbType.Decimal, "ImpEBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpUBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpUBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpUBanca", Global.System.Data.DbType.Decimal, "ImpUBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifBanca", Global.System.Data.DbType.Int64, "RifBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifDoc", Global.System.Data.DbType.Int64, "RifDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrOp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrOp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrOp", Global.System.Data.DbType.String, "DescrOp", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[PrimaNota] ([DataPrNota], [AnnoPN], "& _ 
                "[Destinazione], [TipoOp], [Importo], [ImpECassa], [ImUCassa], [ImpEBanca], [ImpU"& _ 
                "Banca], [RifBanca], [RifDoc], [DescrOp]) VALUES (@DataPrNota, @AnnoPN, @Destinaz"& _ 
                "ione, @TipoOp, @Importo, @ImpECassa, @ImUCassa, @ImpEBanca, @ImpUBanca, @RifBanc"& _ 
                "a, @RifDoc, @DescrOp)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataPrNota", Global.System.Data.DbType.DateTime, "DataPrNota"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoPN", Global.System.Data.DbType.Int64, "AnnoPN"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Destinazione", Global.System.Data.DbType.String, "Destinazione"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoOp", Global.System.Data.DbType.String, "TipoOp"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Importo", Global.System.Data.DbType.Decimal, "Importo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpECassa", Global.System.Data.DbType.Decimal, "ImpECassa"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImUCassa", Global.System.Data.DbType.Decimal, "ImUCassa"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpEBanca", Global.System.Data.DbType.Decimal, "ImpEBanca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpUBanca", Global.System.Data.DbType.Decimal, "ImpUBanca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifBanca", Global.System.Data.DbType.Int64, "RifBanca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifDoc", Global.System.Data.DbType.Int64, "RifDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrOp", Global.System.Data.DbType.String, "DescrOp"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[PrimaNota] SET [DataPrNota] = @DataPrNota"& _ 
                ", [AnnoPN] = @AnnoPN, [Destinazione] = @Destinazione, [TipoOp] = @TipoOp, [Impor"& _ 
                "to] = @Importo, [ImpECassa] = @ImpECassa, [ImUCassa] = @ImUCassa, [ImpEBanca] = "& _ 
                "@ImpEBanca, [ImpUBanca] = @ImpUBanca, [RifBanca] = @RifBanca, [RifDoc] = @RifDoc"& _ 
                ", [DescrOp] = @DescrOp WHERE (([IDprnota] = @Original_IDprnota) AND ((@IsNull_Da"& _ 
                "taPrNota = 1 AND [DataPrNota] IS NULL) OR ([DataPrNota] = @Original_DataPrNota))"& _ 
                " AND ((@IsNull_AnnoPN = 1 AND [AnnoPN] IS NULL) OR ([AnnoPN] = @Original_AnnoPN)"& _ 
                ") AND ((@IsNull_Destinazione = 1 AND [Destinazione] IS NULL) OR ([Destinazione] "& _ 
                "= @Original_Destinazione)) AND ((@IsNull_TipoOp = 1 AND [TipoOp] IS NULL) OR ([T"& _ 
                "ipoOp] = @Original_TipoOp)) AND ((@IsNull_Importo = 1 AND [Importo] IS NULL) OR "& _ 
                "([Importo] = @Original_Importo)) AND ((@IsNull_ImpECassa = 1 AND [ImpECassa] IS "& _ 
                "NULL) OR ([ImpECassa] = @Original_ImpECassa)) AND ((@IsNull_ImUCassa = 1 AND [Im"& _ 
                "UCassa] IS NULL) OR ([ImUCassa] = @Original_ImUCassa)) AND ((@IsNull_ImpEBanca ="& _ 
                " 1 AND [ImpEBanca] IS NULL) OR ([ImpEBanca] = @Original_ImpEBanca)) AND ((@IsNul"& _ 
                "l_ImpUBanca = 1 AND [ImpUBanca] IS NULL) OR ([ImpUBanca] = @Original_ImpUBanca))"& _ 
                " AND ((@IsNull_RifBanca = 1 AND [RifBanca] IS NULL) OR ([RifBanca] = @Original_R"& _ 
                "ifBanca)) AND ((@IsNull_RifDoc = 1 AND [RifDoc] IS NULL) OR ([RifDoc] = @Origina"& _ 
                "l_RifDoc)) AND ((@IsNull_DescrOp = 1 AND [DescrOp] IS NULL) OR ([DescrOp] = @Ori"& _ 
                "ginal_DescrOp)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataPrNota", Global.System.Data.DbType.DateTime, "DataPrNota"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoPN", Global.System.Data.DbType.Int64, "AnnoPN"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Destinazione", Global.System.Data.DbType.String, "Destinazione"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoOp", Global.System.Data.DbType.String, "TipoOp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Importo", Global.System.Data.DbType.Decimal, "Importo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpECassa", Global.System.Data.DbType.Decimal, "ImpECassa"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImUCassa", Global.System.Data.DbType.Decimal, "ImUCassa"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpEBanca", Global.System.Data.DbType.Decimal, "ImpEBanca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpUBanca", Global.System.Data.DbType.Decimal, "ImpUBanca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifBanca", Global.System.Data.DbType.Int64, "RifBanca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifDoc", Global.System.Data.DbType.Int64, "RifDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescrOp", Global.System.Data.DbType.String, "DescrOp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDprnota", Global.System.Data.DbType.Int64, "IDprnota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DataPrNota", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataPrNota", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DataPrNota", Global.System.Data.DbType.DateTime, "DataPrNota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_AnnoPN", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnnoPN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoPN", Global.System.Data.DbType.Int64, "AnnoPN", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Destinazione", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destinazione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Destinazione", Global.System.Data.DbType.String, "Destinazione", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TipoOp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TipoOp", Global.System.Data.DbType.String, "TipoOp", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Importo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Importo", Global.System.Data.DbType.Decimal, "Importo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpECassa", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpECassa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpECassa", Global.System.Data.DbType.Decimal, "ImpECassa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImUCassa", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImUCassa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImUCassa", Global.System.Data.DbType.Decimal, "ImUCassa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpEBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpEBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpEBanca", Global.System.Data.DbType.Decimal, "ImpEBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpUBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpUBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpUBanca", Global.System.Data.DbType.Decimal, "ImpUBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifBanca", Global.System.Data.DbType.Int64, "RifBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifDoc", Global.System.Data.DbType.Int64, "RifDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescrOp", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescrOp", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescrOp", Global.System.Data.DbType.String, "DescrOp", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDprnota], [DataPrNota], [AnnoPN], [Destinazione], [TipoOp], [Importo], "& _ 
                "[ImpECassa], [ImUCassa], [ImpEBanca], [ImpUBanca], [RifBanca], [RifDoc], [DescrO"& _ 
                "p] FROM [PrimaNota] ORDER BY [DataPrNota], [IDprnota]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PrimaNotaDS.PrimaNotaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As PrimaNotaDS.PrimaNotaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As PrimaNotaDS) As Integer
            Return Me.Adapter.Update(dataSet, "PrimaNota")
        End Function
        
    End Class
    
End Namespace
