Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BancheFRM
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim DescrIvaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BancheFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.BancheDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.BancheDSTableAdapters.BancheTableAdapter()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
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
        Me.DataList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDbanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodABI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodCAB = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDesBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIndirBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComuneBanca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIBAN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        DescrIvaLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(47, 150)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 13)
        Label5.TabIndex = 11
        Label5.Text = "Codice IBAN:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(69, 124)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(49, 13)
        Label4.TabIndex = 10
        Label4.Text = "Comune:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(70, 98)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(48, 13)
        Label3.TabIndex = 9
        Label3.Text = "Indirizzo:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(35, 72)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(83, 13)
        Label2.TabIndex = 8
        Label2.Text = "Denominazione:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(208, 46)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(31, 13)
        Label6.TabIndex = 7
        Label6.Text = "CAB:"
        '
        'DescrIvaLabel
        '
        DescrIvaLabel.AutoSize = True
        DescrIvaLabel.Location = New System.Drawing.Point(91, 46)
        DescrIvaLabel.Name = "DescrIvaLabel"
        DescrIvaLabel.Size = New System.Drawing.Size(27, 13)
        DescrIvaLabel.TabIndex = 6
        DescrIvaLabel.Text = "ABI:"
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
        Me.Panel1.Controls.Add(Me.LblCaption)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 44)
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
        'LblCaption
        '
        Me.LblCaption.AutoSize = True
        Me.LblCaption.BackColor = System.Drawing.Color.Transparent
        Me.LblCaption.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblCaption.Location = New System.Drawing.Point(62, 12)
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(146, 18)
        Me.LblCaption.TabIndex = 123
        Me.LblCaption.Text = "Archivio BANCHE"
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
        Me.DS.DataSetName = "BancheDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "Banche"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(Me.TextEdit2)
        Me.DataPanel.Controls.Add(Label5)
        Me.DataPanel.Controls.Add(Label4)
        Me.DataPanel.Controls.Add(Label3)
        Me.DataPanel.Controls.Add(Label2)
        Me.DataPanel.Controls.Add(Label6)
        Me.DataPanel.Controls.Add(DescrIvaLabel)
        Me.DataPanel.Controls.Add(Me.TextEdit6)
        Me.DataPanel.Controls.Add(Me.TextEdit5)
        Me.DataPanel.Controls.Add(Me.TextEdit4)
        Me.DataPanel.Controls.Add(Me.TextEdit3)
        Me.DataPanel.Controls.Add(Me.TextEdit1)
        Me.DataPanel.Location = New System.Drawing.Point(43, 183)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(512, 205)
        Me.DataPanel.TabIndex = 177
        Me.DataPanel.Visible = False
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CodCAB", True))
        Me.TextEdit2.Location = New System.Drawing.Point(245, 43)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.DisplayFormat.FormatString = "N0"
        Me.TextEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit2.Properties.EditFormat.FormatString = "N0"
        Me.TextEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit2.Properties.MaxLength = 5
        Me.TextEdit2.Size = New System.Drawing.Size(51, 20)
        Me.TextEdit2.TabIndex = 1
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IBAN", True))
        Me.TextEdit6.Location = New System.Drawing.Point(124, 147)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 27
        Me.TextEdit6.Size = New System.Drawing.Size(215, 20)
        Me.TextEdit6.TabIndex = 5
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ComuneBanca", True))
        Me.TextEdit5.Location = New System.Drawing.Point(124, 121)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit5.Properties.MaxLength = 50
        Me.TextEdit5.Size = New System.Drawing.Size(362, 20)
        Me.TextEdit5.TabIndex = 4
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IndirBanca", True))
        Me.TextEdit4.Location = New System.Drawing.Point(124, 95)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit4.Properties.MaxLength = 50
        Me.TextEdit4.Size = New System.Drawing.Size(362, 20)
        Me.TextEdit4.TabIndex = 3
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DesBanca", True))
        Me.TextEdit3.Location = New System.Drawing.Point(124, 69)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit3.Properties.MaxLength = 50
        Me.TextEdit3.Size = New System.Drawing.Size(362, 20)
        Me.TextEdit3.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CodABI", True))
        Me.TextEdit1.Location = New System.Drawing.Point(124, 43)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.DisplayFormat.FormatString = "N0"
        Me.TextEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit1.Properties.EditFormat.FormatString = "N0"
        Me.TextEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit1.Properties.MaxLength = 5
        Me.TextEdit1.Size = New System.Drawing.Size(51, 20)
        Me.TextEdit1.TabIndex = 0
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.BtnPreview})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Metro
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(990, 47)
        Me.BarMng.TabIndex = 184
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Metro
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
        Me.BtnPreview.Size = New System.Drawing.Size(73, 44)
        Me.BtnPreview.Text = "  Stampe  "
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
        'DataList
        '
        Me.DataList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataList.DataSource = Me.BS
        Me.DataList.Location = New System.Drawing.Point(302, 134)
        Me.DataList.MainView = Me.BandedGridView1
        Me.DataList.Name = "DataList"
        Me.DataList.Size = New System.Drawing.Size(371, 312)
        Me.DataList.TabIndex = 185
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
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDbanca, Me.colCodABI, Me.colCodCAB, Me.colDesBanca, Me.colIndirBanca, Me.colComuneBanca, Me.colIBAN})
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
        Me.GridBand1.Columns.Add(Me.colIDbanca)
        Me.GridBand1.Columns.Add(Me.colCodABI)
        Me.GridBand1.Columns.Add(Me.colCodCAB)
        Me.GridBand1.Columns.Add(Me.colDesBanca)
        Me.GridBand1.Columns.Add(Me.colIndirBanca)
        Me.GridBand1.Columns.Add(Me.colComuneBanca)
        Me.GridBand1.Columns.Add(Me.colIBAN)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 1130
        '
        'colIDbanca
        '
        Me.colIDbanca.FieldName = "IDbanca"
        Me.colIDbanca.Name = "colIDbanca"
        Me.colIDbanca.OptionsColumn.ReadOnly = True
        '
        'colCodABI
        '
        Me.colCodABI.AppearanceCell.Options.UseTextOptions = True
        Me.colCodABI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCodABI.Caption = "ABI"
        Me.colCodABI.FieldName = "CodABI"
        Me.colCodABI.Name = "colCodABI"
        Me.colCodABI.OptionsColumn.FixedWidth = True
        Me.colCodABI.Visible = True
        Me.colCodABI.Width = 60
        '
        'colCodCAB
        '
        Me.colCodCAB.AppearanceCell.Options.UseTextOptions = True
        Me.colCodCAB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCodCAB.Caption = "CAB"
        Me.colCodCAB.FieldName = "CodCAB"
        Me.colCodCAB.Name = "colCodCAB"
        Me.colCodCAB.OptionsColumn.FixedWidth = True
        Me.colCodCAB.Visible = True
        Me.colCodCAB.Width = 50
        '
        'colDesBanca
        '
        Me.colDesBanca.Caption = "Denominazione"
        Me.colDesBanca.FieldName = "DesBanca"
        Me.colDesBanca.Name = "colDesBanca"
        Me.colDesBanca.OptionsColumn.FixedWidth = True
        Me.colDesBanca.Visible = True
        Me.colDesBanca.Width = 350
        '
        'colIndirBanca
        '
        Me.colIndirBanca.Caption = "Indirizzo"
        Me.colIndirBanca.FieldName = "IndirBanca"
        Me.colIndirBanca.Name = "colIndirBanca"
        Me.colIndirBanca.OptionsColumn.FixedWidth = True
        Me.colIndirBanca.Visible = True
        Me.colIndirBanca.Width = 350
        '
        'colComuneBanca
        '
        Me.colComuneBanca.Caption = "Comune"
        Me.colComuneBanca.FieldName = "ComuneBanca"
        Me.colComuneBanca.Name = "colComuneBanca"
        Me.colComuneBanca.OptionsColumn.FixedWidth = True
        Me.colComuneBanca.Visible = True
        Me.colComuneBanca.Width = 300
        '
        'colIBAN
        '
        Me.colIBAN.Caption = "IBAN"
        Me.colIBAN.FieldName = "IBAN"
        Me.colIBAN.Name = "colIBAN"
        Me.colIBAN.Visible = True
        Me.colIBAN.Width = 20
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
        Me.DataNav.Location = New System.Drawing.Point(99, 507)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 186
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
        '
        'BancheFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 581)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "BancheFRM"
        Me.Text = "BancheFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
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
    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDbanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodABI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodCAB As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDesBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIndirBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComuneBanca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIBAN As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents BS As System.Windows.Forms.BindingSource
    Private WithEvents DS As FACTURAprj.BancheDS
    Private WithEvents TA As FACTURAprj.BancheDSTableAdapters.BancheTableAdapter

End Class
End Namespace
