Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco dei documenti (fatture e note di credito, proforma o preventivi) del periodo, per cliente e sede.
''' Parametri: DATAIN e DATAFI (yyyy-MM-dd, DATAFI escluso), ParmTrep1/ParmTrep2 (tipi documento),
''' ParmCli e ParmSede (ID oppure "%" per tutti).
''' </summary>
Partial Public Class DocumentiRPT
    Inherits XtraReport

    ''' <summary>
    ''' Title label; ListaStd gets an empty title and adds none.
    ''' </summary>
    Friend WithEvents XrLabel23 As XRLabel
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents XrLabel2 As XRLabel
    ''' <summary>
    ''' Value labels, created empty by Riga through its ByRef argument.
    ''' </summary>
    Friend WithEvents lblPeriodo As XRLabel
    Friend WithEvents lblConto As XRLabel
    Friend WithEvents lblSede As XRLabel

    ''' <summary>
    ''' PH height 95 is nonzero, so ListaStd adds no title and puts headings at Y 95; sums start at
    ''' X 477, the first five widths.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim PH As New PageHeaderBand, RF As New ReportFooterBand
        Me.XrLabel23 = RepHLP.Lbl(New XRLabel, "ELENCO DOCUMENTI", 0, 0, 727, 30, , , , True, 14)
        PH.Controls.Add(Me.XrLabel23)
        RepHLP.Riga(PH, "Periodo:", 32, Me.lblPeriodo)
        Me.XrLabel6 = RepHLP.Riga(PH, "Cliente:", 50, Me.lblConto)
        Me.XrLabel2 = RepHLP.Riga(PH, "Sede:", 68, Me.lblSede)
        PH.HeightF = 95
        RF.Controls.AddRange(New XRControl() {RepHLP.Somma("Imponibile", 477, 80), RepHLP.Somma("Iva", 557, 70), RepHLP.Somma("ImpTotale", 627, 100)})
        RepHLP.Parametri(Me, "DATAIN", "DATAFI", "ParmTrep1", "ParmTrep2", "ParmCli", "ParmSede")
        RepHLP.ListaStd(Me, "", _
            "SELECT D.NrDocExt, D.DataDoc, T.DesTipoDoc, TRIM(COALESCE(C.Descr1, '') || ' ' || COALESCE(C.Descr2, '')) AS Cliente, S.CodSede, " & _
            "CAST(COALESCE((SELECT SUM(InpNetto) FROM DocDettaglio WHERE RifDoc = D.IDdoc), 0) AS REAL) AS Imponibile, " & _
            "CAST(COALESCE((SELECT SUM(ImpIva) FROM DocDettaglio WHERE RifDoc = D.IDdoc), 0) AS REAL) AS Iva, " & _
            "CAST(COALESCE(D.ImpTotale, 0) AS REAL) AS ImpTotale " & _
            "FROM DocTestata D LEFT JOIN TipiDoc T ON T.IDtd = D.TipoDoc LEFT JOIN Clienti C ON C.IDCliente = D.RifCliente " & _
            "LEFT JOIN Sedi S ON S.IDsede = D.RifSede " & _
            "WHERE D.TipoDoc IN (@ParmTrep1, @ParmTrep2) AND date(D.DataDoc) >= date(@DATAIN) AND date(D.DataDoc) < date(@DATAFI) " & _
            "AND COALESCE(D.RifCliente, '') LIKE @ParmCli AND COALESCE(D.RifSede, '') LIKE @ParmSede ORDER BY D.DataDoc, D.NrDoc", _
            New String() {"Numero|NrDocExt|90", "Data|DataDoc|70|{0:dd/MM/yyyy}", "  Tipo|DesTipoDoc|90", "Cliente|Cliente|187", "Sede|CodSede|40", _
                          "Imponibile|Imponibile|80|{0:n2}", "IVA|Iva|70|{0:n2}", "Totale|ImpTotale|100|{0:n2}"}, PH, RF)
    End Sub

End Class
End Namespace
