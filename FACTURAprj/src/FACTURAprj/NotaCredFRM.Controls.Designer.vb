Namespace FACTURAprj
Partial Class NotaCredFRM
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RifSedeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AnnoLbl As System.Windows.Forms.Label
    Friend WithEvents AnniCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TitleLbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DettList As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents MasterDataPanel As System.Windows.Forms.Panel
    Friend WithEvents NrDocTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RifNotaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DataDocDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RifClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NrDocSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PagamList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDpag As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifDoc1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDataScad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IvaDS As FACTURAprj.IvaDS
    Friend WithEvents IvaBindingSource As BindingSource
    Friend WithEvents IvaTableAdapter As FACTURAprj.IvaDSTableAdapters.IvaTableAdapter
    Friend WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
    Friend WithEvents ClientiDS As FACTURAprj.ClientiDS
    Friend WithEvents ClientiBindingSource As BindingSource
    Friend WithEvents ClientiTableAdapter As FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter
    Friend WithEvents FattCliDS As FACTURAprj.FattCliDS
    Friend WithEvents FattCliBindingSource As BindingSource
    Friend WithEvents FattCliTableAdapter As FACTURAprj.FattCliDSTableAdapters.FattCliTableAdapter

    Friend WithEvents BarMng3 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnModItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDelItem As System.Windows.Forms.ToolStripButton

    Private WithEvents DataNavImg As ImageList
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnToggle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents LbSpace As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents LbSpace1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnFilterUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents LinkClieBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTipoDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colDataDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDefinitivo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection

    Private WithEvents BS As BindingSource
    Private WithEvents DS As FattMasterDS
    Private WithEvents TA As FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter
    Private WithEvents DocDettaglioBindingSource As BindingSource
    Private WithEvents DocDettaglioTableAdapter As FACTURAprj.FattMasterDSTableAdapters.DocDettaglioTableAdapter
    Private WithEvents PagamentiBindingSource As BindingSource
    Private WithEvents PagamentiTableAdapter As FACTURAprj.FattMasterDSTableAdapters.PagamentiTableAdapter
    Private WithEvents TabDataPanel As DevExpress.XtraTab.XtraTabControl
End Class
End Namespace
