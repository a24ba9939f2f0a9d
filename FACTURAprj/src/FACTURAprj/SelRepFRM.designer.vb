Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelRepFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelRepFRM))
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.SrepPanel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SediBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SediDS = New FACTURAprj.SediDS()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiDS = New FACTURAprj.ClientiDS()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DataFi = New DevExpress.XtraEditors.DateEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DataIn = New DevExpress.XtraEditors.DateEdit()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.FattBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.BackstageViewClientControl2 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.SrepPanel2 = New System.Windows.Forms.Panel()
        Me.SelTipoNota = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PrNoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.BackstageViewClientControl3 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.SrepPanel3 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnScad = New DevExpress.XtraEditors.SimpleButton()
        Me.BackstageViewClientControl4 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem4 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem5 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem6 = New DevExpress.XtraEditors.TileItem()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem2 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem3 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem4 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.ClientiTableAdapter = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
        Me.SediTableAdapter = New FACTURAprj.SediDSTableAdapters.SediTableAdapter()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl1.SuspendLayout()
        Me.SrepPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataFi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataFi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.BackstageViewClientControl2.SuspendLayout()
        Me.SrepPanel2.SuspendLayout()
        CType(Me.SelTipoNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.BackstageViewClientControl3.SuspendLayout()
        Me.SrepPanel3.SuspendLayout()
        CType(Me.DateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.BackstageViewClientControl4.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1059, 44)
        Me.Panel1.TabIndex = 170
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
        Me.Label1.Size = New System.Drawing.Size(72, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Stampe"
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
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.BackstageViewControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewControl1.Appearance.Options.UseBackColor = True
        Me.BackstageViewControl1.Appearance.Options.UseFont = True
        Me.BackstageViewControl1.CaptionHorizontalAlignment = DevExpress.Utils.Drawing.ItemHorizontalAlignment.Center
        Me.BackstageViewControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Black
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl2)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl3)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl4)
        Me.BackstageViewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem3)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem4)
        Me.BackstageViewControl1.ItemsContentPadding = New System.Windows.Forms.Padding(6, 10, 6, 6)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 44)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.PaintStyle = DevExpress.XtraBars.Ribbon.BackstageViewPaintStyle.Flat
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem4
        Me.BackstageViewControl1.SelectedTabIndex = 3
        Me.BackstageViewControl1.Size = New System.Drawing.Size(1059, 608)
        Me.BackstageViewControl1.Style = DevExpress.XtraBars.Ribbon.BackstageViewStyle.Office2013
        Me.BackstageViewControl1.TabIndex = 171
        Me.BackstageViewControl1.Text = "BackstageViewControl1"
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.BackstageViewClientControl1.Appearance.Options.UseBackColor = True
        Me.BackstageViewClientControl1.AutoScroll = True
        Me.BackstageViewClientControl1.Controls.Add(Me.SrepPanel1)
        Me.BackstageViewClientControl1.Controls.Add(Me.Panel4)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(257, 0)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(802, 608)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'SrepPanel1
        '
        Me.SrepPanel1.BackColor = System.Drawing.Color.White
        Me.SrepPanel1.Controls.Add(Me.Panel6)
        Me.SrepPanel1.Controls.Add(Me.RadioGroup3)
        Me.SrepPanel1.Controls.Add(Me.Panel2)
        Me.SrepPanel1.Controls.Add(Me.RadioGroup2)
        Me.SrepPanel1.Controls.Add(Me.LabelControl4)
        Me.SrepPanel1.Controls.Add(Me.DataFi)
        Me.SrepPanel1.Controls.Add(Me.RadioGroup1)
        Me.SrepPanel1.Controls.Add(Me.LabelControl1)
        Me.SrepPanel1.Controls.Add(Me.DataIn)
        Me.SrepPanel1.Location = New System.Drawing.Point(85, 6)
        Me.SrepPanel1.Name = "SrepPanel1"
        Me.SrepPanel1.Size = New System.Drawing.Size(625, 452)
        Me.SrepPanel1.TabIndex = 34
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.LookUpEdit2)
        Me.Panel6.Controls.Add(Me.LabelControl7)
        Me.Panel6.Location = New System.Drawing.Point(195, 270)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(410, 54)
        Me.Panel6.TabIndex = 39
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(99, 16)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseBorderColor = True
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.AutoHeight = False
        Me.LookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDsede", "IDsede", 61, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SedeComp", "Sede", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DataSource = Me.SediBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "SedeComp"
        Me.LookUpEdit2.Properties.DropDownRows = 10
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "IDsede"
        Me.LookUpEdit2.Size = New System.Drawing.Size(288, 21)
        Me.LookUpEdit2.TabIndex = 0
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
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(6, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Selezione Sede:"
        '
        'RadioGroup3
        '
        Me.RadioGroup3.EditValue = CType(1, Short)
        Me.RadioGroup3.Location = New System.Drawing.Point(33, 270)
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RadioGroup3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup3.Properties.Appearance.Options.UseBorderColor = True
        Me.RadioGroup3.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Tutte le Sedi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Singola Sede")})
        Me.RadioGroup3.Size = New System.Drawing.Size(154, 54)
        Me.RadioGroup3.TabIndex = 38
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.LookUpEdit1)
        Me.Panel2.Controls.Add(Me.LabelControl6)
        Me.Panel2.Location = New System.Drawing.Point(195, 201)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(410, 54)
        Me.Panel2.TabIndex = 37
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(110, 18)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.AutoHeight = False
        Me.LookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 86, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Denominazione", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.ClientiBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Nominativo"
        Me.LookUpEdit1.Properties.DropDownRows = 20
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "IDCliente"
        Me.LookUpEdit1.Size = New System.Drawing.Size(277, 21)
        Me.LookUpEdit1.TabIndex = 0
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
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(8, 21)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Selezione Cliente:"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.EditValue = CType(1, Short)
        Me.RadioGroup2.Location = New System.Drawing.Point(33, 201)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup2.Properties.Appearance.Options.UseBorderColor = True
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Tutti i Clienti"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Singolo Cliente")})
        Me.RadioGroup2.Size = New System.Drawing.Size(154, 54)
        Me.RadioGroup2.TabIndex = 33
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(171, 387)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl4.TabIndex = 36
        Me.LabelControl4.Text = "Data finale:"
        '
        'DataFi
        '
        Me.DataFi.EditValue = Nothing
        Me.DataFi.Location = New System.Drawing.Point(251, 382)
        Me.DataFi.Name = "DataFi"
        Me.DataFi.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DataFi.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataFi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataFi.Properties.Appearance.Options.UseBorderColor = True
        Me.DataFi.Properties.Appearance.Options.UseFont = True
        Me.DataFi.Properties.AutoHeight = False
        Me.DataFi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataFi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataFi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataFi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DataFi.Properties.ShowToday = False
        Me.DataFi.Size = New System.Drawing.Size(129, 21)
        Me.DataFi.TabIndex = 35
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = CType(1, Short)
        Me.RadioGroup1.Location = New System.Drawing.Point(212, 47)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.RadioGroup1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Appearance.Options.UseBorderColor = True
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.Appearance.Options.UseForeColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Fatture e Note Credito"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Fatture Proforma"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Preventivi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "Ricevute fiscali"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "Ricevute sanitarie")})
        Me.RadioGroup1.Size = New System.Drawing.Size(191, 131)
        Me.RadioGroup1.TabIndex = 31
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(165, 360)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "Data iniziale:"
        '
        'DataIn
        '
        Me.DataIn.EditValue = Nothing
        Me.DataIn.Location = New System.Drawing.Point(251, 355)
        Me.DataIn.Name = "DataIn"
        Me.DataIn.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DataIn.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataIn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataIn.Properties.Appearance.Options.UseBorderColor = True
        Me.DataIn.Properties.Appearance.Options.UseFont = True
        Me.DataIn.Properties.AutoHeight = False
        Me.DataIn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DataIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataIn.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataIn.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DataIn.Properties.ShowToday = False
        Me.DataIn.Size = New System.Drawing.Size(129, 21)
        Me.DataIn.TabIndex = 34
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.FattBtn)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 496)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(802, 112)
        Me.Panel4.TabIndex = 33
        '
        'FattBtn
        '
        Me.FattBtn.AllowFocus = False
        Me.FattBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FattBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.FattBtn.Appearance.Options.UseBackColor = True
        Me.FattBtn.Appearance.Options.UseFont = True
        Me.FattBtn.Appearance.Options.UseForeColor = True
        Me.FattBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FattBtn.Image = My.Resources.Resources.PreviewW
        Me.FattBtn.Location = New System.Drawing.Point(534, 26)
        Me.FattBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.FattBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FattBtn.Name = "FattBtn"
        Me.FattBtn.Size = New System.Drawing.Size(123, 39)
        Me.FattBtn.TabIndex = 32
        Me.FattBtn.Text = "Anteprima"
        '
        'BackstageViewClientControl2
        '
        Me.BackstageViewClientControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.BackstageViewClientControl2.Appearance.Options.UseBackColor = True
        Me.BackstageViewClientControl2.Controls.Add(Me.SrepPanel2)
        Me.BackstageViewClientControl2.Controls.Add(Me.Panel3)
        Me.BackstageViewClientControl2.Location = New System.Drawing.Point(257, 0)
        Me.BackstageViewClientControl2.Name = "BackstageViewClientControl2"
        Me.BackstageViewClientControl2.Size = New System.Drawing.Size(802, 608)
        Me.BackstageViewClientControl2.TabIndex = 2
        '
        'SrepPanel2
        '
        Me.SrepPanel2.BackColor = System.Drawing.Color.White
        Me.SrepPanel2.Controls.Add(Me.SelTipoNota)
        Me.SrepPanel2.Controls.Add(Me.LabelControl2)
        Me.SrepPanel2.Controls.Add(Me.DateEdit1)
        Me.SrepPanel2.Controls.Add(Me.LabelControl5)
        Me.SrepPanel2.Controls.Add(Me.DateEdit2)
        Me.SrepPanel2.Location = New System.Drawing.Point(130, 21)
        Me.SrepPanel2.Name = "SrepPanel2"
        Me.SrepPanel2.Size = New System.Drawing.Size(494, 415)
        Me.SrepPanel2.TabIndex = 37
        '
        'SelTipoNota
        '
        Me.SelTipoNota.EditValue = "0"
        Me.SelTipoNota.Location = New System.Drawing.Point(151, 46)
        Me.SelTipoNota.Name = "SelTipoNota"
        Me.SelTipoNota.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.SelTipoNota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelTipoNota.Properties.Appearance.Options.UseBorderColor = True
        Me.SelTipoNota.Properties.Appearance.Options.UseFont = True
        Me.SelTipoNota.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SelTipoNota.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "Tutte le operazioni"), New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Operazioni Cassa"), New DevExpress.XtraEditors.Controls.RadioGroupItem("B", "Operazioni Banca")})
        Me.SelTipoNota.Size = New System.Drawing.Size(206, 103)
        Me.SelTipoNota.TabIndex = 32
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(134, 244)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl2.TabIndex = 31
        Me.LabelControl2.Text = "Data finale:"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(214, 239)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.AutoHeight = False
        Me.DateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit1.Properties.ShowToday = False
        Me.DateEdit1.Size = New System.Drawing.Size(129, 29)
        Me.DateEdit1.TabIndex = 30
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(128, 197)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Data iniziale:"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(214, 192)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseBorderColor = True
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.AutoHeight = False
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit2.Properties.ShowToday = False
        Me.DateEdit2.Size = New System.Drawing.Size(129, 29)
        Me.DateEdit2.TabIndex = 28
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.PrNoteBtn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 496)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(802, 112)
        Me.Panel3.TabIndex = 36
        '
        'PrNoteBtn
        '
        Me.PrNoteBtn.AllowFocus = False
        Me.PrNoteBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PrNoteBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrNoteBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.PrNoteBtn.Appearance.Options.UseBackColor = True
        Me.PrNoteBtn.Appearance.Options.UseFont = True
        Me.PrNoteBtn.Appearance.Options.UseForeColor = True
        Me.PrNoteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrNoteBtn.Image = My.Resources.Resources.PreviewW
        Me.PrNoteBtn.Location = New System.Drawing.Point(534, 26)
        Me.PrNoteBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PrNoteBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PrNoteBtn.Name = "PrNoteBtn"
        Me.PrNoteBtn.Size = New System.Drawing.Size(123, 39)
        Me.PrNoteBtn.TabIndex = 33
        Me.PrNoteBtn.Text = "Anteprima"
        '
        'BackstageViewClientControl3
        '
        Me.BackstageViewClientControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.BackstageViewClientControl3.Appearance.Options.UseBackColor = True
        Me.BackstageViewClientControl3.Controls.Add(Me.SrepPanel3)
        Me.BackstageViewClientControl3.Controls.Add(Me.Panel5)
        Me.BackstageViewClientControl3.Location = New System.Drawing.Point(257, 0)
        Me.BackstageViewClientControl3.Name = "BackstageViewClientControl3"
        Me.BackstageViewClientControl3.Size = New System.Drawing.Size(802, 608)
        Me.BackstageViewClientControl3.TabIndex = 3
        '
        'SrepPanel3
        '
        Me.SrepPanel3.BackColor = System.Drawing.Color.White
        Me.SrepPanel3.Controls.Add(Me.LabelControl3)
        Me.SrepPanel3.Controls.Add(Me.DateEdit3)
        Me.SrepPanel3.Location = New System.Drawing.Point(130, 22)
        Me.SrepPanel3.Name = "SrepPanel3"
        Me.SrepPanel3.Size = New System.Drawing.Size(494, 415)
        Me.SrepPanel3.TabIndex = 38
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(105, 161)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(125, 18)
        Me.LabelControl3.TabIndex = 24
        Me.LabelControl3.Text = "Data di riferimento:"
        '
        'DateEdit3
        '
        Me.DateEdit3.EditValue = Nothing
        Me.DateEdit3.Location = New System.Drawing.Point(236, 158)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit3.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DateEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit3.Properties.Appearance.Options.UseBorderColor = True
        Me.DateEdit3.Properties.Appearance.Options.UseFont = True
        Me.DateEdit3.Properties.AutoHeight = False
        Me.DateEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit3.Properties.ShowToday = False
        Me.DateEdit3.Size = New System.Drawing.Size(131, 29)
        Me.DateEdit3.TabIndex = 23
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.btnScad)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 496)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(802, 112)
        Me.Panel5.TabIndex = 37
        '
        'btnScad
        '
        Me.btnScad.AllowFocus = False
        Me.btnScad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnScad.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScad.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnScad.Appearance.Options.UseBackColor = True
        Me.btnScad.Appearance.Options.UseFont = True
        Me.btnScad.Appearance.Options.UseForeColor = True
        Me.btnScad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnScad.Image = My.Resources.Resources.PreviewW
        Me.btnScad.Location = New System.Drawing.Point(534, 26)
        Me.btnScad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnScad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnScad.Name = "btnScad"
        Me.btnScad.Size = New System.Drawing.Size(123, 39)
        Me.btnScad.TabIndex = 34
        Me.btnScad.Text = "Anteprima"
        '
        'BackstageViewClientControl4
        '
        Me.BackstageViewClientControl4.Controls.Add(Me.TileControl1)
        Me.BackstageViewClientControl4.Location = New System.Drawing.Point(257, 0)
        Me.BackstageViewClientControl4.Name = "BackstageViewClientControl4"
        Me.BackstageViewClientControl4.Size = New System.Drawing.Size(802, 608)
        Me.BackstageViewClientControl4.TabIndex = 4
        '
        'TileControl1
        '
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.White
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileControl1.BackColor = System.Drawing.Color.White
        Me.TileControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 10
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Size = New System.Drawing.Size(802, 608)
        Me.TileControl1.TabIndex = 39
        Me.TileControl1.Text = "TileControl1"
        Me.TileControl1.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Center
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.TileItem1)
        Me.TileGroup2.Items.Add(Me.TileItem2)
        Me.TileGroup2.Items.Add(Me.TileItem3)
        Me.TileGroup2.Items.Add(Me.TileItem4)
        Me.TileGroup2.Items.Add(Me.TileItem5)
        Me.TileGroup2.Items.Add(Me.TileItem6)
        Me.TileGroup2.Name = "TileGroup2"
        '
        'TileItem1
        '
        Me.TileItem1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileItem1.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem1.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement15.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement15.ImageIndex = 0
        TileItemElement15.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement15.ImageToTextIndent = 15
        TileItemElement15.Text = "I.V.A."
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileItem1.Elements.Add(TileItemElement15)
        Me.TileItem1.Id = 2
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        Me.TileItem1.Tag = "IVA"
        '
        'TileItem2
        '
        Me.TileItem2.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem2.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement16.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement16.ImageIndex = 0
        TileItemElement16.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement16.ImageToTextIndent = 15
        TileItemElement16.Text = "Clienti"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileItem2.Elements.Add(TileItemElement16)
        Me.TileItem2.Id = 5
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        Me.TileItem2.Tag = "CLIENTI"
        '
        'TileItem3
        '
        Me.TileItem3.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem3.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement17.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement17.ImageIndex = 0
        TileItemElement17.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement17.ImageToTextIndent = 15
        TileItemElement17.Text = "Metodi di pagamento"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem3.Elements.Add(TileItemElement17)
        Me.TileItem3.Id = 6
        Me.TileItem3.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem3.Name = "TileItem3"
        Me.TileItem3.Tag = "TIPOPAGAM"
        '
        'TileItem4
        '
        Me.TileItem4.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem4.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement18.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement18.ImageIndex = 0
        TileItemElement18.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement18.ImageToTextIndent = 15
        TileItemElement18.Text = "Banche"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem4.Elements.Add(TileItemElement18)
        Me.TileItem4.Id = 7
        Me.TileItem4.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem4.Name = "TileItem4"
        Me.TileItem4.Tag = "BANCHE"
        '
        'TileItem5
        '
        Me.TileItem5.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem5.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement19.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement19.ImageIndex = 0
        TileItemElement19.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement19.ImageToTextIndent = 15
        TileItemElement19.Text = "Voci documento"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem5.Elements.Add(TileItemElement19)
        Me.TileItem5.Id = 8
        Me.TileItem5.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem5.Name = "TileItem5"
        Me.TileItem5.Tag = "VOCIDOC"
        '
        'TileItem6
        '
        Me.TileItem6.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileItem6.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileItemElement20.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement20.ImageIndex = 0
        TileItemElement20.ImageToTextAlignment = DevExpress.XtraEditors.TileControlImageToTextAlignment.Top
        TileItemElement20.ImageToTextIndent = 15
        TileItemElement20.Text = "Sedi"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem6.Elements.Add(TileItemElement20)
        Me.TileItem6.Id = 9
        Me.TileItem6.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem6.Name = "TileItem6"
        Me.TileItem6.Tag = "SEDI"
        '
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.BackstageViewTabItem1.AppearanceHover.BackColor = System.Drawing.Color.SteelBlue
        Me.BackstageViewTabItem1.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem1.AppearanceHover.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem1.AppearanceHover.Options.UseBackColor = True
        Me.BackstageViewTabItem1.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem1.AppearanceHover.Options.UseForeColor = True
        Me.BackstageViewTabItem1.AppearanceSelected.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackstageViewTabItem1.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem1.AppearanceSelected.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem1.AppearanceSelected.Options.UseBackColor = True
        Me.BackstageViewTabItem1.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem1.AppearanceSelected.Options.UseForeColor = True
        Me.BackstageViewTabItem1.Caption = "Documenti"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        Me.BackstageViewTabItem1.Selected = False
        '
        'BackstageViewTabItem2
        '
        Me.BackstageViewTabItem2.AppearanceHover.BackColor = System.Drawing.Color.SteelBlue
        Me.BackstageViewTabItem2.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem2.AppearanceHover.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem2.AppearanceHover.Options.UseBackColor = True
        Me.BackstageViewTabItem2.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem2.AppearanceHover.Options.UseForeColor = True
        Me.BackstageViewTabItem2.AppearanceSelected.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackstageViewTabItem2.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem2.AppearanceSelected.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem2.AppearanceSelected.Options.UseBackColor = True
        Me.BackstageViewTabItem2.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem2.AppearanceSelected.Options.UseForeColor = True
        Me.BackstageViewTabItem2.Caption = "Prime note"
        Me.BackstageViewTabItem2.ContentControl = Me.BackstageViewClientControl2
        Me.BackstageViewTabItem2.Name = "BackstageViewTabItem2"
        Me.BackstageViewTabItem2.Selected = False
        '
        'BackstageViewTabItem3
        '
        Me.BackstageViewTabItem3.AppearanceHover.BackColor = System.Drawing.Color.SteelBlue
        Me.BackstageViewTabItem3.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem3.AppearanceHover.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem3.AppearanceHover.Options.UseBackColor = True
        Me.BackstageViewTabItem3.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem3.AppearanceHover.Options.UseForeColor = True
        Me.BackstageViewTabItem3.AppearanceSelected.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackstageViewTabItem3.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem3.AppearanceSelected.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem3.AppearanceSelected.Options.UseBackColor = True
        Me.BackstageViewTabItem3.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem3.AppearanceSelected.Options.UseForeColor = True
        Me.BackstageViewTabItem3.Caption = "Scadenzario pagamenti clienti"
        Me.BackstageViewTabItem3.ContentControl = Me.BackstageViewClientControl3
        Me.BackstageViewTabItem3.Name = "BackstageViewTabItem3"
        Me.BackstageViewTabItem3.Selected = False
        '
        'BackstageViewTabItem4
        '
        Me.BackstageViewTabItem4.AppearanceHover.BackColor = System.Drawing.Color.SteelBlue
        Me.BackstageViewTabItem4.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem4.AppearanceHover.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem4.AppearanceHover.Options.UseBackColor = True
        Me.BackstageViewTabItem4.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem4.AppearanceHover.Options.UseForeColor = True
        Me.BackstageViewTabItem4.AppearanceSelected.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackstageViewTabItem4.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem4.AppearanceSelected.ForeColor = System.Drawing.Color.White
        Me.BackstageViewTabItem4.AppearanceSelected.Options.UseBackColor = True
        Me.BackstageViewTabItem4.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem4.AppearanceSelected.Options.UseForeColor = True
        Me.BackstageViewTabItem4.Caption = "Archivi e tabelle"
        Me.BackstageViewTabItem4.ContentControl = Me.BackstageViewClientControl4
        Me.BackstageViewTabItem4.Name = "BackstageViewTabItem4"
        Me.BackstageViewTabItem4.Selected = True
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'SediTableAdapter
        '
        Me.SediTableAdapter.ClearBeforeFill = True
        '
        'SelRepFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 652)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "SelRepFRM"
        Me.Text = "SelRepFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl1.ResumeLayout(False)
        Me.SrepPanel1.ResumeLayout(False)
        Me.SrepPanel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataFi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataFi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.BackstageViewClientControl2.ResumeLayout(False)
        Me.SrepPanel2.ResumeLayout(False)
        Me.SrepPanel2.PerformLayout()
        CType(Me.SelTipoNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.BackstageViewClientControl3.ResumeLayout(False)
        Me.SrepPanel3.ResumeLayout(False)
        Me.SrepPanel3.PerformLayout()
        CType(Me.DateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.BackstageViewClientControl4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BackstageViewControl1 As DevExpress.XtraBars.Ribbon.BackstageViewControl
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents SrepPanel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup3 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataFi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataIn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents FattBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackstageViewClientControl2 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents SrepPanel2 As System.Windows.Forms.Panel
    Friend WithEvents SelTipoNota As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BackstageViewClientControl3 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents SrepPanel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BackstageViewClientControl4 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem6 As DevExpress.XtraEditors.TileItem
    Friend WithEvents BackstageViewTabItem1 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem2 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem3 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem4 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents ClientiDS As FACTURAprj.ClientiDS
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientiTableAdapter As FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter
    Friend WithEvents SediDS As FACTURAprj.SediDS
    Friend WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
    Friend WithEvents PrNoteBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnScad As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
