Option Strict Off
Option Explicit On

Namespace FACTURAprj.FattMasterDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DocTestataTableAdapter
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
            tableMapping.DataSetTable = "DocTestata"
            tableMapping.ColumnMappings.Add("IDdoc", "IDdoc")
            tableMapping.ColumnMappings.Add("TipoDoc", "TipoDoc")
            tableMapping.ColumnMappings.Add("RifCliente", "RifCliente")
            tableMapping.ColumnMappings.Add("NrDoc", "NrDoc")
            tableMapping.ColumnMappings.Add("NrDocExt", "NrDocExt")
            tableMapping.ColumnMappings.Add("DataDoc", "DataDoc")
            tableMapping.ColumnMappings.Add("AnnoDoc", "AnnoDoc")
            tableMapping.ColumnMappings.Add("RifSede", "RifSede")
            tableMapping.ColumnMappings.Add("ImpTotale", "ImpTotale")
            tableMapping.ColumnMappings.Add("NoteAgg", "NoteAgg")
            tableMapping.ColumnMappings.Add("RifBanca", "RifBanca")
            tableMapping.ColumnMappings.Add("Cpag1", "Cpag1")
            tableMapping.ColumnMappings.Add("Cpag2", "Cpag2")
            tableMapping.ColumnMappings.Add("Cpag3", "Cpag3")
            tableMapping.ColumnMappings.Add("DesPag", "DesPag")
            tableMapping.ColumnMappings.Add("CodPag", "CodPag")
            tableMapping.ColumnMappings.Add("RifNota", "RifNota")
            tableMapping.ColumnMappings.Add("Definitivo", "Definitivo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[DocTestata] WHERE (([IDdoc] = @Origi"& _ 
                "nal_IDdoc) AND ((@IsNull_TipoDoc = 1 AND [TipoDoc] IS NULL) OR ([TipoDoc] = @Ori"& _ 
                "ginal_TipoDoc)) AND ((@IsNull_RifCliente = 1 AND [RifCliente] IS NULL) OR ([RifC"& _ 
                "liente] = @Original_RifCliente)) AND ((@IsNull_NrDoc = 1 AND [NrDoc] IS NULL) OR"& _ 
                " ([NrDoc] = @Original_NrDoc)) AND ((@IsNull_NrDocExt = 1 AND [NrDocExt] IS NULL)"& _ 
                " OR ([NrDocExt] = @Original_NrDocExt)) AND ((@IsNull_DataDoc = 1 AND [DataDoc] I"& _ 
                "S NULL) OR ([DataDoc] = @Original_DataDoc)) AND ((@IsNull_AnnoDoc = 1 AND [AnnoD"& _ 
                "oc] IS NULL) OR ([AnnoDoc] = @Original_AnnoDoc)) AND ((@IsNull_RifSede = 1 AND ["& _ 
                "RifSede] IS NULL) OR ([RifSede] = @Original_RifSede)) AND ((@IsNull_ImpTotale = "& _ 
                "1 AND [ImpTotale] IS NULL) OR ([ImpTotale] = @Original_ImpTotale)) AND ((@IsNull"& _ 
                "_NoteAgg = 1 AND [NoteAgg] IS NULL) OR ([NoteAgg] = @Original_NoteAgg)) AND ((@I"& _ 
                "sNull_RifBanca = 1 AND [RifBanca] IS NULL) OR ([RifBanca] = @Original_RifBanca))"& _ 
                " AND ((@IsNull_Cpag1 = 1 AND [Cpag1] IS NULL) OR ([Cpag1] = @Original_Cpag1)) AN"& _ 
                "D ((@IsNull_Cpag2 = 1 AND [Cpag2] IS NULL) OR ([Cpag2] = @Original_Cpag2)) AND ("& _ 
                "(@IsNull_Cpag3 = 1 AND [Cpag3] IS NULL) OR ([Cpag3] = @Original_Cpag3)) AND ((@I"& _ 
                "sNull_DesPag = 1 AND [DesPag] IS NULL) OR ([DesPag] = @Original_DesPag)) AND ((@"& _ 
                "IsNull_CodPag = 1 AND [CodPag] IS NULL) OR ([CodPag] = @Original_CodPag)) AND (("& _ 
                "@IsNull_RifNota = 1 AND [RifNota] IS NULL) OR ([RifNota] = @Original_RifNota)) A"& _ 
                "ND ((@IsNull_Definitivo = 1 AND [Definitivo] IS NULL) OR ([Definitivo] = @Origin"& _ 
                "al_Definitivo)))"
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifSede", Global.System.Data.DbType.Int64, "RifSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpTotale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpTotale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteAgg", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteAgg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteAgg", Global.System.Data.DbType.String, "NoteAgg", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifBanca", Global.System.Data.DbType.Int64, "RifBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag1", Global.System.Data.DbType.Int64, "Cpag1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag2", Global.System.Data.DbType.String, "Cpag2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag3", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag3", Global.System.Data.DbType.Int16, "Cpag3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesPag", Global.System.Data.DbType.String, "DesPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodPag", Global.System.Data.DbType.String, "CodPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifNota", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifNota", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifNota", Global.System.Data.DbType.String, "RifNota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Definitivo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Definitivo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Definitivo", Global.System.Data.DbType.Boolean, "Definitivo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[DocTestata] ([TipoDoc], [RifCliente]"& _ 
                ", [NrDoc], [NrDocExt], [DataDoc], [AnnoDoc], [RifSede], [ImpTotale], [NoteAgg], "& _ 
                "[RifBanca], [Cpag1], [Cpag2], [Cpag3], [DesPag], [CodPag], [RifNota], [Definitiv"& _ 
                "o]) VALUES (@TipoDoc, @RifCliente, @NrDoc, @NrDocExt, @DataDoc, @AnnoDoc, @RifSe"& _ 
                "de, @ImpTotale, @NoteAgg, @RifBanca, @Cpag1, @Cpag2, @Cpag3, @DesPag, @CodPag, @"& _ 
                "RifNota, @Definitivo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifCliente", Global.System.Data.DbType.Int64, "RifCliente"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDoc", Global.System.Data.DbType.Int64, "NrDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDocExt", Global.System.Data.DbType.String, "NrDocExt"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataDoc", Global.System.Data.DbType.DateTime, "DataDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifSede", Global.System.Data.DbType.Int64, "RifSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteAgg", Global.System.Data.DbType.String, "NoteAgg"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifBanca", Global.System.Data.DbType.Int64, "RifBanca"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag1", Global.System.Data.DbType.Int64, "Cpag1"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag2", Global.System.Data.DbType.String, "Cpag2"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag3", Global.System.Data.DbType.Int16, "Cpag3"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesPag", Global.System.Data.DbType.String, "DesPag"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodPag", Global.System.Data.DbType.String, "CodPag"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifNota", Global.System.Data.DbType.String, "RifNota"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Definitivo", Global.System.Data.DbType.Boolean, "Definitivo"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[DocTestata] SET [TipoDoc] = @TipoDoc, [Ri"& _ 
                "fCliente] = @RifCliente, [NrDoc] = @NrDoc, [NrDocExt] = @NrDocExt, [DataDoc] = @"& _ 
                "DataDoc, [AnnoDoc] = @AnnoDoc, [RifSede] = @RifSede, [ImpTotale] = @ImpTotale, ["& _ 
                "NoteAgg] = @NoteAgg, [RifBanca] = @RifBanca, [Cpag1] = @Cpag1, [Cpag2] = @Cpag2,"& _ 
                " [Cpag3] = @Cpag3, [DesPag] = @DesPag, [CodPag] = @CodPag, [RifNota] = @RifNota,"& _ 
                " [Definitivo] = @Definitivo WHERE (([IDdoc] = @Original_IDdoc) AND ((@IsNull_Tip"& _ 
                "oDoc = 1 AND [TipoDoc] IS NULL) OR ([TipoDoc] = @Original_TipoDoc)) AND ((@IsNul"& _ 
                "l_RifCliente = 1 AND [RifCliente] IS NULL) OR ([RifCliente] = @Original_RifClien"& _ 
                "te)) AND ((@IsNull_NrDoc = 1 AND [NrDoc] IS NULL) OR ([NrDoc] = @Original_NrDoc)"& _ 
                ") AND ((@IsNull_NrDocExt = 1 AND [NrDocExt] IS NULL) OR ([NrDocExt] = @Original_"& _ 
                "NrDocExt)) AND ((@IsNull_DataDoc = 1 AND [DataDoc] IS NULL) OR ([DataDoc] = @Ori"& _ 
                "ginal_DataDoc)) AND ((@IsNull_AnnoDoc = 1 AND [AnnoDoc] IS NULL) OR ([AnnoDoc] ="& _ 
                " @Original_AnnoDoc)) AND ((@IsNull_RifSede = 1 AND [RifSede] IS NULL) OR ([RifSe"& _ 
                "de] = @Original_RifSede)) AND ((@IsNull_ImpTotale = 1 AND [ImpTotale] IS NULL) O"& _ 
                "R ([ImpTotale] = @Original_ImpTotale)) AND ((@IsNull_NoteAgg = 1 AND [NoteAgg] I"& _ 
                "S NULL) OR ([NoteAgg] = @Original_NoteAgg)) AND ((@IsNull_RifBanca = 1 AND [RifB"& _ 
                "anca] IS NULL) OR ([RifBanca] = @Original_RifBanca)) AND ((@IsNull_Cpag1 = 1 AND"& _ 
                " [Cpag1] IS NULL) OR ([Cpag1] = @Original_Cpag1)) AND ((@IsNull_Cpag2 = 1 AND [C"& _ 
                "pag2] IS NULL) OR ([Cpag2] = @Original_Cpag2)) AND ((@IsNull_Cpag3 = 1 AND [Cpag"& _ 
                "3] IS NULL) OR ([Cpag3] = @Original_Cpag3)) AND ((@IsNull_DesPag = 1 AND [DesPag"& _ 
                "] IS NULL) OR ([DesPag] = @Original_DesPag)) AND ((@IsNull_CodPag = 1 AND [CodPa"& _ 
                "g] IS NULL) OR ([CodPag] = @Original_CodPag)) AND ((@IsNull_RifNota = 1 AND [Rif"& _ 
                "Nota] IS NULL) OR ([RifNota] = @Original_RifNota)) AND ((@IsNull_Definitivo = 1 "& _ 
                "AND [Definitivo] IS NULL) OR ([Definitivo] = @Original_Definitivo)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TipoDoc", Global.System.Data.DbType.Int64, "TipoDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifCliente", Global.System.Data.DbType.Int64, "RifCliente"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDoc", Global.System.Data.DbType.Int64, "NrDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrDocExt", Global.System.Data.DbType.String, "NrDocExt"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DataDoc", Global.System.Data.DbType.DateTime, "DataDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoDoc", Global.System.Data.DbType.Int64, "AnnoDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifSede", Global.System.Data.DbType.Int64, "RifSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteAgg", Global.System.Data.DbType.String, "NoteAgg"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifBanca", Global.System.Data.DbType.Int64, "RifBanca"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag1", Global.System.Data.DbType.Int64, "Cpag1"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag2", Global.System.Data.DbType.String, "Cpag2"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cpag3", Global.System.Data.DbType.Int16, "Cpag3"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DesPag", Global.System.Data.DbType.String, "DesPag"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodPag", Global.System.Data.DbType.String, "CodPag"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifNota", Global.System.Data.DbType.String, "RifNota"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Definitivo", Global.System.Data.DbType.Boolean, "Definitivo"))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifSede", Global.System.Data.DbType.Int64, "RifSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpTotale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpTotale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpTotale", Global.System.Data.DbType.Decimal, "ImpTotale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteAgg", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteAgg", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteAgg", Global.System.Data.DbType.String, "NoteAgg", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifBanca", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifBanca", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifBanca", Global.System.Data.DbType.Int64, "RifBanca", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag1", Global.System.Data.DbType.Int64, "Cpag1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag2", Global.System.Data.DbType.String, "Cpag2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cpag3", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cpag3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cpag3", Global.System.Data.DbType.Int16, "Cpag3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DesPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DesPag", Global.System.Data.DbType.String, "DesPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodPag", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPag", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodPag", Global.System.Data.DbType.String, "CodPag", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifNota", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifNota", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifNota", Global.System.Data.DbType.String, "RifNota", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Definitivo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Definitivo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Definitivo", Global.System.Data.DbType.Boolean, "Definitivo", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDdoc], [TipoDoc], [RifCliente], [NrDoc], [NrDocExt], [DataDoc], [AnnoDo"& _ 
                "c], [RifSede], [ImpTotale], [NoteAgg], [RifBanca], [Cpag1], [Cpag2], [Cpag3], [D"& _ 
                "esPag], [CodPag], [RifNota], [Definitivo], (SELECT SUM(COALESCE([ImpPagato], 0) + COALESCE([ImpAccred], 0)) FROM [Pagame"& _ 
                "nti] WHERE [Pagamenti].[RifDoc] = [DocTestata].[IDdoc]) AS [TotPag], (SELECT SUM"& _ 
                "([ImpResiduo]) FROM [Pagamenti] WHERE [Pagamenti].[RifDoc] = [DocTestata].[IDdoc"& _ 
                "]) AS [TotRes] FROM [DocTestata] ORDER BY [DataDoc], [NrDoc]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [IDdoc], [TipoDoc], [RifCliente], [NrDoc], [NrDocExt], [DataDoc], [AnnoDo"& _ 
                "c], [RifSede], [ImpTotale], [NoteAgg], [RifBanca], [Cpag1], [Cpag2], [Cpag3], [D"& _ 
                "esPag], [CodPag], [RifNota], [Definitivo], (SELECT SUM(COALESCE([ImpPagato], 0) + COALESCE([ImpAccred], 0)) FROM [Pagame"& _ 
                "nti] WHERE [Pagamenti].[RifDoc] = [DocTestata].[IDdoc]) AS [TotPag], (SELECT SUM"& _ 
                "([ImpResiduo]) FROM [Pagamenti] WHERE [Pagamenti].[RifDoc] = [DocTestata].[IDdoc"& _ 
                "] AND COALESCE([ImpResiduo], 0) > 0 AND [DataScad] < date('now', 'localtime')) A"& _ 
                "S [TotRes] FROM [DocTestata] WHERE ([TipoDoc] = 1) AND EXISTS (SELECT 1 FROM [Pa"& _ 
                "gamenti] WHERE [Pagamenti].[RifDoc] = [DocTestata].[IDdoc] AND COALESCE([ImpResi"& _ 
                "duo], 0) > 0 AND [DataScad] < date('now', 'localtime')) ORDER BY [DataDoc], [NrD"& _ 
                "oc]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FattMasterDS.DocTestataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNew(ByVal dataTable As FattMasterDS.DocTestataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As FattMasterDS.DocTestataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As FattMasterDS) As Integer
            Return Me.Adapter.Update(dataSet, "DocTestata")
        End Function
        
        Public  Sub InitEvents()
            AddHandler _adapter.RowUpdated, AddressOf _adapter_RowUpdated
        End Sub
        
        Private  Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            SQLiteIDHelper.SetPrimaryKey(_transaction, e)
        End Sub
        
    End Class
    
End Namespace
