Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VociDocFRM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RifUmLabel As System.Windows.Forms.Label
        Dim DefIvaRifLabel As System.Windows.Forms.Label
        Dim DefPrezzoLabel As System.Windows.Forms.Label
        Dim DescrPrestLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VociDocFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.PrestazioniDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.PrestazioniDSTableAdapters.PrestazioniTableAdapter()
        Me.IvaDS = New FACTURAprj.IvaDS()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaTableAdapter = New FACTURAprj.IvaDSTableAdapters.IvaTableAdapter()
        Me.UnMisDS = New FACTURAprj.UnMisDS()
        Me.UnMisuraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnMisuraTableAdapter = New FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.RifUmLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.DefIvaRifLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DefPrezzoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.DescrPrestMemoEdit = New DevExpress.XtraEditors.MemoEdit()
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
        Me.BtnPreview = New System.Windows.Forms.ToolStripButton()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Me.DataList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDprest = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescrPrest = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifUm = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LKunmis = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colDefPrezzo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDefIvaRif = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LKiva = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colSegno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        RifUmLabel = New System.Windows.Forms.Label()
        DefIvaRifLabel = New System.Windows.Forms.Label()
        DefPrezzoLabel = New System.Windows.Forms.Label()
        DescrPrestLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.RifUmLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefIvaRifLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefPrezzoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrPrestMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LKunmis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LKiva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RifUmLabel
        '
        RifUmLabel.AutoSize = True
        RifUmLabel.Location = New System.Drawing.Point(41, 93)
        RifUmLabel.Name = "RifUmLabel"
        RifUmLabel.Size = New System.Drawing.Size(79, 13)
        RifUmLabel.TabIndex = 7
        RifUmLabel.Text = "Unità di misura:"
        '
        'DefIvaRifLabel
        '
        DefIvaRifLabel.AutoSize = True
        DefIvaRifLabel.Location = New System.Drawing.Point(47, 145)
        DefIvaRifLabel.Name = "DefIvaRifLabel"
        DefIvaRifLabel.Size = New System.Drawing.Size(73, 13)
        DefIvaRifLabel.TabIndex = 4
        DefIvaRifLabel.Text = "IVA di default:"
        '
        'DefPrezzoLabel
        '
        DefPrezzoLabel.AutoSize = True
        DefPrezzoLabel.Location = New System.Drawing.Point(38, 119)
        DefPrezzoLabel.Name = "DefPrezzoLabel"
        DefPrezzoLabel.Size = New System.Drawing.Size(82, 13)
        DefPrezzoLabel.TabIndex = 2
        DefPrezzoLabel.Text = "Importo unitario:"
        '
        'DescrPrestLabel
        '
        DescrPrestLabel.AutoSize = True
        DescrPrestLabel.Location = New System.Drawing.Point(55, 41)
        DescrPrestLabel.Name = "DescrPrestLabel"
        DescrPrestLabel.Size = New System.Drawing.Size(65, 13)
        DescrPrestLabel.TabIndex = 0
        DescrPrestLabel.Text = "Descrizione:"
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
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1014, 44)
        Me.Panel1.TabIndex = 169
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(468, 6)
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
        Me.BtnMin.Location = New System.Drawing.Point(423, 6)
        Me.BtnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(34, 18)
        Me.BtnMin.TabIndex = 128
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Tabella VOCI DOCUMENTO"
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
        'DS
        '
        Me.DS.DataSetName = "PrestazioniDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "Prestazioni"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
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
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(RifUmLabel)
        Me.DataPanel.Controls.Add(Me.RifUmLookUpEdit)
        Me.DataPanel.Controls.Add(Me.RadioGroup1)
        Me.DataPanel.Controls.Add(DefIvaRifLabel)
        Me.DataPanel.Controls.Add(Me.DefIvaRifLookUpEdit)
        Me.DataPanel.Controls.Add(DefPrezzoLabel)
        Me.DataPanel.Controls.Add(Me.DefPrezzoSpinEdit)
        Me.DataPanel.Controls.Add(DescrPrestLabel)
        Me.DataPanel.Controls.Add(Me.DescrPrestMemoEdit)
        Me.DataPanel.Location = New System.Drawing.Point(39, 156)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(508, 235)
        Me.DataPanel.TabIndex = 176
        Me.DataPanel.Visible = False
        '
        'RifUmLookUpEdit
        '
        Me.RifUmLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifUm", True))
        Me.RifUmLookUpEdit.Location = New System.Drawing.Point(126, 90)
        Me.RifUmLookUpEdit.Name = "RifUmLookUpEdit"
        Me.RifUmLookUpEdit.Properties.AllowFocused = False
        Me.RifUmLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifUmLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDum", "IDum", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesUm", "Descrizione", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifUmLookUpEdit.Properties.DataSource = Me.UnMisuraBindingSource
        Me.RifUmLookUpEdit.Properties.DisplayMember = "DesUm"
        Me.RifUmLookUpEdit.Properties.NullText = ""
        Me.RifUmLookUpEdit.Properties.ValueMember = "IDum"
        Me.RifUmLookUpEdit.Size = New System.Drawing.Size(87, 20)
        Me.RifUmLookUpEdit.TabIndex = 1
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Segno", True))
        Me.RadioGroup1.EditValue = ""
        Me.RadioGroup1.Location = New System.Drawing.Point(126, 178)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("+", "Aggiungere in fattura"), New DevExpress.XtraEditors.Controls.RadioGroupItem("-", "Sottrarre in fattura")})
        Me.RadioGroup1.Size = New System.Drawing.Size(308, 24)
        Me.RadioGroup1.TabIndex = 4
        '
        'DefIvaRifLookUpEdit
        '
        Me.DefIvaRifLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DefIvaRif", True))
        Me.DefIvaRifLookUpEdit.Location = New System.Drawing.Point(126, 142)
        Me.DefIvaRifLookUpEdit.Name = "DefIvaRifLookUpEdit"
        Me.DefIvaRifLookUpEdit.Properties.AllowFocused = False
        Me.DefIvaRifLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.DefIvaRifLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DefIvaRifLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod.", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descrizione", 150, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq.", 46, DevExpress.Utils.FormatType.Numeric, "0.0", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.DefIvaRifLookUpEdit.Properties.DataSource = Me.IvaBindingSource
        Me.DefIvaRifLookUpEdit.Properties.DisplayMember = "DescrIva"
        Me.DefIvaRifLookUpEdit.Properties.NullText = ""
        Me.DefIvaRifLookUpEdit.Properties.ValueMember = "IDiva"
        Me.DefIvaRifLookUpEdit.Size = New System.Drawing.Size(156, 20)
        Me.DefIvaRifLookUpEdit.TabIndex = 3
        '
        'DefPrezzoSpinEdit
        '
        Me.DefPrezzoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DefPrezzo", True))
        Me.DefPrezzoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DefPrezzoSpinEdit.Location = New System.Drawing.Point(126, 116)
        Me.DefPrezzoSpinEdit.Name = "DefPrezzoSpinEdit"
        Me.DefPrezzoSpinEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.DefPrezzoSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DefPrezzoSpinEdit.Properties.DisplayFormat.FormatString = "c"
        Me.DefPrezzoSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DefPrezzoSpinEdit.Properties.EditFormat.FormatString = "c"
        Me.DefPrezzoSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DefPrezzoSpinEdit.Size = New System.Drawing.Size(87, 20)
        Me.DefPrezzoSpinEdit.TabIndex = 2
        '
        'DescrPrestMemoEdit
        '
        Me.DescrPrestMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrPrest", True))
        Me.DescrPrestMemoEdit.Location = New System.Drawing.Point(126, 38)
        Me.DescrPrestMemoEdit.Name = "DescrPrestMemoEdit"
        Me.DescrPrestMemoEdit.Size = New System.Drawing.Size(337, 46)
        Me.DescrPrestMemoEdit.TabIndex = 0
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.BtnPreview})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1014, 47)
        Me.BarMng.TabIndex = 185
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2007Blue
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
        Me.DataNav.Location = New System.Drawing.Point(65, 537)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 189
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
        '
        'DataList
        '
        Me.DataList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataList.DataSource = Me.BS
        Me.DataList.Location = New System.Drawing.Point(564, 197)
        Me.DataList.MainView = Me.BandedGridView1
        Me.DataList.Name = "DataList"
        Me.DataList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.LKunmis, Me.LKiva})
        Me.DataList.Size = New System.Drawing.Size(406, 290)
        Me.DataList.TabIndex = 190
        Me.DataList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.Black
        Me.BandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
        Me.BandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.Gainsboro
        Me.BandedGridView1.Appearance.Empty.BorderColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.Empty.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.Empty.Options.UseBorderColor = True
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BandedGridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.HorzLine.BorderColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.HorzLine.Options.UseBorderColor = True
        Me.BandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.BandedGridView1.Appearance.Row.BorderColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.Row.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.VertLine.BackColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.VertLine.BorderColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.VertLine.Options.UseBorderColor = True
        Me.BandedGridView1.BandPanelRowHeight = 30
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.BandedGridView1.ColumnPanelRowHeight = 40
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDprest, Me.colDescrPrest, Me.colRifUm, Me.colDefPrezzo, Me.colDefIvaRif, Me.colSegno})
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.BandedGridView1.GridControl = Me.DataList
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsFind.AllowFindPanel = False
        Me.BandedGridView1.OptionsFind.ShowFindButton = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.OptionsView.ShowBands = False
        Me.BandedGridView1.OptionsView.ShowDetailButtons = False
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.BandedGridView1.OptionsView.ShowIndicator = False
        Me.BandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Elenco IVA"
        Me.GridBand1.Columns.Add(Me.colIDprest)
        Me.GridBand1.Columns.Add(Me.colDescrPrest)
        Me.GridBand1.Columns.Add(Me.colRifUm)
        Me.GridBand1.Columns.Add(Me.colDefPrezzo)
        Me.GridBand1.Columns.Add(Me.colDefIvaRif)
        Me.GridBand1.Columns.Add(Me.colSegno)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 870
        '
        'colIDprest
        '
        Me.colIDprest.FieldName = "IDprest"
        Me.colIDprest.Name = "colIDprest"
        Me.colIDprest.OptionsColumn.ReadOnly = True
        '
        'colDescrPrest
        '
        Me.colDescrPrest.Caption = "Descrizione"
        Me.colDescrPrest.FieldName = "DescrPrest"
        Me.colDescrPrest.Name = "colDescrPrest"
        Me.colDescrPrest.OptionsColumn.FixedWidth = True
        Me.colDescrPrest.Visible = True
        Me.colDescrPrest.Width = 600
        '
        'colRifUm
        '
        Me.colRifUm.AppearanceCell.Options.UseTextOptions = True
        Me.colRifUm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRifUm.Caption = "Un. Misura"
        Me.colRifUm.ColumnEdit = Me.LKunmis
        Me.colRifUm.FieldName = "RifUm"
        Me.colRifUm.Name = "colRifUm"
        Me.colRifUm.OptionsColumn.FixedWidth = True
        Me.colRifUm.Visible = True
        Me.colRifUm.Width = 50
        '
        'LKunmis
        '
        Me.LKunmis.AutoHeight = False
        Me.LKunmis.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LKunmis.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDum", "IDum", 48, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesUm", "Des Um", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LKunmis.DataSource = Me.UnMisuraBindingSource
        Me.LKunmis.DisplayMember = "DesUm"
        Me.LKunmis.Name = "LKunmis"
        Me.LKunmis.ValueMember = "IDum"
        '
        'colDefPrezzo
        '
        Me.colDefPrezzo.Caption = "Prezzo Unit."
        Me.colDefPrezzo.DisplayFormat.FormatString = "c2"
        Me.colDefPrezzo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDefPrezzo.FieldName = "DefPrezzo"
        Me.colDefPrezzo.Name = "colDefPrezzo"
        Me.colDefPrezzo.OptionsColumn.FixedWidth = True
        Me.colDefPrezzo.Visible = True
        Me.colDefPrezzo.Width = 200
        '
        'colDefIvaRif
        '
        Me.colDefIvaRif.Caption = "IVA di default"
        Me.colDefIvaRif.ColumnEdit = Me.LKiva
        Me.colDefIvaRif.FieldName = "DefIvaRif"
        Me.colDefIvaRif.Name = "colDefIvaRif"
        Me.colDefIvaRif.Visible = True
        Me.colDefIvaRif.Width = 20
        '
        'LKiva
        '
        Me.LKiva.AutoHeight = False
        Me.LKiva.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LKiva.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod Iva", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descr Iva", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq Iva", 46, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.LKiva.DataSource = Me.IvaBindingSource
        Me.LKiva.DisplayMember = "DescrIva"
        Me.LKiva.Name = "LKiva"
        Me.LKiva.ValueMember = "IDiva"
        '
        'colSegno
        '
        Me.colSegno.FieldName = "Segno"
        Me.colSegno.Name = "colSegno"
        Me.colSegno.Width = 20
        '
        'VociDocFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 602)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "VociDocFRM"
        Me.Text = "VociDocFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.RifUmLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefIvaRifLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefPrezzoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrPrestMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LKunmis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LKiva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents RifUmLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DefIvaRifLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DefPrezzoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescrPrestMemoEdit As DevExpress.XtraEditors.MemoEdit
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
    Friend WithEvents BtnPreview As System.Windows.Forms.ToolStripButton
    Private WithEvents DataNavImg As System.Windows.Forms.ImageList
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDprest As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescrPrest As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifUm As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LKunmis As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colDefPrezzo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDefIvaRif As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LKiva As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colSegno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents BS As System.Windows.Forms.BindingSource
    Private WithEvents DS As PrestazioniDS
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents TA As PrestazioniDSTableAdapters.PrestazioniTableAdapter
    Private WithEvents IvaDS As IvaDS
    Private WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents IvaTableAdapter As IvaDSTableAdapters.IvaTableAdapter
    Private WithEvents UnMisDS As UnMisDS
    Private WithEvents UnMisuraBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents UnMisuraTableAdapter As UnMisDSTableAdapters.UnMisuraTableAdapter

End Class
End Namespace
