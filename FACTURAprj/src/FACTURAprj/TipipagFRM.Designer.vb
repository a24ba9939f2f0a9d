Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipipagFRM
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CodRidLabel As System.Windows.Forms.Label
        Dim DESpagLabel As System.Windows.Forms.Label
        Dim CODpagLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipipagFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.TipoPagamentoDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.TipoPagamentoDSTableAdapters.TipoPagamentoTableAdapter()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.CodRidTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DESpagTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CODpagSpinEdit = New DevExpress.XtraEditors.SpinEdit()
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
        Me.colIDpag = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCODpag = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDESpag = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodRid = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        CodRidLabel = New System.Windows.Forms.Label()
        DESpagLabel = New System.Windows.Forms.Label()
        CODpagLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.CodRidTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DESpagTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CODpagSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CodRidLabel
        '
        CodRidLabel.AutoSize = True
        CodRidLabel.Location = New System.Drawing.Point(55, 93)
        CodRidLabel.Name = "CodRidLabel"
        CodRidLabel.Size = New System.Drawing.Size(97, 13)
        CodRidLabel.TabIndex = 4
        CodRidLabel.Text = "Descrizione ridotta:"
        '
        'DESpagLabel
        '
        DESpagLabel.AutoSize = True
        DESpagLabel.Location = New System.Drawing.Point(87, 67)
        DESpagLabel.Name = "DESpagLabel"
        DESpagLabel.Size = New System.Drawing.Size(65, 13)
        DESpagLabel.TabIndex = 2
        DESpagLabel.Text = "Descrizione:"
        '
        'CODpagLabel
        '
        CODpagLabel.AutoSize = True
        CODpagLabel.Location = New System.Drawing.Point(109, 41)
        CODpagLabel.Name = "CODpagLabel"
        CODpagLabel.Size = New System.Drawing.Size(43, 13)
        CODpagLabel.TabIndex = 0
        CODpagLabel.Text = "Codice:"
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
        Me.Panel1.Size = New System.Drawing.Size(916, 44)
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
        Me.Label1.Size = New System.Drawing.Size(274, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Tabella METODI DI PAGAMENTO"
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
        Me.DS.DataSetName = "TipoPagamentoDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "TipoPagamento"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(CodRidLabel)
        Me.DataPanel.Controls.Add(Me.CodRidTextEdit)
        Me.DataPanel.Controls.Add(DESpagLabel)
        Me.DataPanel.Controls.Add(Me.DESpagTextEdit)
        Me.DataPanel.Controls.Add(CODpagLabel)
        Me.DataPanel.Controls.Add(Me.CODpagSpinEdit)
        Me.DataPanel.Location = New System.Drawing.Point(85, 146)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(338, 146)
        Me.DataPanel.TabIndex = 176
        Me.DataPanel.Visible = False
        '
        'CodRidTextEdit
        '
        Me.CodRidTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CodRid", True))
        Me.CodRidTextEdit.Location = New System.Drawing.Point(158, 90)
        Me.CodRidTextEdit.Name = "CodRidTextEdit"
        Me.CodRidTextEdit.Properties.MaxLength = 5
        Me.CodRidTextEdit.Size = New System.Drawing.Size(38, 20)
        Me.CodRidTextEdit.TabIndex = 2
        '
        'DESpagTextEdit
        '
        Me.DESpagTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DESpag", True))
        Me.DESpagTextEdit.Location = New System.Drawing.Point(158, 64)
        Me.DESpagTextEdit.Name = "DESpagTextEdit"
        Me.DESpagTextEdit.Properties.MaxLength = 30
        Me.DESpagTextEdit.Size = New System.Drawing.Size(117, 20)
        Me.DESpagTextEdit.TabIndex = 1
        '
        'CODpagSpinEdit
        '
        Me.CODpagSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CODpag", True))
        Me.CODpagSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CODpagSpinEdit.Location = New System.Drawing.Point(158, 38)
        Me.CODpagSpinEdit.Name = "CODpagSpinEdit"
        Me.CODpagSpinEdit.Properties.DisplayFormat.FormatString = "#"
        Me.CODpagSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CODpagSpinEdit.Properties.EditFormat.FormatString = "#"
        Me.CODpagSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CODpagSpinEdit.Properties.Mask.EditMask = "N00"
        Me.CODpagSpinEdit.Size = New System.Drawing.Size(38, 20)
        Me.CODpagSpinEdit.TabIndex = 0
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
        Me.BarMng.Size = New System.Drawing.Size(916, 47)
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
        Me.DataNav.Location = New System.Drawing.Point(38, 411)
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
        Me.DataList.Location = New System.Drawing.Point(511, 146)
        Me.DataList.MainView = Me.BandedGridView1
        Me.DataList.Name = "DataList"
        Me.DataList.Size = New System.Drawing.Size(354, 275)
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
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDpag, Me.colCODpag, Me.colDESpag, Me.colCodRid})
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
        Me.GridBand1.Columns.Add(Me.colIDpag)
        Me.GridBand1.Columns.Add(Me.colCODpag)
        Me.GridBand1.Columns.Add(Me.colDESpag)
        Me.GridBand1.Columns.Add(Me.colCodRid)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 336
        '
        'colIDpag
        '
        Me.colIDpag.FieldName = "IDpag"
        Me.colIDpag.Name = "colIDpag"
        Me.colIDpag.OptionsColumn.ReadOnly = True
        '
        'colCODpag
        '
        Me.colCODpag.Caption = "Codice"
        Me.colCODpag.FieldName = "CODpag"
        Me.colCODpag.Name = "colCODpag"
        Me.colCODpag.OptionsColumn.FixedWidth = True
        Me.colCODpag.Visible = True
        Me.colCODpag.Width = 55
        '
        'colDESpag
        '
        Me.colDESpag.Caption = "Descrizione"
        Me.colDESpag.FieldName = "DESpag"
        Me.colDESpag.Name = "colDESpag"
        Me.colDESpag.OptionsColumn.FixedWidth = True
        Me.colDESpag.Visible = True
        Me.colDESpag.Width = 225
        '
        'colCodRid
        '
        Me.colCodRid.Caption = "Descrizione ridotta"
        Me.colCodRid.FieldName = "CodRid"
        Me.colCodRid.Name = "colCodRid"
        Me.colCodRid.Visible = True
        Me.colCodRid.Width = 56
        '
        'TipipagFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 465)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TipipagFRM"
        Me.Text = "TipipagFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.CodRidTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DESpagTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CODpagSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents DataPanel As Panel
    Friend WithEvents CodRidTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DESpagTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CODpagSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents BtnToggle As ToolStripButton
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents BtnEdit As ToolStripButton
    Friend WithEvents BtnNew As ToolStripButton
    Friend WithEvents BtnDel As ToolStripButton
    Friend WithEvents LbSpace As ToolStripLabel
    Friend WithEvents BtnSave As ToolStripButton
    Friend WithEvents BtnUndo As ToolStripButton
    Friend WithEvents LbSpace1 As ToolStripLabel
    Friend WithEvents BtnPreview As ToolStripButton
    Private WithEvents DataNavImg As ImageList
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDpag As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCODpag As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDESpag As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodRid As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection

    Private WithEvents BS As BindingSource
    Private WithEvents DS As TipoPagamentoDS
    Private WithEvents TA As TipoPagamentoDSTableAdapters.TipoPagamentoTableAdapter
End Class
End Namespace
