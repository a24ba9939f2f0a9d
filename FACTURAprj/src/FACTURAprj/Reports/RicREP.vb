Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace FACTURAprj
''' <summary>
''' Stampa della ricevuta IDF (fiscale o sanitaria): ditta, cliente, righe, totale, pagamento e note.
''' </summary>
Partial Public Class RicREP
    Inherits XtraReport

    ''' <summary>
    ''' One query row per detail line repeats the header fields; LIMIT 1 joins a single company row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim RH As New ReportHeaderBand With {.HeightF = 190}, PH As New PageHeaderBand With {.HeightF = 24}
        Dim Det As New DetailBand With {.HeightF = 18}, RF As New ReportFooterBand With {.HeightF = 80}, PF As New PageFooterBand With {.HeightF = 25}
        Dim Cli As New XRPanel With {.LocationF = New PointF(410, 90), .SizeF = New SizeF(317, 96), .Borders = BorderSide.All}
        Cli.Controls.AddRange(New XRControl() {RepHLP.Lbl(New XRLabel, "Spett.le", 5, 2, 300, 16, , , , , 7), _
            RepHLP.Lbl(New XRLabel, "", 5, 18, 307, 20, "Cliente", , , True, 10), RepHLP.Lbl(New XRLabel, "", 5, 38, 307, 18, "Indirizzo"), _
            RepHLP.Lbl(New XRLabel, "", 5, 56, 307, 18, "Localita"), RepHLP.Lbl(New XRLabel, "", 5, 74, 307, 18, "FiscCli")})
        RH.Controls.AddRange(New XRControl() {RepHLP.Lbl(New XRLabel, "", 0, 0, 390, 26, "DescrAz1", , , True, 14), _
            RepHLP.Lbl(New XRLabel, "", 0, 26, 390, 18, "DescrAz2", , , , 9), RepHLP.Lbl(New XRLabel, "", 0, 44, 390, 18, "IndirAz"), _
            RepHLP.Lbl(New XRLabel, "", 0, 62, 390, 18, "FiscAz"), RepHLP.Lbl(New XRLabel, "", 0, 100, 390, 24, "TitoloDoc", , , True, 13), _
            RepHLP.Lbl(New XRLabel, "nr.", 0, 124, 40, 20, , , , , 10), RepHLP.Lbl(New XRLabel, "", 40, 124, 150, 20, "NrDocExt", , , True, 10), _
            RepHLP.Lbl(New XRLabel, "del", 190, 124, 30, 20, , , , , 10), RepHLP.Lbl(New XRLabel, "", 220, 124, 120, 20, "DataDoc", "{0:dd/MM/yyyy}", , True, 10), Cli})
        Dim Cols() As String = {"Descrizione|DescRiga|377", "Quantità|Quant|70|{0:n2}", "Prezzo|ImpUn|90|{0:n2}", "IVA %|AliqIva|60|{0:n1}", "Importo|InpNetto|130|{0:n2}"}
        Dim X As Single = 0
        For Each C As String In Cols
            Dim P() As String = Split(C, "|")
            Dim Al As TextAlignment = If(P.Length > 3, TextAlignment.MiddleRight, TextAlignment.TopLeft)
            Dim H As XRTableCell = RepHLP.Lbl(New XRTableCell, P(0), X, 0, CSng(P(2)), 24, , , Al, True)
            H.BackColor = Color.Gainsboro : H.Borders = BorderSide.Top Or BorderSide.Bottom
            PH.Controls.Add(H)
            Dim D As XRTableCell = RepHLP.Lbl(New XRTableCell, "", X, 0, CSng(P(2)), 18, P(1), If(P.Length > 3, P(3), Nothing), Al)
            D.Borders = BorderSide.Bottom : D.BorderColor = Color.LightGray
            Det.Controls.Add(D)
            X += CSng(P(2))
        Next
        RF.Controls.AddRange(New XRControl() {RepHLP.Lbl(New XRLabel, "Pagamento:", 0, 8, 80, 18, , , , True), _
            RepHLP.Lbl(New XRLabel, "", 80, 8, 380, 18, "DESpag"), RepHLP.Lbl(New XRLabel, "", 0, 50, 727, 18, "NoteAgg"), _
            RepHLP.Lbl(New XRLabel, "TOTALE", 477, 8, 130, 22, , , , True, 10), _
            RepHLP.Lbl(New XRLabel, "", 607, 8, 120, 22, "ImpTotale", "{0:c2}", TextAlignment.MiddleRight, True, 10)})
        Dim PI As XRPageInfo = RepHLP.Lbl(New XRPageInfo, "", 0, 5, 727, 18, , , TextAlignment.MiddleRight)
        PI.Format = "Pagina {0} di {1}"
        PF.Controls.Add(PI)
        Me.Bands.AddRange(New Band() {RH, PH, Det, RF, PF})
        Me.Parameters.Add(New Parameter With {.Name = "IDF"})
        Me.DataAdapter = New SQLite.SQLiteDataAdapter( _
            "SELECT CASE T.TipoDoc WHEN 6 THEN 'RICEVUTA SANITARIA' ELSE 'RICEVUTA FISCALE' END AS TitoloDoc, T.NrDocExt, T.DataDoc, T.NoteAgg, P.DESpag, " & _
            "CAST(COALESCE(T.ImpTotale, 0) AS REAL) AS ImpTotale, A.DescrAz1, A.DescrAz2, " & _
            "TRIM(COALESCE(A.IndirizzoAz, '') || '  ' || COALESCE(A.CAPAz, '') || ' ' || COALESCE(A.ComuneAz, '') || COALESCE(' (' || A.ProvAz || ')', '')) AS IndirAz, " & _
            "TRIM(COALESCE('P. IVA ' || A.PivaAz, '') || COALESCE('   C.F. ' || A.CodFisAz, '')) AS FiscAz, " & _
            "TRIM(COALESCE(C.Titolo, '') || ' ' || COALESCE(C.Descr1, '') || ' ' || COALESCE(C.Descr2, '')) AS Cliente, C.Indirizzo, " & _
            "TRIM(COALESCE(C.CAPcli, '') || ' ' || COALESCE(M.Comune, C.ComuneEstero, '') || COALESCE(' (' || C.PROVcli || ')', '')) AS Localita, " & _
            "TRIM(COALESCE('P. IVA ' || C.PIVA, '') || COALESCE('   C.F. ' || C.CodFis, '')) AS FiscCli, " & _
            "R.DescRiga, R.Quant, R.ImpUn, I.AliqIva, R.InpNetto " & _
            "FROM RfisTestata T LEFT JOIN RfisDettaglio R ON R.RifDoc = T.IDdoc LEFT JOIN Iva I ON I.IDiva = R.RifIva " & _
            "LEFT JOIN Clienti C ON C.IDCliente = T.RifCliente LEFT JOIN ComuniIT M ON M.IDComune = C.RifComune " & _
            "LEFT JOIN TipoPagamento P ON P.IDpag = T.RifTipoPag LEFT JOIN (SELECT * FROM AnagDitta LIMIT 1) A ON 1 = 1 " & _
            "WHERE T.IDdoc = @IDF ORDER BY R.IDdet", DataCommonHLP.GetConnStr())
    End Sub

End Class
End Namespace
