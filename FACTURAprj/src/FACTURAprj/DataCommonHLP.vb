' Static helpers around the SQLite invoicing database, whose connection string is read from and
' written back to the executable's configuration file. The check methods run a scalar query
' through SqlHLP. On failure they show an error through MsgHLP.GenErr and return a Boolean that
' the caller uses to allow or refuse the operation. Document types below 5 live in DocTestata and
' types 5 and above in RfisTestata, a split that the counting, date and delete queries all repeat.
' The delete helpers turn on foreign key enforcement in the same batch as the DELETE; PartialDel
' then zeroes the numbering counters kept per year and site in Contatori.
Imports System
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Imports System.Configuration
Imports System.Data.SQLite

Namespace FACTURAprj
Public Class DataCommonHLP

    ''' <summary>
    ''' Opens the configuration of the running executable (ConfigurationUserLevel.None, so not a
    ''' per-user file) and returns the connection string stored under the FacturaCnStr key; the
    ''' connections opened directly in this class are built from it.
    ''' </summary>
    Public Shared Function GetConnStr() As String
        Dim FacOpen As System.Configuration.Configuration
        FacOpen = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Return FacOpen.ConnectionStrings.ConnectionStrings("FACTURAprj.My.MySettings.FacturaCnStr").ConnectionString
    End Function

    ''' <summary>
    ''' Overwrites the same key and saves only modified sections. RefreshSection drops the cached
    ''' connectionStrings section, so later reads through ConfigurationManager see the new value
    ''' without restarting.
    ''' </summary>
    Public Shared Sub SetNewConn(ByVal NewConnStr As String)
        Dim FacOpen As System.Configuration.Configuration
        FacOpen = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        With FacOpen
            .ConnectionStrings.ConnectionStrings("FACTURAprj.My.MySettings.FacturaCnStr").ConnectionString = NewConnStr
            .Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("connectionStrings")
        End With
    End Sub

    '============================================================================
    ' Funzione che monitorizza il inserimento
    '============================================================================
    Public Shared Function TestDocCount(ByVal _TipoDoc As Integer, ByVal _Anno As Integer) As Boolean
        ' Testo se ho raggiunto il limite dei 5 documenti per anno
        Dim cString As String, nCount As Integer
        ' lRet means "limit reached": it starts True and is set False only when fewer than five
        ' documents exist, so callers must read True as a refusal. Example: 4 invoices for the
        ' year gives False; 5 shows the message and gives True.
        Dim lRet As Boolean = True

        cString = "" : nCount = 0
        ' The count is per type and year across every site, since no RifSede filter is applied;
        ' types 1–4 are counted in DocTestata, the others in RfisTestata.
        If _TipoDoc < 5 Then
            cString = "SELECT COUNT(*) FROM DocTestata WHERE TipoDoc = " & _TipoDoc & " AND AnnoDoc = " & _Anno
        Else
            cString = "SELECT COUNT(*) FROM RfisTestata WHERE TipoDoc = " & _TipoDoc & " AND AnnoDoc = " & _Anno
        End If
        nCount = SqlHLP.ScalarCmd(cString)
        If nCount >= 5 Then
            MsgHLP.GenErr("Raggiunto il numero massimo di documenti inseribili per l'anno selezionato." & vbNewLine & vbNewLine & _
                          "Registrare il prodotto per sbloccare questa limitazione.")
        Else
            lRet = False
        End If
        Return lRet

    End Function

    '============================================================================
    'Test presenza Ditta
    '============================================================================
    Public Shared Function TestDitta() As Boolean
        Dim nCount As Integer
        Dim lRet As Boolean = True

        ' Passes when AnagDitta holds at least one row; an empty table shows the warning and
        ' returns False.
        nCount = SqlHLP.ScalarCmd("SELECT COUNT(*) from AnagDitta")
        If nCount = 0 Then
            MsgHLP.GenErr("ATTENZIONE! Occorre inserire l'anagrafica della Ditta / Professionista.")
            lRet = False
        End If
        Return lRet
    End Function
    '============================================================================
    'Test presenza Contatori a fronte di impostazioni iniziali del file di config
    '============================================================================
    Public Shared Function TestContatori() As Boolean

        Dim nCount As Integer
        Dim lRet As Boolean = True

        ' Same pattern for Contatori: any counter row, for any year or site, is enough to return
        ' True.
        nCount = SqlHLP.ScalarCmd("SELECT COUNT(*) from Contatori")
        If nCount = 0 Then
            MsgHLP.GenErr("ATTENZIONE! Occorre configurare almeno un contatore")
            lRet = False
        End If
        Return lRet
    End Function
    '============================================================================
    ' Funzione che controlla l'assenza di documenti aventi data maggiore
    ' a seguito del test logico
    ' _DateObj è l'oggetto data del documento
    '============================================================================
    Public Shared Function TestDataDoc(ByVal _TipoDoc As Integer, _
                                 ByVal _DateObj As Object, _
                                 ByVal _Sede As Integer) _
                                 As Boolean
        Dim LastDay As Object, cSQL As String, nCount As Integer, nAnno As Integer
        Dim lRet As Boolean = True
        Dim cTable As String = ""

        ' verifico la presenza dei contatori per l'anno del documento
        nAnno = DatePart(DateInterval.Year, _DateObj)
        ' The scalar here is the matching AnnoCont value itself, not a row count, so a found row
        ' yields the year number; the zero test below is the "no counters for this year and site"
        ' branch, which returns False before any date check.
        nCount = SqlHLP.ScalarCmd("SELECT AnnoCont from Contatori WHERE AnnoCont =" & nAnno & " AND RIFsede = " & _Sede)

        ' se non sono stati creati i contatori per l'anno non posso registrare un documento
        If nCount = 0 Then
            MsgHLP.GenErr("ATTENZIONE! Occorre configurare i contatori relativi all'anno " & nAnno)
            lRet = False : Return lRet
        End If
        ' Estraggo l'ulimo doc registrato
        If _TipoDoc > 4 Then
            cTable = "RfisTestata"
        Else
            cTable = "DocTestata"
        End If
        ' MAX(DataDoc) is taken per type and site over all years, in the table chosen by the same
        ' type split used for counting.
        cSQL = "SELECT MAX(DataDoc) AS LastDate FROM " & cTable & _
               " WHERE TipoDoc =" & _TipoDoc & " AND RifSede = " & _Sede
        ' LastDay is kept as Object because MAX over no rows comes back as DBNull rather than a
        ' date.
        LastDay = SqlHLP.ScalarCmd(cSQL)

        ' With no earlier document of this type and site there is nothing to compare against, so
        ' the date is accepted at once.
        If IsDBNull(LastDay) Then Return True

        'Test Logico
        If LastDay > _DateObj Then MsgHLP.GenErr("ATTENZIONE! La data inserita è precedente a quella dell'ultimo documento registrato (" & LastDay & ")")

        Return lRet
    End Function

    '============================================================================
    ' Funzione popolazione combo anni
    '============================================================================
    Public Function GetEleAnni(ByRef _AnniList As DevExpress.XtraEditors.ComboBoxEdit) As String

        ' Opens its own connection instead of going through SqlHLP, and appends each distinct
        ' counter year to the combo in descending order. When the combo starts empty, Items(0) is
        ' therefore the most recent year and is returned as the default choice; with no Contatori
        ' rows it returns an empty string.
        Dim objDs As SQLiteCommand, objDr As SQLiteDataReader, cString As String = ""
        Dim objCnStr As New SQLiteConnection(GetConnStr())
        objDs = New SQLiteCommand("SELECT DISTINCT AnnoCont from Contatori ORDER BY AnnoCont DESC", objCnStr)
        objCnStr.Open()
        objDr = objDs.ExecuteReader(CommandBehavior.SequentialAccess)
        If objDr.HasRows Then
            Do While objDr.Read
                _AnniList.Properties.Items.Add(objDr("AnnoCont"))
            Loop
            cString = _AnniList.Properties.Items(0)
        End If
        objDr.Close()
        objCnStr.Close()
        Return cString
    End Function


#Region "Deletion Functions"

    '============================================================================
    ' Funzione di cancellazione parziale mod. 3.2.3 del 25/10/07
    ' Effettua cancellazione (tipo+anno+sede) solo dei doc selezionati
    ' _GV in la view dove applicare la funzione
    '============================================================================
    Public Shared Sub PartialDel(ByVal _GV As DevExpress.XtraGrid.Views.Grid.GridView, _
                          ByVal _Anno As Integer, _
                         ByVal _Sede As Integer)

        Dim cString As String = "", nTipoDoc As Integer, i As Integer, nFirstRow As Integer = 0
        Dim objDataRowView As DataRowView
        Dim MySelectedRows As Int32() = _GV.GetSelectedRows()
        ' Upper bound is the selection count minus one because MySelectedRows is zero-based; with
        ' no selection the bound is -1 and the loop body never runs.
        Dim MySelectedRowsCount As Integer = _GV.SelectedRowsCount - 1
        For i = nFirstRow To MySelectedRowsCount
            objDataRowView = _GV.GetRow(MySelectedRows(i))
            nTipoDoc = objDataRowView("IDtd")
            If nTipoDoc < 5 Then
                cString = "PRAGMA foreign_keys=ON; DELETE FROM DocTestata WHERE AnnoDoc = " & _Anno & _
                          " AND TipoDoc = " & nTipoDoc & " AND RifSede = " & _Sede
            Else
                cString = "PRAGMA foreign_keys=ON; DELETE FROM RfisTestata WHERE AnnoDoc = " & _Anno & _
                          " AND TipoDoc = " & nTipoDoc & " AND RifSede = " & _Sede
            End If
            SqlHLP.NqueryCmd(cString)
            ' Refresh dei contatori a seguito del Delete 
            Select Case nTipoDoc
                Case 1
                    cString = "UPDATE Contatori SET ContFatt = 0, SuffissoFatt = 0 WHERE AnnoCont = " & _Anno & _
                                " AND RIFsede = " & _Sede
                Case 2
                    cString = "UPDATE Contatori SET ContFattPf = 0, SuffissoFattPf = 0 WHERE AnnoCont = " & _Anno & _
                              " AND RIFsede= " & _Sede
                Case 3
                    cString = "UPDATE Contatori SET ContNoteCr = 0, SuffissoNoteCr = 0, NrAsFatt = 0 WHERE AnnoCont = " & _Anno & _
                              " AND RIFsede = " & _Sede
                Case 4
                    cString = "UPDATE Contatori SET ContPrev = 0, SuffissoPrev = 0 WHERE AnnoCont = " & _Anno & _
                              " AND RIFsede = " & _Sede
                Case 5
                    cString = "UPDATE Contatori SET ContRicFis = 0, SuffissoRicFis = 0 WHERE AnnoCont = " & _Anno & _
                              " AND RIFsede = " & _Sede
                Case 6
                    cString = "UPDATE Contatori SET ContRicSan = 0, SuffissoRicSan = 0 WHERE AnnoCont = " & _Anno & _
                              " AND RIFsede = " & _Sede
            End Select
            SqlHLP.NqueryCmd(cString)
        Next i

    End Sub
    '============================================================================
    ' Funzione che effettua la cancellazione totale della base
    ' utilizzata in caso di premature immissioni errate di dati
    ' Mod 2.0 cancellazione solo per Sede
    ' e non piú per tutte le sedi
    '============================================================================
    Public Shared Sub TotDel(ByVal _Anno As Integer, ByVal _Sede As Integer)
        Dim cString As String = ""
        ' Removes every header of both tables for the year and site in one batch. Unlike
        ' PartialDel, it leaves Contatori untouched.
        cString = "PRAGMA foreign_keys=ON; DELETE FROM DocTestata WHERE AnnoDoc = " & _Anno & _
                  " AND RifSede = " & _Sede & _
                  "; DELETE FROM RfisTestata WHERE AnnoDoc = " & _Anno & " AND RifSede = " & _Sede
        SqlHLP.NqueryCmd(cString)
    End Sub

#End Region

#Region "Functions for 5 Doc Per Year Policies"
    '============================================================================
    ' Funzione che verifica se é raggiunto il limite dei 5 documenti
    '============================================================================
    Public Shared Function TestCount(ByVal _TipoDoc As Integer, ByVal _Anno As Integer) As Boolean
        ' Verifico che ci sia ancora disponibilità per inserire nuovi documenti.
        ' La limitazione del numero dei documenti "demo" prevede fino a 5 unici documenti
        ' inseribili x tipo (per anno)
        Dim objCnStr As SQLiteConnection, cString As String, nCount As Integer
        ' Same rule and inverted result as TestDocCount (True means the five-per-type-per-year
        ' limit is reached), but it queries through its own SQLiteConnection instead of SqlHLP.
        Dim lRet As Boolean = True
        cString = "" : nCount = 0
        objCnStr = New SQLiteConnection(GetConnStr())
        ' Mod. 3.2.1 del 6/6/2007
        If _TipoDoc < 5 Then
            ' testo i doc non rifiscali
            cString = "SELECT COUNT(*) FROM DocTestata WHERE TipoDoc = " & _TipoDoc & " AND AnnoDoc = " & _Anno
        Else
            ' testo i doc rifiscali
            cString = "SELECT COUNT(*) FROM RfisTestata WHERE TipoDoc = " & _TipoDoc & " AND AnnoDoc = " & _Anno
        End If
        Dim objRc As New SQLiteCommand(cString, objCnStr)
        objCnStr.Open()
        ' ExecuteScalar returns Object; the COUNT result is converted implicitly to Integer here.
        nCount = objRc.ExecuteScalar
        objCnStr.Close()

        If nCount >= 5 Then
            MsgHLP.GenErr("Raggiunto il numero massimo di documenti inseribili per l'anno selezionato." & vbNewLine & vbNewLine & _
                          "Registrare il prodotto per sbloccare questa limitazione.")
        Else
            lRet = False
        End If

        Return lRet

    End Function
#End Region

#Region "Base Functions for Delete and/or Prvious Frozen Doc Details"
    '============================================================================
    ' Funzione per la preventiva verifica di cancellazione
    ' Mod. 4.0 Active only for DOC not for RIFIS
    '=============================================================================
    Public Shared Function TestLastDoc(ByVal _TipoDoc As Integer, ByVal _Ndoc As Integer, _
                                       ByVal _anno As Integer, ByVal _Sede As Integer) As Boolean
        ' Deletion is allowed only when the requested number equals the current counter for the
        ' type, year and site, i.e. the last number issued. Example: ContFatt = 12 with _Ndoc 12
        ' gives True; _Ndoc 11 shows the message and gives False. Only types 1, 3, 5 and 6 select
        ' a counter column.
        Dim cSQL As String, nDocToSearch As Integer, lRet As Boolean = False
        cSQL = ""
        ' definisco il campo da estrarre 
        If _TipoDoc = 1 Then
            cSQL = "SELECT ContFatt FROM Contatori WHERE AnnoCont = " & _anno & " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 3 Then
            cSQL = "SELECT ContNoteCr FROM Contatori WHERE AnnoCont = " & _anno & " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 5 Then
            cSQL = "SELECT ContRicFis FROM Contatori WHERE AnnoCont = " & _anno & " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 6 Then
            cSQL = "SELECT ContRicSan FROM Contatori WHERE AnnoCont = " & _anno & " AND RIFsede = " & _Sede
        End If
        ' Estraggo da contatori il campo che derivo prima
        nDocToSearch = SqlHLP.ScalarCmd(cSQL)
        ' Eseguo infine un controllo che il doc selezionato sia l'ultimo inserito
        If nDocToSearch = _Ndoc Then
            lRet = True
        Else
            MsgHLP.GenErr("ATTENZIONE! E' possibile eliminare solo l'ultimo documento inserito.")
        End If
        Return lRet
    End Function

    '============================================================================
    ' Funzione che ricostruisce i contatori di ogni tipo, utile 
    ' dopo una cancellazione che autoincremanta il contatore di un campo in meno
    ' Mod. 0 non più usata
    '============================================================================
    Public Shared Function RefreshLastNr(ByVal _TipoDoc As Integer, _
                                         ByVal _Anno As Integer, _
                                         ByVal _Sede As Integer) As Boolean
        ' Steps the counter column of the given type (1, 3, 5 or 6) back by one for the year and
        ' site, undoing one issued number, and returns whatever SqlHLP.NqueryCmd reports.
        Dim cString As String = ""
        If _TipoDoc = 1 Then
            cString = "UPDATE Contatori SET ContFatt = ContFatt - 1 WHERE AnnoCont = " & _Anno & _
                      " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 3 Then
            cString = "UPDATE Contatori SET ContNoteCr = ContNoteCr - 1 WHERE AnnoCont = " & _Anno & _
                       " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 5 Then
            cString = "UPDATE Contatori SET ContRicFis = ContRicFis - 1 WHERE AnnoCont = " & _Anno & _
                      " AND RIFsede = " & _Sede
        ElseIf _TipoDoc = 6 Then
            cString = "UPDATE Contatori SET ContRicSan = ContRicSan - 1 WHERE AnnoCont = " & _Anno & _
                      " AND RIFsede = " & _Sede
        End If
        ' Esegue l'update solo x il campo individuato prima
        Return SqlHLP.NqueryCmd(cString)
    End Function

#End Region
End Class
End Namespace
