Imports System.Data.SQLite

Namespace FACTURAprj.Documenti
''' <summary>
''' Numerazione dei documenti dalla tabella Contatori, per tipo, anno e sede. Il numero ha la forma
''' n[-CodSede][/Anno] secondo i suffissi impostati in Contatori.
''' </summary>
Module DocNum

    ' Colonne di Contatori per i tipi 1..6: contatore, suffisso /Anno, suffisso -Sede
    Private ReadOnly ColCont() As String = {"", "ContFatt", "ContFattPf", "ContNoteCr", "ContPrev", "ContRicFis", "ContRicSan"}
    Private ReadOnly ColAnno() As String = {"", "SuffissoFatt", "SuffissoFattPf", "SuffissoNoteCr", "SuffissoPrev", "SuffissoRicFis", "SuffissoRicSan"}
    Private ReadOnly ColSede() As String = {"", "SuffFattSede", "SuffFattPfSede", "SuffNoteCrSede", "SuffPrevSede", "SuffRicFisSede", "SuffRicSanSede"}

    Public Function GetDocNumber(ByVal _TipoDoc As Integer, ByVal _Anno As Integer, ByVal _Sede As Integer, ByVal _CodSede As String) As String
        Dim Row As DataRow = GetContatori(_Anno, _Sede), NrDoc As String
        If Row Is Nothing Then Return "1"
        Dim Cont As Object = Row(ContCol(_TipoDoc, Row))
        NrDoc = (If(IsDBNull(Cont), 0, CInt(Cont)) + 1).ToString()
        If Flag(Row, ColSede(_TipoDoc)) Then NrDoc &= "-" & _CodSede
        If Flag(Row, ColAnno(_TipoDoc)) Then NrDoc &= "/" & _Anno
        Return NrDoc
    End Function

    ' Incrementa il contatore dopo la registrazione di un nuovo documento
    Public Sub SetDocNumber(ByVal _TipoDoc As Integer, ByVal _Anno As Integer, ByVal _Sede As Integer)
        Dim Col As String = ContCol(_TipoDoc, GetContatori(_Anno, _Sede))
        Dim cSQL As String = "UPDATE Contatori SET " & Col & " = " & Col & " + 1"
        ' Nota con la numerazione delle fatture: anche ContNoteCr prende il numero usato (TestLastDoc)
        If Col <> ColCont(_TipoDoc) Then cSQL &= ", ContNoteCr = " & Col & " + 1"
        Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr()), Cmd As New SQLiteCommand(cSQL & " WHERE AnnoCont = @Anno AND RIFsede = @Sede", Cn)
            Cmd.Parameters.AddWithValue("@Anno", _Anno.ToString())
            Cmd.Parameters.AddWithValue("@Sede", _Sede)
            Cn.Open()
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function GetContatori(ByVal _Anno As Integer, ByVal _Sede As Integer) As DataRow
        Dim Dt As New DataTable
        Using Da As New SQLiteDataAdapter("SELECT * FROM Contatori WHERE AnnoCont = @Anno AND RIFsede = @Sede", DataCommonHLP.GetConnStr())
            Da.SelectCommand.Parameters.AddWithValue("@Anno", _Anno.ToString())
            Da.SelectCommand.Parameters.AddWithValue("@Sede", _Sede)
            Da.Fill(Dt)
        End Using
        If Dt.Rows.Count = 0 Then Return Nothing
        Return Dt.Rows(0)
    End Function

    ' Le note di credito con NrAsFatt usano il contatore delle fatture
    Private Function ContCol(ByVal _TipoDoc As Integer, ByVal _Row As DataRow) As String
        If _TipoDoc = 3 AndAlso _Row IsNot Nothing AndAlso Flag(_Row, "NrAsFatt") Then Return ColCont(1)
        Return ColCont(_TipoDoc)
    End Function

    Private Function Flag(ByVal _Row As DataRow, ByVal _Col As String) As Boolean
        Return Not IsDBNull(_Row(_Col)) AndAlso CBool(_Row(_Col))
    End Function

End Module
End Namespace
