Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Prima nota del periodo (DATAIN - DATAFI compresi) per conto: TPCONTO = "C" cassa, "%" tutti.
''' </summary>
Partial Public Class PrimaNotaRPT
    Inherits XtraReport

    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents lblPeriodo As XRLabel
    Friend WithEvents lblConto As XRLabel

    ''' <summary>
    ''' Header height 77 stops ListaStd adding a title; sums at X 327 (75+252) align with the four
    ''' amount columns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim PH As New PageHeaderBand, RF As New ReportFooterBand
        PH.Controls.Add(RepHLP.Lbl(New XRLabel, "PRIMA NOTA", 0, 0, 727, 30, , , , True, 14))
        RepHLP.Riga(PH, "Periodo:", 32, Me.lblPeriodo)
        Me.XrLabel6 = RepHLP.Riga(PH, "Conto:", 50, Me.lblConto)
        PH.HeightF = 77
        RF.Controls.AddRange(New XRControl() {RepHLP.Somma("ImpECassa", 327, 100), RepHLP.Somma("ImUCassa", 427, 100), _
                                              RepHLP.Somma("ImpEBanca", 527, 100), RepHLP.Somma("ImpUBanca", 627, 100)})
        RepHLP.Parametri(Me, "TPCONTO", "DATAIN", "DATAFI")
        RepHLP.ListaStd(Me, "", _
            "SELECT P.DataPrNota, P.DescrOp, P.ImpECassa, P.ImUCassa, P.ImpEBanca, P.ImpUBanca FROM PrimaNota P " & _
            "WHERE P.Destinazione LIKE @TPCONTO AND date(P.DataPrNota) BETWEEN date(@DATAIN) AND date(@DATAFI) " & _
            "ORDER BY P.DataPrNota, P.IDprnota", _
            New String() {"Data|DataPrNota|75|{0:dd/MM/yyyy}", "Descrizione|DescrOp|252", "Entrate cassa|ImpECassa|100|{0:n2}", _
                          "Uscite cassa|ImUCassa|100|{0:n2}", "Entrate banca|ImpEBanca|100|{0:n2}", "Uscite banca|ImpUBanca|100|{0:n2}"}, PH, RF)
    End Sub

End Class
End Namespace
