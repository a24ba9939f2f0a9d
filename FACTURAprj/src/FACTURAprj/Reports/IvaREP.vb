Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco delle aliquote IVA (tabella Iva).
''' </summary>
Partial Public Class IvaREP
    Inherits XtraReport

    ''' <summary>
    ''' Only Aliquota has a format, so ListaStd right-aligns just that column.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        RepHLP.ListaStd(Me, "ELENCO ALIQUOTE IVA", _
            "SELECT CodIva, DescrIva, AliqIva FROM Iva ORDER BY CodIva", _
            New String() {"Codice|CodIva|100", "Descrizione|DescrIva|450", "Aliquota %|AliqIva|100|{0:n1}"})
    End Sub

End Class
End Namespace
