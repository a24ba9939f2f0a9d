Namespace FACTURAprj
Partial Class NotaCredFRM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim RifNotaLabel As System.Windows.Forms.Label
    Dim NrDocLabel As System.Windows.Forms.Label
    Dim DataDocLabel As System.Windows.Forms.Label
    Dim RifClienteLabel As System.Windows.Forms.Label
    Dim Label17 As System.Windows.Forms.Label
    Dim Label13 As System.Windows.Forms.Label
    Dim Label12 As System.Windows.Forms.Label
    Dim Label8 As System.Windows.Forms.Label
    Dim Label7 As System.Windows.Forms.Label
    Dim Label6 As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NotaCredFRM))
    Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
    Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
    Me.BS = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS = New FACTURAprj.FattMasterDS()
    Me.colNrDocExt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.RifSedeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
    Me.SediBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.SediDS = New FACTURAprj.SediDS()
    Me.AnnoLbl = New System.Windows.Forms.Label()
    Me.AnniCombo = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
    Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
    Me.TitleLbl = New System.Windows.Forms.Label()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.TA = New FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter()
    Me.DocDettaglioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DocDettaglioTableAdapter = New FACTURAprj.FattMasterDSTableAdapters.DocDettaglioTableAdapter()
    Me.PagamentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PagamentiTableAdapter = New FACTURAprj.FattMasterDSTableAdapters.PagamentiTableAdapter()
    Me.TabDataPanel = New DevExpress.XtraTab.XtraTabControl()
    Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
    Me.DettList = New DevExpress.XtraGrid.GridControl()
    Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
    Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
    Me.colRifDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colDescRiga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
    Me.ColUM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
    Me.colImpUn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colQuant = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colInpNetto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colRifIva = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
    Me.colImpIva = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colTotale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.TRiga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
    Me.MasterDataPanel = New System.Windows.Forms.Panel()
    Me.LinkClieBtn = New DevExpress.XtraEditors.SimpleButton()
    Me.BarMng3 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
    Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
    Me.BtnNewItem = New System.Windows.Forms.ToolStripButton()
    Me.BtnModItem = New System.Windows.Forms.ToolStripButton()
    Me.BtnDelItem = New System.Windows.Forms.ToolStripButton()
    Me.NrDocTextEdit = New DevExpress.XtraEditors.TextEdit()
    Me.RifNotaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
    Me.FattCliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.FattCliDS = New FACTURAprj.FattCliDS()
    Me.DataDocDateEdit = New DevExpress.XtraEditors.DateEdit()
    Me.RifClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
    Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ClientiDS = New FACTURAprj.ClientiDS()
    Me.NrDocSpinEdit = New DevExpress.XtraEditors.SpinEdit()
    Me.PagamList = New DevExpress.XtraGrid.GridControl()
    Me.BandedGridView3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
    Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
    Me.colIDpag = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colRifDoc1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colDataScad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colImporto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
    Me.Panel4 = New System.Windows.Forms.Panel()
    Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit()
    Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
    Me.IvaDS = New FACTURAprj.IvaDS()
    Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.IvaTableAdapter = New FACTURAprj.IvaDSTableAdapters.IvaTableAdapter()
    Me.SediTableAdapter = New FACTURAprj.SediDSTableAdapters.SediTableAdapter()
    Me.ClientiTableAdapter = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
    Me.FattCliTableAdapter = New FACTURAprj.FattCliDSTableAdapters.FattCliTableAdapter()
    Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
    Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
    Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
    Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
    Me.BtnToggle = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
    Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
    Me.BtnNew = New System.Windows.Forms.ToolStripButton()
    Me.BtnDel = New System.Windows.Forms.ToolStripButton()
    Me.LbSpace = New System.Windows.Forms.ToolStripLabel()
    Me.BtnSave = New System.Windows.Forms.ToolStripButton()
    Me.BtnUndo = New System.Windows.Forms.ToolStripButton()
    Me.LbSpace1 = New System.Windows.Forms.ToolStripLabel()
    Me.BtnFilter = New System.Windows.Forms.ToolStripButton()
    Me.BtnFilterUndo = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
    Me.BtnPreview = New System.Windows.Forms.ToolStripButton()
    Me.DataList = New DevExpress.XtraGrid.GridControl()
    Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
    Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
    Me.colTipoDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colRifCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
    Me.colDataDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colTotDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.colDefinitivo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
    Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    RifNotaLabel = New System.Windows.Forms.Label()
    NrDocLabel = New System.Windows.Forms.Label()
    DataDocLabel = New System.Windows.Forms.Label()
    RifClienteLabel = New System.Windows.Forms.Label()
    Label17 = New System.Windows.Forms.Label()
    Label13 = New System.Windows.Forms.Label()
    Label12 = New System.Windows.Forms.Label()
    Label8 = New System.Windows.Forms.Label()
    Label7 = New System.Windows.Forms.Label()
    Label6 = New System.Windows.Forms.Label()
    CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SediDS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DocDettaglioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PagamentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabDataPanel.SuspendLayout()
    Me.XtraTabPage1.SuspendLayout()
    CType(Me.DettList, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MasterDataPanel.SuspendLayout()
    Me.BarMng3.SuspendLayout()
    CType(Me.NrDocTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RifNotaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FattCliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FattCliDS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataDocDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataDocDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrDocSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PagamList, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BandedGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage2.SuspendLayout()
    Me.Panel4.SuspendLayout()
    CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BarMng.SuspendLayout()
    CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'RifNotaLabel
    '
    RifNotaLabel.AutoSize = True
    RifNotaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    RifNotaLabel.Location = New System.Drawing.Point(281, 98)
    RifNotaLabel.Name = "RifNotaLabel"
    RifNotaLabel.Size = New System.Drawing.Size(118, 13)
    RifNotaLabel.TabIndex = 112
    RifNotaLabel.Text = "Rif. Fattura Cliente:"
    '
    'NrDocLabel
    '
    NrDocLabel.AutoSize = True
    NrDocLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    NrDocLabel.Location = New System.Drawing.Point(527, 32)
    NrDocLabel.Name = "NrDocLabel"
    NrDocLabel.Size = New System.Drawing.Size(54, 13)
    NrDocLabel.TabIndex = 82
    NrDocLabel.Text = "Numero:"
    '
    'DataDocLabel
    '
    DataDocLabel.AutoSize = True
    DataDocLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataDocLabel.Location = New System.Drawing.Point(361, 32)
    DataDocLabel.Name = "DataDocLabel"
    DataDocLabel.Size = New System.Drawing.Size(38, 13)
    DataDocLabel.TabIndex = 75
    DataDocLabel.Text = "Data:"
    '
    'RifClienteLabel
    '
    RifClienteLabel.AutoSize = True
    RifClienteLabel.Cursor = System.Windows.Forms.Cursors.Arrow
    RifClienteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    RifClienteLabel.ForeColor = System.Drawing.Color.Black
    RifClienteLabel.Location = New System.Drawing.Point(349, 60)
    RifClienteLabel.Name = "RifClienteLabel"
    RifClienteLabel.Size = New System.Drawing.Size(50, 13)
    RifClienteLabel.TabIndex = 71
    RifClienteLabel.Tag = "CLIENTIfrm"
    RifClienteLabel.Text = "Cliente:"
    '
    'Label17
    '
    Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label17.ForeColor = System.Drawing.Color.White
    Label17.Location = New System.Drawing.Point(171, 172)
    Label17.Name = "Label17"
    Label17.Size = New System.Drawing.Size(689, 19)
    Label17.TabIndex = 80
    Label17.Text = "    NOTE     "
    Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label13
    '
    Label13.AutoSize = True
    Label13.BackColor = System.Drawing.Color.Transparent
    Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS, "DataDoc", True))
    Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Label13.Location = New System.Drawing.Point(793, 55)
    Label13.Name = "Label13"
    Label13.Size = New System.Drawing.Size(67, 13)
    Label13.TabIndex = 78
    Label13.Text = "xxxxxxxxxx"
    '
    'BS
    '
    Me.BS.DataMember = "DocTestata"
    Me.BS.DataSource = Me.DS
    '
    'DS
    '
    Me.DS.DataSetName = "FattMasterDS"
    Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Label12
    '
    Label12.AutoSize = True
    Label12.BackColor = System.Drawing.Color.Transparent
    Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS, "NrDocExt", True))
    Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Label12.Location = New System.Drawing.Point(793, 38)
    Label12.Name = "Label12"
    Label12.Size = New System.Drawing.Size(67, 13)
    Label12.TabIndex = 76
    Label12.Text = "xxxxxxxxxx"
    '
    'Label8
    '
    Label8.AutoSize = True
    Label8.BackColor = System.Drawing.Color.Transparent
    Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Label8.Location = New System.Drawing.Point(761, 55)
    Label8.Name = "Label8"
    Label8.Size = New System.Drawing.Size(26, 13)
    Label8.TabIndex = 74
    Label8.Text = "Del:"
    '
    'Label7
    '
    Label7.AutoSize = True
    Label7.BackColor = System.Drawing.Color.Transparent
    Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Label7.Location = New System.Drawing.Point(723, 38)
    Label7.Name = "Label7"
    Label7.Size = New System.Drawing.Size(65, 13)
    Label7.TabIndex = 73
    Label7.Text = "Docum. Nr.:"
    '
    'Label6
    '
    Label6.AutoSize = True
    Label6.BackColor = System.Drawing.Color.Transparent
    Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Label6.Location = New System.Drawing.Point(745, 19)
    Label6.Name = "Label6"
    Label6.Size = New System.Drawing.Size(44, 13)
    Label6.TabIndex = 71
    Label6.Text = "Cliente:"
    '
    'colNrDocExt
    '
    Me.colNrDocExt.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colNrDocExt.AppearanceCell.Options.UseFont = True
    Me.colNrDocExt.Caption = "Nr. documento"
    Me.colNrDocExt.FieldName = "NrDocExt"
    Me.colNrDocExt.Name = "colNrDocExt"
    Me.colNrDocExt.OptionsColumn.FixedWidth = True
    Me.colNrDocExt.Visible = True
    Me.colNrDocExt.Width = 105
    '
    'TbPanelImg
    '
    Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
    Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
    Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
    Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(62, Byte), Integer))
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Controls.Add(Me.RifSedeLookUpEdit)
    Me.Panel1.Controls.Add(Me.AnnoLbl)
    Me.Panel1.Controls.Add(Me.AnniCombo)
    Me.Panel1.Controls.Add(Me.BtnClose)
    Me.Panel1.Controls.Add(Me.BtnMin)
    Me.Panel1.Controls.Add(Me.TitleLbl)
    Me.Panel1.Controls.Add(Me.PictureBox1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1236, 44)
    Me.Panel1.TabIndex = 159
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.White
    Me.Label1.Location = New System.Drawing.Point(497, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(45, 18)
    Me.Label1.TabIndex = 132
    Me.Label1.Text = "Sede"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'RifSedeLookUpEdit
    '
    Me.RifSedeLookUpEdit.Location = New System.Drawing.Point(548, 9)
    Me.RifSedeLookUpEdit.Name = "RifSedeLookUpEdit"
    Me.RifSedeLookUpEdit.Properties.AllowFocused = False
    Me.RifSedeLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.RifSedeLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RifSedeLookUpEdit.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.RifSedeLookUpEdit.Properties.Appearance.Options.UseFont = True
    Me.RifSedeLookUpEdit.Properties.Appearance.Options.UseForeColor = True
    Me.RifSedeLookUpEdit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
    Me.RifSedeLookUpEdit.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.RifSedeLookUpEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.RifSedeLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RifSedeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDsede", "IDsede", 57, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SedeComp", "Sede")})
    Me.RifSedeLookUpEdit.Properties.DataSource = Me.SediBindingSource
    Me.RifSedeLookUpEdit.Properties.DisplayMember = "SedeComp"
    Me.RifSedeLookUpEdit.Properties.NullText = ""
    Me.RifSedeLookUpEdit.Properties.ValueMember = "IDsede"
    Me.RifSedeLookUpEdit.Size = New System.Drawing.Size(283, 24)
    Me.RifSedeLookUpEdit.TabIndex = 132
    '
    'SediBindingSource
    '
    Me.SediBindingSource.DataMember = "Sedi"
    Me.SediBindingSource.DataSource = Me.SediDS
    '
    'SediDS
    '
    Me.SediDS.DataSetName = "SediDS"
    Me.SediDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'AnnoLbl
    '
    Me.AnnoLbl.AutoSize = True
    Me.AnnoLbl.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AnnoLbl.ForeColor = System.Drawing.Color.White
    Me.AnnoLbl.Location = New System.Drawing.Point(248, 12)
    Me.AnnoLbl.Name = "AnnoLbl"
    Me.AnnoLbl.Size = New System.Drawing.Size(146, 18)
    Me.AnnoLbl.TabIndex = 131
    Me.AnnoLbl.Text = "                    Anno"
    Me.AnnoLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'AnniCombo
    '
    Me.AnniCombo.Location = New System.Drawing.Point(400, 9)
    Me.AnniCombo.Name = "AnniCombo"
    Me.AnniCombo.Properties.AllowFocused = False
    Me.AnniCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.AnniCombo.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AnniCombo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.AnniCombo.Properties.Appearance.Options.UseBackColor = True
    Me.AnniCombo.Properties.Appearance.Options.UseFont = True
    Me.AnniCombo.Properties.Appearance.Options.UseForeColor = True
    Me.AnniCombo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
    Me.AnniCombo.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.AnniCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.AnniCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.AnniCombo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
    Me.AnniCombo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.AnniCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.AnniCombo.Size = New System.Drawing.Size(77, 24)
    Me.AnniCombo.TabIndex = 130
    '
    'BtnClose
    '
    Me.BtnClose.AllowFocus = False
    Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
    Me.BtnClose.ImageIndex = 0
    Me.BtnClose.ImageList = Me.TbPanelImg
    Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.BtnClose.Location = New System.Drawing.Point(956, 10)
    Me.BtnClose.Margin = New System.Windows.Forms.Padding(0)
    Me.BtnClose.Name = "BtnClose"
    Me.BtnClose.Size = New System.Drawing.Size(34, 18)
    Me.BtnClose.TabIndex = 129
    '
    'BtnMin
    '
    Me.BtnMin.AllowFocus = False
    Me.BtnMin.Cursor = System.Windows.Forms.Cursors.Hand
    Me.BtnMin.ImageIndex = 1
    Me.BtnMin.ImageList = Me.TbPanelImg
    Me.BtnMin.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.BtnMin.Location = New System.Drawing.Point(911, 10)
    Me.BtnMin.Margin = New System.Windows.Forms.Padding(0)
    Me.BtnMin.Name = "BtnMin"
    Me.BtnMin.Size = New System.Drawing.Size(34, 18)
    Me.BtnMin.TabIndex = 128
    '
    'TitleLbl
    '
    Me.TitleLbl.AutoSize = True
    Me.TitleLbl.BackColor = System.Drawing.Color.Transparent
    Me.TitleLbl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TitleLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TitleLbl.Location = New System.Drawing.Point(62, 12)
    Me.TitleLbl.Name = "TitleLbl"
    Me.TitleLbl.Size = New System.Drawing.Size(136, 18)
    Me.TitleLbl.TabIndex = 123
    Me.TitleLbl.Text = "Note di credito"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(27, 26)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 3
    Me.PictureBox1.TabStop = False
    '
    'TA
    '
    Me.TA.ClearBeforeFill = True
    '
    'DocDettaglioBindingSource
    '
    Me.DocDettaglioBindingSource.DataMember = "DocDettaglio"
    Me.DocDettaglioBindingSource.DataSource = Me.DS
    '
    'DocDettaglioTableAdapter
    '
    Me.DocDettaglioTableAdapter.ClearBeforeFill = True
    '
    'PagamentiBindingSource
    '
    Me.PagamentiBindingSource.DataMember = "Pagamenti"
    Me.PagamentiBindingSource.DataSource = Me.DS
    '
    'PagamentiTableAdapter
    '
    Me.PagamentiTableAdapter.ClearBeforeFill = True
    '
    'TabDataPanel
    '
    Me.TabDataPanel.Appearance.BackColor = System.Drawing.Color.Gainsboro
    Me.TabDataPanel.Appearance.ForeColor = System.Drawing.Color.CornflowerBlue
    Me.TabDataPanel.Appearance.Options.UseBackColor = True
    Me.TabDataPanel.Appearance.Options.UseForeColor = True
    Me.TabDataPanel.AppearancePage.Header.BackColor = System.Drawing.Color.WhiteSmoke
    Me.TabDataPanel.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabDataPanel.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
    Me.TabDataPanel.AppearancePage.Header.Options.UseBackColor = True
    Me.TabDataPanel.AppearancePage.Header.Options.UseFont = True
    Me.TabDataPanel.AppearancePage.Header.Options.UseForeColor = True
    Me.TabDataPanel.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.TabDataPanel.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.TabDataPanel.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabDataPanel.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.White
    Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseBackColor = True
    Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseBorderColor = True
    Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseFont = True
    Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseForeColor = True
    Me.TabDataPanel.AppearancePage.PageClient.BackColor = System.Drawing.Color.White
    Me.TabDataPanel.AppearancePage.PageClient.Options.UseBackColor = True
    Me.TabDataPanel.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.TabDataPanel.Location = New System.Drawing.Point(24, 114)
    Me.TabDataPanel.LookAndFeel.SkinName = "Metropolis"
    Me.TabDataPanel.Name = "TabDataPanel"
    Me.TabDataPanel.PaintStyleName = "PropertyView"
    Me.TabDataPanel.SelectedTabPage = Me.XtraTabPage1
    Me.TabDataPanel.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
    Me.TabDataPanel.Size = New System.Drawing.Size(1038, 572)
    Me.TabDataPanel.TabIndex = 191
    Me.TabDataPanel.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
    Me.TabDataPanel.Visible = False
    '
    'XtraTabPage1
    '
    Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
    Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
    Me.XtraTabPage1.AutoScroll = True
    Me.XtraTabPage1.Controls.Add(Me.DettList)
    Me.XtraTabPage1.Controls.Add(Me.MasterDataPanel)
    Me.XtraTabPage1.Controls.Add(Me.PagamList)
    Me.XtraTabPage1.Name = "XtraTabPage1"
    Me.XtraTabPage1.Size = New System.Drawing.Size(1038, 551)
    Me.XtraTabPage1.TabPageWidth = 180
    Me.XtraTabPage1.Text = " Corpo del documento"
    '
    'DettList
    '
    Me.DettList.Cursor = System.Windows.Forms.Cursors.Default
    Me.DettList.DataMember = "FK_DocDettaglio_1_0"
    Me.DettList.DataSource = Me.BS
    Me.DettList.EmbeddedNavigator.Buttons.Append.Hint = "Aggiungi riga"
    Me.DettList.EmbeddedNavigator.Buttons.Append.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
    Me.DettList.EmbeddedNavigator.Buttons.Edit.Hint = "Modifica riga"
    Me.DettList.EmbeddedNavigator.Buttons.Edit.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.EnabledAutoRepeat = False
    Me.DettList.EmbeddedNavigator.Buttons.EndEdit.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.First.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.Last.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.Next.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.NextPage.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.Prev.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.PrevPage.Visible = False
    Me.DettList.EmbeddedNavigator.Buttons.Remove.Hint = "Elimina riga"
    Me.DettList.EmbeddedNavigator.Buttons.Remove.Visible = False
    Me.DettList.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.DettList.EmbeddedNavigator.ShowToolTips = False
    Me.DettList.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
    Me.DettList.Location = New System.Drawing.Point(19, 188)
    Me.DettList.LookAndFeel.SkinName = "Money Twins"
    Me.DettList.MainView = Me.BandedGridView1
    Me.DettList.Name = "DettList"
    Me.DettList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSpinEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit4})
    Me.DettList.Size = New System.Drawing.Size(990, 325)
    Me.DettList.TabIndex = 58
    Me.DettList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
    '
    'BandedGridView1
    '
    Me.BandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.Black
    Me.BandedGridView1.Appearance.BandPanel.Options.UseFont = True
    Me.BandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
    Me.BandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
    Me.BandedGridView1.Appearance.Empty.Options.UseBackColor = True
    Me.BandedGridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.AliceBlue
    Me.BandedGridView1.Appearance.EvenRow.Options.UseBackColor = True
    Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
    Me.BandedGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
    Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.BandedGridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Gainsboro
    Me.BandedGridView1.Appearance.HorzLine.Options.UseBackColor = True
    Me.BandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.White
    Me.BandedGridView1.Appearance.Row.Options.UseBackColor = True
    Me.BandedGridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Gainsboro
    Me.BandedGridView1.Appearance.VertLine.Options.UseBackColor = True
    Me.BandedGridView1.BandPanelRowHeight = 30
    Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
    Me.BandedGridView1.ColumnPanelRowHeight = 50
    Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colRifDoc, Me.colDescRiga, Me.ColUM, Me.colQuant, Me.colImpUn, Me.colInpNetto, Me.colRifIva, Me.colImpIva, Me.colTotale, Me.TRiga})
    Me.BandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(904, 222, 222, 424)
    Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
    Me.BandedGridView1.GridControl = Me.DettList
    Me.BandedGridView1.Name = "BandedGridView1"
    Me.BandedGridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
    Me.BandedGridView1.OptionsBehavior.AutoUpdateTotalSummary = False
    Me.BandedGridView1.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
    Me.BandedGridView1.OptionsBehavior.Editable = False
    Me.BandedGridView1.OptionsBehavior.SummariesIgnoreNullValues = True
    Me.BandedGridView1.OptionsCustomization.AllowBandMoving = False
    Me.BandedGridView1.OptionsCustomization.AllowBandResizing = False
    Me.BandedGridView1.OptionsCustomization.AllowColumnResizing = False
    Me.BandedGridView1.OptionsCustomization.AllowFilter = False
    Me.BandedGridView1.OptionsFind.AllowFindPanel = False
    Me.BandedGridView1.OptionsFind.ShowFindButton = False
    Me.BandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
    Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.BandedGridView1.OptionsView.EnableAppearanceEvenRow = True
    Me.BandedGridView1.OptionsView.RowAutoHeight = True
    Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.BandedGridView1.OptionsView.ShowFooter = True
    Me.BandedGridView1.OptionsView.ShowGroupPanel = False
    Me.BandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
    '
    'GridBand1
    '
    Me.GridBand1.Caption = "Dettaglio"
    Me.GridBand1.Columns.Add(Me.colRifDoc)
    Me.GridBand1.Columns.Add(Me.colDescRiga)
    Me.GridBand1.Columns.Add(Me.ColUM)
    Me.GridBand1.Columns.Add(Me.colImpUn)
    Me.GridBand1.Columns.Add(Me.colQuant)
    Me.GridBand1.Columns.Add(Me.colInpNetto)
    Me.GridBand1.Columns.Add(Me.colRifIva)
    Me.GridBand1.Columns.Add(Me.colImpIva)
    Me.GridBand1.Columns.Add(Me.colTotale)
    Me.GridBand1.Columns.Add(Me.TRiga)
    Me.GridBand1.Name = "GridBand1"
    Me.GridBand1.VisibleIndex = 0
    Me.GridBand1.Width = 922
    '
    'colRifDoc
    '
    Me.colRifDoc.FieldName = "RifDoc"
    Me.colRifDoc.Name = "colRifDoc"
    Me.colRifDoc.Width = 43
    '
    'colDescRiga
    '
    Me.colDescRiga.AppearanceCell.Options.UseTextOptions = True
    Me.colDescRiga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colDescRiga.AutoFillDown = True
    Me.colDescRiga.Caption = "Descrizione prestazione"
    Me.colDescRiga.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.colDescRiga.FieldName = "DescRiga"
    Me.colDescRiga.Name = "colDescRiga"
    Me.colDescRiga.Visible = True
    Me.colDescRiga.Width = 378
    '
    'RepositoryItemMemoEdit1
    '
    Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
    Me.RepositoryItemMemoEdit1.ReadOnly = True
    Me.RepositoryItemMemoEdit1.ScrollBars = System.Windows.Forms.ScrollBars.None
    '
    'ColUM
    '
    Me.ColUM.AppearanceCell.Options.UseTextOptions = True
    Me.ColUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.ColUM.Caption = "Un. Misura"
    Me.ColUM.ColumnEdit = Me.RepositoryItemLookUpEdit4
    Me.ColUM.FieldName = "RifUms"
    Me.ColUM.Name = "ColUM"
    Me.ColUM.Visible = True
    Me.ColUM.Width = 51
    '
    'RepositoryItemLookUpEdit4
    '
    Me.RepositoryItemLookUpEdit4.AutoHeight = False
    Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDum", "IDum", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesUm", "Descrizione", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.RepositoryItemLookUpEdit4.DisplayMember = "DesUm"
    Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
    Me.RepositoryItemLookUpEdit4.NullText = ""
    Me.RepositoryItemLookUpEdit4.ValueMember = "IDum"
    '
    'colImpUn
    '
    Me.colImpUn.Caption = "Importo unitario"
    Me.colImpUn.DisplayFormat.FormatString = "c"
    Me.colImpUn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colImpUn.FieldName = "ImpUn"
    Me.colImpUn.Name = "colImpUn"
    Me.colImpUn.OptionsColumn.FixedWidth = True
    Me.colImpUn.Visible = True
    Me.colImpUn.Width = 95
    '
    'colQuant
    '
    Me.colQuant.Caption = "Q.tà"
    Me.colQuant.DisplayFormat.FormatString = "#.00"
    Me.colQuant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colQuant.FieldName = "Quant"
    Me.colQuant.Name = "colQuant"
    Me.colQuant.OptionsColumn.FixedWidth = True
    Me.colQuant.Visible = True
    Me.colQuant.Width = 50
    '
    'colInpNetto
    '
    Me.colInpNetto.Caption = "Importo netto"
    Me.colInpNetto.DisplayFormat.FormatString = "c"
    Me.colInpNetto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colInpNetto.FieldName = "InpNetto"
    Me.colInpNetto.Name = "colInpNetto"
    Me.colInpNetto.OptionsColumn.AllowEdit = False
    Me.colInpNetto.OptionsColumn.AllowFocus = False
    Me.colInpNetto.OptionsColumn.FixedWidth = True
    Me.colInpNetto.OptionsColumn.ReadOnly = True
    Me.colInpNetto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "InpNetto", "{0:C2} ")})
    Me.colInpNetto.Visible = True
    Me.colInpNetto.Width = 98
    '
    'colRifIva
    '
    Me.colRifIva.AppearanceCell.Options.UseTextOptions = True
    Me.colRifIva.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRifIva.Caption = "Aliq. IVA"
    Me.colRifIva.ColumnEdit = Me.RepositoryItemLookUpEdit1
    Me.colRifIva.DisplayFormat.FormatString = "0.0"
    Me.colRifIva.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRifIva.FieldName = "RifIva"
    Me.colRifIva.Name = "colRifIva"
    Me.colRifIva.OptionsColumn.FixedWidth = True
    Me.colRifIva.Visible = True
    Me.colRifIva.Width = 50
    '
    'RepositoryItemLookUpEdit1
    '
    Me.RepositoryItemLookUpEdit1.AutoHeight = False
    Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod Iva", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descr Iva", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq Iva", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.RepositoryItemLookUpEdit1.DataSource = Me.IvaBindingSource
    Me.RepositoryItemLookUpEdit1.DisplayMember = "AliqIva"
    Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
    Me.RepositoryItemLookUpEdit1.NullText = ""
    Me.RepositoryItemLookUpEdit1.ValueMember = "IDiva"
    '
    'colImpIva
    '
    Me.colImpIva.Caption = "I.V.A."
    Me.colImpIva.DisplayFormat.FormatString = "c"
    Me.colImpIva.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colImpIva.FieldName = "ImpIva"
    Me.colImpIva.Name = "colImpIva"
    Me.colImpIva.OptionsColumn.AllowEdit = False
    Me.colImpIva.OptionsColumn.AllowFocus = False
    Me.colImpIva.OptionsColumn.FixedWidth = True
    Me.colImpIva.OptionsColumn.ReadOnly = True
    Me.colImpIva.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImpIva", "{0:C2} ")})
    Me.colImpIva.Visible = True
    Me.colImpIva.Width = 100
    '
    'colTotale
    '
    Me.colTotale.Caption = "Totale"
    Me.colTotale.DisplayFormat.FormatString = "c"
    Me.colTotale.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colTotale.FieldName = "Totale"
    Me.colTotale.Name = "colTotale"
    Me.colTotale.OptionsColumn.AllowEdit = False
    Me.colTotale.OptionsColumn.AllowFocus = False
    Me.colTotale.OptionsColumn.FixedWidth = True
    Me.colTotale.OptionsColumn.ReadOnly = True
    Me.colTotale.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Totale", "{0:C2} ")})
    Me.colTotale.Visible = True
    Me.colTotale.Width = 100
    '
    'TRiga
    '
    Me.TRiga.Caption = "TRiga"
    Me.TRiga.FieldName = "TRiga"
    Me.TRiga.Name = "TRiga"
    '
    'RepositoryItemSpinEdit1
    '
    Me.RepositoryItemSpinEdit1.AutoHeight = False
    Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "P0"
    Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.RepositoryItemSpinEdit1.Mask.EditMask = "P0"
    Me.RepositoryItemSpinEdit1.Mask.UseMaskAsDisplayFormat = True
    Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
    '
    'MasterDataPanel
    '
    Me.MasterDataPanel.BackColor = System.Drawing.Color.Transparent
    Me.MasterDataPanel.Controls.Add(Me.LinkClieBtn)
    Me.MasterDataPanel.Controls.Add(Me.BarMng3)
    Me.MasterDataPanel.Controls.Add(Me.NrDocTextEdit)
    Me.MasterDataPanel.Controls.Add(RifNotaLabel)
    Me.MasterDataPanel.Controls.Add(Me.RifNotaLookUpEdit)
    Me.MasterDataPanel.Controls.Add(Me.DataDocDateEdit)
    Me.MasterDataPanel.Controls.Add(Me.RifClienteLookUpEdit)
    Me.MasterDataPanel.Controls.Add(NrDocLabel)
    Me.MasterDataPanel.Controls.Add(DataDocLabel)
    Me.MasterDataPanel.Controls.Add(RifClienteLabel)
    Me.MasterDataPanel.Controls.Add(Me.NrDocSpinEdit)
    Me.MasterDataPanel.Cursor = System.Windows.Forms.Cursors.Hand
    Me.MasterDataPanel.Location = New System.Drawing.Point(19, 3)
    Me.MasterDataPanel.Name = "MasterDataPanel"
    Me.MasterDataPanel.Size = New System.Drawing.Size(990, 179)
    Me.MasterDataPanel.TabIndex = 56
    '
    'LinkClieBtn
    '
    Me.LinkClieBtn.AllowFocus = False
    Me.LinkClieBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.LinkClieBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkClieBtn.Appearance.ForeColor = System.Drawing.Color.White
    Me.LinkClieBtn.Appearance.Options.UseBackColor = True
    Me.LinkClieBtn.Appearance.Options.UseFont = True
    Me.LinkClieBtn.Appearance.Options.UseForeColor = True
    Me.LinkClieBtn.Cursor = System.Windows.Forms.Cursors.Hand
    Me.LinkClieBtn.Location = New System.Drawing.Point(765, 55)
    Me.LinkClieBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.LinkClieBtn.LookAndFeel.UseDefaultLookAndFeel = False
    Me.LinkClieBtn.Name = "LinkClieBtn"
    Me.LinkClieBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
    Me.LinkClieBtn.Size = New System.Drawing.Size(30, 22)
    Me.LinkClieBtn.TabIndex = 232
    Me.LinkClieBtn.Text = "..."
    '
    'BarMng3
    '
    Me.BarMng3.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.BarMng3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BarMng3.ForeColor = System.Drawing.Color.MidnightBlue
    Me.BarMng3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.BarMng3.Image = Nothing
    Me.BarMng3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel8, Me.BtnNewItem, Me.BtnModItem, Me.BtnDelItem})
    Me.BarMng3.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office11
    Me.BarMng3.Location = New System.Drawing.Point(0, 141)
    Me.BarMng3.Name = "BarMng3"
    Me.BarMng3.Office12Mode = False
    Me.BarMng3.ShowCaption = False
    Me.BarMng3.ShowLauncher = False
    Me.BarMng3.Size = New System.Drawing.Size(990, 38)
    Me.BarMng3.TabIndex = 188
    Me.BarMng3.Text = "TB"
    Me.BarMng3.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2007
    '
    'ToolStripLabel8
    '
    Me.ToolStripLabel8.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.ToolStripLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.ToolStripLabel8.Enabled = False
    Me.ToolStripLabel8.Name = "ToolStripLabel8"
    Me.ToolStripLabel8.Size = New System.Drawing.Size(13, 35)
    Me.ToolStripLabel8.Text = "  "
    '
    'BtnNewItem
    '
    Me.BtnNewItem.Image = CType(resources.GetObject("BtnNewItem.Image"), System.Drawing.Image)
    Me.BtnNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnNewItem.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnNewItem.Name = "BtnNewItem"
    Me.BtnNewItem.Size = New System.Drawing.Size(83, 35)
    Me.BtnNewItem.Text = "Aggiungi riga"
    Me.BtnNewItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnModItem
    '
    Me.BtnModItem.Image = CType(resources.GetObject("BtnModItem.Image"), System.Drawing.Image)
    Me.BtnModItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnModItem.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnModItem.Name = "BtnModItem"
    Me.BtnModItem.Size = New System.Drawing.Size(80, 35)
    Me.BtnModItem.Text = "Modifica riga"
    Me.BtnModItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnDelItem
    '
    Me.BtnDelItem.Image = CType(resources.GetObject("BtnDelItem.Image"), System.Drawing.Image)
    Me.BtnDelItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnDelItem.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnDelItem.Name = "BtnDelItem"
    Me.BtnDelItem.Size = New System.Drawing.Size(77, 35)
    Me.BtnDelItem.Text = "Elimina riga"
    Me.BtnDelItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'NrDocTextEdit
    '
    Me.NrDocTextEdit.CausesValidation = False
    Me.NrDocTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NrDocExt", True))
    Me.NrDocTextEdit.Enabled = False
    Me.NrDocTextEdit.Location = New System.Drawing.Point(587, 28)
    Me.NrDocTextEdit.Name = "NrDocTextEdit"
    Me.NrDocTextEdit.Properties.AllowFocused = False
    Me.NrDocTextEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.NrDocTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.NrDocTextEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.NrDocTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NrDocTextEdit.Properties.Appearance.Options.UseBackColor = True
    Me.NrDocTextEdit.Properties.Appearance.Options.UseBorderColor = True
    Me.NrDocTextEdit.Properties.Appearance.Options.UseFont = True
    Me.NrDocTextEdit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.NrDocTextEdit.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.NrDocTextEdit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NrDocTextEdit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.RoyalBlue
    Me.NrDocTextEdit.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.NrDocTextEdit.Properties.AppearanceDisabled.Options.UseBorderColor = True
    Me.NrDocTextEdit.Properties.AppearanceDisabled.Options.UseFont = True
    Me.NrDocTextEdit.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.NrDocTextEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.NrDocTextEdit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
    Me.NrDocTextEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.NrDocTextEdit.Properties.ValidateOnEnterKey = True
    Me.NrDocTextEdit.Size = New System.Drawing.Size(172, 20)
    Me.NrDocTextEdit.TabIndex = 113
    '
    'RifNotaLookUpEdit
    '
    Me.RifNotaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifNota", True))
    Me.RifNotaLookUpEdit.Location = New System.Drawing.Point(405, 95)
    Me.RifNotaLookUpEdit.Name = "RifNotaLookUpEdit"
    Me.RifNotaLookUpEdit.Properties.AllowFocused = False
    Me.RifNotaLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RifNotaLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDdoc", "IDdoc", 51, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifCliente", "Rif Cliente", 59, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifNota", "Rif Nota", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("FattCli", "Fatt Cli", 44, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.RifNotaLookUpEdit.Properties.DataSource = Me.FattCliBindingSource
    Me.RifNotaLookUpEdit.Properties.DisplayMember = "FattCli"
    Me.RifNotaLookUpEdit.Properties.DropDownRows = 15
    Me.RifNotaLookUpEdit.Properties.NullText = ""
    Me.RifNotaLookUpEdit.Properties.ShowHeader = False
    Me.RifNotaLookUpEdit.Properties.ValueMember = "FattCli"
    Me.RifNotaLookUpEdit.Size = New System.Drawing.Size(298, 20)
    Me.RifNotaLookUpEdit.TabIndex = 111
    '
    'FattCliBindingSource
    '
    Me.FattCliBindingSource.DataMember = "FattCli"
    Me.FattCliBindingSource.DataSource = Me.FattCliDS
    '
    'FattCliDS
    '
    Me.FattCliDS.DataSetName = "FattCliDS"
    Me.FattCliDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'DataDocDateEdit
    '
    Me.DataDocDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DataDoc", True))
    Me.DataDocDateEdit.EditValue = Nothing
    Me.DataDocDateEdit.Location = New System.Drawing.Point(405, 28)
    Me.DataDocDateEdit.Name = "DataDocDateEdit"
    Me.DataDocDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataDocDateEdit.Properties.Appearance.Options.UseFont = True
    Me.DataDocDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.DataDocDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.DataDocDateEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.DataDocDateEdit.Size = New System.Drawing.Size(96, 20)
    Me.DataDocDateEdit.TabIndex = 0
    '
    'RifClienteLookUpEdit
    '
    Me.RifClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifCliente", True))
    Me.RifClienteLookUpEdit.Location = New System.Drawing.Point(405, 56)
    Me.RifClienteLookUpEdit.Name = "RifClienteLookUpEdit"
    Me.RifClienteLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.RifClienteLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseFont = True
    Me.RifClienteLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RifClienteLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 78, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifTipo", "Rif Tipo", 52, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Denominazione", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.RifClienteLookUpEdit.Properties.DataSource = Me.ClientiBindingSource
    Me.RifClienteLookUpEdit.Properties.DisplayMember = "Nominativo"
    Me.RifClienteLookUpEdit.Properties.DropDownRows = 15
    Me.RifClienteLookUpEdit.Properties.NullText = ""
    Me.RifClienteLookUpEdit.Properties.ValueMember = "IDCliente"
    Me.RifClienteLookUpEdit.Size = New System.Drawing.Size(354, 20)
    Me.RifClienteLookUpEdit.TabIndex = 1
    '
    'ClientiBindingSource
    '
    Me.ClientiBindingSource.DataMember = "Clienti"
    Me.ClientiBindingSource.DataSource = Me.ClientiDS
    '
    'ClientiDS
    '
    Me.ClientiDS.DataSetName = "ClientiDS"
    Me.ClientiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'NrDocSpinEdit
    '
    Me.NrDocSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NrDoc", True))
    Me.NrDocSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.NrDocSpinEdit.Location = New System.Drawing.Point(765, 57)
    Me.NrDocSpinEdit.Name = "NrDocSpinEdit"
    Me.NrDocSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.NrDocSpinEdit.Size = New System.Drawing.Size(27, 20)
    Me.NrDocSpinEdit.TabIndex = 92
    '
    'PagamList
    '
    Me.PagamList.Cursor = System.Windows.Forms.Cursors.Default
    Me.PagamList.DataMember = "FK_Pagamenti_0_0"
    Me.PagamList.DataSource = Me.BS
    Me.PagamList.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
    Me.PagamList.Location = New System.Drawing.Point(346, 355)
    Me.PagamList.MainView = Me.BandedGridView3
    Me.PagamList.Name = "PagamList"
    Me.PagamList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
    Me.PagamList.Size = New System.Drawing.Size(254, 72)
    Me.PagamList.TabIndex = 100
    Me.PagamList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView3})
    '
    'BandedGridView3
    '
    Me.BandedGridView3.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView3.Appearance.BandPanel.ForeColor = System.Drawing.Color.Black
    Me.BandedGridView3.Appearance.BandPanel.Options.UseFont = True
    Me.BandedGridView3.Appearance.BandPanel.Options.UseForeColor = True
    Me.BandedGridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView3.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.RoyalBlue
    Me.BandedGridView3.Appearance.HeaderPanel.Options.UseFont = True
    Me.BandedGridView3.Appearance.HeaderPanel.Options.UseForeColor = True
    Me.BandedGridView3.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.BandedGridView3.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.BandedGridView3.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.BandedGridView3.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.BandedGridView3.Appearance.Row.Options.UseBackColor = True
    Me.BandedGridView3.BandPanelRowHeight = 30
    Me.BandedGridView3.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand3})
    Me.BandedGridView3.ColumnPanelRowHeight = 40
    Me.BandedGridView3.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDpag, Me.colRifDoc1, Me.colDataScad, Me.colImporto})
    Me.BandedGridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
    Me.BandedGridView3.GridControl = Me.PagamList
    Me.BandedGridView3.Name = "BandedGridView3"
    Me.BandedGridView3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView3.OptionsBehavior.AllowIncrementalSearch = True
    Me.BandedGridView3.OptionsBehavior.AutoUpdateTotalSummary = False
    Me.BandedGridView3.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseDown
    Me.BandedGridView3.OptionsCustomization.AllowFilter = False
    Me.BandedGridView3.OptionsFind.AllowFindPanel = False
    Me.BandedGridView3.OptionsFind.ShowFindButton = False
    Me.BandedGridView3.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.BandedGridView3.OptionsSelection.EnableAppearanceFocusedRow = False
    Me.BandedGridView3.OptionsView.ShowBands = False
    Me.BandedGridView3.OptionsView.ShowDetailButtons = False
    Me.BandedGridView3.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.BandedGridView3.OptionsView.ShowFooter = True
    Me.BandedGridView3.OptionsView.ShowGroupPanel = False
    '
    'GridBand3
    '
    Me.GridBand3.Caption = "Elenco IVA"
    Me.GridBand3.Columns.Add(Me.colIDpag)
    Me.GridBand3.Columns.Add(Me.colRifDoc1)
    Me.GridBand3.Columns.Add(Me.colDataScad)
    Me.GridBand3.Columns.Add(Me.colImporto)
    Me.GridBand3.Name = "GridBand3"
    Me.GridBand3.VisibleIndex = 0
    Me.GridBand3.Width = 193
    '
    'colIDpag
    '
    Me.colIDpag.FieldName = "IDpag"
    Me.colIDpag.Name = "colIDpag"
    Me.colIDpag.OptionsColumn.ReadOnly = True
    '
    'colRifDoc1
    '
    Me.colRifDoc1.FieldName = "RifDoc"
    Me.colRifDoc1.Name = "colRifDoc1"
    '
    'colDataScad
    '
    Me.colDataScad.AppearanceCell.Options.UseTextOptions = True
    Me.colDataScad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colDataScad.Caption = "Data scadenza"
    Me.colDataScad.DisplayFormat.FormatString = "d"
    Me.colDataScad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colDataScad.FieldName = "DataScad"
    Me.colDataScad.Name = "colDataScad"
    Me.colDataScad.OptionsColumn.AllowEdit = False
    Me.colDataScad.OptionsColumn.FixedWidth = True
    Me.colDataScad.Visible = True
    Me.colDataScad.Width = 93
    '
    'colImporto
    '
    Me.colImporto.Caption = "Importo"
    Me.colImporto.DisplayFormat.FormatString = "c"
    Me.colImporto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colImporto.FieldName = "Importo"
    Me.colImporto.Name = "colImporto"
    Me.colImporto.OptionsColumn.AllowEdit = False
    Me.colImporto.OptionsColumn.FixedWidth = True
    Me.colImporto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Importo", "{0:C2}")})
    Me.colImporto.Visible = True
    Me.colImporto.Width = 100
    '
    'RepositoryItemCheckEdit1
    '
    Me.RepositoryItemCheckEdit1.AutoHeight = False
    Me.RepositoryItemCheckEdit1.Caption = "Check"
    Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
    Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.RepositoryItemCheckEdit1.ValueGrayed = False
    '
    'XtraTabPage2
    '
    Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.White
    Me.XtraTabPage2.Appearance.PageClient.BorderColor = System.Drawing.Color.LightSteelBlue
    Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
    Me.XtraTabPage2.Appearance.PageClient.Options.UseBorderColor = True
    Me.XtraTabPage2.AutoScroll = True
    Me.XtraTabPage2.Controls.Add(Label17)
    Me.XtraTabPage2.Controls.Add(Me.Panel4)
    Me.XtraTabPage2.Controls.Add(Label13)
    Me.XtraTabPage2.Controls.Add(Label12)
    Me.XtraTabPage2.Controls.Add(Label8)
    Me.XtraTabPage2.Controls.Add(Label7)
    Me.XtraTabPage2.Controls.Add(Label6)
    Me.XtraTabPage2.Controls.Add(Me.LookUpEdit1)
    Me.XtraTabPage2.Name = "XtraTabPage2"
    Me.XtraTabPage2.Size = New System.Drawing.Size(1038, 551)
    Me.XtraTabPage2.Text = "Note  "
    '
    'Panel4
    '
    Me.Panel4.BackColor = System.Drawing.Color.White
    Me.Panel4.Controls.Add(Me.MemoEdit2)
    Me.Panel4.Location = New System.Drawing.Point(170, 194)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(690, 139)
    Me.Panel4.TabIndex = 79
    '
    'MemoEdit2
    '
    Me.MemoEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NoteAgg", True))
    Me.MemoEdit2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.MemoEdit2.Location = New System.Drawing.Point(0, 0)
    Me.MemoEdit2.Name = "MemoEdit2"
    Me.MemoEdit2.Properties.Appearance.Options.UseTextOptions = True
    Me.MemoEdit2.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.MemoEdit2.Size = New System.Drawing.Size(690, 139)
    Me.MemoEdit2.TabIndex = 1
    '
    'LookUpEdit1
    '
    Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifCliente", True))
    Me.LookUpEdit1.Location = New System.Drawing.Point(793, 17)
    Me.LookUpEdit1.Name = "LookUpEdit1"
    Me.LookUpEdit1.Properties.AllowFocused = False
    Me.LookUpEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.LookUpEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LookUpEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.LookUpEdit1.Properties.Appearance.Options.UseBackColor = True
    Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
    Me.LookUpEdit1.Properties.Appearance.Options.UseForeColor = True
    Me.LookUpEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Transparent
    Me.LookUpEdit1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.RoyalBlue
    Me.LookUpEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.LookUpEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.LookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.LookUpEdit1.Properties.DisplayMember = "Descr1"
    Me.LookUpEdit1.Properties.NullText = ""
    Me.LookUpEdit1.Properties.ReadOnly = True
    Me.LookUpEdit1.Properties.ValueMember = "IDCliente"
    Me.LookUpEdit1.Size = New System.Drawing.Size(176, 18)
    Me.LookUpEdit1.TabIndex = 77
    '
    'IvaDS
    '
    Me.IvaDS.DataSetName = "IvaDS"
    Me.IvaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'IvaBindingSource
    '
    Me.IvaBindingSource.DataMember = "Iva"
    Me.IvaBindingSource.DataSource = Me.IvaDS
    '
    'IvaTableAdapter
    '
    Me.IvaTableAdapter.ClearBeforeFill = True
    '
    'SediTableAdapter
    '
    Me.SediTableAdapter.ClearBeforeFill = True
    '
    'ClientiTableAdapter
    '
    Me.ClientiTableAdapter.ClearBeforeFill = True
    '
    'FattCliTableAdapter
    '
    Me.FattCliTableAdapter.ClearBeforeFill = True
    '
    'DataNavImg
    '
    Me.DataNavImg.ImageStream = CType(resources.GetObject("DataNavImg.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.DataNavImg.TransparentColor = System.Drawing.Color.Transparent
    Me.DataNavImg.Images.SetKeyName(0, "FirstS.png")
    Me.DataNavImg.Images.SetKeyName(1, "LastS.png")
    Me.DataNavImg.Images.SetKeyName(2, "NextS.png")
    Me.DataNavImg.Images.SetKeyName(3, "PrevS.png")
    '
    'DataNav
    '
    Me.DataNav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.DataNav.Appearance.BackColor = System.Drawing.Color.White
    Me.DataNav.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DataNav.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataNav.Appearance.ForeColor = System.Drawing.Color.Black
    Me.DataNav.Appearance.Options.UseBackColor = True
    Me.DataNav.Appearance.Options.UseBorderColor = True
    Me.DataNav.Appearance.Options.UseFont = True
    Me.DataNav.Appearance.Options.UseForeColor = True
    Me.DataNav.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.DataNav.Buttons.Append.Hint = "Nuovo record"
    Me.DataNav.Buttons.Append.Visible = False
    Me.DataNav.Buttons.CancelEdit.Visible = False
    Me.DataNav.Buttons.EndEdit.Visible = False
    Me.DataNav.Buttons.First.ImageIndex = 0
    Me.DataNav.Buttons.ImageList = Me.DataNavImg
    Me.DataNav.Buttons.Last.ImageIndex = 1
    Me.DataNav.Buttons.Next.ImageIndex = 2
    Me.DataNav.Buttons.NextPage.Visible = False
    Me.DataNav.Buttons.Prev.ImageIndex = 3
    Me.DataNav.Buttons.PrevPage.Visible = False
    Me.DataNav.Buttons.Remove.Visible = False
    Me.DataNav.DataSource = Me.BS
    Me.DataNav.Location = New System.Drawing.Point(24, 812)
    Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
    Me.DataNav.Name = "DataNav"
    Me.DataNav.Size = New System.Drawing.Size(183, 32)
    Me.DataNav.TabIndex = 193
    Me.DataNav.Text = "DataNavigator1"
    Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
    Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
    '
    'BarMng
    '
    Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
    Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.BarMng.Image = Nothing
    Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.BtnFilter, Me.BtnFilterUndo, Me.ToolStripLabel4, Me.BtnPreview})
    Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office11
    Me.BarMng.Location = New System.Drawing.Point(0, 44)
    Me.BarMng.Name = "BarMng"
    Me.BarMng.Office12Mode = False
    Me.BarMng.ShowCaption = False
    Me.BarMng.ShowLauncher = False
    Me.BarMng.Size = New System.Drawing.Size(1236, 47)
    Me.BarMng.TabIndex = 194
    Me.BarMng.Text = "TB"
    Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2007
    '
    'ToolStripLabel1
    '
    Me.ToolStripLabel1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.ToolStripLabel1.Enabled = False
    Me.ToolStripLabel1.Name = "ToolStripLabel1"
    Me.ToolStripLabel1.Size = New System.Drawing.Size(16, 44)
    Me.ToolStripLabel1.Text = "  "
    '
    'BtnToggle
    '
    Me.BtnToggle.Image = CType(resources.GetObject("BtnToggle.Image"), System.Drawing.Image)
    Me.BtnToggle.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnToggle.Name = "BtnToggle"
    Me.BtnToggle.Size = New System.Drawing.Size(63, 44)
    Me.BtnToggle.Text = "Dettaglio"
    Me.BtnToggle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripLabel2
    '
    Me.ToolStripLabel2.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.ToolStripLabel2.Enabled = False
    Me.ToolStripLabel2.Name = "ToolStripLabel2"
    Me.ToolStripLabel2.Size = New System.Drawing.Size(16, 44)
    Me.ToolStripLabel2.Text = "  "
    '
    'BtnEdit
    '
    Me.BtnEdit.Image = CType(resources.GetObject("BtnEdit.Image"), System.Drawing.Image)
    Me.BtnEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnEdit.Name = "BtnEdit"
    Me.BtnEdit.Size = New System.Drawing.Size(60, 44)
    Me.BtnEdit.Text = "Modifica"
    Me.BtnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnNew
    '
    Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
    Me.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnNew.Name = "BtnNew"
    Me.BtnNew.Size = New System.Drawing.Size(71, 44)
    Me.BtnNew.Text = "   Nuovo   "
    Me.BtnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnDel
    '
    Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
    Me.BtnDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnDel.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnDel.Name = "BtnDel"
    Me.BtnDel.Size = New System.Drawing.Size(55, 44)
    Me.BtnDel.Text = "Elimina"
    Me.BtnDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'LbSpace
    '
    Me.LbSpace.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LbSpace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.LbSpace.Enabled = False
    Me.LbSpace.Name = "LbSpace"
    Me.LbSpace.Size = New System.Drawing.Size(16, 44)
    Me.LbSpace.Text = "  "
    '
    'BtnSave
    '
    Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
    Me.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSave.Name = "BtnSave"
    Me.BtnSave.Size = New System.Drawing.Size(60, 44)
    Me.BtnSave.Text = "Registra"
    Me.BtnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnUndo
    '
    Me.BtnUndo.Image = CType(resources.GetObject("BtnUndo.Image"), System.Drawing.Image)
    Me.BtnUndo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnUndo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnUndo.Name = "BtnUndo"
    Me.BtnUndo.Size = New System.Drawing.Size(55, 44)
    Me.BtnUndo.Text = "Annulla"
    Me.BtnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'LbSpace1
    '
    Me.LbSpace1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LbSpace1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.LbSpace1.Enabled = False
    Me.LbSpace1.Name = "LbSpace1"
    Me.LbSpace1.Size = New System.Drawing.Size(16, 44)
    Me.LbSpace1.Text = "  "
    '
    'BtnFilter
    '
    Me.BtnFilter.Image = CType(resources.GetObject("BtnFilter.Image"), System.Drawing.Image)
    Me.BtnFilter.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFilter.Name = "BtnFilter"
    Me.BtnFilter.Size = New System.Drawing.Size(57, 44)
    Me.BtnFilter.Text = "  Filtro  "
    Me.BtnFilter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'BtnFilterUndo
    '
    Me.BtnFilterUndo.Image = CType(resources.GetObject("BtnFilterUndo.Image"), System.Drawing.Image)
    Me.BtnFilterUndo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFilterUndo.Name = "BtnFilterUndo"
    Me.BtnFilterUndo.Size = New System.Drawing.Size(83, 44)
    Me.BtnFilterUndo.Text = "Annulla filtro"
    Me.BtnFilterUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripLabel4
    '
    Me.ToolStripLabel4.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.ToolStripLabel4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.ToolStripLabel4.Enabled = False
    Me.ToolStripLabel4.Name = "ToolStripLabel4"
    Me.ToolStripLabel4.Size = New System.Drawing.Size(16, 44)
    Me.ToolStripLabel4.Text = "  "
    '
    'BtnPreview
    '
    Me.BtnPreview.Image = CType(resources.GetObject("BtnPreview.Image"), System.Drawing.Image)
    Me.BtnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnPreview.Name = "BtnPreview"
    Me.BtnPreview.Size = New System.Drawing.Size(71, 44)
    Me.BtnPreview.Text = "Anteprima"
    Me.BtnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'DataList
    '
    Me.DataList.Cursor = System.Windows.Forms.Cursors.Default
    Me.DataList.DataMember = Nothing
    Me.DataList.DataSource = Me.BS
    Me.DataList.Location = New System.Drawing.Point(24, 692)
    Me.DataList.MainView = Me.BandedGridView2
    Me.DataList.Name = "DataList"
    Me.DataList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemCheckEdit2})
    Me.DataList.Size = New System.Drawing.Size(1048, 87)
    Me.DataList.TabIndex = 195
    Me.DataList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView2})
    '
    'BandedGridView2
    '
    Me.BandedGridView2.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView2.Appearance.BandPanel.ForeColor = System.Drawing.Color.RoyalBlue
    Me.BandedGridView2.Appearance.BandPanel.Options.UseFont = True
    Me.BandedGridView2.Appearance.BandPanel.Options.UseForeColor = True
    Me.BandedGridView2.Appearance.Empty.BackColor = System.Drawing.Color.Gainsboro
    Me.BandedGridView2.Appearance.Empty.Options.UseBackColor = True
    Me.BandedGridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BandedGridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.BandedGridView2.Appearance.HeaderPanel.Options.UseFont = True
    Me.BandedGridView2.Appearance.HeaderPanel.Options.UseForeColor = True
    Me.BandedGridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.BandedGridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.BandedGridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.White
    Me.BandedGridView2.Appearance.HorzLine.Options.UseBackColor = True
    Me.BandedGridView2.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
    Me.BandedGridView2.Appearance.Row.Options.UseBackColor = True
    Me.BandedGridView2.Appearance.VertLine.BackColor = System.Drawing.Color.White
    Me.BandedGridView2.Appearance.VertLine.Options.UseBackColor = True
    Me.BandedGridView2.BandPanelRowHeight = 30
    Me.BandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2})
    Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTipoDoc, Me.colRifCliente, Me.colNrDocExt, Me.colDataDoc, Me.colDefinitivo, Me.colTotDoc})
    Me.BandedGridView2.CustomizationFormBounds = New System.Drawing.Rectangle(998, 148, 222, 289)
    Me.BandedGridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
    StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
    StyleFormatCondition1.Appearance.Options.UseFont = True
    StyleFormatCondition1.Appearance.Options.UseForeColor = True
    StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
    StyleFormatCondition1.Expression = "[TotRes] > 0"
    StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
    StyleFormatCondition2.Appearance.Options.UseBackColor = True
    StyleFormatCondition2.ApplyToRow = True
    StyleFormatCondition2.Column = Me.colNrDocExt
    StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
    StyleFormatCondition2.Expression = "[NrDocExt] == 'PROVV.'"
    Me.BandedGridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
    Me.BandedGridView2.GridControl = Me.DataList
    Me.BandedGridView2.Name = "BandedGridView2"
    Me.BandedGridView2.OptionsBehavior.AllowIncrementalSearch = True
    Me.BandedGridView2.OptionsBehavior.Editable = False
    Me.BandedGridView2.OptionsCustomization.AllowFilter = False
    Me.BandedGridView2.OptionsFind.AllowFindPanel = False
    Me.BandedGridView2.OptionsFind.ShowFindButton = False
    Me.BandedGridView2.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.BandedGridView2.OptionsView.ShowBands = False
    Me.BandedGridView2.OptionsView.ShowDetailButtons = False
    Me.BandedGridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.BandedGridView2.OptionsView.ShowGroupPanel = False
    Me.BandedGridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
    Me.BandedGridView2.OptionsView.ShowIndicator = False
    Me.BandedGridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
    '
    'GridBand2
    '
    Me.GridBand2.Caption = "Elenco FATTURE"
    Me.GridBand2.Columns.Add(Me.colTipoDoc)
    Me.GridBand2.Columns.Add(Me.colRifCliente)
    Me.GridBand2.Columns.Add(Me.colNrDocExt)
    Me.GridBand2.Columns.Add(Me.colDataDoc)
    Me.GridBand2.Columns.Add(Me.colTotDoc)
    Me.GridBand2.Columns.Add(Me.colDefinitivo)
    Me.GridBand2.Name = "GridBand2"
    Me.GridBand2.VisibleIndex = 0
    Me.GridBand2.Width = 725
    '
    'colTipoDoc
    '
    Me.colTipoDoc.Caption = "Tipo documento"
    Me.colTipoDoc.FieldName = "TipoDoc"
    Me.colTipoDoc.Name = "colTipoDoc"
    Me.colTipoDoc.OptionsColumn.FixedWidth = True
    Me.colTipoDoc.Width = 118
    '
    'colRifCliente
    '
    Me.colRifCliente.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colRifCliente.AppearanceCell.Options.UseFont = True
    Me.colRifCliente.Caption = "Cliente"
    Me.colRifCliente.ColumnEdit = Me.RepositoryItemLookUpEdit2
    Me.colRifCliente.FieldName = "RifCliente"
    Me.colRifCliente.Name = "colRifCliente"
    Me.colRifCliente.OptionsColumn.FixedWidth = True
    Me.colRifCliente.Visible = True
    Me.colRifCliente.Width = 300
    '
    'RepositoryItemLookUpEdit2
    '
    Me.RepositoryItemLookUpEdit2.AutoHeight = False
    Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 70, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descr1", "Descr1", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.RepositoryItemLookUpEdit2.DataSource = Me.ClientiBindingSource
    Me.RepositoryItemLookUpEdit2.DisplayMember = "Nominativo"
    Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
    Me.RepositoryItemLookUpEdit2.ValueMember = "IDCliente"
    '
    'colDataDoc
    '
    Me.colDataDoc.AppearanceCell.Options.UseTextOptions = True
    Me.colDataDoc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colDataDoc.Caption = "Data documento"
    Me.colDataDoc.FieldName = "DataDoc"
    Me.colDataDoc.Name = "colDataDoc"
    Me.colDataDoc.OptionsColumn.FixedWidth = True
    Me.colDataDoc.Visible = True
    Me.colDataDoc.Width = 170
    '
    'colTotDoc
    '
    Me.colTotDoc.Caption = "Importo totale"
    Me.colTotDoc.DisplayFormat.FormatString = "€ #,#.00;€ #.00-; "
    Me.colTotDoc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colTotDoc.FieldName = "ImpTotale"
    Me.colTotDoc.Name = "colTotDoc"
    Me.colTotDoc.OptionsColumn.FixedWidth = True
    Me.colTotDoc.Visible = True
    Me.colTotDoc.Width = 150
    '
    'colDefinitivo
    '
    Me.colDefinitivo.Caption = "Definitivo"
    Me.colDefinitivo.ColumnEdit = Me.RepositoryItemCheckEdit2
    Me.colDefinitivo.FieldName = "Definitivo"
    Me.colDefinitivo.Name = "colDefinitivo"
    Me.colDefinitivo.Width = 20
    '
    'RepositoryItemCheckEdit2
    '
    Me.RepositoryItemCheckEdit2.AllowFocused = False
    Me.RepositoryItemCheckEdit2.AutoHeight = False
    Me.RepositoryItemCheckEdit2.Caption = "Check"
    Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
    Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    '
    'NotaCredFRM
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(1236, 856)
    Me.Controls.Add(Me.DataList)
    Me.Controls.Add(Me.BarMng)
    Me.Controls.Add(Me.DataNav)
    Me.Controls.Add(Me.TabDataPanel)
    Me.Controls.Add(Me.Panel1)
    Me.Name = "NotaCredFRM"
    Me.Text = "NotaCredFRM"
    CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SediDS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DocDettaglioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PagamentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabDataPanel.ResumeLayout(False)
    Me.XtraTabPage1.ResumeLayout(False)
    CType(Me.DettList, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MasterDataPanel.ResumeLayout(False)
    Me.MasterDataPanel.PerformLayout()
    Me.BarMng3.ResumeLayout(False)
    Me.BarMng3.PerformLayout()
    CType(Me.NrDocTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RifNotaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FattCliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FattCliDS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataDocDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataDocDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NrDocSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PagamList, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BandedGridView3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage2.ResumeLayout(False)
    Me.XtraTabPage2.PerformLayout()
    Me.Panel4.ResumeLayout(False)
    CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BarMng.ResumeLayout(False)
    Me.BarMng.PerformLayout()
    CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
End Namespace
