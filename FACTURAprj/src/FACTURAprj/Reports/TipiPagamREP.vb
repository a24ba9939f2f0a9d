Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco dei tipi di pagamento (tabella TipoPagamento).
''' </summary>
Partial Public Class TipiPagamREP
    Inherits XtraReport

    ''' <summary>
    ''' Builds the payment-type list through RepHLP.ListaStd: TipoPagamento rows sorted by CODpag,
    ''' including CodRid.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        RepHLP.ListaStd(Me, "ELENCO TIPI DI PAGAMENTO", _
            "SELECT CODpag, DESpag, CodRid FROM TipoPagamento ORDER BY CODpag", _
            New String() {"Codice|CODpag|100", "Descrizione|DESpag|450", "Cod. RID|CodRid|100"})
    End Sub

End Class
End Namespace
