Namespace FACTURAprj
Partial Class RicevuteFRM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NrDocLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim PagatoLabel As System.Windows.Forms.Label
        Dim DataDocLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RicevuteFRM))
        Dim RifClienteLabel As System.Windows.Forms.Label
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colNrDocExt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TitleLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RifSedeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.SediBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SediDS = New FACTURAprj.SediDS()
        Me.AnnoLbl = New System.Windows.Forms.Label()
        Me.AnniCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New FACTURAprj.RicevuteDS()
        Me.TA = New FACTURAprj.RicevuteDSTableAdapters.RfisTestataTableAdapter()
        Me.TMG = New FACTURAprj.RicevuteDSTableAdapters.TableAdapterManager()
        Me.RfisDettaglioTableAdapter = New FACTURAprj.RicevuteDSTableAdapters.RfisDettaglioTableAdapter()
        Me.RfisDettaglioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaDS = New FACTURAprj.IvaDS()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaTableAdapter = New FACTURAprj.IvaDSTableAdapters.IvaTableAdapter()
        Me.TipoPagamentoDS = New FACTURAprj.TipoPagamentoDS()
        Me.TipoPagamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipoPagamentoTableAdapter = New FACTURAprj.TipoPagamentoDSTableAdapters.TipoPagamentoTableAdapter()
        Me.UnMisDS = New FACTURAprj.UnMisDS()
        Me.UnMisuraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnMisuraTableAdapter = New FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter()
        Me.SediTableAdapter = New FACTURAprj.SediDSTableAdapters.SediTableAdapter()
        Me.ClientiDS = New FACTURAprj.ClientiDS()
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiTableAdapter = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
        Me.MasterDataPanel = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BarMng3 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BtnModItem = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelItem = New System.Windows.Forms.ToolStripButton()
        Me.LinkClieBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.DettList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDdet = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescRiga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.ColRifUms = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ColImpUn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ColQuant = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInpNetto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifIva = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colImpIva = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRiga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ChkPagato = New DevExpress.XtraEditors.CheckEdit()
        Me.DataDocDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TiPagLookUp = New DevExpress.XtraEditors.LookUpEdit()
        Me.RifClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.NrDocSpinEdit = New DevExpress.XtraEditors.SpinEdit()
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
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnPreview = New System.Windows.Forms.ToolStripButton()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Me.DataList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTipoDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colDataDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        PagatoLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        NrDocLabel = New System.Windows.Forms.Label()
        DataDocLabel = New System.Windows.Forms.Label()
        RifClienteLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RfisDettaglioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoPagamentoDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoPagamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MasterDataPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.BarMng3.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DettList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPagato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDocDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDocDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiPagLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrDocSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PagatoLabel
        '
        PagatoLabel.AutoSize = True
        PagatoLabel.Location = New System.Drawing.Point(570, 113)
        PagatoLabel.Name = "PagatoLabel"
        PagatoLabel.Size = New System.Drawing.Size(44, 13)
        PagatoLabel.TabIndex = 118
        PagatoLabel.Text = "Pagato:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Location = New System.Drawing.Point(301, 113)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(98, 13)
        Label5.TabIndex = 111
        Label5.Text = "Tipo di pagamento:"
        '
        'NrDocLabel
        '
        NrDocLabel.AutoSize = True
        NrDocLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NrDocLabel.Location = New System.Drawing.Point(580, 46)
        NrDocLabel.Name = "NrDocLabel"
        NrDocLabel.Size = New System.Drawing.Size(54, 13)
        NrDocLabel.TabIndex = 82
        NrDocLabel.Text = "Numero:"
        '
        'DataDocLabel
        '
        DataDocLabel.AutoSize = True
        DataDocLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataDocLabel.Location = New System.Drawing.Point(364, 46)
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
        RifClienteLabel.Location = New System.Drawing.Point(352, 74)
        RifClienteLabel.Name = "RifClienteLabel"
        RifClienteLabel.Size = New System.Drawing.Size(50, 13)
        RifClienteLabel.TabIndex = 71
        RifClienteLabel.Tag = "CLIENTIfrm"
        RifClienteLabel.Text = "Cliente:"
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
        Me.Panel1.Controls.Add(Me.TitleLbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RifSedeLookUpEdit)
        Me.Panel1.Controls.Add(Me.AnnoLbl)
        Me.Panel1.Controls.Add(Me.AnniCombo)
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1046, 44)
        Me.Panel1.TabIndex = 159
        '
        'TitleLbl
        '
        Me.TitleLbl.AutoSize = True
        Me.TitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.TitleLbl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TitleLbl.Location = New System.Drawing.Point(65, 12)
        Me.TitleLbl.Name = "TitleLbl"
        Me.TitleLbl.Size = New System.Drawing.Size(0, 18)
        Me.TitleLbl.TabIndex = 133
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
        Me.RifSedeLookUpEdit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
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
        Me.AnniCombo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.AnniCombo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.AnniCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AnniCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AnniCombo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.AnniCombo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AnniCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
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
        'BS
        '
        Me.BS.DataMember = "RfisTestata"
        Me.BS.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "RicevuteDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'TMG
        '
        Me.TMG.BackupDataSetBeforeUpdate = False
        Me.TMG.RfisDettaglioTableAdapter = Me.RfisDettaglioTableAdapter
        Me.TMG.RfisTestataTableAdapter = Me.TA
        Me.TMG.UpdateOrder = FACTURAprj.RicevuteDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RfisDettaglioTableAdapter
        '
        Me.RfisDettaglioTableAdapter.ClearBeforeFill = True
        '
        'RfisDettaglioBindingSource
        '
        ' DataSource first: Mono's BindingSource drops a DataMember that its source, still initializing, does not list yet.
        Me.RfisDettaglioBindingSource.DataSource = Me.BS
        Me.RfisDettaglioBindingSource.DataMember = "FK_RfisDettaglio_0_0"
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
        'TipoPagamentoDS
        '
        Me.TipoPagamentoDS.DataSetName = "TipoPagamentoDS"
        Me.TipoPagamentoDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoPagamentoBindingSource
        '
        Me.TipoPagamentoBindingSource.DataMember = "TipoPagamento"
        Me.TipoPagamentoBindingSource.DataSource = Me.TipoPagamentoDS
        '
        'TipoPagamentoTableAdapter
        '
        Me.TipoPagamentoTableAdapter.ClearBeforeFill = True
        '
        'UnMisDS
        '
        Me.UnMisDS.DataSetName = "UnMisDS"
        Me.UnMisDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnMisuraBindingSource
        '
        Me.UnMisuraBindingSource.DataMember = "UnMisura"
        Me.UnMisuraBindingSource.DataSource = Me.UnMisDS
        '
        'UnMisuraTableAdapter
        '
        Me.UnMisuraTableAdapter.ClearBeforeFill = True
        '
        'SediTableAdapter
        '
        Me.SediTableAdapter.ClearBeforeFill = True
        '
        'ClientiDS
        '
        Me.ClientiDS.DataSetName = "ClientiDS"
        Me.ClientiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.ClientiDS
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'MasterDataPanel
        '
        Me.MasterDataPanel.BackColor = System.Drawing.Color.White
        Me.MasterDataPanel.Controls.Add(Me.Panel2)
        Me.MasterDataPanel.Controls.Add(Me.LinkClieBtn)
        Me.MasterDataPanel.Controls.Add(Me.TextEdit1)
        Me.MasterDataPanel.Controls.Add(Me.DettList)
        Me.MasterDataPanel.Controls.Add(Me.ChkPagato)
        Me.MasterDataPanel.Controls.Add(PagatoLabel)
        Me.MasterDataPanel.Controls.Add(Me.DataDocDateEdit)
        Me.MasterDataPanel.Controls.Add(Label5)
        Me.MasterDataPanel.Controls.Add(Me.TiPagLookUp)
        Me.MasterDataPanel.Controls.Add(Me.RifClienteLookUpEdit)
        Me.MasterDataPanel.Controls.Add(NrDocLabel)
        Me.MasterDataPanel.Controls.Add(DataDocLabel)
        Me.MasterDataPanel.Controls.Add(RifClienteLabel)
        Me.MasterDataPanel.Controls.Add(Me.NrDocSpinEdit)
        Me.MasterDataPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MasterDataPanel.Location = New System.Drawing.Point(24, 114)
        Me.MasterDataPanel.Name = "MasterDataPanel"
        Me.MasterDataPanel.Size = New System.Drawing.Size(1010, 505)
        Me.MasterDataPanel.TabIndex = 183
        Me.MasterDataPanel.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BarMng3)
        Me.Panel2.Location = New System.Drawing.Point(6, 155)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 43)
        Me.Panel2.TabIndex = 233
        '
        'BarMng3
        '
        Me.BarMng3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarMng3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng3.Image = Nothing
        Me.BarMng3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel8, Me.BtnNewItem, Me.BtnModItem, Me.BtnDelItem})
        Me.BarMng3.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng3.Location = New System.Drawing.Point(0, 5)
        Me.BarMng3.Name = "BarMng3"
        Me.BarMng3.Office12Mode = False
        Me.BarMng3.ShowCaption = False
        Me.BarMng3.ShowLauncher = False
        Me.BarMng3.Size = New System.Drawing.Size(984, 38)
        Me.BarMng3.TabIndex = 188
        Me.BarMng3.Text = "TB"
        Me.BarMng3.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2010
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
        Me.LinkClieBtn.Location = New System.Drawing.Point(718, 69)
        Me.LinkClieBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LinkClieBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LinkClieBtn.Name = "LinkClieBtn"
        Me.LinkClieBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkClieBtn.Size = New System.Drawing.Size(30, 22)
        Me.LinkClieBtn.TabIndex = 232
        Me.LinkClieBtn.Text = "..."
        '
        'TextEdit1
        '
        Me.TextEdit1.CausesValidation = False
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NrDocExt", True))
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(640, 43)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.TextEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit1.Properties.ValidateOnEnterKey = True
        Me.TextEdit1.Size = New System.Drawing.Size(142, 20)
        Me.TextEdit1.TabIndex = 176
        '
        'DettList
        '
        Me.DettList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DettList.DataMember = "FK_RfisDettaglio_0_0"
        Me.DettList.DataSource = Me.BS
        '
        '
        '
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
        Me.DettList.Location = New System.Drawing.Point(6, 204)
        Me.DettList.LookAndFeel.SkinName = "Money Twins"
        Me.DettList.MainView = Me.BandedGridView1
        Me.DettList.Name = "DettList"
        Me.DettList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit3})
        Me.DettList.Size = New System.Drawing.Size(984, 275)
        Me.DettList.TabIndex = 175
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
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDdet, Me.colRifDoc, Me.colDescRiga, Me.ColRifUms, Me.ColQuant, Me.ColImpUn, Me.colInpNetto, Me.colRifIva, Me.colImpIva, Me.colTotale, Me.colTRiga})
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
        Me.GridBand1.Columns.Add(Me.colIDdet)
        Me.GridBand1.Columns.Add(Me.colRifDoc)
        Me.GridBand1.Columns.Add(Me.colDescRiga)
        Me.GridBand1.Columns.Add(Me.ColRifUms)
        Me.GridBand1.Columns.Add(Me.ColImpUn)
        Me.GridBand1.Columns.Add(Me.ColQuant)
        Me.GridBand1.Columns.Add(Me.colInpNetto)
        Me.GridBand1.Columns.Add(Me.colRifIva)
        Me.GridBand1.Columns.Add(Me.colImpIva)
        Me.GridBand1.Columns.Add(Me.colTotale)
        Me.GridBand1.Columns.Add(Me.colTRiga)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 966
        '
        'colIDdet
        '
        Me.colIDdet.FieldName = "IDdet"
        Me.colIDdet.Name = "colIDdet"
        '
        'colRifDoc
        '
        Me.colRifDoc.FieldName = "RifDoc"
        Me.colRifDoc.Name = "colRifDoc"
        '
        'colDescRiga
        '
        Me.colDescRiga.AppearanceCell.Options.UseTextOptions = True
        Me.colDescRiga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDescRiga.Caption = "Descrizione prestazione"
        Me.colDescRiga.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDescRiga.FieldName = "DescRiga"
        Me.colDescRiga.Name = "colDescRiga"
        Me.colDescRiga.OptionsColumn.FixedWidth = True
        Me.colDescRiga.Visible = True
        Me.colDescRiga.Width = 420
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.RepositoryItemMemoEdit1.ReadOnly = True
        Me.RepositoryItemMemoEdit1.ScrollBars = System.Windows.Forms.ScrollBars.None
        '
        'ColRifUms
        '
        Me.ColRifUms.Caption = "Un. Misura"
        Me.ColRifUms.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.ColRifUms.FieldName = "RifUms"
        Me.ColRifUms.Name = "ColRifUms"
        Me.ColRifUms.OptionsColumn.FixedWidth = True
        Me.ColRifUms.Visible = True
        Me.ColRifUms.Width = 50
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDum", "IDum", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesUm", "Des Um", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.UnMisuraBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "DesUm"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "IDum"
        '
        'ColImpUn
        '
        Me.ColImpUn.Caption = "Imp. unitario"
        Me.ColImpUn.DisplayFormat.FormatString = "c"
        Me.ColImpUn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColImpUn.FieldName = "ImpUn"
        Me.ColImpUn.Name = "ColImpUn"
        Me.ColImpUn.OptionsColumn.FixedWidth = True
        Me.ColImpUn.Visible = True
        Me.ColImpUn.Width = 90
        '
        'ColQuant
        '
        Me.ColQuant.Caption = "Q.tà"
        Me.ColQuant.DisplayFormat.FormatString = "#.00"
        Me.ColQuant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColQuant.FieldName = "Quant"
        Me.ColQuant.Name = "ColQuant"
        Me.ColQuant.OptionsColumn.FixedWidth = True
        Me.ColQuant.Visible = True
        Me.ColQuant.Width = 60
        '
        'colInpNetto
        '
        Me.colInpNetto.Caption = "Importo"
        Me.colInpNetto.DisplayFormat.FormatString = "c"
        Me.colInpNetto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInpNetto.FieldName = "InpNetto"
        Me.colInpNetto.Name = "colInpNetto"
        Me.colInpNetto.OptionsColumn.FixedWidth = True
        Me.colInpNetto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "InpNetto", "{0:C2} ")})
        Me.colInpNetto.Visible = True
        Me.colInpNetto.Width = 90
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
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod Iva", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descr Iva", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq Iva", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "CodIva", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.IvaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "AliqIva"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "IDiva"
        '
        'colImpIva
        '
        Me.colImpIva.Caption = "IVA"
        Me.colImpIva.DisplayFormat.FormatString = "c"
        Me.colImpIva.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpIva.FieldName = "ImpIva"
        Me.colImpIva.Name = "colImpIva"
        Me.colImpIva.OptionsColumn.FixedWidth = True
        Me.colImpIva.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImpIva", "{0:C2} ")})
        Me.colImpIva.Visible = True
        Me.colImpIva.Width = 90
        '
        'colTotale
        '
        Me.colTotale.Caption = "Totale"
        Me.colTotale.DisplayFormat.FormatString = "c"
        Me.colTotale.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotale.FieldName = "Totale"
        Me.colTotale.Name = "colTotale"
        Me.colTotale.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Totale", "{0:C2} ")})
        Me.colTotale.Visible = True
        Me.colTotale.Width = 116
        '
        'colTRiga
        '
        Me.colTRiga.FieldName = "TRiga"
        Me.colTRiga.Name = "colTRiga"
        '
        'ChkPagato
        '
        Me.ChkPagato.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Pagato", True))
        Me.ChkPagato.EditValue = True
        Me.ChkPagato.Location = New System.Drawing.Point(616, 110)
        Me.ChkPagato.Name = "ChkPagato"
        Me.ChkPagato.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ChkPagato.Properties.Appearance.Options.UseBackColor = True
        Me.ChkPagato.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Transparent
        Me.ChkPagato.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChkPagato.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Transparent
        Me.ChkPagato.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ChkPagato.Properties.Caption = ""
        Me.ChkPagato.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ChkPagato.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkPagato.Properties.ValueGrayed = False
        Me.ChkPagato.Size = New System.Drawing.Size(18, 19)
        Me.ChkPagato.TabIndex = 4
        '
        'DataDocDateEdit
        '
        Me.DataDocDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DataDoc", True))
        Me.DataDocDateEdit.EditValue = Nothing
        Me.DataDocDateEdit.Location = New System.Drawing.Point(408, 42)
        Me.DataDocDateEdit.Name = "DataDocDateEdit"
        Me.DataDocDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataDocDateEdit.Properties.Appearance.Options.UseFont = True
        Me.DataDocDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataDocDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DataDocDateEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.DataDocDateEdit.Size = New System.Drawing.Size(96, 20)
        Me.DataDocDateEdit.TabIndex = 0
        '
        'TiPagLookUp
        '
        Me.TiPagLookUp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifTipoPag", True))
        Me.TiPagLookUp.Location = New System.Drawing.Point(408, 109)
        Me.TiPagLookUp.Name = "TiPagLookUp"
        Me.TiPagLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TiPagLookUp.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDpag", "IDpag", 52, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODpag", "CO Dpag", 53, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESpag", "Descrizione", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodRid", "Cod Rid", 47, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near])})
        Me.TiPagLookUp.Properties.DataSource = Me.TipoPagamentoBindingSource
        Me.TiPagLookUp.Properties.DisplayMember = "DESpag"
        Me.TiPagLookUp.Properties.NullText = ""
        Me.TiPagLookUp.Properties.ValueMember = "IDpag"
        Me.TiPagLookUp.Size = New System.Drawing.Size(145, 20)
        Me.TiPagLookUp.TabIndex = 3
        '
        'RifClienteLookUpEdit
        '
        Me.RifClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifCliente", True))
        Me.RifClienteLookUpEdit.Location = New System.Drawing.Point(408, 70)
        Me.RifClienteLookUpEdit.Name = "RifClienteLookUpEdit"
        Me.RifClienteLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RifClienteLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.RifClienteLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifClienteLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 78, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifTipo", "Rif Tipo", 52, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Titolo", "Titolo", 42, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descr1", "Descr1", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descr2", "Descr2", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Nominativo", 74, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.RifClienteLookUpEdit.Properties.DataSource = Me.ClientiBindingSource
        Me.RifClienteLookUpEdit.Properties.DisplayMember = "Nominativo"
        Me.RifClienteLookUpEdit.Properties.DropDownRows = 15
        Me.RifClienteLookUpEdit.Properties.NullText = ""
        Me.RifClienteLookUpEdit.Properties.ValueMember = "IDCliente"
        Me.RifClienteLookUpEdit.Size = New System.Drawing.Size(304, 20)
        Me.RifClienteLookUpEdit.TabIndex = 2
        '
        'NrDocSpinEdit
        '
        Me.NrDocSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NrDoc", True))
        Me.NrDocSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NrDocSpinEdit.Location = New System.Drawing.Point(670, 43)
        Me.NrDocSpinEdit.Name = "NrDocSpinEdit"
        Me.NrDocSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NrDocSpinEdit.Size = New System.Drawing.Size(27, 20)
        Me.NrDocSpinEdit.TabIndex = 1
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.BtnFilter, Me.BtnFilterUndo, Me.ToolStripLabel5, Me.BtnPreview})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1046, 47)
        Me.BarMng.TabIndex = 189
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2010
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
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel5.Enabled = False
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel5.Text = "  "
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
        Me.DataNav.Location = New System.Drawing.Point(30, 732)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 190
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
        '
        'DataList
        '
        Me.DataList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataList.DataMember = Nothing
        Me.DataList.DataSource = Me.BS
        Me.DataList.Location = New System.Drawing.Point(18, 625)
        Me.DataList.MainView = Me.BandedGridView2
        Me.DataList.Name = "DataList"
        Me.DataList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemCheckEdit2})
        Me.DataList.Size = New System.Drawing.Size(1028, 87)
        Me.DataList.TabIndex = 191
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
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTipoDoc, Me.colRifCliente, Me.colNrDocExt, Me.colDataDoc, Me.colTotDoc})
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
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 70, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Nominativo", 100, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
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
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AllowFocused = False
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = "Check"
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'RicevuteFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1046, 776)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.MasterDataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RicevuteFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RicevuteFRM"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RfisDettaglioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoPagamentoDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoPagamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MasterDataPanel.ResumeLayout(False)
        Me.MasterDataPanel.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.BarMng3.ResumeLayout(False)
        Me.BarMng3.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DettList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPagato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDocDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDocDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiPagLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrDocSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
