Namespace FACTURAprj
Partial Class PrevProFormFRM
    Inherits System.Windows.Forms.Form

    Private WithEvents DataNavImg As System.Windows.Forms.ImageList

    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents BS As System.Windows.Forms.BindingSource
    Private WithEvents DS As FattMasterDS
    Private WithEvents TA As FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter
    Private WithEvents DocDettaglioBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents DocDettaglioTableAdapter As FACTURAprj.FattMasterDSTableAdapters.DocDettaglioTableAdapter
    Private WithEvents PagamentiBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents PagamentiTableAdapter As FACTURAprj.FattMasterDSTableAdapters.PagamentiTableAdapter
    Private WithEvents ClientiDS As FACTURAprj.ClientiDS
    Private WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
