Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco dei clienti (tabella Clienti), su pagina orizzontale.
''' </summary>
Partial Public Class ClientiREP
    Inherits XtraReport

    ''' <summary>
    ''' Landscape is set before ListaStd, which reads it to pick width 1069; the eight columns total
    ''' 1069.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Landscape = True
        RepHLP.ListaStd(Me, "ELENCO CLIENTI", _
            "SELECT TRIM(COALESCE(C.Descr1, '') || ' ' || COALESCE(C.Descr2, '')) AS Nominativo, C.Indirizzo, COALESCE(M.Comune, C.ComuneEstero) AS Comune, C.PROVcli, C.PIVA, C.CodFis, C.Tel1, C.Email FROM Clienti C LEFT JOIN ComuniIT M ON M.IDComune = C.RifComune ORDER BY C.Descr1, C.Descr2", _
            New String() {"Cliente|Nominativo|220", "Indirizzo|Indirizzo|200", "Comune|Comune|150", "Pr.|PROVcli|35", "P. IVA|PIVA|110", "Codice fiscale|CodFis|150", "Telefono|Tel1|100", "Email|Email|104"})
    End Sub

End Class
End Namespace
