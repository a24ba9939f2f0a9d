Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Scadenzario dei pagamenti dei clienti: le righe della tabella Scadenzario (RepHLP.CreateTabScadenzario,
''' riempita da SelRepFRM) con il residuo scaduto e per fasce di giorni dalla data di riferimento.
''' </summary>
Partial Public Class ScadenzeRPT
    Inherits XtraReport

    Friend WithEvents lblData As XRLabel

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim PH As New PageHeaderBand, RF As New ReportFooterBand
        Me.Landscape = True
        PH.Controls.Add(RepHLP.Lbl(New XRLabel, "SCADENZARIO PAGAMENTI CLIENTI", 0, 0, 1069, 30, , , , True, 14))
        RepHLP.Riga(PH, "Situazione al:", 32, Me.lblData)
        PH.HeightF = 60
        RF.Controls.AddRange(New XRControl() {RepHLP.Somma("RS", 449, 100), RepHLP.Somma("R1", 549, 100), RepHLP.Somma("R2", 649, 100), _
                                              RepHLP.Somma("R3", 749, 100), RepHLP.Somma("R4", 849, 100), RepHLP.Somma("R5", 949, 120)})
        RepHLP.ListaStd(Me, "", _
            "SELECT C1, C2, C3, RS, R1, R2, R3, R4, R5 FROM Scadenzario ORDER BY C1, C3", _
            New String() {"Cliente|C1|279", "Documento|C2|90", "Data doc.|C3|80|{0:dd/MM/yyyy}", "Scaduto|RS|100|{0:n2}", "0 - 30 gg|R1|100|{0:n2}", _
                          "31 - 59 gg|R2|100|{0:n2}", "60 - 89 gg|R3|100|{0:n2}", "90 - 119 gg|R4|100|{0:n2}", "Da 120 gg|R5|120|{0:n2}"}, PH, RF)
    End Sub

End Class
End Namespace
