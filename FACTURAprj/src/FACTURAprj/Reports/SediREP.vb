Imports DevExpress.XtraReports.UI

Namespace FACTURAprj
''' <summary>
''' Elenco delle sedi (tabella Sedi).
''' </summary>
Partial Public Class SediREP
    Inherits XtraReport

    ''' <summary>
    ''' Builds the branch list through RepHLP.ListaStd: Sedi rows sorted by CodSede.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        RepHLP.ListaStd(Me, "ELENCO SEDI", _
            "SELECT CodSede, DescrSede FROM Sedi ORDER BY CodSede", _
            New String() {"Codice|CodSede|100", "Descrizione|DescrSede|450"})
    End Sub

End Class
End Namespace
