Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocDetailsFRM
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DescrIvaLabel As System.Windows.Forms.Label
        Dim DescrPrestLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocDetailsFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RifUmLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.UnMisuraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnMisDS = New FACTURAprj.UnMisDS()
        Me.LinkPrest = New DevExpress.XtraEditors.SimpleButton()
        Me.DescrIvaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaDS = New FACTURAprj.IvaDS()
        Me.IMPIVA = New DevExpress.XtraEditors.SpinEdit()
        Me.TOT = New DevExpress.XtraEditors.SpinEdit()
        Me.IMPN = New DevExpress.XtraEditors.SpinEdit()
        Me.SCN = New DevExpress.XtraEditors.SpinEdit()
        Me.IMPU = New DevExpress.XtraEditors.SpinEdit()
        Me.QT = New DevExpress.XtraEditors.SpinEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.DescrPrestLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New FACTURAprj.PrestazioniDS()
        Me.TipoRiga = New DevExpress.XtraEditors.TextEdit()
        Me.TA = New FACTURAprj.PrestazioniDSTableAdapters.PrestazioniTableAdapter()
        Me.IvaTableAdapter = New FACTURAprj.IvaDSTableAdapters.IvaTableAdapter()
        Me.UnMisuraTableAdapter = New FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnUpdate = New System.Windows.Forms.ToolStripButton()
        Me.BtnCancel = New System.Windows.Forms.ToolStripButton()
        Me.BtnScIva = New System.Windows.Forms.ToolStripButton()
        Dim RifUmLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        DescrIvaLabel = New System.Windows.Forms.Label()
        DescrPrestLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RifUmLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrIvaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMPIVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMPN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMPU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrPrestLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoRiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        Me.SuspendLayout()
        '
        'RifUmLabel
        '
        RifUmLabel.AutoSize = True
        RifUmLabel.Location = New System.Drawing.Point(33, 164)
        RifUmLabel.Name = "RifUmLabel"
        RifUmLabel.Size = New System.Drawing.Size(79, 13)
        RifUmLabel.TabIndex = 230
        RifUmLabel.Text = "Unità di misura:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(336, 208)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(65, 13)
        Label7.TabIndex = 224
        Label7.Text = "Importo IVA:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(542, 208)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(74, 13)
        Label6.TabIndex = 222
        Label6.Text = "Importo totale:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(135, 208)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(72, 13)
        Label5.TabIndex = 221
        Label5.Text = "Importo netto:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(525, 164)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(55, 13)
        Label4.TabIndex = 220
        Label4.Text = "Sconto %:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(318, 164)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(82, 13)
        Label3.TabIndex = 219
        Label3.Text = "Importo unitario:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(185, 164)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(50, 13)
        Label2.TabIndex = 218
        Label2.Text = "Quantità:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(145, 64)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(93, 13)
        Label8.TabIndex = 217
        Label8.Text = "Descrizione libera:"
        '
        'DescrIvaLabel
        '
        DescrIvaLabel.AutoSize = True
        DescrIvaLabel.Location = New System.Drawing.Point(662, 164)
        DescrIvaLabel.Name = "DescrIvaLabel"
        DescrIvaLabel.Size = New System.Drawing.Size(51, 13)
        DescrIvaLabel.TabIndex = 214
        DescrIvaLabel.Text = "Tipo IVA:"
        '
        'DescrPrestLabel
        '
        DescrPrestLabel.AutoSize = True
        DescrPrestLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        DescrPrestLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescrPrestLabel.ForeColor = System.Drawing.Color.Black
        DescrPrestLabel.Location = New System.Drawing.Point(127, 44)
        DescrPrestLabel.Name = "DescrPrestLabel"
        DescrPrestLabel.Size = New System.Drawing.Size(111, 13)
        DescrPrestLabel.TabIndex = 213
        DescrPrestLabel.Tag = "PRESTAZfrm"
        DescrPrestLabel.Text = "Prestazione / Articolo:"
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
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(962, 44)
        Me.Panel1.TabIndex = 157
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(636, 9)
        Me.BtnClose.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(34, 18)
        Me.BtnClose.TabIndex = 129
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Riga di dettaglio del documento"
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(RifUmLabel)
        Me.Panel2.Controls.Add(Me.RifUmLookUpEdit)
        Me.Panel2.Controls.Add(Me.LinkPrest)
        Me.Panel2.Controls.Add(Me.DescrIvaLookUpEdit)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Me.IMPIVA)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Me.TOT)
        Me.Panel2.Controls.Add(Me.IMPN)
        Me.Panel2.Controls.Add(Me.SCN)
        Me.Panel2.Controls.Add(DescrIvaLabel)
        Me.Panel2.Controls.Add(Me.IMPU)
        Me.Panel2.Controls.Add(Me.QT)
        Me.Panel2.Controls.Add(Me.MemoEdit1)
        Me.Panel2.Controls.Add(DescrPrestLabel)
        Me.Panel2.Controls.Add(Me.DescrPrestLookUpEdit)
        Me.Panel2.Controls.Add(Me.TipoRiga)
        Me.Panel2.Location = New System.Drawing.Point(32, 108)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(895, 293)
        Me.Panel2.TabIndex = 162
        '
        'RifUmLookUpEdit
        '
        Me.RifUmLookUpEdit.Location = New System.Drawing.Point(118, 161)
        Me.RifUmLookUpEdit.Name = "RifUmLookUpEdit"
        Me.RifUmLookUpEdit.Properties.AllowFocused = False
        Me.RifUmLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifUmLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifUmLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDum", "IDum", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesUm", "Descrizione", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifUmLookUpEdit.Properties.DataSource = Me.UnMisuraBindingSource
        Me.RifUmLookUpEdit.Properties.DisplayMember = "DesUm"
        Me.RifUmLookUpEdit.Properties.NullText = ""
        Me.RifUmLookUpEdit.Properties.ValueMember = "IDum"
        Me.RifUmLookUpEdit.Size = New System.Drawing.Size(54, 20)
        Me.RifUmLookUpEdit.TabIndex = 2
        '
        'UnMisuraBindingSource
        '
        Me.UnMisuraBindingSource.DataMember = "UnMisura"
        Me.UnMisuraBindingSource.DataSource = Me.UnMisDS
        '
        'UnMisDS
        '
        Me.UnMisDS.DataSetName = "UnMisDS"
        Me.UnMisDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinkPrest
        '
        Me.LinkPrest.AllowFocus = False
        Me.LinkPrest.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LinkPrest.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkPrest.Appearance.ForeColor = System.Drawing.Color.White
        Me.LinkPrest.Appearance.Options.UseBackColor = True
        Me.LinkPrest.Appearance.Options.UseFont = True
        Me.LinkPrest.Appearance.Options.UseForeColor = True
        Me.LinkPrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkPrest.Location = New System.Drawing.Point(586, 39)
        Me.LinkPrest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LinkPrest.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LinkPrest.Name = "LinkPrest"
        Me.LinkPrest.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkPrest.Size = New System.Drawing.Size(30, 22)
        Me.LinkPrest.TabIndex = 230
        Me.LinkPrest.Text = "..."
        '
        'DescrIvaLookUpEdit
        '
        Me.DescrIvaLookUpEdit.Location = New System.Drawing.Point(719, 161)
        Me.DescrIvaLookUpEdit.Name = "DescrIvaLookUpEdit"
        Me.DescrIvaLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DescrIvaLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DescrIvaLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod Iva", 48, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descrizione", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq. Iva", 46, DevExpress.Utils.FormatType.Numeric, "0.0", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.DescrIvaLookUpEdit.Properties.DataSource = Me.IvaBindingSource
        Me.DescrIvaLookUpEdit.Properties.DisplayMember = "DescrIva"
        Me.DescrIvaLookUpEdit.Properties.DropDownRows = 10
        Me.DescrIvaLookUpEdit.Properties.NullText = ""
        Me.DescrIvaLookUpEdit.Properties.ValueMember = "IDiva"
        Me.DescrIvaLookUpEdit.Size = New System.Drawing.Size(153, 20)
        Me.DescrIvaLookUpEdit.TabIndex = 6
        '
        'IvaBindingSource
        '
        Me.IvaBindingSource.DataMember = "Iva"
        Me.IvaBindingSource.DataSource = Me.IvaDS
        '
        'IvaDS
        '
        Me.IvaDS.DataSetName = "IvaDS"
        Me.IvaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IMPIVA
        '
        Me.IMPIVA.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IMPIVA.Location = New System.Drawing.Point(407, 205)
        Me.IMPIVA.Name = "IMPIVA"
        Me.IMPIVA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMPIVA.Properties.Appearance.Options.UseFont = True
        Me.IMPIVA.Properties.DisplayFormat.FormatString = "c2"
        Me.IMPIVA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPIVA.Properties.EditFormat.FormatString = "c2"
        Me.IMPIVA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPIVA.Properties.ReadOnly = True
        Me.IMPIVA.Size = New System.Drawing.Size(98, 20)
        Me.IMPIVA.TabIndex = 8
        '
        'TOT
        '
        Me.TOT.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TOT.Location = New System.Drawing.Point(622, 205)
        Me.TOT.Name = "TOT"
        Me.TOT.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOT.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TOT.Properties.Appearance.Options.UseBackColor = True
        Me.TOT.Properties.Appearance.Options.UseFont = True
        Me.TOT.Properties.Appearance.Options.UseForeColor = True
        Me.TOT.Properties.DisplayFormat.FormatString = "c2"
        Me.TOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TOT.Properties.EditFormat.FormatString = "c2"
        Me.TOT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TOT.Properties.ReadOnly = True
        Me.TOT.Size = New System.Drawing.Size(111, 20)
        Me.TOT.TabIndex = 9
        '
        'IMPN
        '
        Me.IMPN.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IMPN.Location = New System.Drawing.Point(213, 205)
        Me.IMPN.Name = "IMPN"
        Me.IMPN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMPN.Properties.Appearance.Options.UseFont = True
        Me.IMPN.Properties.DisplayFormat.FormatString = "c"
        Me.IMPN.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPN.Properties.EditFormat.FormatString = "c"
        Me.IMPN.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPN.Properties.ReadOnly = True
        Me.IMPN.Size = New System.Drawing.Size(98, 20)
        Me.IMPN.TabIndex = 7
        '
        'SCN
        '
        Me.SCN.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SCN.Location = New System.Drawing.Point(586, 161)
        Me.SCN.Name = "SCN"
        Me.SCN.Properties.DisplayFormat.FormatString = "n0"
        Me.SCN.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SCN.Properties.EditFormat.FormatString = "n0"
        Me.SCN.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SCN.Properties.IsFloatValue = False
        Me.SCN.Properties.Mask.EditMask = "N00"
        Me.SCN.Size = New System.Drawing.Size(54, 20)
        Me.SCN.TabIndex = 5
        '
        'IMPU
        '
        Me.IMPU.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IMPU.Location = New System.Drawing.Point(406, 161)
        Me.IMPU.Name = "IMPU"
        Me.IMPU.Properties.DisplayFormat.FormatString = "c2"
        Me.IMPU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPU.Properties.EditFormat.FormatString = "c2"
        Me.IMPU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IMPU.Size = New System.Drawing.Size(99, 20)
        Me.IMPU.TabIndex = 4
        '
        'QT
        '
        Me.QT.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.QT.Location = New System.Drawing.Point(241, 161)
        Me.QT.Name = "QT"
        Me.QT.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.QT.Properties.DisplayFormat.FormatString = "f"
        Me.QT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.QT.Properties.EditFormat.FormatString = "f"
        Me.QT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.QT.Properties.IsFloatValue = False
        Me.QT.Properties.Mask.EditMask = "f"
        Me.QT.Size = New System.Drawing.Size(57, 20)
        Me.QT.TabIndex = 3
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(244, 62)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(336, 71)
        Me.MemoEdit1.TabIndex = 1
        '
        'DescrPrestLookUpEdit
        '
        Me.DescrPrestLookUpEdit.Location = New System.Drawing.Point(244, 41)
        Me.DescrPrestLookUpEdit.Name = "DescrPrestLookUpEdit"
        Me.DescrPrestLookUpEdit.Properties.AllowFocused = False
        Me.DescrPrestLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.DescrPrestLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DescrPrestLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDprest", "IDprest", 59, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrPrest", "Descrizione", 65, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DefPrezzo", "Def Prezzo", 62, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DefIvaRif", "Def Iva Rif", 63, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Segno", "Segno", 40, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifUm", "U.M.", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.DescrPrestLookUpEdit.Properties.DataSource = Me.BS
        Me.DescrPrestLookUpEdit.Properties.DisplayMember = "DescrPrest"
        Me.DescrPrestLookUpEdit.Properties.NullText = ""
        Me.DescrPrestLookUpEdit.Properties.ValueMember = "IDprest"
        Me.DescrPrestLookUpEdit.Size = New System.Drawing.Size(336, 20)
        Me.DescrPrestLookUpEdit.TabIndex = 0
        '
        'BS
        '
        Me.BS.DataMember = "Prestazioni"
        Me.BS.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "PrestazioniDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoRiga
        '
        Me.TipoRiga.Location = New System.Drawing.Point(527, 78)
        Me.TipoRiga.Name = "TipoRiga"
        Me.TipoRiga.Size = New System.Drawing.Size(29, 20)
        Me.TipoRiga.TabIndex = 225
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'IvaTableAdapter
        '
        Me.IvaTableAdapter.ClearBeforeFill = True
        '
        'UnMisuraTableAdapter
        '
        Me.UnMisuraTableAdapter.ClearBeforeFill = True
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.BtnUpdate, Me.BtnCancel, Me.BtnScIva})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(962, 47)
        Me.BarMng.TabIndex = 186
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.VS2010
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel6.Enabled = False
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel6.Text = "  "
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Image = CType(resources.GetObject("BtnUpdate.Image"), System.Drawing.Image)
        Me.BtnUpdate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnUpdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(110, 44)
        Me.BtnUpdate.Text = "Aggiorna docum."
        Me.BtnUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnCancel
        '
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(102, 44)
        Me.BtnCancel.Text = " Cancella i dati "
        Me.BtnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnScIva
        '
        Me.BtnScIva.Image = CType(resources.GetObject("BtnScIva.Image"), System.Drawing.Image)
        Me.BtnScIva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnScIva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnScIva.Name = "BtnScIva"
        Me.BtnScIva.Size = New System.Drawing.Size(100, 44)
        Me.BtnScIva.Text = "Scorpora I.V.A."
        Me.BtnScIva.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DocDetailsFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(962, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DocDetailsFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RifUmLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisuraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnMisDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrIvaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMPIVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMPN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMPU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrPrestLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoRiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RifUmLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LinkPrest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DescrIvaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IMPIVA As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TOT As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IMPN As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SCN As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IMPU As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents QT As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DescrPrestLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoRiga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BS As System.Windows.Forms.BindingSource
    Friend WithEvents DS As FACTURAprj.PrestazioniDS
    Friend WithEvents TA As FACTURAprj.PrestazioniDSTableAdapters.PrestazioniTableAdapter
    Friend WithEvents IvaDS As FACTURAprj.IvaDS
    Friend WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IvaTableAdapter As FACTURAprj.IvaDSTableAdapters.IvaTableAdapter
    Friend WithEvents UnMisDS As FACTURAprj.UnMisDS
    Friend WithEvents UnMisuraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnMisuraTableAdapter As FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnScIva As System.Windows.Forms.ToolStripButton
End Class
End Namespace
