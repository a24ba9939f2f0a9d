Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrimeNoteFRM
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
        Dim ImportoLabel As System.Windows.Forms.Label
        Dim TipoOpLabel As System.Windows.Forms.Label
        Dim DestinazioneLabel As System.Windows.Forms.Label
        Dim RifBancaLabel As System.Windows.Forms.Label
        Dim DescrOpLabel As System.Windows.Forms.Label
        Dim DataPrNotaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrimeNoteFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AnnoLbl = New System.Windows.Forms.Label()
        Me.AnniCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.TitleLbl = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.PrimaNotaDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.PrimaNotaDSTableAdapters.PrimaNotaTableAdapter()
        Me.BancheDS = New FACTURAprj.BancheDS()
        Me.BancheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancheTableAdapter = New FACTURAprj.BancheDSTableAdapters.BancheTableAdapter()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.Importo = New DevExpress.XtraEditors.SpinEdit()
        Me.TipoOpRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.DestinazioneRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.RifBancaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DescrOpMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.DataPrNotaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ImpUBancaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImpEBancaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImUCassaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImpECassaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AnnoPNSpinEdit = New DevExpress.XtraEditors.SpinEdit()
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
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnFilter = New System.Windows.Forms.ToolStripButton()
        Me.BtnFilterUndo = New System.Windows.Forms.ToolStripButton()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Me.DataList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDprnota = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDataPrNota = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnnoPN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDestinazione = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoOp = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpECassa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImUCassa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colImpEBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpUBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescrOp = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        ImportoLabel = New System.Windows.Forms.Label()
        TipoOpLabel = New System.Windows.Forms.Label()
        DestinazioneLabel = New System.Windows.Forms.Label()
        RifBancaLabel = New System.Windows.Forms.Label()
        DescrOpLabel = New System.Windows.Forms.Label()
        DataPrNotaLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancheDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.Importo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoOpRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinazioneRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifBancaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrOpMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataPrNotaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataPrNotaDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpUBancaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpEBancaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImUCassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpECassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnoPNSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImportoLabel
        '
        ImportoLabel.AutoSize = True
        ImportoLabel.Location = New System.Drawing.Point(68, 108)
        ImportoLabel.Name = "ImportoLabel"
        ImportoLabel.Size = New System.Drawing.Size(100, 13)
        ImportoLabel.TabIndex = 21
        ImportoLabel.Text = "Importo operazione:"
        '
        'TipoOpLabel
        '
        TipoOpLabel.AutoSize = True
        TipoOpLabel.Location = New System.Drawing.Point(82, 54)
        TipoOpLabel.Name = "TipoOpLabel"
        TipoOpLabel.Size = New System.Drawing.Size(86, 13)
        TipoOpLabel.TabIndex = 20
        TipoOpLabel.Text = "Tipo operazione:"
        '
        'DestinazioneLabel
        '
        DestinazioneLabel.AutoSize = True
        DestinazioneLabel.Location = New System.Drawing.Point(97, 29)
        DestinazioneLabel.Name = "DestinazioneLabel"
        DestinazioneLabel.Size = New System.Drawing.Size(71, 13)
        DestinazioneLabel.TabIndex = 17
        DestinazioneLabel.Text = "Destinazione:"
        '
        'RifBancaLabel
        '
        RifBancaLabel.AutoSize = True
        RifBancaLabel.Location = New System.Drawing.Point(127, 138)
        RifBancaLabel.Name = "RifBancaLabel"
        RifBancaLabel.Size = New System.Drawing.Size(41, 13)
        RifBancaLabel.TabIndex = 14
        RifBancaLabel.Text = "Banca:"
        '
        'DescrOpLabel
        '
        DescrOpLabel.AutoSize = True
        DescrOpLabel.Location = New System.Drawing.Point(48, 171)
        DescrOpLabel.Name = "DescrOpLabel"
        DescrOpLabel.Size = New System.Drawing.Size(120, 13)
        DescrOpLabel.TabIndex = 10
        DescrOpLabel.Text = "Descrizione operazione:"
        '
        'DataPrNotaLabel
        '
        DataPrNotaLabel.AutoSize = True
        DataPrNotaLabel.Location = New System.Drawing.Point(80, 82)
        DataPrNotaLabel.Name = "DataPrNotaLabel"
        DataPrNotaLabel.Size = New System.Drawing.Size(88, 13)
        DataPrNotaLabel.TabIndex = 0
        DataPrNotaLabel.Text = "Data operazione:"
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
        Me.Panel1.Controls.Add(Me.AnnoLbl)
        Me.Panel1.Controls.Add(Me.AnniCombo)
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.TitleLbl)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1029, 44)
        Me.Panel1.TabIndex = 169
        '
        'AnnoLbl
        '
        Me.AnnoLbl.AutoSize = True
        Me.AnnoLbl.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnoLbl.ForeColor = System.Drawing.Color.White
        Me.AnnoLbl.Location = New System.Drawing.Point(439, 12)
        Me.AnnoLbl.Name = "AnnoLbl"
        Me.AnnoLbl.Size = New System.Drawing.Size(146, 18)
        Me.AnnoLbl.TabIndex = 131
        Me.AnnoLbl.Text = "                    Anno"
        Me.AnnoLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AnniCombo
        '
        Me.AnniCombo.Location = New System.Drawing.Point(591, 9)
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
        Me.TitleLbl.Size = New System.Drawing.Size(122, 18)
        Me.TitleLbl.TabIndex = 123
        Me.TitleLbl.Text = "PRIME NOTE"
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
        Me.DS.DataSetName = "PrimaNotaDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "PrimaNota"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'BancheDS
        '
        Me.BancheDS.DataSetName = "BancheDS"
        Me.BancheDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BancheBindingSource
        '
        Me.BancheBindingSource.DataMember = "Banche"
        Me.BancheBindingSource.DataSource = Me.BancheDS
        '
        'BancheTableAdapter
        '
        Me.BancheTableAdapter.ClearBeforeFill = True
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(Me.Importo)
        Me.DataPanel.Controls.Add(ImportoLabel)
        Me.DataPanel.Controls.Add(TipoOpLabel)
        Me.DataPanel.Controls.Add(Me.TipoOpRadioGroup)
        Me.DataPanel.Controls.Add(DestinazioneLabel)
        Me.DataPanel.Controls.Add(Me.DestinazioneRadioGroup)
        Me.DataPanel.Controls.Add(RifBancaLabel)
        Me.DataPanel.Controls.Add(Me.RifBancaLookUpEdit)
        Me.DataPanel.Controls.Add(DescrOpLabel)
        Me.DataPanel.Controls.Add(Me.DescrOpMemoEdit)
        Me.DataPanel.Controls.Add(DataPrNotaLabel)
        Me.DataPanel.Controls.Add(Me.DataPrNotaDateEdit)
        Me.DataPanel.Controls.Add(Me.ImpUBancaSpinEdit)
        Me.DataPanel.Controls.Add(Me.ImpEBancaSpinEdit)
        Me.DataPanel.Controls.Add(Me.ImUCassaSpinEdit)
        Me.DataPanel.Controls.Add(Me.ImpECassaSpinEdit)
        Me.DataPanel.Controls.Add(Me.AnnoPNSpinEdit)
        Me.DataPanel.Location = New System.Drawing.Point(41, 151)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(521, 275)
        Me.DataPanel.TabIndex = 175
        Me.DataPanel.Visible = False
        '
        'Importo
        '
        Me.Importo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Importo", True))
        Me.Importo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Importo.Location = New System.Drawing.Point(174, 105)
        Me.Importo.Name = "Importo"
        Me.Importo.Properties.DisplayFormat.FormatString = "C"
        Me.Importo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Importo.Properties.EditFormat.FormatString = "C"
        Me.Importo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Importo.Size = New System.Drawing.Size(100, 20)
        Me.Importo.TabIndex = 3
        '
        'TipoOpRadioGroup
        '
        Me.TipoOpRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "TipoOp", True))
        Me.TipoOpRadioGroup.Location = New System.Drawing.Point(174, 52)
        Me.TipoOpRadioGroup.Name = "TipoOpRadioGroup"
        Me.TipoOpRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("E", " ENTRATA"), New DevExpress.XtraEditors.Controls.RadioGroupItem("U", " USCITA")})
        Me.TipoOpRadioGroup.Size = New System.Drawing.Size(164, 21)
        Me.TipoOpRadioGroup.TabIndex = 1
        '
        'DestinazioneRadioGroup
        '
        Me.DestinazioneRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Destinazione", True))
        Me.DestinazioneRadioGroup.Location = New System.Drawing.Point(174, 25)
        Me.DestinazioneRadioGroup.Name = "DestinazioneRadioGroup"
        Me.DestinazioneRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "  CASSA"), New DevExpress.XtraEditors.Controls.RadioGroupItem("B", "  BANCA")})
        Me.DestinazioneRadioGroup.Size = New System.Drawing.Size(164, 21)
        Me.DestinazioneRadioGroup.TabIndex = 0
        '
        'RifBancaLookUpEdit
        '
        Me.RifBancaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifBanca", True))
        Me.RifBancaLookUpEdit.Location = New System.Drawing.Point(174, 131)
        Me.RifBancaLookUpEdit.Name = "RifBancaLookUpEdit"
        Me.RifBancaLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifBancaLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDbanca", "IDbanca", 63, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesBanca", "Banca", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ComuneBanca", "Comune Banca", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifBancaLookUpEdit.Properties.DataSource = Me.BancheBindingSource
        Me.RifBancaLookUpEdit.Properties.DisplayMember = "DesBanca"
        Me.RifBancaLookUpEdit.Properties.NullText = ""
        Me.RifBancaLookUpEdit.Properties.ValueMember = "IDbanca"
        Me.RifBancaLookUpEdit.Size = New System.Drawing.Size(291, 20)
        Me.RifBancaLookUpEdit.TabIndex = 4
        '
        'DescrOpMemoEdit
        '
        Me.DescrOpMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrOp", True))
        Me.DescrOpMemoEdit.Location = New System.Drawing.Point(174, 169)
        Me.DescrOpMemoEdit.Name = "DescrOpMemoEdit"
        Me.DescrOpMemoEdit.Size = New System.Drawing.Size(291, 79)
        Me.DescrOpMemoEdit.TabIndex = 6
        '
        'DataPrNotaDateEdit
        '
        Me.DataPrNotaDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DataPrNota", True))
        Me.DataPrNotaDateEdit.EditValue = Nothing
        Me.DataPrNotaDateEdit.Location = New System.Drawing.Point(174, 79)
        Me.DataPrNotaDateEdit.Name = "DataPrNotaDateEdit"
        Me.DataPrNotaDateEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DataPrNotaDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataPrNotaDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DataPrNotaDateEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DataPrNotaDateEdit.Properties.ShowToday = False
        Me.DataPrNotaDateEdit.Size = New System.Drawing.Size(100, 20)
        Me.DataPrNotaDateEdit.TabIndex = 2
        '
        'ImpUBancaSpinEdit
        '
        Me.ImpUBancaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImpUBanca", True))
        Me.ImpUBancaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImpUBancaSpinEdit.Location = New System.Drawing.Point(343, 192)
        Me.ImpUBancaSpinEdit.Name = "ImpUBancaSpinEdit"
        Me.ImpUBancaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImpUBancaSpinEdit.Size = New System.Drawing.Size(34, 20)
        Me.ImpUBancaSpinEdit.TabIndex = 26
        '
        'ImpEBancaSpinEdit
        '
        Me.ImpEBancaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImpEBanca", True))
        Me.ImpEBancaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImpEBancaSpinEdit.Location = New System.Drawing.Point(303, 192)
        Me.ImpEBancaSpinEdit.Name = "ImpEBancaSpinEdit"
        Me.ImpEBancaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImpEBancaSpinEdit.Size = New System.Drawing.Size(34, 20)
        Me.ImpEBancaSpinEdit.TabIndex = 25
        '
        'ImUCassaSpinEdit
        '
        Me.ImUCassaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImUCassa", True))
        Me.ImUCassaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImUCassaSpinEdit.Location = New System.Drawing.Point(262, 192)
        Me.ImUCassaSpinEdit.Name = "ImUCassaSpinEdit"
        Me.ImUCassaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImUCassaSpinEdit.Size = New System.Drawing.Size(34, 20)
        Me.ImUCassaSpinEdit.TabIndex = 24
        '
        'ImpECassaSpinEdit
        '
        Me.ImpECassaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImpECassa", True))
        Me.ImpECassaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImpECassaSpinEdit.Location = New System.Drawing.Point(222, 192)
        Me.ImpECassaSpinEdit.Name = "ImpECassaSpinEdit"
        Me.ImpECassaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImpECassaSpinEdit.Size = New System.Drawing.Size(34, 20)
        Me.ImpECassaSpinEdit.TabIndex = 23
        '
        'AnnoPNSpinEdit
        '
        Me.AnnoPNSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "AnnoPN", True))
        Me.AnnoPNSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnnoPNSpinEdit.Location = New System.Drawing.Point(182, 192)
        Me.AnnoPNSpinEdit.Name = "AnnoPNSpinEdit"
        Me.AnnoPNSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AnnoPNSpinEdit.Size = New System.Drawing.Size(34, 20)
        Me.AnnoPNSpinEdit.TabIndex = 22
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.ToolStripLabel3, Me.BtnFilter, Me.BtnFilterUndo})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.VS2010
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1029, 47)
        Me.BarMng.TabIndex = 185
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2010Blue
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
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel3.Enabled = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel3.Text = "  "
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
        Me.DataNav.Location = New System.Drawing.Point(26, 469)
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
        Me.DataList.Location = New System.Drawing.Point(591, 158)
        Me.DataList.MainView = Me.BandedGridView1
        Me.DataList.Name = "DataList"
        Me.DataList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.DataList.Size = New System.Drawing.Size(384, 268)
        Me.DataList.TabIndex = 190
        Me.DataList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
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
        Me.BandedGridView1.Appearance.VertLine.BackColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.VertLine.BorderColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.VertLine.Options.UseBorderColor = True
        Me.BandedGridView1.BandPanelRowHeight = 30
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.BandedGridView1.ColumnPanelRowHeight = 35
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDprnota, Me.colDataPrNota, Me.colAnnoPN, Me.colDestinazione, Me.colTipoOp, Me.colImpECassa, Me.colImUCassa, Me.colRifBanca, Me.colImpEBanca, Me.colImpUBanca, Me.colRifDoc, Me.colDescrOp})
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.BandedGridView1.GridControl = Me.DataList
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsFind.AllowFindPanel = False
        Me.BandedGridView1.OptionsFind.ShowFindButton = False
        Me.BandedGridView1.OptionsMenu.EnableColumnMenu = False
        Me.BandedGridView1.OptionsMenu.EnableFooterMenu = False
        Me.BandedGridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.OptionsView.ShowBands = False
        Me.BandedGridView1.OptionsView.ShowDetailButtons = False
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowFooter = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.BandedGridView1.OptionsView.ShowIndicator = False
        Me.BandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Elenco PRIME NOTE"
        Me.GridBand1.Columns.Add(Me.colIDprnota)
        Me.GridBand1.Columns.Add(Me.colDataPrNota)
        Me.GridBand1.Columns.Add(Me.colAnnoPN)
        Me.GridBand1.Columns.Add(Me.colDestinazione)
        Me.GridBand1.Columns.Add(Me.colTipoOp)
        Me.GridBand1.Columns.Add(Me.colImpECassa)
        Me.GridBand1.Columns.Add(Me.colImUCassa)
        Me.GridBand1.Columns.Add(Me.colRifBanca)
        Me.GridBand1.Columns.Add(Me.colImpEBanca)
        Me.GridBand1.Columns.Add(Me.colImpUBanca)
        Me.GridBand1.Columns.Add(Me.colRifDoc)
        Me.GridBand1.Columns.Add(Me.colDescrOp)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 675
        '
        'colIDprnota
        '
        Me.colIDprnota.FieldName = "IDprnota"
        Me.colIDprnota.Name = "colIDprnota"
        Me.colIDprnota.OptionsColumn.ReadOnly = True
        '
        'colDataPrNota
        '
        Me.colDataPrNota.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.colDataPrNota.AppearanceCell.Options.UseBackColor = True
        Me.colDataPrNota.AppearanceCell.Options.UseTextOptions = True
        Me.colDataPrNota.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDataPrNota.Caption = "Data operazione"
        Me.colDataPrNota.FieldName = "DataPrNota"
        Me.colDataPrNota.Name = "colDataPrNota"
        Me.colDataPrNota.OptionsColumn.FixedWidth = True
        Me.colDataPrNota.Visible = True
        '
        'colAnnoPN
        '
        Me.colAnnoPN.FieldName = "AnnoPN"
        Me.colAnnoPN.Name = "colAnnoPN"
        '
        'colDestinazione
        '
        Me.colDestinazione.FieldName = "Destinazione"
        Me.colDestinazione.Name = "colDestinazione"
        '
        'colTipoOp
        '
        Me.colTipoOp.FieldName = "TipoOp"
        Me.colTipoOp.Name = "colTipoOp"
        '
        'colImpECassa
        '
        Me.colImpECassa.AppearanceCell.BackColor = System.Drawing.Color.LightYellow
        Me.colImpECassa.AppearanceCell.Options.UseBackColor = True
        Me.colImpECassa.Caption = "Entrate Cassa"
        Me.colImpECassa.DisplayFormat.FormatString = "€ #,#.00;€ #.00-; "
        Me.colImpECassa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpECassa.FieldName = "ImpECassa"
        Me.colImpECassa.Name = "colImpECassa"
        Me.colImpECassa.OptionsColumn.FixedWidth = True
        Me.colImpECassa.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImpECassa", "{0:€ #,#.00;€ #,#.00-; }")})
        Me.colImpECassa.Visible = True
        Me.colImpECassa.Width = 100
        '
        'colImUCassa
        '
        Me.colImUCassa.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colImUCassa.AppearanceCell.Options.UseBackColor = True
        Me.colImUCassa.Caption = "Uscite Cassa"
        Me.colImUCassa.DisplayFormat.FormatString = "€ #,#.00;€ #.00-; "
        Me.colImUCassa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImUCassa.FieldName = "ImUCassa"
        Me.colImUCassa.Name = "colImUCassa"
        Me.colImUCassa.OptionsColumn.FixedWidth = True
        Me.colImUCassa.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImUCassa", "{0:€ #,#.00;€ #,#.00-; }")})
        Me.colImUCassa.Visible = True
        Me.colImUCassa.Width = 100
        '
        'colRifBanca
        '
        Me.colRifBanca.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.colRifBanca.AppearanceCell.Options.UseBackColor = True
        Me.colRifBanca.Caption = "Banca"
        Me.colRifBanca.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colRifBanca.FieldName = "RifBanca"
        Me.colRifBanca.Name = "colRifBanca"
        Me.colRifBanca.OptionsColumn.FixedWidth = True
        Me.colRifBanca.Visible = True
        Me.colRifBanca.Width = 200
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDbanca", "IDbanca", 63, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesBanca", "Des Banca", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.BancheBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "DesBanca"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "IDbanca"
        '
        'colImpEBanca
        '
        Me.colImpEBanca.AppearanceCell.BackColor = System.Drawing.Color.LightYellow
        Me.colImpEBanca.AppearanceCell.Options.UseBackColor = True
        Me.colImpEBanca.Caption = "Entrate Banca"
        Me.colImpEBanca.DisplayFormat.FormatString = "€ #,#.00;€ #.00-; "
        Me.colImpEBanca.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpEBanca.FieldName = "ImpEBanca"
        Me.colImpEBanca.Name = "colImpEBanca"
        Me.colImpEBanca.OptionsColumn.FixedWidth = True
        Me.colImpEBanca.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImpEBanca", "{0:€ #,#.00;€ #,#.00-; }")})
        Me.colImpEBanca.Visible = True
        Me.colImpEBanca.Width = 100
        '
        'colImpUBanca
        '
        Me.colImpUBanca.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colImpUBanca.AppearanceCell.Options.UseBackColor = True
        Me.colImpUBanca.Caption = "Uscite Banca"
        Me.colImpUBanca.DisplayFormat.FormatString = "€ #,#.00;€ #.00-; "
        Me.colImpUBanca.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpUBanca.FieldName = "ImpUBanca"
        Me.colImpUBanca.Name = "colImpUBanca"
        Me.colImpUBanca.OptionsColumn.FixedWidth = True
        Me.colImpUBanca.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ImpUBanca", "{0:€ #,#.00;€ #,#.00-; }")})
        Me.colImpUBanca.Visible = True
        Me.colImpUBanca.Width = 100
        '
        'colRifDoc
        '
        Me.colRifDoc.FieldName = "RifDoc"
        Me.colRifDoc.Name = "colRifDoc"
        '
        'colDescrOp
        '
        Me.colDescrOp.FieldName = "DescrOp"
        Me.colDescrOp.Name = "colDescrOp"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 70, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descr1", "Descr1", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Descr1"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "IDCliente"
        '
        'PrimeNoteFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 513)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PrimeNoteFRM"
        Me.Text = "PrimeNoteFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AnniCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancheDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.Importo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoOpRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinazioneRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifBancaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrOpMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataPrNotaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataPrNotaDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpUBancaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpEBancaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImUCassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpECassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnoPNSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AnnoLbl As System.Windows.Forms.Label
    Friend WithEvents AnniCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TitleLbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents Importo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TipoOpRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DestinazioneRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RifBancaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DescrOpMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DataPrNotaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ImpUBancaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ImpEBancaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ImUCassaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ImpECassaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AnnoPNSpinEdit As DevExpress.XtraEditors.SpinEdit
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
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnFilterUndo As System.Windows.Forms.ToolStripButton
    Private WithEvents DataNavImg As System.Windows.Forms.ImageList
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDprnota As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDataPrNota As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAnnoPN As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDestinazione As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoOp As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpECassa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImUCassa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colImpEBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpUBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescrOp As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private WithEvents BS As System.Windows.Forms.BindingSource
    Private WithEvents DS As FACTURAprj.PrimaNotaDS
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents TA As FACTURAprj.PrimaNotaDSTableAdapters.PrimaNotaTableAdapter
    Private WithEvents BancheDS As FACTURAprj.BancheDS
    Private WithEvents BancheBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents BancheTableAdapter As FACTURAprj.BancheDSTableAdapters.BancheTableAdapter
End Class
End Namespace
