Option Strict Off
Option Explicit On

Namespace FACTURAprj.ContatoriDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ContatoriTableAdapter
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
            tableMapping.DataSetTable = "Contatori"
            tableMapping.ColumnMappings.Add("IDcont", "IDcont")
            tableMapping.ColumnMappings.Add("AnnoCont", "AnnoCont")
            tableMapping.ColumnMappings.Add("RIFsede", "RIFsede")
            tableMapping.ColumnMappings.Add("ContFatt", "ContFatt")
            tableMapping.ColumnMappings.Add("SuffissoFatt", "SuffissoFatt")
            tableMapping.ColumnMappings.Add("NrAsFatt", "NrAsFatt")
            tableMapping.ColumnMappings.Add("ContNoteCr", "ContNoteCr")
            tableMapping.ColumnMappings.Add("SuffissoNoteCr", "SuffissoNoteCr")
            tableMapping.ColumnMappings.Add("ContFattPf", "ContFattPf")
            tableMapping.ColumnMappings.Add("SuffissoFattPf", "SuffissoFattPf")
            tableMapping.ColumnMappings.Add("ContPrev", "ContPrev")
            tableMapping.ColumnMappings.Add("SuffissoPrev", "SuffissoPrev")
            tableMapping.ColumnMappings.Add("ContRicFis", "ContRicFis")
            tableMapping.ColumnMappings.Add("SuffissoRicFis", "SuffissoRicFis")
            tableMapping.ColumnMappings.Add("ContRicSan", "ContRicSan")
            tableMapping.ColumnMappings.Add("SuffissoRicSan", "SuffissoRicSan")
            tableMapping.ColumnMappings.Add("SuffFattSede", "SuffFattSede")
            tableMapping.ColumnMappings.Add("SuffNoteCrSede", "SuffNoteCrSede")
            tableMapping.ColumnMappings.Add("SuffFattPfSede", "SuffFattPfSede")
            tableMapping.ColumnMappings.Add("SuffPrevSede", "SuffPrevSede")
            tableMapping.ColumnMappings.Add("SuffRicFisSede", "SuffRicFisSede")
            tableMapping.ColumnMappings.Add("SuffRicSanSede", "SuffRicSanSede")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[Contatori] WHERE (([IDcont] = @Origi"& _ 
                "nal_IDcont) AND ([AnnoCont] = @Original_AnnoCont) AND ((@IsNull_RIFsede = 1 AND "& _ 
                "[RIFsede] IS NULL) OR ([RIFsede] = @Original_RIFsede)) AND ([ContFatt] = @Origin"& _ 
                "al_ContFatt) AND ((@IsNull_SuffissoFatt = 1 AND [SuffissoFatt] IS NULL) OR ([Suf"& _ 
                "fissoFatt] = @Original_SuffissoFatt)) AND ((@IsNull_NrAsFatt = 1 AND [NrAsFatt] "& _ 
                "IS NULL) OR ([NrAsFatt] = @Original_NrAsFatt)) AND ([ContNoteCr] = @Original_Con"& _ 
                "tNoteCr) AND ((@IsNull_SuffissoNoteCr = 1 AND [SuffissoNoteCr] IS NULL) OR ([Suf"& _ 
                "fissoNoteCr] = @Original_SuffissoNoteCr)) AND ([ContFattPf] = @Original_ContFatt"& _ 
                "Pf) AND ((@IsNull_SuffissoFattPf = 1 AND [SuffissoFattPf] IS NULL) OR ([Suffisso"& _ 
                "FattPf] = @Original_SuffissoFattPf)) AND ([ContPrev] = @Original_ContPrev) AND ("& _ 
                "(@IsNull_SuffissoPrev = 1 AND [SuffissoPrev] IS NULL) OR ([SuffissoPrev] = @Orig"& _ 
                "inal_SuffissoPrev)) AND ([ContRicFis] = @Original_ContRicFis) AND ((@IsNull_Suff"& _ 
                "issoRicFis = 1 AND [SuffissoRicFis] IS NULL) OR ([SuffissoRicFis] = @Original_Su"& _ 
                "ffissoRicFis)) AND ([ContRicSan] = @Original_ContRicSan) AND ((@IsNull_SuffissoR"& _ 
                "icSan = 1 AND [SuffissoRicSan] IS NULL) OR ([SuffissoRicSan] = @Original_Suffiss"& _ 
                "oRicSan)) AND ((@IsNull_SuffFattSede = 1 AND [SuffFattSede] IS NULL) OR ([SuffFa"& _ 
                "ttSede] = @Original_SuffFattSede)) AND ((@IsNull_SuffNoteCrSede = 1 AND [SuffNot"& _ 
                "eCrSede] IS NULL) OR ([SuffNoteCrSede] = @Original_SuffNoteCrSede)) AND ((@IsNul"& _ 
                "l_SuffFattPfSede = 1 AND [SuffFattPfSede] IS NULL) OR ([SuffFattPfSede] = @Origi"& _ 
                "nal_SuffFattPfSede)) AND ((@IsNull_SuffPrevSede = 1 AND [SuffPrevSede] IS NULL) "& _ 
                "OR ([SuffPrevSede] = @Original_SuffPrevSede)) AND ((@IsNull_SuffRicFisSede = 1 A"& _ 
                "ND [SuffRicFisSede] IS NULL) OR ([SuffRicFisSede] = @Original_SuffRicFisSede)) A"& _ 
                "ND ((@IsNull_SuffRicSanSede = 1 AND [SuffRicSanSede] IS NULL) OR ([SuffRicSanSed"& _ 
                "e] = @Original_SuffRicSanSede)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDcont", Global.System.Data.DbType.Int64, "IDcont", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoCont", Global.System.Data.DbType.String, "AnnoCont", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RIFsede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RIFsede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RIFsede", Global.System.Data.DbType.Int64, "RIFsede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContFatt", Global.System.Data.DbType.Int64, "ContFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoFatt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoFatt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoFatt", Global.System.Data.DbType.Boolean, "SuffissoFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrAsFatt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrAsFatt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrAsFatt", Global.System.Data.DbType.Boolean, "NrAsFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContNoteCr", Global.System.Data.DbType.Int64, "ContNoteCr", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoNoteCr", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoNoteCr", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoNoteCr", Global.System.Data.DbType.Boolean, "SuffissoNoteCr", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContFattPf", Global.System.Data.DbType.Int64, "ContFattPf", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoFattPf", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoFattPf", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoFattPf", Global.System.Data.DbType.Boolean, "SuffissoFattPf", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContPrev", Global.System.Data.DbType.Int64, "ContPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoPrev", Global.System.Data.DbType.Boolean, "SuffissoPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContRicFis", Global.System.Data.DbType.Int64, "ContRicFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoRicFis", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoRicFis", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoRicFis", Global.System.Data.DbType.Boolean, "SuffissoRicFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContRicSan", Global.System.Data.DbType.Int64, "ContRicSan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoRicSan", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoRicSan", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoRicSan", Global.System.Data.DbType.Boolean, "SuffissoRicSan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffFattSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffFattSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffFattSede", Global.System.Data.DbType.Boolean, "SuffFattSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffNoteCrSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffNoteCrSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffNoteCrSede", Global.System.Data.DbType.Boolean, "SuffNoteCrSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffFattPfSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffFattPfSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffFattPfSede", Global.System.Data.DbType.Boolean, "SuffFattPfSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffPrevSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffPrevSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffPrevSede", Global.System.Data.DbType.Boolean, "SuffPrevSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffRicFisSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffRicFisSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffRicFisSede", Global.System.Data.DbType.Boolean, "SuffRicFisSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffRicSanSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffRicSanSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffRicSanSede", Global.System.Data.DbType.Boolean, "SuffRicSanSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[Contatori] ([AnnoCont], [RIFsede], ["& _ 
                "ContFatt], [SuffissoFatt], [NrAsFatt], [ContNoteCr], [SuffissoNoteCr], [ContFatt"& _ 
                "Pf], [SuffissoFattPf], [ContPrev], [SuffissoPrev], [ContRicFis], [SuffissoRicFis"& _ 
                "], [ContRicSan], [SuffissoRicSan], [SuffFattSede], [SuffNoteCrSede], [SuffFattPf"& _ 
                "Sede], [SuffPrevSede], [SuffRicFisSede], [SuffRicSanSede]) VALUES (@AnnoCont, @R"& _ 
                "IFsede, @ContFatt, @SuffissoFatt, @NrAsFatt, @ContNoteCr, @SuffissoNoteCr, @Cont"& _ 
                "FattPf, @SuffissoFattPf, @ContPrev, @SuffissoPrev, @ContRicFis, @SuffissoRicFis,"& _ 
                " @ContRicSan, @SuffissoRicSan, @SuffFattSede, @SuffNoteCrSede, @SuffFattPfSede, "& _ 
                "@SuffPrevSede, @SuffRicFisSede, @SuffRicSanSede)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoCont", Global.System.Data.DbType.String, "AnnoCont"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RIFsede", Global.System.Data.DbType.Int64, "RIFsede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContFatt", Global.System.Data.DbType.Int64, "ContFatt"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoFatt", Global.System.Data.DbType.Boolean, "SuffissoFatt"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrAsFatt", Global.System.Data.DbType.Boolean, "NrAsFatt"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContNoteCr", Global.System.Data.DbType.Int64, "ContNoteCr"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoNoteCr", Global.System.Data.DbType.Boolean, "SuffissoNoteCr"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContFattPf", Global.System.Data.DbType.Int64, "ContFattPf"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoFattPf", Global.System.Data.DbType.Boolean, "SuffissoFattPf"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContPrev", Global.System.Data.DbType.Int64, "ContPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoPrev", Global.System.Data.DbType.Boolean, "SuffissoPrev"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContRicFis", Global.System.Data.DbType.Int64, "ContRicFis"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoRicFis", Global.System.Data.DbType.Boolean, "SuffissoRicFis"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContRicSan", Global.System.Data.DbType.Int64, "ContRicSan"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoRicSan", Global.System.Data.DbType.Boolean, "SuffissoRicSan"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffFattSede", Global.System.Data.DbType.Boolean, "SuffFattSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffNoteCrSede", Global.System.Data.DbType.Boolean, "SuffNoteCrSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffFattPfSede", Global.System.Data.DbType.Boolean, "SuffFattPfSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffPrevSede", Global.System.Data.DbType.Boolean, "SuffPrevSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffRicFisSede", Global.System.Data.DbType.Boolean, "SuffRicFisSede"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffRicSanSede", Global.System.Data.DbType.Boolean, "SuffRicSanSede"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[Contatori] SET [AnnoCont] = @AnnoCont, [R"& _ 
                "IFsede] = @RIFsede, [ContFatt] = @ContFatt, [SuffissoFatt] = @SuffissoFatt, [NrA"& _ 
                "sFatt] = @NrAsFatt, [ContNoteCr] = @ContNoteCr, [SuffissoNoteCr] = @SuffissoNote"& _ 
                "Cr, [ContFattPf] = @ContFattPf, [SuffissoFattPf] = @SuffissoFattPf, [ContPrev] ="& _ 
                " @ContPrev, [SuffissoPrev] = @SuffissoPrev, [ContRicFis] = @ContRicFis, [Suffiss"& _ 
                "oRicFis] = @SuffissoRicFis, [ContRicSan] = @ContRicSan, [SuffissoRicSan] = @Suff"& _ 
                "issoRicSan, [SuffFattSede] = @SuffFattSede, [SuffNoteCrSede] = @SuffNoteCrSede, "& _ 
                "[SuffFattPfSede] = @SuffFattPfSede, [SuffPrevSede] = @SuffPrevSede, [SuffRicFisS"& _ 
                "ede] = @SuffRicFisSede, [SuffRicSanSede] = @SuffRicSanSede WHERE (([IDcont] = @O"& _ 
                "riginal_IDcont) AND ([AnnoCont] = @Original_AnnoCont) AND ((@IsNull_RIFsede = 1 "& _ 
                "AND [RIFsede] IS NULL) OR ([RIFsede] = @Original_RIFsede)) AND ([ContFatt] = @Or"& _ 
                "iginal_ContFatt) AND ((@IsNull_SuffissoFatt = 1 AND [SuffissoFatt] IS NULL) OR ("& _ 
                "[SuffissoFatt] = @Original_SuffissoFatt)) AND ((@IsNull_NrAsFatt = 1 AND [NrAsFa"& _ 
                "tt] IS NULL) OR ([NrAsFatt] = @Original_NrAsFatt)) AND ([ContNoteCr] = @Original"& _ 
                "_ContNoteCr) AND ((@IsNull_SuffissoNoteCr = 1 AND [SuffissoNoteCr] IS NULL) OR ("& _ 
                "[SuffissoNoteCr] = @Original_SuffissoNoteCr)) AND ([ContFattPf] = @Original_Cont"& _ 
                "FattPf) AND ((@IsNull_SuffissoFattPf = 1 AND [SuffissoFattPf] IS NULL) OR ([Suff"& _ 
                "issoFattPf] = @Original_SuffissoFattPf)) AND ([ContPrev] = @Original_ContPrev) A"& _ 
                "ND ((@IsNull_SuffissoPrev = 1 AND [SuffissoPrev] IS NULL) OR ([SuffissoPrev] = @"& _ 
                "Original_SuffissoPrev)) AND ([ContRicFis] = @Original_ContRicFis) AND ((@IsNull_"& _ 
                "SuffissoRicFis = 1 AND [SuffissoRicFis] IS NULL) OR ([SuffissoRicFis] = @Origina"& _ 
                "l_SuffissoRicFis)) AND ([ContRicSan] = @Original_ContRicSan) AND ((@IsNull_Suffi"& _ 
                "ssoRicSan = 1 AND [SuffissoRicSan] IS NULL) OR ([SuffissoRicSan] = @Original_Suf"& _ 
                "fissoRicSan)) AND ((@IsNull_SuffFattSede = 1 AND [SuffFattSede] IS NULL) OR ([Su"& _ 
                "ffFattSede] = @Original_SuffFattSede)) AND ((@IsNull_SuffNoteCrSede = 1 AND [Suf"& _ 
                "fNoteCrSede] IS NULL) OR ([SuffNoteCrSede] = @Original_SuffNoteCrSede)) AND ((@I"& _ 
                "sNull_SuffFattPfSede = 1 AND [SuffFattPfSede] IS NULL) OR ([SuffFattPfSede] = @O"& _ 
                "riginal_SuffFattPfSede)) AND ((@IsNull_SuffPrevSede = 1 AND [SuffPrevSede] IS NU"& _ 
                "LL) OR ([SuffPrevSede] = @Original_SuffPrevSede)) AND ((@IsNull_SuffRicFisSede ="& _ 
                " 1 AND [SuffRicFisSede] IS NULL) OR ([SuffRicFisSede] = @Original_SuffRicFisSede"& _ 
                ")) AND ((@IsNull_SuffRicSanSede = 1 AND [SuffRicSanSede] IS NULL) OR ([SuffRicSa"& _ 
                "nSede] = @Original_SuffRicSanSede)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@AnnoCont", Global.System.Data.DbType.String, "AnnoCont"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RIFsede", Global.System.Data.DbType.Int64, "RIFsede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContFatt", Global.System.Data.DbType.Int64, "ContFatt"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoFatt", Global.System.Data.DbType.Boolean, "SuffissoFatt"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NrAsFatt", Global.System.Data.DbType.Boolean, "NrAsFatt"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContNoteCr", Global.System.Data.DbType.Int64, "ContNoteCr"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoNoteCr", Global.System.Data.DbType.Boolean, "SuffissoNoteCr"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContFattPf", Global.System.Data.DbType.Int64, "ContFattPf"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoFattPf", Global.System.Data.DbType.Boolean, "SuffissoFattPf"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContPrev", Global.System.Data.DbType.Int64, "ContPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoPrev", Global.System.Data.DbType.Boolean, "SuffissoPrev"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContRicFis", Global.System.Data.DbType.Int64, "ContRicFis"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoRicFis", Global.System.Data.DbType.Boolean, "SuffissoRicFis"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ContRicSan", Global.System.Data.DbType.Int64, "ContRicSan"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffissoRicSan", Global.System.Data.DbType.Boolean, "SuffissoRicSan"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffFattSede", Global.System.Data.DbType.Boolean, "SuffFattSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffNoteCrSede", Global.System.Data.DbType.Boolean, "SuffNoteCrSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffFattPfSede", Global.System.Data.DbType.Boolean, "SuffFattPfSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffPrevSede", Global.System.Data.DbType.Boolean, "SuffPrevSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffRicFisSede", Global.System.Data.DbType.Boolean, "SuffRicFisSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@SuffRicSanSede", Global.System.Data.DbType.Boolean, "SuffRicSanSede"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDcont", Global.System.Data.DbType.Int64, "IDcont", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_AnnoCont", Global.System.Data.DbType.String, "AnnoCont", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RIFsede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RIFsede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RIFsede", Global.System.Data.DbType.Int64, "RIFsede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContFatt", Global.System.Data.DbType.Int64, "ContFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoFatt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoFatt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoFatt", Global.System.Data.DbType.Boolean, "SuffissoFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NrAsFatt", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NrAsFatt", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NrAsFatt", Global.System.Data.DbType.Boolean, "NrAsFatt", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContNoteCr", Global.System.Data.DbType.Int64, "ContNoteCr", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoNoteCr", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoNoteCr", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoNoteCr", Global.System.Data.DbType.Boolean, "SuffissoNoteCr", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContFattPf", Global.System.Data.DbType.Int64, "ContFattPf", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoFattPf", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoFattPf", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoFattPf", Global.System.Data.DbType.Boolean, "SuffissoFattPf", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContPrev", Global.System.Data.DbType.Int64, "ContPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoPrev", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoPrev", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoPrev", Global.System.Data.DbType.Boolean, "SuffissoPrev", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContRicFis", Global.System.Data.DbType.Int64, "ContRicFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoRicFis", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoRicFis", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoRicFis", Global.System.Data.DbType.Boolean, "SuffissoRicFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ContRicSan", Global.System.Data.DbType.Int64, "ContRicSan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffissoRicSan", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffissoRicSan", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffissoRicSan", Global.System.Data.DbType.Boolean, "SuffissoRicSan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffFattSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffFattSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffFattSede", Global.System.Data.DbType.Boolean, "SuffFattSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffNoteCrSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffNoteCrSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffNoteCrSede", Global.System.Data.DbType.Boolean, "SuffNoteCrSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffFattPfSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffFattPfSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffFattPfSede", Global.System.Data.DbType.Boolean, "SuffFattPfSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffPrevSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffPrevSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffPrevSede", Global.System.Data.DbType.Boolean, "SuffPrevSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffRicFisSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffRicFisSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffRicFisSede", Global.System.Data.DbType.Boolean, "SuffRicFisSede", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_SuffRicSanSede", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuffRicSanSede", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_SuffRicSanSede", Global.System.Data.DbType.Boolean, "SuffRicSanSede", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDcont], [AnnoCont], [RIFsede], [ContFatt], [SuffissoFatt], [NrAsFatt], "& _ 
                "[ContNoteCr], [SuffissoNoteCr], [ContFattPf], [SuffissoFattPf], [ContPrev], [Suf"& _ 
                "fissoPrev], [ContRicFis], [SuffissoRicFis], [ContRicSan], [SuffissoRicSan], [Suf"& _ 
                "fFattSede], [SuffNoteCrSede], [SuffFattPfSede], [SuffPrevSede], [SuffRicFisSede]"& _ 
                ", [SuffRicSanSede] FROM [Contatori] ORDER BY [AnnoCont] DESC, [RIFsede]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContatoriDS.ContatoriDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As ContatoriDS.ContatoriDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As ContatoriDS) As Integer
            Return Me.Adapter.Update(dataSet, "Contatori")
        End Function
        
        Public Sub InitEvents()
            AddHandler _adapter.RowUpdated, AddressOf _adapter_RowUpdated
        End Sub
        
        Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            SQLiteIDHelper.SetPrimaryKey(_transaction, e)
        End Sub
        
    End Class
    
End Namespace
