Imports System.Data.SQLite
Imports DevExpress.XtraGrid.Views.BandedGrid

Namespace FACTURAprj.Documenti
''' <summary>
''' Righe automatiche del documento secondo i parametri di AnagDitta (contributo cassa previdenziale
''' o rivalsa INPS, ritenuta d'acconto, ENASARCO, marca da bollo, annotazione del regime dei minimi),
''' restituite nei due posti di GlobalVar.LROWS; ricalcolo dei pagamenti della fattura stornata da
''' una nota di credito.
''' </summary>
Class CommonCalc

    Public Shared Function GetCalcParm() As DataTable
        Dim Dt As New DataTable
        Using Da As New SQLiteDataAdapter("SELECT * FROM AnagDitta ORDER BY IDaz", DataCommonHLP.GetConnStr())
            Da.Fill(Dt)
        End Using
        Return Dt
    End Function

    ' _SostImp: il cliente e' sostituto d'imposta (Clienti.RifTipo), quindi trattiene le ritenute
    Public Shared Sub AddExtraItems(ByVal _View As BandedGridView, ByVal _SostImp As Boolean, ByVal _Parm As DataTable)
        Dim Slot As Integer = 0, Impon As Double = 0, ImpEsente As Double = 0, Contr As Double = 0, IvaContr As Double = 0
        For i As Integer = 0 To 1
            LROWS.col2(i) = "" : LROWS.col3(i) = 0 : LROWS.col4(i) = 0 : LROWS.col5(i) = 0 : LROWS.col6(i) = 0
            LROWS.col7(i) = 0 : LROWS.col8(i) = 0 : LROWS.col9(i) = 0 : LROWS.col10(i) = 0 : LROWS.col11(i) = ""
        Next
        LROWS.RegMin = False
        If _Parm Is Nothing OrElse _Parm.Rows.Count = 0 Then Exit Sub
        Dim P As DataRow = _Parm.Rows(0)
        LROWS.RegMin = Flag(P, "RegimeMinimi")

        ' Imponibile delle righe standard e parte senza IVA (base della marca da bollo)
        For R As Integer = 0 To _View.DataRowCount - 1
            If Convert.ToString(_View.GetRowCellValue(R, "TRiga")) <> "ST" Then Continue For
            Dim Netto As Double = Num(_View.GetRowCellValue(R, "InpNetto"))
            Impon += Netto
            If Num(_View.GetRowCellValue(R, "ImpIva")) = 0 Then ImpEsente += Netto
        Next

        ' Contributo cassa previdenziale oppure rivalsa INPS, con la sua IVA
        If Flag(P, "CassaPrev") Then
            Contr = Arrot(Impon * Num(P("CassaPrevPC")) / 100) : IvaContr = Arrot(Contr * Num(P("AliqCassaPrev")) / 100)
            AddItem(Slot, Testo(P("DescrCassaPrev"), "Contributo cassa di previdenza"), Contr + IvaContr, Contr, Num(P("IvaCassaPrev")), IvaContr)
        ElseIf Flag(P, "ContribInps") Then
            Contr = Arrot(Impon * Num(P("RivInpsPC")) / 100) : IvaContr = Arrot(Contr * Num(P("AliqRivInps")) / 100)
            AddItem(Slot, Testo(P("DescrRivInps"), "Rivalsa INPS"), Contr + IvaContr, Contr, Num(P("IvaRivInps")), IvaContr)
        End If
        If IvaContr = 0 Then ImpEsente += Contr

        ' Ritenute trattenute dal cliente sostituto d'imposta
        If _SostImp AndAlso Flag(P, "RitAcconto") Then
            Dim Base As Double = Impon + If(Flag(P, "ImpPrevSoggettoRA"), Contr, 0)
            AddItem(Slot, Testo(P("DescrRitAcc"), "Ritenuta d'acconto"), -Arrot(Base * Num(P("ImponRitAccPC")) / 100 * Num(P("RitAccPC")) / 100))
        End If
        If _SostImp AndAlso Flag(P, "Enasarco") Then
            AddItem(Slot, Testo(P("DescrEnasarco"), "Ritenuta ENASARCO"), -Arrot(Impon * Num(P("RitEnasarcoPC")) / 100))
        End If

        ' Marca da bollo sugli importi senza IVA oltre il minimo
        If Flag(P, "MarcaBollo") AndAlso ImpEsente > Num(P("ImpMinMarca")) Then
            AddItem(Slot, Testo(P("DesMarca"), "Marca da bollo"), Num(P("MarcaBolloImp")))
        End If
        If LROWS.RegMin Then AddItem(Slot, Testo(P("DesRegimeMin"), ""), 0)
    End Sub

    ' True se il posto _IDX (0..1) contiene una riga da aggiungere
    Public Shared Function TestDocItems(ByVal _IDX As Integer) As Boolean
        Return LROWS.col11(_IDX) <> ""
    End Function

    ' Dopo la registrazione di una nota di credito: il suo importo (in valore assoluto) si accredita
    ' sulle scadenze non saldate della fattura _IdDoc, dalla prima
    Public Shared Sub RicalPagamentiA(ByVal _IdDoc As Integer, ByVal _Importo As Decimal)
        Dim Resto As Decimal = Math.Abs(_Importo), Dt As New DataTable
        Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr())
            Cn.Open()
            Using Da As New SQLiteDataAdapter("SELECT IDpag, COALESCE(ImpAccred,0) AS Acc, COALESCE(ImpResiduo,0) AS Res FROM Pagamenti WHERE RifDoc = @Doc AND COALESCE(ImpResiduo,0) > 0 ORDER BY DataScad", Cn)
                Da.SelectCommand.Parameters.AddWithValue("@Doc", _IdDoc)
                Da.Fill(Dt)
            End Using
            For Each R As DataRow In Dt.Rows
                If Resto <= 0 Then Exit For
                Dim Quota As Decimal = Math.Min(Resto, CDec(R("Res")))
                Using Cmd As New SQLiteCommand("UPDATE Pagamenti SET ImpAccred = @Acc, ImpResiduo = @Res WHERE IDpag = @ID", Cn)
                    Cmd.Parameters.AddWithValue("@Acc", CDec(R("Acc")) + Quota)
                    Cmd.Parameters.AddWithValue("@Res", CDec(R("Res")) - Quota)
                    Cmd.Parameters.AddWithValue("@ID", R("IDpag"))
                    Cmd.ExecuteNonQuery()
                End Using
                Resto -= Quota
            Next
        End Using
    End Sub

    ' Prima di eliminare una nota di credito: toglie gli accrediti dalle scadenze della fattura
    Public Shared Function RicalPagamentiB(ByVal _IdDoc As Integer) As Boolean
        Try
            Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr()), Cmd As New SQLiteCommand("UPDATE Pagamenti SET ImpAccred = 0, ImpResiduo = COALESCE(Importo,0) - COALESCE(ImpPagato,0) WHERE RifDoc = @Doc", Cn)
                Cmd.Parameters.AddWithValue("@Doc", _IdDoc)
                Cn.Open()
                Cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Return False
        End Try
    End Function

    ' Scrive una riga nel primo posto libero; le righe senza imponibile portano solo il totale
    Private Shared Sub AddItem(ByRef _Slot As Integer, ByVal _Desc As String, ByVal _Tot As Double, Optional ByVal _Netto As Double = 0, Optional ByVal _RifIva As Integer = 0, Optional ByVal _ImpIva As Double = 0)
        If _Slot > 1 OrElse (_Tot = 0 AndAlso _Desc = "") Then Exit Sub
        LROWS.col2(_Slot) = _Desc : LROWS.col4(_Slot) = If(_Netto = 0, 0, 1) : LROWS.col5(_Slot) = _Netto
        LROWS.col7(_Slot) = _Netto : LROWS.col8(_Slot) = _RifIva : LROWS.col9(_Slot) = _ImpIva
        LROWS.col10(_Slot) = _Tot : LROWS.col11(_Slot) = "RT"
        _Slot += 1
    End Sub

    Private Shared Function Flag(ByVal _Row As DataRow, ByVal _Col As String) As Boolean
        Return Not IsDBNull(_Row(_Col)) AndAlso CBool(_Row(_Col))
    End Function

    Private Shared Function Num(ByVal _Val As Object) As Double
        If _Val Is Nothing OrElse IsDBNull(_Val) Then Return 0
        Return CDbl(_Val)
    End Function

    Private Shared Function Testo(ByVal _Val As Object, ByVal _Def As String) As String
        If _Val Is Nothing OrElse IsDBNull(_Val) OrElse CStr(_Val).Trim() = "" Then Return _Def
        Return CStr(_Val)
    End Function

    Private Shared Function Arrot(ByVal _Val As Double) As Double
        Return Math.Round(_Val, 2, MidpointRounding.AwayFromZero)
    End Function

End Class
End Namespace
