Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco delle voci dei documenti (tabella Prestazioni) con unita' di misura e IVA predefinite.
''' </summary>
Partial Public Class VociDocREP
    Inherits XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        RepHLP.ListaStd(Me, "ELENCO VOCI DOCUMENTI", _
            "SELECT P.DescrPrest, U.DesUm, P.DefPrezzo, I.DescrIva, P.Segno FROM Prestazioni P LEFT JOIN UnMisura U ON U.IDum = P.RifUm LEFT JOIN Iva I ON I.IDiva = P.DefIvaRif ORDER BY P.DescrPrest", _
            New String() {"Descrizione|DescrPrest|357", "U.M.|DesUm|60", "Prezzo|DefPrezzo|100|{0:n2}", "   IVA|DescrIva|160", "Segno|Segno|50"})
    End Sub

End Class
End Namespace
