Option Strict Off
Option Explicit On

Namespace FACTURAprj.ClientiDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ClientiTableAdapter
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
            tableMapping.DataSetTable = "Clienti"
            tableMapping.ColumnMappings.Add("IDCliente", "IDCliente")
            tableMapping.ColumnMappings.Add("Titolo", "Titolo")
            tableMapping.ColumnMappings.Add("Descr1", "Descr1")
            tableMapping.ColumnMappings.Add("Descr2", "Descr2")
            tableMapping.ColumnMappings.Add("Indirizzo", "Indirizzo")
            tableMapping.ColumnMappings.Add("RifComune", "RifComune")
            tableMapping.ColumnMappings.Add("CAPcli", "CAPcli")
            tableMapping.ColumnMappings.Add("PROVcli", "PROVcli")
            tableMapping.ColumnMappings.Add("ComuneEstero", "ComuneEstero")
            tableMapping.ColumnMappings.Add("RifNazione", "RifNazione")
            tableMapping.ColumnMappings.Add("CodFis", "CodFis")
            tableMapping.ColumnMappings.Add("PIVA", "PIVA")
            tableMapping.ColumnMappings.Add("RifTipo", "RifTipo")
            tableMapping.ColumnMappings.Add("Tel1", "Tel1")
            tableMapping.ColumnMappings.Add("Tel2", "Tel2")
            tableMapping.ColumnMappings.Add("Cell", "Cell")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Web", "Web")
            tableMapping.ColumnMappings.Add("NoteCli", "NoteCli")
            tableMapping.ColumnMappings.Add("BancaClie", "BancaClie")
            tableMapping.ColumnMappings.Add("IBANclie", "IBANclie")
            tableMapping.ColumnMappings.Add("ComuneBancaClie", "ComuneBancaClie")
            tableMapping.ColumnMappings.Add("IndirBancaClie", "IndirBancaClie")
            tableMapping.ColumnMappings.Add("CABclie", "CABclie")
            tableMapping.ColumnMappings.Add("ABIClie", "ABIClie")
            tableMapping.ColumnMappings.Add("Sex", "Sex")
            tableMapping.ColumnMappings.Add("BirthDate", "BirthDate")
            tableMapping.ColumnMappings.Add("LuogoNasc", "LuogoNasc")
            tableMapping.ColumnMappings.Add("ComuneNasc", "ComuneNasc")
            tableMapping.ColumnMappings.Add("StatoEstNasc", "StatoEstNasc")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "PRAGMA foreign_keys=ON;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM [main].[sqlite_default_schema].[Clienti] WH"& _ 
                "ERE (([IDCliente] = @Original_IDCliente) AND ((@IsNull_Titolo = 1 AND [Titolo] I"& _ 
                "S NULL) OR ([Titolo] = @Original_Titolo)) AND ((@IsNull_Descr1 = 1 AND [Descr1] "& _ 
                "IS NULL) OR ([Descr1] = @Original_Descr1)) AND ((@IsNull_Descr2 = 1 AND [Descr2]"& _ 
                " IS NULL) OR ([Descr2] = @Original_Descr2)) AND ((@IsNull_Indirizzo = 1 AND [Ind"& _ 
                "irizzo] IS NULL) OR ([Indirizzo] = @Original_Indirizzo)) AND ((@IsNull_RifComune"& _ 
                " = 1 AND [RifComune] IS NULL) OR ([RifComune] = @Original_RifComune)) AND ((@IsN"& _ 
                "ull_CAPcli = 1 AND [CAPcli] IS NULL) OR ([CAPcli] = @Original_CAPcli)) AND ((@Is"& _ 
                "Null_PROVcli = 1 AND [PROVcli] IS NULL) OR ([PROVcli] = @Original_PROVcli)) AND "& _ 
                "((@IsNull_ComuneEstero = 1 AND [ComuneEstero] IS NULL) OR ([ComuneEstero] = @Ori"& _ 
                "ginal_ComuneEstero)) AND ((@IsNull_RifNazione = 1 AND [RifNazione] IS NULL) OR ("& _ 
                "[RifNazione] = @Original_RifNazione)) AND ((@IsNull_CodFis = 1 AND [CodFis] IS N"& _ 
                "ULL) OR ([CodFis] = @Original_CodFis)) AND ((@IsNull_PIVA = 1 AND [PIVA] IS NULL"& _ 
                ") OR ([PIVA] = @Original_PIVA)) AND ((@IsNull_RifTipo = 1 AND [RifTipo] IS NULL)"& _ 
                " OR ([RifTipo] = @Original_RifTipo)) AND ((@IsNull_Tel1 = 1 AND [Tel1] IS NULL) "& _ 
                "OR ([Tel1] = @Original_Tel1)) AND ((@IsNull_Tel2 = 1 AND [Tel2] IS NULL) OR ([Te"& _ 
                "l2] = @Original_Tel2)) AND ((@IsNull_Cell = 1 AND [Cell] IS NULL) OR ([Cell] = @"& _ 
                "Original_Cell)) AND ((@IsNull_Fax = 1 AND [Fax] IS NULL) OR ([Fax] = @Original_F"& _ 
                "ax)) AND ((@IsNull_Email = 1 AND [Email] IS NULL) OR ([Email] = @Original_Email)"& _ 
                ") AND ((@IsNull_Web = 1 AND [Web] IS NULL) OR ([Web] = @Original_Web)) AND ((@Is"& _ 
                "Null_NoteCli = 1 AND [NoteCli] IS NULL) OR ([NoteCli] = @Original_NoteCli)) AND "& _ 
                "((@IsNull_BancaClie = 1 AND [BancaClie] IS NULL) OR ([BancaClie] = @Original_Ban"& _ 
                "caClie)) AND ((@IsNull_IBANclie = 1 AND [IBANclie] IS NULL) OR ([IBANclie] = @Or"& _ 
                "iginal_IBANclie)) AND ((@IsNull_ComuneBancaClie = 1 AND [ComuneBancaClie] IS NUL"& _ 
                "L) OR ([ComuneBancaClie] = @Original_ComuneBancaClie)) AND ((@IsNull_IndirBancaC"& _ 
                "lie = 1 AND [IndirBancaClie] IS NULL) OR ([IndirBancaClie] = @Original_IndirBanc"& _ 
                "aClie)) AND ((@IsNull_CABclie = 1 AND [CABclie] IS NULL) OR ([CABclie] = @Origin"& _ 
                "al_CABclie)) AND ((@IsNull_ABIClie = 1 AND [ABIClie] IS NULL) OR ([ABIClie] = @O"& _ 
                "riginal_ABIClie)) AND ((@IsNull_Sex = 1 AND [Sex] IS NULL) OR ([Sex] = @Original"& _ 
                "_Sex)) AND ((@IsNull_BirthDate = 1 AND [BirthDate] IS NULL) OR ([BirthDate] = @O"& _ 
                "riginal_BirthDate)) AND ((@IsNull_LuogoNasc = 1 AND [LuogoNasc] IS NULL) OR ([Lu"& _ 
                "ogoNasc] = @Original_LuogoNasc)) AND ((@IsNull_ComuneNasc = 1 AND [ComuneNasc] I"& _ 
                "S NULL) OR ([ComuneNasc] = @Original_ComuneNasc)) AND ((@IsNull_StatoEstNasc = 1"& _ 
                " AND [StatoEstNasc] IS NULL) OR ([StatoEstNasc] = @Original_StatoEstNasc)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDCliente", Global.System.Data.DbType.Int64, "IDCliente", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Titolo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titolo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Titolo", Global.System.Data.DbType.String, "Titolo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Descr1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descr1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Descr1", Global.System.Data.DbType.String, "Descr1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Descr2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descr2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Descr2", Global.System.Data.DbType.String, "Descr2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Indirizzo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Indirizzo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Indirizzo", Global.System.Data.DbType.String, "Indirizzo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifComune", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifComune", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifComune", Global.System.Data.DbType.String, "RifComune", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CAPcli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CAPcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CAPcli", Global.System.Data.DbType.String, "CAPcli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PROVcli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROVcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PROVcli", Global.System.Data.DbType.String, "PROVcli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneEstero", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneEstero", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneEstero", Global.System.Data.DbType.String, "ComuneEstero", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifNazione", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifNazione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifNazione", Global.System.Data.DbType.Int64, "RifNazione", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodFis", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodFis", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodFis", Global.System.Data.DbType.String, "CodFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PIVA", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIVA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PIVA", Global.System.Data.DbType.String, "PIVA", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifTipo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifTipo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifTipo", Global.System.Data.DbType.Boolean, "RifTipo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel1", Global.System.Data.DbType.String, "Tel1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel2", Global.System.Data.DbType.String, "Tel2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cell", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cell", Global.System.Data.DbType.String, "Cell", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Fax", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Fax", Global.System.Data.DbType.String, "Fax", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Email", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Email", Global.System.Data.DbType.String, "Email", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Web", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Web", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Web", Global.System.Data.DbType.String, "Web", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteCli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteCli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteCli", Global.System.Data.DbType.String, "NoteCli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_BancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_BancaClie", Global.System.Data.DbType.String, "BancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IBANclie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IBANclie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IBANclie", Global.System.Data.DbType.String, "IBANclie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneBancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneBancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneBancaClie", Global.System.Data.DbType.String, "ComuneBancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IndirBancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndirBancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IndirBancaClie", Global.System.Data.DbType.String, "IndirBancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CABclie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CABclie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CABclie", Global.System.Data.DbType.String, "CABclie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ABIClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABIClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ABIClie", Global.System.Data.DbType.String, "ABIClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Sex", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sex", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Sex", Global.System.Data.DbType.String, "Sex", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_BirthDate", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BirthDate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_BirthDate", Global.System.Data.DbType.DateTime, "BirthDate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_LuogoNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LuogoNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_LuogoNasc", Global.System.Data.DbType.Int16, "LuogoNasc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneNasc", Global.System.Data.DbType.String, "ComuneNasc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_StatoEstNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEstNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_StatoEstNasc", Global.System.Data.DbType.Int64, "StatoEstNasc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[Clienti] ([Titolo], [Descr1], [Descr"& _ 
                "2], [Indirizzo], [RifComune], [CAPcli], [PROVcli], [ComuneEstero], [RifNazione],"& _ 
                " [CodFis], [PIVA], [RifTipo], [Tel1], [Tel2], [Cell], [Fax], [Email], [Web], [No"& _ 
                "teCli], [BancaClie], [IBANclie], [ComuneBancaClie], [IndirBancaClie], [CABclie],"& _ 
                " [ABIClie], [Sex], [BirthDate], [LuogoNasc], [ComuneNasc], [StatoEstNasc]) VALUE"& _ 
                "S (@Titolo, @Descr1, @Descr2, @Indirizzo, @RifComune, @CAPcli, @PROVcli, @Comune"& _ 
                "Estero, @RifNazione, @CodFis, @PIVA, @RifTipo, @Tel1, @Tel2, @Cell, @Fax, @Email"& _ 
                ", @Web, @NoteCli, @BancaClie, @IBANclie, @ComuneBancaClie, @IndirBancaClie, @CAB"& _ 
                "clie, @ABIClie, @Sex, @BirthDate, @LuogoNasc, @ComuneNasc, @StatoEstNasc)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Titolo", Global.System.Data.DbType.String, "Titolo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Descr1", Global.System.Data.DbType.String, "Descr1"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Descr2", Global.System.Data.DbType.String, "Descr2"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Indirizzo", Global.System.Data.DbType.String, "Indirizzo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifComune", Global.System.Data.DbType.String, "RifComune"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CAPcli", Global.System.Data.DbType.String, "CAPcli"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PROVcli", Global.System.Data.DbType.String, "PROVcli"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneEstero", Global.System.Data.DbType.String, "ComuneEstero"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifNazione", Global.System.Data.DbType.Int64, "RifNazione"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodFis", Global.System.Data.DbType.String, "CodFis"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PIVA", Global.System.Data.DbType.String, "PIVA"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifTipo", Global.System.Data.DbType.Boolean, "RifTipo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel1", Global.System.Data.DbType.String, "Tel1"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel2", Global.System.Data.DbType.String, "Tel2"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cell", Global.System.Data.DbType.String, "Cell"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Fax", Global.System.Data.DbType.String, "Fax"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Email", Global.System.Data.DbType.String, "Email"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Web", Global.System.Data.DbType.String, "Web"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteCli", Global.System.Data.DbType.String, "NoteCli"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@BancaClie", Global.System.Data.DbType.String, "BancaClie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IBANclie", Global.System.Data.DbType.String, "IBANclie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneBancaClie", Global.System.Data.DbType.String, "ComuneBancaClie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IndirBancaClie", Global.System.Data.DbType.String, "IndirBancaClie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CABclie", Global.System.Data.DbType.String, "CABclie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ABIClie", Global.System.Data.DbType.String, "ABIClie"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Sex", Global.System.Data.DbType.String, "Sex"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@BirthDate", Global.System.Data.DbType.DateTime, "BirthDate"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LuogoNasc", Global.System.Data.DbType.Int16, "LuogoNasc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneNasc", Global.System.Data.DbType.String, "ComuneNasc"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@StatoEstNasc", Global.System.Data.DbType.Int64, "StatoEstNasc"))
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[Clienti] SET [Titolo] = @Titolo, [Descr1]"& _ 
                " = @Descr1, [Descr2] = @Descr2, [Indirizzo] = @Indirizzo, [RifComune] = @RifComu"& _ 
                "ne, [CAPcli] = @CAPcli, [PROVcli] = @PROVcli, [ComuneEstero] = @ComuneEstero, [R"& _ 
                "ifNazione] = @RifNazione, [CodFis] = @CodFis, [PIVA] = @PIVA, [RifTipo] = @RifTi"& _ 
                "po, [Tel1] = @Tel1, [Tel2] = @Tel2, [Cell] = @Cell, [Fax] = @Fax, [Email] = @Ema"& _ 
                "il, [Web] = @Web, [NoteCli] = @NoteCli, [BancaClie] = @BancaClie, [IBANclie] = @"& _ 
                "IBANclie, [ComuneBancaClie] = @ComuneBancaClie, [IndirBancaClie] = @IndirBancaCl"& _ 
                "ie, [CABclie] = @CABclie, [ABIClie] = @ABIClie, [Sex] = @Sex, [BirthDate] = @Bir"& _ 
                "thDate, [LuogoNasc] = @LuogoNasc, [ComuneNasc] = @ComuneNasc, [StatoEstNasc] = @"& _ 
                "StatoEstNasc WHERE (([IDCliente] = @Original_IDCliente) AND ((@IsNull_Titolo = 1"& _ 
                " AND [Titolo] IS NULL) OR ([Titolo] = @Original_Titolo)) AND ((@IsNull_Descr1 = "& _ 
                "1 AND [Descr1] IS NULL) OR ([Descr1] = @Original_Descr1)) AND ((@IsNull_Descr2 ="& _ 
                " 1 AND [Descr2] IS NULL) OR ([Descr2] = @Original_Descr2)) AND ((@IsNull_Indiriz"& _ 
                "zo = 1 AND [Indirizzo] IS NULL) OR ([Indirizzo] = @Original_Indirizzo)) AND ((@I"& _ 
                "sNull_RifComune = 1 AND [RifComune] IS NULL) OR ([RifComune] = @Original_RifComu"& _ 
                "ne)) AND ((@IsNull_CAPcli = 1 AND [CAPcli] IS NULL) OR ([CAPcli] = @Original_CAP"& _ 
                "cli)) AND ((@IsNull_PROVcli = 1 AND [PROVcli] IS NULL) OR ([PROVcli] = @Original"& _ 
                "_PROVcli)) AND ((@IsNull_ComuneEstero = 1 AND [ComuneEstero] IS NULL) OR ([Comun"& _ 
                "eEstero] = @Original_ComuneEstero)) AND ((@IsNull_RifNazione = 1 AND [RifNazione"& _ 
                "] IS NULL) OR ([RifNazione] = @Original_RifNazione)) AND ((@IsNull_CodFis = 1 AN"& _ 
                "D [CodFis] IS NULL) OR ([CodFis] = @Original_CodFis)) AND ((@IsNull_PIVA = 1 AND"& _ 
                " [PIVA] IS NULL) OR ([PIVA] = @Original_PIVA)) AND ((@IsNull_RifTipo = 1 AND [Ri"& _ 
                "fTipo] IS NULL) OR ([RifTipo] = @Original_RifTipo)) AND ((@IsNull_Tel1 = 1 AND ["& _ 
                "Tel1] IS NULL) OR ([Tel1] = @Original_Tel1)) AND ((@IsNull_Tel2 = 1 AND [Tel2] I"& _ 
                "S NULL) OR ([Tel2] = @Original_Tel2)) AND ((@IsNull_Cell = 1 AND [Cell] IS NULL)"& _ 
                " OR ([Cell] = @Original_Cell)) AND ((@IsNull_Fax = 1 AND [Fax] IS NULL) OR ([Fax"& _ 
                "] = @Original_Fax)) AND ((@IsNull_Email = 1 AND [Email] IS NULL) OR ([Email] = @"& _ 
                "Original_Email)) AND ((@IsNull_Web = 1 AND [Web] IS NULL) OR ([Web] = @Original_"& _ 
                "Web)) AND ((@IsNull_NoteCli = 1 AND [NoteCli] IS NULL) OR ([NoteCli] = @Original"& _ 
                "_NoteCli)) AND ((@IsNull_BancaClie = 1 AND [BancaClie] IS NULL) OR ([BancaClie] "& _ 
                "= @Original_BancaClie)) AND ((@IsNull_IBANclie = 1 AND [IBANclie] IS NULL) OR (["& _ 
                "IBANclie] = @Original_IBANclie)) AND ((@IsNull_ComuneBancaClie = 1 AND [ComuneBa"& _ 
                "ncaClie] IS NULL) OR ([ComuneBancaClie] = @Original_ComuneBancaClie)) AND ((@IsN"& _ 
                "ull_IndirBancaClie = 1 AND [IndirBancaClie] IS NULL) OR ([IndirBancaClie] = @Ori"& _ 
                "ginal_IndirBancaClie)) AND ((@IsNull_CABclie = 1 AND [CABclie] IS NULL) OR ([CAB"& _ 
                "clie] = @Original_CABclie)) AND ((@IsNull_ABIClie = 1 AND [ABIClie] IS NULL) OR "& _ 
                "([ABIClie] = @Original_ABIClie)) AND ((@IsNull_Sex = 1 AND [Sex] IS NULL) OR ([S"& _ 
                "ex] = @Original_Sex)) AND ((@IsNull_BirthDate = 1 AND [BirthDate] IS NULL) OR (["& _ 
                "BirthDate] = @Original_BirthDate)) AND ((@IsNull_LuogoNasc = 1 AND [LuogoNasc] I"& _ 
                "S NULL) OR ([LuogoNasc] = @Original_LuogoNasc)) AND ((@IsNull_ComuneNasc = 1 AND"& _ 
                " [ComuneNasc] IS NULL) OR ([ComuneNasc] = @Original_ComuneNasc)) AND ((@IsNull_S"& _ 
                "tatoEstNasc = 1 AND [StatoEstNasc] IS NULL) OR ([StatoEstNasc] = @Original_Stato"& _ 
                "EstNasc)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Titolo", Global.System.Data.DbType.String, "Titolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Descr1", Global.System.Data.DbType.String, "Descr1"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Descr2", Global.System.Data.DbType.String, "Descr2"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Indirizzo", Global.System.Data.DbType.String, "Indirizzo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifComune", Global.System.Data.DbType.String, "RifComune"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CAPcli", Global.System.Data.DbType.String, "CAPcli"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PROVcli", Global.System.Data.DbType.String, "PROVcli"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneEstero", Global.System.Data.DbType.String, "ComuneEstero"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifNazione", Global.System.Data.DbType.Int64, "RifNazione"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CodFis", Global.System.Data.DbType.String, "CodFis"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@PIVA", Global.System.Data.DbType.String, "PIVA"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@RifTipo", Global.System.Data.DbType.Boolean, "RifTipo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel1", Global.System.Data.DbType.String, "Tel1"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Tel2", Global.System.Data.DbType.String, "Tel2"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Cell", Global.System.Data.DbType.String, "Cell"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Fax", Global.System.Data.DbType.String, "Fax"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Email", Global.System.Data.DbType.String, "Email"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Web", Global.System.Data.DbType.String, "Web"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@NoteCli", Global.System.Data.DbType.String, "NoteCli"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@BancaClie", Global.System.Data.DbType.String, "BancaClie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IBANclie", Global.System.Data.DbType.String, "IBANclie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneBancaClie", Global.System.Data.DbType.String, "ComuneBancaClie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IndirBancaClie", Global.System.Data.DbType.String, "IndirBancaClie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@CABclie", Global.System.Data.DbType.String, "CABclie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ABIClie", Global.System.Data.DbType.String, "ABIClie"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Sex", Global.System.Data.DbType.String, "Sex"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@BirthDate", Global.System.Data.DbType.DateTime, "BirthDate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@LuogoNasc", Global.System.Data.DbType.Int16, "LuogoNasc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@ComuneNasc", Global.System.Data.DbType.String, "ComuneNasc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@StatoEstNasc", Global.System.Data.DbType.Int64, "StatoEstNasc"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IDCliente", Global.System.Data.DbType.Int64, "IDCliente", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Titolo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titolo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Titolo", Global.System.Data.DbType.String, "Titolo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Descr1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descr1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Descr1", Global.System.Data.DbType.String, "Descr1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Descr2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descr2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Descr2", Global.System.Data.DbType.String, "Descr2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Indirizzo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Indirizzo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Indirizzo", Global.System.Data.DbType.String, "Indirizzo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifComune", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifComune", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifComune", Global.System.Data.DbType.String, "RifComune", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CAPcli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CAPcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CAPcli", Global.System.Data.DbType.String, "CAPcli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PROVcli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROVcli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PROVcli", Global.System.Data.DbType.String, "PROVcli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneEstero", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneEstero", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneEstero", Global.System.Data.DbType.String, "ComuneEstero", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifNazione", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifNazione", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifNazione", Global.System.Data.DbType.Int64, "RifNazione", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CodFis", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodFis", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CodFis", Global.System.Data.DbType.String, "CodFis", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_PIVA", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIVA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_PIVA", Global.System.Data.DbType.String, "PIVA", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_RifTipo", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RifTipo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_RifTipo", Global.System.Data.DbType.Boolean, "RifTipo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel1", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel1", Global.System.Data.DbType.String, "Tel1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Tel2", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Tel2", Global.System.Data.DbType.String, "Tel2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Cell", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Cell", Global.System.Data.DbType.String, "Cell", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Fax", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Fax", Global.System.Data.DbType.String, "Fax", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Email", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Email", Global.System.Data.DbType.String, "Email", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Web", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Web", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Web", Global.System.Data.DbType.String, "Web", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_NoteCli", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteCli", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_NoteCli", Global.System.Data.DbType.String, "NoteCli", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_BancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_BancaClie", Global.System.Data.DbType.String, "BancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IBANclie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IBANclie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IBANclie", Global.System.Data.DbType.String, "IBANclie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneBancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneBancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneBancaClie", Global.System.Data.DbType.String, "ComuneBancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_IndirBancaClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndirBancaClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_IndirBancaClie", Global.System.Data.DbType.String, "IndirBancaClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_CABclie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CABclie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_CABclie", Global.System.Data.DbType.String, "CABclie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ABIClie", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABIClie", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ABIClie", Global.System.Data.DbType.String, "ABIClie", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_Sex", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sex", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_Sex", Global.System.Data.DbType.String, "Sex", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_BirthDate", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BirthDate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_BirthDate", Global.System.Data.DbType.DateTime, "BirthDate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_LuogoNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LuogoNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_LuogoNasc", Global.System.Data.DbType.Int16, "LuogoNasc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_ComuneNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComuneNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_ComuneNasc", Global.System.Data.DbType.String, "ComuneNasc", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@IsNull_StatoEstNasc", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEstNasc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SQLite.SQLiteParameter("@Original_StatoEstNasc", Global.System.Data.DbType.Int64, "StatoEstNasc", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.FacturaCnStr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDCliente], [Titolo], [Descr1], [Descr2], [Indirizzo], [RifComune], [CAP"& _ 
                "cli], [PROVcli], [ComuneEstero], [RifNazione], [CodFis], [PIVA], [RifTipo], [Tel"& _ 
                "1], [Tel2], [Cell], [Fax], [Email], [Web], [NoteCli], [BancaClie], [IBANclie], ["& _ 
                "ComuneBancaClie], [IndirBancaClie], [CABclie], [ABIClie], [Sex], [BirthDate], [L"& _ 
                "uogoNasc], [ComuneNasc], [StatoEstNasc] FROM [Clienti] ORDER BY [Descr1], [Descr"& _ 
                "2]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [IDCliente], [RifTipo], [Titolo], [Descr1], [Descr2], TRIM(COALESCE([Desc"& _ 
                "r1], '') || ' ' || COALESCE([Descr2], '')) AS [Nominativo] FROM [Clienti] ORDER "& _ 
                "BY [Nominativo]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ClientiDS.ClientiDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNew(ByVal dataTable As ClientiDS.ClientiDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As ClientiDS.ClientiDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As ClientiDS) As Integer
            Return Me.Adapter.Update(dataSet, "Clienti")
        End Function
        
    End Class
    
End Namespace
