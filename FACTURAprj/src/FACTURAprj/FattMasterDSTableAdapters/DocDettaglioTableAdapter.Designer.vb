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
    Public Class DocDettaglioTableAdapter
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
            tableMapping.DataSetTable = "DocDettaglio"
            tableMapping.ColumnMappings.Add("IDdet", "IDdet")
            tableMapping.ColumnMappings.Add("RifDoc", "RifDoc")
            tableMapping.ColumnMappings.Add("DescRiga", "DescRiga")
            tableMapping.ColumnMappings.Add("RifUms", "RifUms")
            tableMapping.ColumnMappings.Add("Quant", "Quant")
            tableMapping.ColumnMappings.Add("ImpUn", "ImpUn")
            tableMapping.ColumnMappings.Add("Sconto", "Sconto")
            tableMapping.ColumnMappings.Add("InpNetto", "InpNetto")
            tableMapping.ColumnMappings.Add("RifIva", "RifIva")
            tableMapping.ColumnMappings.Add("ImpIva", "ImpIva")
            tableMapping.ColumnMappings.Add("Totale", "Totale")
            tableMapping.ColumnMappings.Add("TRiga", "TRiga")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[DocDettaglio] WHERE (([IDdet] = @Ori"& _ 
                "ginal_IDdet) AND ((@IsNull_RifDoc = 1 AND [RifDoc] IS NULL) OR ([RifDoc] = @Orig"& _ 
                "inal_RifDoc)) AND ((@IsNull_DescRiga = 1 AND [DescRiga] IS NULL) OR ([DescRiga] "& _ 
                "= @Original_DescRiga)) AND ((@IsNull_RifUms = 1 AND [RifUms] IS NULL) OR ([RifUm"& _ 
                "s] = @Original_RifUms)) AND ((@IsNull_Quant = 1 AND [Quant] IS NULL) OR ([Quant]"& _ 
                " = @Original_Quant)) AND ((@IsNull_ImpUn = 1 AND [ImpUn] IS NULL) OR ([ImpUn] = "& _ 
                "@Original_ImpUn)) AND ((@IsNull_Sconto = 1 AND [Sconto] IS NULL) OR ([Sconto] = "& _ 
                "@Original_Sconto)) AND ((@IsNull_InpNetto = 1 AND [InpNetto] IS NULL) OR ([InpNe"& _ 
                "tto] = @Original_InpNetto)) AND ((@IsNull_RifIva = 1 AND [RifIva] IS NULL) OR (["& _ 
                "RifIva] = @Original_RifIva)) AND ((@IsNull_ImpIva = 1 AND [ImpIva] IS NULL) OR ("& _ 
                "[ImpIva] = @Original_ImpIva)) AND ((@IsNull_Totale = 1 AND [Totale] IS NULL) OR "& _ 
                "([Totale] = @Original_Totale)) AND ((@IsNull_TRiga = 1 AND [TRiga] IS NULL) OR ("& _ 
                "[TRiga] = @Original_TRiga)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDdet", Global.System.Data.DbType.Int64, "IDdet", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifDoc", Global.System.Data.DbType.Int64, "RifDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescRiga", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescRiga", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescRiga", Global.System.Data.DbType.String, "DescRiga", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifUms", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifUms", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifUms", Global.System.Data.DbType.Int64, "RifUms", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Quant", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Quant", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Quant", Global.System.Data.DbType.Double, "Quant", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpUn", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpUn", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpUn", Global.System.Data.DbType.Decimal, "ImpUn", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Sconto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sconto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Sconto", Global.System.Data.DbType.Int64, "Sconto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_InpNetto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InpNetto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_InpNetto", Global.System.Data.DbType.Decimal, "InpNetto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifIva", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifIva", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifIva", Global.System.Data.DbType.Int64, "RifIva", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpIva", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpIva", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpIva", Global.System.Data.DbType.Decimal, "ImpIva", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Totale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Totale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Totale", Global.System.Data.DbType.Decimal, "Totale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TRiga", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRiga", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TRiga", Global.System.Data.DbType.String, "TRiga", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[DocDettaglio] ([RifDoc], [DescRiga],"& _ 
                " [RifUms], [Quant], [ImpUn], [Sconto], [InpNetto], [RifIva], [ImpIva], [Totale],"& _ 
                " [TRiga]) VALUES (@RifDoc, @DescRiga, @RifUms, @Quant, @ImpUn, @Sconto, @InpNett"& _ 
                "o, @RifIva, @ImpIva, @Totale, @TRiga)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifDoc", Global.System.Data.DbType.Int64, "RifDoc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescRiga", Global.System.Data.DbType.String, "DescRiga"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifUms", Global.System.Data.DbType.Int64, "RifUms"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Quant", Global.System.Data.DbType.Double, "Quant"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpUn", Global.System.Data.DbType.Decimal, "ImpUn"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Sconto", Global.System.Data.DbType.Int64, "Sconto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@InpNetto", Global.System.Data.DbType.Decimal, "InpNetto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifIva", Global.System.Data.DbType.Int64, "RifIva"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpIva", Global.System.Data.DbType.Decimal, "ImpIva"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Totale", Global.System.Data.DbType.Decimal, "Totale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TRiga", Global.System.Data.DbType.String, "TRiga"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[DocDettaglio] SET [RifDoc] = @RifDoc, [De"& _ 
                "scRiga] = @DescRiga, [RifUms] = @RifUms, [Quant] = @Quant, [ImpUn] = @ImpUn, [Sc"& _ 
                "onto] = @Sconto, [InpNetto] = @InpNetto, [RifIva] = @RifIva, [ImpIva] = @ImpIva,"& _ 
                " [Totale] = @Totale, [TRiga] = @TRiga WHERE (([IDdet] = @Original_IDdet) AND ((@"& _ 
                "IsNull_RifDoc = 1 AND [RifDoc] IS NULL) OR ([RifDoc] = @Original_RifDoc)) AND (("& _ 
                "@IsNull_DescRiga = 1 AND [DescRiga] IS NULL) OR ([DescRiga] = @Original_DescRiga"& _ 
                ")) AND ((@IsNull_RifUms = 1 AND [RifUms] IS NULL) OR ([RifUms] = @Original_RifUm"& _ 
                "s)) AND ((@IsNull_Quant = 1 AND [Quant] IS NULL) OR ([Quant] = @Original_Quant))"& _ 
                " AND ((@IsNull_ImpUn = 1 AND [ImpUn] IS NULL) OR ([ImpUn] = @Original_ImpUn)) AN"& _ 
                "D ((@IsNull_Sconto = 1 AND [Sconto] IS NULL) OR ([Sconto] = @Original_Sconto)) A"& _ 
                "ND ((@IsNull_InpNetto = 1 AND [InpNetto] IS NULL) OR ([InpNetto] = @Original_Inp"& _ 
                "Netto)) AND ((@IsNull_RifIva = 1 AND [RifIva] IS NULL) OR ([RifIva] = @Original_"& _ 
                "RifIva)) AND ((@IsNull_ImpIva = 1 AND [ImpIva] IS NULL) OR ([ImpIva] = @Original"& _ 
                "_ImpIva)) AND ((@IsNull_Totale = 1 AND [Totale] IS NULL) OR ([Totale] = @Origina"& _ 
                "l_Totale)) AND ((@IsNull_TRiga = 1 AND [TRiga] IS NULL) OR ([TRiga] = @Original_"& _ 
                "TRiga)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifDoc", Global.System.Data.DbType.Int64, "RifDoc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@DescRiga", Global.System.Data.DbType.String, "DescRiga"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifUms", Global.System.Data.DbType.Int64, "RifUms"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Quant", Global.System.Data.DbType.Double, "Quant"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpUn", Global.System.Data.DbType.Decimal, "ImpUn"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Sconto", Global.System.Data.DbType.Int64, "Sconto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@InpNetto", Global.System.Data.DbType.Decimal, "InpNetto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifIva", Global.System.Data.DbType.Int64, "RifIva"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ImpIva", Global.System.Data.DbType.Decimal, "ImpIva"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Totale", Global.System.Data.DbType.Decimal, "Totale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@TRiga", Global.System.Data.DbType.String, "TRiga"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDdet", Global.System.Data.DbType.Int64, "IDdet", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifDoc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifDoc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifDoc", Global.System.Data.DbType.Int64, "RifDoc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_DescRiga", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescRiga", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_DescRiga", Global.System.Data.DbType.String, "DescRiga", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifUms", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifUms", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifUms", Global.System.Data.DbType.Int64, "RifUms", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Quant", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Quant", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Quant", Global.System.Data.DbType.Double, "Quant", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpUn", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpUn", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpUn", Global.System.Data.DbType.Decimal, "ImpUn", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Sconto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sconto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Sconto", Global.System.Data.DbType.Int64, "Sconto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_InpNetto", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InpNetto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_InpNetto", Global.System.Data.DbType.Decimal, "InpNetto", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifIva", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifIva", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifIva", Global.System.Data.DbType.Int64, "RifIva", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ImpIva", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpIva", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ImpIva", Global.System.Data.DbType.Decimal, "ImpIva", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Totale", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Totale", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Totale", Global.System.Data.DbType.Decimal, "Totale", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_TRiga", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRiga", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_TRiga", Global.System.Data.DbType.String, "TRiga", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDdet], [RifDoc], [DescRiga], [RifUms], [Quant], [ImpUn], [Sconto], [Inp"& _ 
                "Netto], [RifIva], [ImpIva], [Totale], [TRiga] FROM [DocDettaglio]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FattMasterDS.DocDettaglioDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As FattMasterDS.DocDettaglioDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As FattMasterDS) As Integer
            Return Me.Adapter.Update(dataSet, "DocDettaglio")
        End Function
        
        Public  Sub InitEvents()
            AddHandler _adapter.RowUpdated, AddressOf _adapter_RowUpdated
        End Sub
        
        Private  Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            SQLiteIDHelper.SetPrimaryKey(_transaction, e)
        End Sub
        
    End Class
    
End Namespace
