Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FattREP

    ' Stampa del documento (fattura, proforma, nota di credito, preventivo) IDF: ditta, cliente, righe con IVA,
    ' totali, pagamento con le scadenze (DateRow / ImpRow: Dscad0..5 / Iscad0..5 scritti dal form) e note.
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReportHeader = New ReportHeaderBand With {.HeightF = 200}
        Me.PageHeader = New PageHeaderBand With {.HeightF = 24}
        Me.Detail = New DetailBand With {.HeightF = 18}
        Me.ReportFooter = New ReportFooterBand With {.HeightF = 150}
        Me.PageFooter = New PageFooterBand With {.HeightF = 25}
        '
        'ReportHeader: ditta, tipo e numero del documento, cliente
        '
        Me.XrLabel9 = RepHLP.Lbl(New XRLabel, "", 0, 0, 390, 26, "DescrAz1", , , True, 14)
        Me.XrLabel10 = RepHLP.Lbl(New XRLabel, "", 0, 26, 390, 18, "DescrAz2", , , , 9)
        Me.XrLabel11 = RepHLP.Lbl(New XRLabel, "", 0, 44, 390, 18, "IndirAz")
        Me.XrLabel12 = RepHLP.Lbl(New XRLabel, "", 0, 62, 390, 18, "FiscAz")
        Me.XrLabel13 = RepHLP.Lbl(New XRLabel, "", 0, 100, 390, 24, "TitoloDoc", , , True, 13)
        Me.XrLabel14 = RepHLP.Lbl(New XRLabel, "", 40, 124, 150, 20, "NrDocExt", , , True, 10)
        Me.XrLabel15 = RepHLP.Lbl(New XRLabel, "", 220, 124, 120, 20, "DataDoc", "{0:dd/MM/yyyy}", , True, 10)
        Me.XrLabel16 = RepHLP.Lbl(New XRLabel, "", 0, 150, 390, 18, "RifNota")
        Me.XrPanel2 = New XRPanel With {.LocationF = New PointF(410, 90), .SizeF = New SizeF(317, 96), .Borders = BorderSide.All}
        Me.XrPanel2.Controls.AddRange(New XRControl() {RepHLP.Lbl(New XRLabel, "Spett.le", 5, 2, 300, 16, , , , , 7), _
            RepHLP.Lbl(New XRLabel, "", 5, 18, 307, 20, "Cliente", , , True, 10), RepHLP.Lbl(New XRLabel, "", 5, 38, 307, 18, "Indirizzo"), _
            RepHLP.Lbl(New XRLabel, "", 5, 56, 307, 18, "Localita"), RepHLP.Lbl(New XRLabel, "", 5, 74, 307, 18, "FiscCli")})
        Me.ReportHeader.Controls.AddRange(New XRControl() {Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, _
            RepHLP.Lbl(New XRLabel, "nr.", 0, 124, 40, 20, , , , , 10), Me.XrLabel14, RepHLP.Lbl(New XRLabel, "del", 190, 124, 30, 20, , , , , 10), _
            Me.XrLabel15, Me.XrLabel16, Me.XrPanel2})
        '
        'PageHeader: intestazione delle colonne (le linee verticali sono XrCrossBandLine1..8)
        '
        Me.XrTableCell29 = RepHLP.Lbl(New XRTableCell, "Importo", 607, 0, 120, 24, , , TextAlignment.MiddleRight, True)
        Dim Hdr As XRControl() = {RepHLP.Lbl(New XRTableCell, "Descrizione", 0, 0, 317, 24, , , , True), _
            RepHLP.Lbl(New XRTableCell, "U.M.", 317, 0, 50, 24, , , TextAlignment.MiddleCenter, True), _
            RepHLP.Lbl(New XRTableCell, "Quantità", 367, 0, 60, 24, , , TextAlignment.MiddleRight, True), _
            RepHLP.Lbl(New XRTableCell, "Prezzo", 427, 0, 80, 24, , , TextAlignment.MiddleRight, True), _
            RepHLP.Lbl(New XRTableCell, "Sc. %", 507, 0, 50, 24, , , TextAlignment.MiddleRight, True), _
            RepHLP.Lbl(New XRTableCell, "IVA %", 557, 0, 50, 24, , , TextAlignment.MiddleCenter, True), Me.XrTableCell29}
        For Each H As XRControl In Hdr
            H.BackColor = Color.Gainsboro : H.Borders = BorderSide.Top Or BorderSide.Bottom
        Next
        Me.PageHeader.Controls.AddRange(Hdr)
        '
        'Detail: una riga del documento
        '
        Me.XrTableCell23 = RepHLP.Lbl(New XRTableCell, "", 0, 0, 317, 18, "DescRiga", , TextAlignment.TopLeft)
        Me.XrTableCell28 = RepHLP.Lbl(New XRTableCell, "", 317, 0, 50, 18, "DesUm", , TextAlignment.MiddleCenter)
        Me.XrTableCell24 = RepHLP.Lbl(New XRTableCell, "", 367, 0, 60, 18, "Quant", "{0:n2}", TextAlignment.MiddleRight)
        Me.XrTableCell25 = RepHLP.Lbl(New XRTableCell, "", 427, 0, 80, 18, "ImpUn", "{0:n2}", TextAlignment.MiddleRight)
        Me.XrTableCell26 = RepHLP.Lbl(New XRTableCell, "", 507, 0, 50, 18, "Sconto", "{0:n0}", TextAlignment.MiddleRight)
        Me.XrTableCell27 = RepHLP.Lbl(New XRTableCell, "", 557, 0, 50, 18, "AliqIva", "{0:#.0}", TextAlignment.MiddleCenter)
        Me.XrTableCell30 = RepHLP.Lbl(New XRTableCell, "", 607, 0, 120, 18, "InpNetto", "{0:n2}", TextAlignment.MiddleRight)
        Me.Detail.Controls.AddRange(New XRControl() {Me.XrTableCell23, Me.XrTableCell28, Me.XrTableCell24, Me.XrTableCell25, _
                                                     Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell30})
        Me.XrCrossBandLine1 = New XRCrossBandLine
        Me.XrCrossBandLine2 = New XRCrossBandLine
        Me.XrCrossBandLine3 = New XRCrossBandLine
        Me.XrCrossBandLine4 = New XRCrossBandLine
        Me.XrCrossBandLine5 = New XRCrossBandLine
        Me.XrCrossBandLine6 = New XRCrossBandLine
        Me.XrCrossBandLine7 = New XRCrossBandLine
        Me.XrCrossBandLine8 = New XRCrossBandLine
        Dim Linee As XRCrossBandLine() = {Me.XrCrossBandLine1, Me.XrCrossBandLine2, Me.XrCrossBandLine3, Me.XrCrossBandLine4, _
                                          Me.XrCrossBandLine5, Me.XrCrossBandLine6, Me.XrCrossBandLine7, Me.XrCrossBandLine8}
        Dim LineeX As Single() = {0, 317, 367, 427, 507, 557, 607, 727}
        For I As Integer = 0 To 7
            Linee(I).StartBand = Me.PageHeader : Linee(I).EndBand = Me.Detail : Linee(I).LocationF = New PointF(LineeX(I), 0)
        Next
        Me.CrossBandControls.AddRange(Linee)
        '
        'ReportFooter: pagamento e scadenze, note, totali
        '
        Me.CFImpEs = New CalculatedField With {.Name = "CFImpEs", .Expression = "IIF([AliqIva] = 0, [InpNetto], 0)", .FieldType = GetType(Double)}
        Me.CFresid = New CalculatedField With {.Name = "CFresid", .Expression = "[ImpTotale] - [TotPagato]", .FieldType = GetType(Double)}
        Me.CalculatedFields.AddRange(New CalculatedField() {Me.CFImpEs, Me.CFresid})
        Me.DateRow = New XRPanel With {.LocationF = New PointF(0, 68), .SizeF = New SizeF(450, 18)}
        Me.ImpRow = New XRPanel With {.LocationF = New PointF(0, 86), .SizeF = New SizeF(450, 18)}
        For I As Integer = 0 To 5
            Dim D As XRTableCell = RepHLP.Lbl(New XRTableCell, "", I * 75, 0, 75, 18, , , TextAlignment.MiddleCenter)
            Dim Im As XRTableCell = RepHLP.Lbl(New XRTableCell, "", I * 75, 0, 75, 18, , , TextAlignment.MiddleCenter)
            D.Name = "Dscad" & I : Im.Name = "Iscad" & I
            Me.DateRow.Controls.Add(D) : Me.ImpRow.Controls.Add(Im)
        Next
        Me.XrLabel17 = RepHLP.Lbl(New XRLabel, "", 607, 8, 120, 18, "InpNetto", , TextAlignment.MiddleRight)
        Me.XrLabel17.Summary = New XRSummary(SummaryRunning.Report, SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel20 = RepHLP.Lbl(New XRLabel, "", 607, 26, 120, 18, "CFImpEs", , TextAlignment.MiddleRight)
        Me.XrLabel20.Summary = New XRSummary(SummaryRunning.Report, SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel18 = RepHLP.Lbl(New XRLabel, "", 607, 44, 120, 18, "ImpIva", , TextAlignment.MiddleRight)
        Me.XrLabel18.Summary = New XRSummary(SummaryRunning.Report, SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel19 = RepHLP.Lbl(New XRLabel, "", 607, 64, 120, 22, "ImpTotale", "{0:c2}", TextAlignment.MiddleRight, True, 10)
        Me.XrLabel19.Borders = BorderSide.Top
        Me.XrLabel21 = RepHLP.Lbl(New XRLabel, "", 607, 86, 120, 18, "CFresid", "{0:c2}", TextAlignment.MiddleRight)
        Me.ReportFooter.Controls.AddRange(New XRControl() {RepHLP.Lbl(New XRLabel, "Pagamento:", 0, 8, 80, 18, , , , True), _
            RepHLP.Lbl(New XRLabel, "", 80, 8, 380, 18, "DesPag"), RepHLP.Lbl(New XRLabel, "", 80, 26, 380, 18, "Banca"), _
            RepHLP.Lbl(New XRLabel, "Scadenze:", 0, 50, 80, 18, , , , True), Me.DateRow, Me.ImpRow, _
            RepHLP.Lbl(New XRLabel, "", 0, 112, 727, 18, "NoteAgg"), _
            RepHLP.Lbl(New XRLabel, "Imponibile", 477, 8, 130, 18), Me.XrLabel17, _
            RepHLP.Lbl(New XRLabel, "di cui esente IVA", 477, 26, 130, 18), Me.XrLabel20, _
            RepHLP.Lbl(New XRLabel, "IVA", 477, 44, 130, 18), Me.XrLabel18, _
            RepHLP.Lbl(New XRLabel, "TOTALE", 477, 64, 130, 22, , , , True, 10), Me.XrLabel19, _
            RepHLP.Lbl(New XRLabel, "Residuo da pagare", 477, 86, 130, 18), Me.XrLabel21})
        '
        'PageFooter
        '
        Me.XrPageInfo2 = RepHLP.Lbl(New XRPageInfo, "", 0, 5, 727, 18, , , TextAlignment.MiddleRight)
        Me.XrPageInfo2.Format = "Pagina {0} di {1}"
        Me.PageFooter.Controls.Add(Me.XrPageInfo2)
        '
        'FattREP
        '
        Me.Bands.AddRange(New Band() {Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter, Me.PageFooter})
        Me.Parameters.Add(New Parameter With {.Name = "IDF"})
        Me.DataAdapter = New SQLite.SQLiteDataAdapter( _
            "SELECT CASE T.TipoDoc WHEN 2 THEN 'FATTURA PRO FORMA' WHEN 3 THEN 'NOTA DI CREDITO' WHEN 4 THEN 'PREVENTIVO' ELSE 'FATTURA' END AS TitoloDoc, " & _
            "T.NrDocExt, T.DataDoc, CASE WHEN COALESCE(T.RifNota, '') = '' THEN '' ELSE 'Rif. documento: ' || T.RifNota END AS RifNota, T.NoteAgg, T.DesPag, " & _
            "TRIM(COALESCE(B.DesBanca, '') || COALESCE('   IBAN ' || B.IBAN, '')) AS Banca, CAST(COALESCE(T.ImpTotale, 0) AS REAL) AS ImpTotale, " & _
            "CAST(COALESCE((SELECT SUM(COALESCE(ImpPagato, 0) + COALESCE(ImpAccred, 0)) FROM Pagamenti WHERE RifDoc = T.IDdoc), 0) AS REAL) AS TotPagato, A.DescrAz1, A.DescrAz2, " & _
            "TRIM(COALESCE(A.IndirizzoAz, '') || '  ' || COALESCE(A.CAPAz, '') || ' ' || COALESCE(A.ComuneAz, '') || COALESCE(' (' || A.ProvAz || ')', '')) AS IndirAz, " & _
            "TRIM(COALESCE('P. IVA ' || A.PivaAz, '') || COALESCE('   C.F. ' || A.CodFisAz, '')) AS FiscAz, " & _
            "TRIM(COALESCE(C.Titolo, '') || ' ' || COALESCE(C.Descr1, '') || ' ' || COALESCE(C.Descr2, '')) AS Cliente, C.Indirizzo, " & _
            "TRIM(COALESCE(C.CAPcli, '') || ' ' || COALESCE(M.Comune, C.ComuneEstero, '') || COALESCE(' (' || C.PROVcli || ')', '')) AS Localita, " & _
            "TRIM(COALESCE('P. IVA ' || C.PIVA, '') || COALESCE('   C.F. ' || C.CodFis, '')) AS FiscCli, " & _
            "COALESCE(R.DescRiga, '') AS DescRiga, U.DesUm, CAST(COALESCE(R.Quant, 0) AS REAL) AS Quant, CAST(COALESCE(R.ImpUn, 0) AS REAL) AS ImpUn, " & _
            "CAST(COALESCE(R.Sconto, 0) AS REAL) AS Sconto, CAST(COALESCE(I.AliqIva, 0) AS REAL) AS AliqIva, " & _
            "CAST(COALESCE(R.InpNetto, 0) AS REAL) AS InpNetto, CAST(COALESCE(R.ImpIva, 0) AS REAL) AS ImpIva " & _
            "FROM DocTestata T LEFT JOIN DocDettaglio R ON R.RifDoc = T.IDdoc LEFT JOIN UnMisura U ON U.IDum = R.RifUms " & _
            "LEFT JOIN Iva I ON I.IDiva = R.RifIva LEFT JOIN Clienti C ON C.IDCliente = T.RifCliente " & _
            "LEFT JOIN ComuniIT M ON M.IDComune = C.RifComune LEFT JOIN Banche B ON B.IDbanca = T.RifBanca " & _
            "LEFT JOIN (SELECT * FROM AnagDitta LIMIT 1) A ON 1 = 1 WHERE T.IDdoc = @IDF ORDER BY R.rowid", DataCommonHLP.GetConnStr())
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents PageFooter As PageFooterBand
    Friend WithEvents DateRow As XRPanel
    Friend WithEvents ImpRow As XRPanel
End Class
End Namespace
