Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Prima nota delle banche del periodo (DATAIN - DATAFI compresi), per banca: TPCONTO = "B".
''' </summary>
Partial Public Class PrimaNotaRPTB
    Inherits XtraReport

    Friend WithEvents lblPeriodo As XRLabel
    Friend WithEvents lblConto As XRLabel

    ''' <summary>
    ''' Sums at X 527 (75+170+282) sit under Entrate and Uscite; rows are ordered by bank name.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim PH As New PageHeaderBand, RF As New ReportFooterBand
        PH.Controls.Add(RepHLP.Lbl(New XRLabel, "PRIMA NOTA", 0, 0, 727, 30, , , , True, 14))
        RepHLP.Riga(PH, "Periodo:", 32, Me.lblPeriodo)
        RepHLP.Riga(PH, "Conto:", 50, Me.lblConto)
        PH.HeightF = 77
        RF.Controls.AddRange(New XRControl() {RepHLP.Somma("ImpEBanca", 527, 100), RepHLP.Somma("ImpUBanca", 627, 100)})
        RepHLP.Parametri(Me, "TPCONTO", "DATAIN", "DATAFI")
        RepHLP.ListaStd(Me, "", _
            "SELECT P.DataPrNota, B.DesBanca, P.DescrOp, P.ImpEBanca, P.ImpUBanca FROM PrimaNota P LEFT JOIN Banche B ON B.IDbanca = P.RifBanca " & _
            "WHERE P.Destinazione LIKE @TPCONTO AND date(P.DataPrNota) BETWEEN date(@DATAIN) AND date(@DATAFI) " & _
            "ORDER BY B.DesBanca, P.DataPrNota, P.IDprnota", _
            New String() {"Data|DataPrNota|75|{0:dd/MM/yyyy}", "Banca|DesBanca|170", "Descrizione|DescrOp|282", _
                          "Entrate|ImpEBanca|100|{0:n2}", "Uscite|ImpUBanca|100|{0:n2}"}, PH, RF)
    End Sub

End Class
End Namespace
