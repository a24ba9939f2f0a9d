Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco delle banche (tabella Banche).
''' </summary>
Partial Public Class BancheREP
    Inherits XtraReport

    ''' <summary>
    ''' ListaStd builds the layout; the six column widths sum to the 727 portrait width.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        RepHLP.ListaStd(Me, "ELENCO BANCHE", _
            "SELECT DesBanca, CodABI, CodCAB, IBAN, IndirBanca, ComuneBanca FROM Banche ORDER BY DesBanca", _
            New String() {"Banca|DesBanca|180", "ABI|CodABI|50", "CAB|CodCAB|50", "IBAN|IBAN|197", "Indirizzo|IndirBanca|140", "Comune|ComuneBanca|110"})
    End Sub

End Class
End Namespace
